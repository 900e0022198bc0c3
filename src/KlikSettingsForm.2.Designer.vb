Partial Class KlikSettingsForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents KlikTrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents settingsOKButton As System.Windows.Forms.Button
    Friend WithEvents settingsCancelButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TrayContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENU11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM30 As System.Windows.Forms.ToolStripMenuItem

End Class
