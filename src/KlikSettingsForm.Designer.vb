<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KlikSettingsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KlikSettingsForm))
        Me.KlikTrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TrayContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MENU0 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM0 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM9 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM19 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM27 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM28 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM29 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM30 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM31 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM32 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM33 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM34 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM35 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM36 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM37 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM38 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM39 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM40 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM41 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM42 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM43 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM44 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM45 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM46 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM47 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM48 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM49 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM50 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM51 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM52 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM53 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM54 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM55 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM56 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM57 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM58 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM59 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM60 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM61 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM62 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM63 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM64 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM65 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM66 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM67 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM68 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM69 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM70 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM71 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM72 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM73 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM74 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM75 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM76 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM77 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM78 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM79 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM80 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM81 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM82 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM83 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM84 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM85 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM86 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM87 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM88 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM89 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM90 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM91 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM92 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM93 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM94 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM95 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM96 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM97 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM98 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM99 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM100 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM101 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM102 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM103 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM104 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM105 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM106 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM107 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM108 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM109 = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM110 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM111 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM112 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM113 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM114 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM115 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM116 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM117 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM118 = New System.Windows.Forms.ToolStripMenuItem
        Me.ITEM119 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.editmenuitem = New System.Windows.Forms.ToolStripMenuItem
        Me.RefreshKlikTrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegisterKlikTrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LicenseAndDisclaimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShortcutBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutKlikTrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.settingsOKButton = New System.Windows.Forms.Button
        Me.settingsCancelButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.linkTextBox = New System.Windows.Forms.TextBox
        Me.itemNumberComboBox = New System.Windows.Forms.ComboBox
        Me.hotwordTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.settingsNextItemButton = New System.Windows.Forms.Button
        Me.settingsPreviousItemButton = New System.Windows.Forms.Button
        Me.settingsPreviousMenuButton = New System.Windows.Forms.Button
        Me.settingsNextMenuButton = New System.Windows.Forms.Button
        Me.menuNameTextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.MemCleanandReload = New System.Windows.Forms.Timer(Me.components)
        Me.Timerkey = New System.Windows.Forms.Timer(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.settingsSaveAndCloseButton = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.HelpOnKlikTrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrayContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'KlikTrayIcon
        '
        Me.KlikTrayIcon.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.KlikTrayIcon.BalloonTipText = "This is your requested alarm!"
        Me.KlikTrayIcon.BalloonTipTitle = "Alarm"
        Me.KlikTrayIcon.ContextMenuStrip = Me.TrayContextMenuStrip
        Me.KlikTrayIcon.Icon = CType(resources.GetObject("KlikTrayIcon.Icon"), System.Drawing.Icon)
        Me.KlikTrayIcon.Text = "KlikTray"
        Me.KlikTrayIcon.Visible = True
        '
        'TrayContextMenuStrip
        '
        Me.TrayContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU0, Me.MENU1, Me.MENU2, Me.MENU3, Me.MENU4, Me.MENU5, Me.MENU6, Me.MENU7, Me.MENU8, Me.MENU9, Me.MENU10, Me.MENU11, Me.ToolStripSeparator1, Me.SettingsToolStripMenuItem, Me.ShortcutBarToolStripMenuItem, Me.HelpOnKlikTrayToolStripMenuItem, Me.AboutKlikTrayToolStripMenuItem, Me.ExitToolStripMenuItem, Me.ToolStripSeparator2})
        Me.TrayContextMenuStrip.Name = "TrayContextMenuStrip"
        Me.TrayContextMenuStrip.Size = New System.Drawing.Size(160, 412)
        '
        'MENU0
        '
        Me.MENU0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ITEM0, Me.ITEM1, Me.ITEM2, Me.ITEM3, Me.ITEM4, Me.ITEM5, Me.ITEM6, Me.ITEM7, Me.ITEM8, Me.ITEM9})
        Me.MENU0.Name = "MENU0"
        Me.MENU0.Size = New System.Drawing.Size(159, 22)
        Me.MENU0.Text = "Menu A"
        '
        'ITEM0
        '
        Me.ITEM0.Name = "ITEM0"
        Me.ITEM0.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.ITEM0.Size = New System.Drawing.Size(135, 22)
        Me.ITEM0.Text = "1"
        '
        'ITEM1
        '
        Me.ITEM1.Name = "ITEM1"
        Me.ITEM1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.ITEM1.Size = New System.Drawing.Size(135, 22)
        Me.ITEM1.Text = "2"
        '
        'ITEM2
        '
        Me.ITEM2.Name = "ITEM2"
        Me.ITEM2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.ITEM2.Size = New System.Drawing.Size(135, 22)
        Me.ITEM2.Text = "3"
        '
        'ITEM3
        '
        Me.ITEM3.Name = "ITEM3"
        Me.ITEM3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.ITEM3.Size = New System.Drawing.Size(135, 22)
        Me.ITEM3.Text = "4"
        '
        'ITEM4
        '
        Me.ITEM4.Name = "ITEM4"
        Me.ITEM4.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.ITEM4.Size = New System.Drawing.Size(135, 22)
        Me.ITEM4.Text = "5"
        '
        'ITEM5
        '
        Me.ITEM5.Name = "ITEM5"
        Me.ITEM5.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.ITEM5.Size = New System.Drawing.Size(135, 22)
        Me.ITEM5.Text = "6"
        '
        'ITEM6
        '
        Me.ITEM6.Name = "ITEM6"
        Me.ITEM6.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.ITEM6.Size = New System.Drawing.Size(135, 22)
        Me.ITEM6.Text = "7"
        '
        'ITEM7
        '
        Me.ITEM7.Name = "ITEM7"
        Me.ITEM7.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D8), System.Windows.Forms.Keys)
        Me.ITEM7.Size = New System.Drawing.Size(135, 22)
        Me.ITEM7.Text = "8"
        '
        'ITEM8
        '
        Me.ITEM8.Name = "ITEM8"
        Me.ITEM8.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.ITEM8.Size = New System.Drawing.Size(135, 22)
        Me.ITEM8.Text = "9"
        '
        'ITEM9
        '
        Me.ITEM9.Name = "ITEM9"
        Me.ITEM9.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.ITEM9.Size = New System.Drawing.Size(135, 22)
        Me.ITEM9.Text = "10"
        '
        'MENU1
        '
        Me.MENU1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ITEM10, Me.ITEM11, Me.ITEM12, Me.ITEM13, Me.ITEM14, Me.ITEM15, Me.ITEM16, Me.ITEM17, Me.ITEM18, Me.ITEM19})
        Me.MENU1.Name = "MENU1"
        Me.MENU1.Size = New System.Drawing.Size(159, 22)
        Me.MENU1.Text = "Menu B"
        '
        'ITEM10
        '
        Me.ITEM10.Name = "ITEM10"
        Me.ITEM10.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.ITEM10.Size = New System.Drawing.Size(165, 22)
        Me.ITEM10.Text = "1"
        '
        'ITEM11
        '
        Me.ITEM11.Name = "ITEM11"
        Me.ITEM11.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.ITEM11.Size = New System.Drawing.Size(165, 22)
        Me.ITEM11.Text = "2"
        '
        'ITEM12
        '
        Me.ITEM12.Name = "ITEM12"
        Me.ITEM12.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.ITEM12.Size = New System.Drawing.Size(165, 22)
        Me.ITEM12.Text = "3"
        '
        'ITEM13
        '
        Me.ITEM13.Name = "ITEM13"
        Me.ITEM13.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.ITEM13.Size = New System.Drawing.Size(165, 22)
        Me.ITEM13.Text = "4"
        '
        'ITEM14
        '
        Me.ITEM14.Name = "ITEM14"
        Me.ITEM14.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.ITEM14.Size = New System.Drawing.Size(165, 22)
        Me.ITEM14.Text = "5"
        '
        'ITEM15
        '
        Me.ITEM15.Name = "ITEM15"
        Me.ITEM15.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.ITEM15.Size = New System.Drawing.Size(165, 22)
        Me.ITEM15.Text = "6"
        '
        'ITEM16
        '
        Me.ITEM16.Name = "ITEM16"
        Me.ITEM16.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.ITEM16.Size = New System.Drawing.Size(165, 22)
        Me.ITEM16.Text = "7"
        '
        'ITEM17
        '
        Me.ITEM17.Name = "ITEM17"
        Me.ITEM17.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.D8), System.Windows.Forms.Keys)
        Me.ITEM17.Size = New System.Drawing.Size(165, 22)
        Me.ITEM17.Text = "8"
        '
        'ITEM18
        '
        Me.ITEM18.Name = "ITEM18"
        Me.ITEM18.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.ITEM18.Size = New System.Drawing.Size(165, 22)
        Me.ITEM18.Text = "9"
        '
        'ITEM19
        '
        Me.ITEM19.Name = "ITEM19"
        Me.ITEM19.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.ITEM19.Size = New System.Drawing.Size(165, 22)
        Me.ITEM19.Text = "10"
        '
        'MENU2
        '
        Me.MENU2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ITEM20, Me.ITEM21, Me.ITEM22, Me.ITEM23, Me.ITEM24, Me.ITEM25, Me.ITEM26, Me.ITEM27, Me.ITEM28, Me.ITEM29})
        Me.MENU2.Name = "MENU2"
        Me.MENU2.Size = New System.Drawing.Size(159, 22)
        Me.MENU2.Text = "Menu C"
        '
        'ITEM20
        '
        Me.ITEM20.Name = "ITEM20"
        Me.ITEM20.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ITEM20.Size = New System.Drawing.Size(147, 22)
        Me.ITEM20.Text = "1"
        '
        'ITEM21
        '
        Me.ITEM21.Name = "ITEM21"
        Me.ITEM21.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.ITEM21.Size = New System.Drawing.Size(147, 22)
        Me.ITEM21.Text = "2"
        '
        'ITEM22
        '
        Me.ITEM22.Name = "ITEM22"
        Me.ITEM22.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.ITEM22.Size = New System.Drawing.Size(147, 22)
        Me.ITEM22.Text = "3"
        '
        'ITEM23
        '
        Me.ITEM23.Name = "ITEM23"
        Me.ITEM23.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ITEM23.Size = New System.Drawing.Size(147, 22)
        Me.ITEM23.Text = "4"
        '
        'ITEM24
        '
        Me.ITEM24.Name = "ITEM24"
        Me.ITEM24.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.ITEM24.Size = New System.Drawing.Size(147, 22)
        Me.ITEM24.Text = "5"
        '
        'ITEM25
        '
        Me.ITEM25.Name = "ITEM25"
        Me.ITEM25.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F6), System.Windows.Forms.Keys)
        Me.ITEM25.Size = New System.Drawing.Size(147, 22)
        Me.ITEM25.Text = "6"
        '
        'ITEM26
        '
        Me.ITEM26.Name = "ITEM26"
        Me.ITEM26.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys)
        Me.ITEM26.Size = New System.Drawing.Size(147, 22)
        Me.ITEM26.Text = "7"
        '
        'ITEM27
        '
        Me.ITEM27.Name = "ITEM27"
        Me.ITEM27.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F8), System.Windows.Forms.Keys)
        Me.ITEM27.Size = New System.Drawing.Size(147, 22)
        Me.ITEM27.Text = "8"
        '
        'ITEM28
        '
        Me.ITEM28.Name = "ITEM28"
        Me.ITEM28.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F9), System.Windows.Forms.Keys)
        Me.ITEM28.Size = New System.Drawing.Size(147, 22)
        Me.ITEM28.Text = "9"
        '
        'ITEM29
        '
        Me.ITEM29.Name = "ITEM29"
        Me.ITEM29.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F10), System.Windows.Forms.Keys)
        Me.ITEM29.Size = New System.Drawing.Size(147, 22)
        Me.ITEM29.Text = "10"
        '
        'MENU3
        '
        Me.MENU3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ITEM30, Me.ITEM31, Me.ITEM32, Me.ITEM33, Me.ITEM34, Me.ITEM35, Me.ITEM36, Me.ITEM37, Me.ITEM38, Me.ITEM39})
        Me.MENU3.Name = "MENU3"
        Me.MENU3.Size = New System.Drawing.Size(159, 22)
        Me.MENU3.Text = "Menu D"
        '
        'ITEM30
        '
        Me.ITEM30.Name = "ITEM30"
        Me.ITEM30.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ITEM30.Size = New System.Drawing.Size(177, 22)
        Me.ITEM30.Text = "1"
        '
        'ITEM31
        '
        Me.ITEM31.Name = "ITEM31"
        Me.ITEM31.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.ITEM31.Size = New System.Drawing.Size(177, 22)
        Me.ITEM31.Text = "2"
        '
        'ITEM32
        '
        Me.ITEM32.Name = "ITEM32"
        Me.ITEM32.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.ITEM32.Size = New System.Drawing.Size(177, 22)
        Me.ITEM32.Text = "3"
        '
        'ITEM33
        '
        Me.ITEM33.Name = "ITEM33"
        Me.ITEM33.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ITEM33.Size = New System.Drawing.Size(177, 22)
        Me.ITEM33.Text = "4"
        '
        'ITEM34
        '
        Me.ITEM34.Name = "ITEM34"
        Me.ITEM34.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.ITEM34.Size = New System.Drawing.Size(177, 22)
        Me.ITEM34.Text = "5"
        '
        'ITEM35
        '
        Me.ITEM35.Name = "ITEM35"
        Me.ITEM35.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F6), System.Windows.Forms.Keys)
        Me.ITEM35.Size = New System.Drawing.Size(177, 22)
        Me.ITEM35.Text = "6"
        '
        'ITEM36
        '
        Me.ITEM36.Name = "ITEM36"
        Me.ITEM36.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys)
        Me.ITEM36.Size = New System.Drawing.Size(177, 22)
        Me.ITEM36.Text = "7"
        '
        'ITEM37
        '
        Me.ITEM37.Name = "ITEM37"
        Me.ITEM37.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F8), System.Windows.Forms.Keys)
        Me.ITEM37.Size = New System.Drawing.Size(177, 22)
        Me.ITEM37.Text = "8"
        '
        'ITEM38
        '
        Me.ITEM38.Name = "ITEM38"
        Me.ITEM38.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F9), System.Windows.Forms.Keys)
        Me.ITEM38.Size = New System.Drawing.Size(177, 22)
        Me.ITEM38.Text = "9"
        '
        'ITEM39
        '
        Me.ITEM39.Name = "ITEM39"
        Me.ITEM39.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F10), System.Windows.Forms.Keys)
        Me.ITEM39.Size = New System.Drawing.Size(177, 22)
        Me.ITEM39.Text = "10"
        '
        'MENU4
        '
        Me.MENU4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ITEM40, Me.ITEM41, Me.ITEM42, Me.ITEM43, Me.ITEM44, Me.ITEM45, Me.ITEM46, Me.ITEM47, Me.ITEM48, Me.ITEM49})
        Me.MENU4.Name = "MENU4"
        Me.MENU4.Size = New System.Drawing.Size(159, 22)
        Me.MENU4.Text = "Menu E"
        '
        'ITEM40
        '
        Me.ITEM40.Name = "ITEM40"
        Me.ITEM40.Size = New System.Drawing.Size(97, 22)
        Me.ITEM40.Text = "1"
        '
        'ITEM41
        '
        Me.ITEM41.Name = "ITEM41"
        Me.ITEM41.Size = New System.Drawing.Size(97, 22)
        Me.ITEM41.Text = "2"
        '
        'ITEM42
        '
        Me.ITEM42.Name = "ITEM42"
        Me.ITEM42.Size = New System.Drawing.Size(97, 22)
        Me.ITEM42.Text = "3"
        '
        'ITEM43
        '
        Me.ITEM43.Name = "ITEM43"
        Me.ITEM43.Size = New System.Drawing.Size(97, 22)
        Me.ITEM43.Text = "4"
        '
        'ITEM44
        '
        Me.ITEM44.Name = "ITEM44"
        Me.ITEM44.Size = New System.Drawing.Size(97, 22)
        Me.ITEM44.Text = "5"
        '
        'ITEM45
        '
        Me.ITEM45.Name = "ITEM45"
        Me.ITEM45.Size = New System.Drawing.Size(97, 22)
        Me.ITEM45.Text = "6"
        '
        'ITEM46
        '
        Me.ITEM46.Name = "ITEM46"
        Me.ITEM46.Size = New System.Drawing.Size(97, 22)
        Me.ITEM46.Text = "7"
        '
        'ITEM47
        '
        Me.ITEM47.Name = "ITEM47"
        Me.ITEM47.Size = New System.Drawing.Size(97, 22)
        Me.ITEM47.Text = "8"
        '
        'ITEM48
        '
        Me.ITEM48.Name = "ITEM48"
        Me.ITEM48.Size = New System.Drawing.Size(97, 22)
        Me.ITEM48.Text = "9"
        '
        'ITEM49
        '
        Me.ITEM49.Name = "ITEM49"
        Me.ITEM49.Size = New System.Drawing.Size(97, 22)
        Me.ITEM49.Text = "10"
        '
        'MENU5
        '
        Me.MENU5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ITEM50, Me.ITEM51, Me.ITEM52, Me.ITEM53, Me.ITEM54, Me.ITEM55, Me.ITEM56, Me.ITEM57, Me.ITEM58, Me.ITEM59})
        Me.MENU5.Name = "MENU5"
        Me.MENU5.Size = New System.Drawing.Size(159, 22)
        Me.MENU5.Text = "Menu F"
        '
        'ITEM50
        '
        Me.ITEM50.Name = "ITEM50"
        Me.ITEM50.Size = New System.Drawing.Size(97, 22)
        Me.ITEM50.Text = "1"
        '
        'ITEM51
        '
        Me.ITEM51.Name = "ITEM51"
        Me.ITEM51.Size = New System.Drawing.Size(97, 22)
        Me.ITEM51.Text = "2"
        '
        'ITEM52
        '
        Me.ITEM52.Name = "ITEM52"
        Me.ITEM52.Size = New System.Drawing.Size(97, 22)
        Me.ITEM52.Text = "3"
        '
        'ITEM53
        '
        Me.ITEM53.Name = "ITEM53"
        Me.ITEM53.Size = New System.Drawing.Size(97, 22)
        Me.ITEM53.Text = "4"
        '
        'ITEM54
        '
        Me.ITEM54.Name = "ITEM54"
        Me.ITEM54.Size = New System.Drawing.Size(97, 22)
        Me.ITEM54.Text = "5"
        '
        'ITEM55
        '
        Me.ITEM55.Name = "ITEM55"
        Me.ITEM55.Size = New System.Drawing.Size(97, 22)
        Me.ITEM55.Text = "6"
        '
        'ITEM56
        '
        Me.ITEM56.Name = "ITEM56"
        Me.ITEM56.Size = New System.Drawing.Size(97, 22)
        Me.ITEM56.Text = "7"
        '
        'ITEM57
        '
        Me.ITEM57.Name = "ITEM57"
        Me.ITEM57.Size = New System.Drawing.Size(97, 22)
        Me.ITEM57.Text = "8"
        '
        'ITEM58
        '
        Me.ITEM58.Name = "ITEM58"
        Me.ITEM58.Size = New System.Drawing.Size(97, 22)
        Me.ITEM58.Text = "9"
        '
        'ITEM59
        '
        Me.ITEM59.Name = "ITEM59"
        Me.ITEM59.Size = New System.Drawing.Size(97, 22)
        Me.ITEM59.Text = "10"
        '
        'MENU6
        '
        Me.MENU6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ITEM60, Me.ITEM61, Me.ITEM62, Me.ITEM63, Me.ITEM64, Me.ITEM65, Me.ITEM66, Me.ITEM67, Me.ITEM68, Me.ITEM69})
        Me.MENU6.Name = "MENU6"
        Me.MENU6.Size = New System.Drawing.Size(159, 22)
        Me.MENU6.Text = "Menu G"
        '
        'ITEM60
        '
        Me.ITEM60.Name = "ITEM60"
        Me.ITEM60.Size = New System.Drawing.Size(97, 22)
        Me.ITEM60.Text = "1"
        '
        'ITEM61
        '
        Me.ITEM61.Name = "ITEM61"
        Me.ITEM61.Size = New System.Drawing.Size(97, 22)
        Me.ITEM61.Text = "2"
        '
        'ITEM62
        '
        Me.ITEM62.Name = "ITEM62"
        Me.ITEM62.Size = New System.Drawing.Size(97, 22)
        Me.ITEM62.Text = "3"
        '
        'ITEM63
        '
        Me.ITEM63.Name = "ITEM63"
        Me.ITEM63.Size = New System.Drawing.Size(97, 22)
        Me.ITEM63.Text = "4"
        '
        'ITEM64
        '
        Me.ITEM64.Name = "ITEM64"
        Me.ITEM64.Size = New System.Drawing.Size(97, 22)
        Me.ITEM64.Text = "5"
        '
        'ITEM65
        '
        Me.ITEM65.Name = "ITEM65"
        Me.ITEM65.Size = New System.Drawing.Size(97, 22)
        Me.ITEM65.Text = "6"
        '
        'ITEM66
        '
        Me.ITEM66.Name = "ITEM66"
        Me.ITEM66.Size = New System.Drawing.Size(97, 22)
        Me.ITEM66.Text = "7"
        '
        'ITEM67
        '
        Me.ITEM67.Name = "ITEM67"
        Me.ITEM67.Size = New System.Drawing.Size(97, 22)
        Me.ITEM67.Text = "8"
        '
        'ITEM68
        '
        Me.ITEM68.Name = "ITEM68"
        Me.ITEM68.Size = New System.Drawing.Size(97, 22)
        Me.ITEM68.Text = "9"
        '
        'ITEM69
        '
        Me.ITEM69.Name = "ITEM69"
        Me.ITEM69.Size = New System.Drawing.Size(97, 22)
        Me.ITEM69.Text = "10"
        '
        'MENU7
        '
        Me.MENU7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ITEM70, Me.ITEM71, Me.ITEM72, Me.ITEM73, Me.ITEM74, Me.ITEM75, Me.ITEM76, Me.ITEM77, Me.ITEM78, Me.ITEM79})
        Me.MENU7.Name = "MENU7"
        Me.MENU7.Size = New System.Drawing.Size(159, 22)
        Me.MENU7.Text = "Menu H"
        '
        'ITEM70
        '
        Me.ITEM70.Name = "ITEM70"
        Me.ITEM70.Size = New System.Drawing.Size(97, 22)
        Me.ITEM70.Text = "1"
        '
        'ITEM71
        '
        Me.ITEM71.Name = "ITEM71"
        Me.ITEM71.Size = New System.Drawing.Size(97, 22)
        Me.ITEM71.Text = "2"
        '
        'ITEM72
        '
        Me.ITEM72.Name = "ITEM72"
        Me.ITEM72.Size = New System.Drawing.Size(97, 22)
        Me.ITEM72.Text = "3"
        '
        'ITEM73
        '
        Me.ITEM73.Name = "ITEM73"
        Me.ITEM73.Size = New System.Drawing.Size(97, 22)
        Me.ITEM73.Text = "4"
        '
        'ITEM74
        '
        Me.ITEM74.Name = "ITEM74"
        Me.ITEM74.Size = New System.Drawing.Size(97, 22)
        Me.ITEM74.Text = "5"
        '
        'ITEM75
        '
        Me.ITEM75.Name = "ITEM75"
        Me.ITEM75.Size = New System.Drawing.Size(97, 22)
        Me.ITEM75.Text = "6"
        '
        'ITEM76
        '
        Me.ITEM76.Name = "ITEM76"
        Me.ITEM76.Size = New System.Drawing.Size(97, 22)
        Me.ITEM76.Text = "7"
        '
        'ITEM77
        '
        Me.ITEM77.Name = "ITEM77"
        Me.ITEM77.Size = New System.Drawing.Size(97, 22)
        Me.ITEM77.Text = "8"
        '
        'ITEM78
        '
        Me.ITEM78.Name = "ITEM78"
        Me.ITEM78.Size = New System.Drawing.Size(97, 22)
        Me.ITEM78.Text = "9"
        '
        'ITEM79
        '
        Me.ITEM79.Name = "ITEM79"
        Me.ITEM79.Size = New System.Drawing.Size(97, 22)
        Me.ITEM79.Text = "10"
        '
        'MENU8
        '
        Me.MENU8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ITEM80, Me.ITEM81, Me.ITEM82, Me.ITEM83, Me.ITEM84, Me.ITEM85, Me.ITEM86, Me.ITEM87, Me.ITEM88, Me.ITEM89})
        Me.MENU8.Name = "MENU8"
        Me.MENU8.Size = New System.Drawing.Size(159, 22)
        Me.MENU8.Text = "Menu I"
        '
        'ITEM80
        '
        Me.ITEM80.Name = "ITEM80"
        Me.ITEM80.Size = New System.Drawing.Size(97, 22)
        Me.ITEM80.Text = "1"
        '
        'ITEM81
        '
        Me.ITEM81.Name = "ITEM81"
        Me.ITEM81.Size = New System.Drawing.Size(97, 22)
        Me.ITEM81.Text = "2"
        '
        'ITEM82
        '
        Me.ITEM82.Name = "ITEM82"
        Me.ITEM82.Size = New System.Drawing.Size(97, 22)
        Me.ITEM82.Text = "3"
        '
        'ITEM83
        '
        Me.ITEM83.Name = "ITEM83"
        Me.ITEM83.Size = New System.Drawing.Size(97, 22)
        Me.ITEM83.Text = "4"
        '
        'ITEM84
        '
        Me.ITEM84.Name = "ITEM84"
        Me.ITEM84.Size = New System.Drawing.Size(97, 22)
        Me.ITEM84.Text = "5"
        '
        'ITEM85
        '
        Me.ITEM85.Name = "ITEM85"
        Me.ITEM85.Size = New System.Drawing.Size(97, 22)
        Me.ITEM85.Text = "6"
        '
        'ITEM86
        '
        Me.ITEM86.Name = "ITEM86"
        Me.ITEM86.Size = New System.Drawing.Size(97, 22)
        Me.ITEM86.Text = "7"
        '
        'ITEM87
        '
        Me.ITEM87.Name = "ITEM87"
        Me.ITEM87.Size = New System.Drawing.Size(97, 22)
        Me.ITEM87.Text = "8"
        '
        'ITEM88
        '
        Me.ITEM88.Name = "ITEM88"
        Me.ITEM88.Size = New System.Drawing.Size(97, 22)
        Me.ITEM88.Text = "9"
        '
        'ITEM89
        '
        Me.ITEM89.Name = "ITEM89"
        Me.ITEM89.Size = New System.Drawing.Size(97, 22)
        Me.ITEM89.Text = "10"
        '
        'MENU9
        '
        Me.MENU9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ITEM90, Me.ITEM91, Me.ITEM92, Me.ITEM93, Me.ITEM94, Me.ITEM95, Me.ITEM96, Me.ITEM97, Me.ITEM98, Me.ITEM99})
        Me.MENU9.Name = "MENU9"
        Me.MENU9.Size = New System.Drawing.Size(159, 22)
        Me.MENU9.Text = "Menu J"
        '
        'ITEM90
        '
        Me.ITEM90.Name = "ITEM90"
        Me.ITEM90.Size = New System.Drawing.Size(97, 22)
        Me.ITEM90.Text = "1"
        '
        'ITEM91
        '
        Me.ITEM91.Name = "ITEM91"
        Me.ITEM91.Size = New System.Drawing.Size(97, 22)
        Me.ITEM91.Text = "2"
        '
        'ITEM92
        '
        Me.ITEM92.Name = "ITEM92"
        Me.ITEM92.Size = New System.Drawing.Size(97, 22)
        Me.ITEM92.Text = "3"
        '
        'ITEM93
        '
        Me.ITEM93.Name = "ITEM93"
        Me.ITEM93.Size = New System.Drawing.Size(97, 22)
        Me.ITEM93.Text = "4"
        '
        'ITEM94
        '
        Me.ITEM94.Name = "ITEM94"
        Me.ITEM94.Size = New System.Drawing.Size(97, 22)
        Me.ITEM94.Text = "5"
        '
        'ITEM95
        '
        Me.ITEM95.Name = "ITEM95"
        Me.ITEM95.Size = New System.Drawing.Size(97, 22)
        Me.ITEM95.Text = "6"
        '
        'ITEM96
        '
        Me.ITEM96.Name = "ITEM96"
        Me.ITEM96.Size = New System.Drawing.Size(97, 22)
        Me.ITEM96.Text = "7"
        '
        'ITEM97
        '
        Me.ITEM97.Name = "ITEM97"
        Me.ITEM97.Size = New System.Drawing.Size(97, 22)
        Me.ITEM97.Text = "8"
        '
        'ITEM98
        '
        Me.ITEM98.Name = "ITEM98"
        Me.ITEM98.Size = New System.Drawing.Size(97, 22)
        Me.ITEM98.Text = "9"
        '
        'ITEM99
        '
        Me.ITEM99.Name = "ITEM99"
        Me.ITEM99.Size = New System.Drawing.Size(97, 22)
        Me.ITEM99.Text = "10"
        '
        'MENU10
        '
        Me.MENU10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ITEM100, Me.ITEM101, Me.ITEM102, Me.ITEM103, Me.ITEM104, Me.ITEM105, Me.ITEM106, Me.ITEM107, Me.ITEM108, Me.ITEM109})
        Me.MENU10.Name = "MENU10"
        Me.MENU10.Size = New System.Drawing.Size(159, 22)
        Me.MENU10.Text = "Menu K"
        '
        'ITEM100
        '
        Me.ITEM100.Name = "ITEM100"
        Me.ITEM100.Size = New System.Drawing.Size(97, 22)
        Me.ITEM100.Text = "1"
        '
        'ITEM101
        '
        Me.ITEM101.Name = "ITEM101"
        Me.ITEM101.Size = New System.Drawing.Size(97, 22)
        Me.ITEM101.Text = "2"
        '
        'ITEM102
        '
        Me.ITEM102.Name = "ITEM102"
        Me.ITEM102.Size = New System.Drawing.Size(97, 22)
        Me.ITEM102.Text = "3"
        '
        'ITEM103
        '
        Me.ITEM103.Name = "ITEM103"
        Me.ITEM103.Size = New System.Drawing.Size(97, 22)
        Me.ITEM103.Text = "4"
        '
        'ITEM104
        '
        Me.ITEM104.Name = "ITEM104"
        Me.ITEM104.Size = New System.Drawing.Size(97, 22)
        Me.ITEM104.Text = "5"
        '
        'ITEM105
        '
        Me.ITEM105.Name = "ITEM105"
        Me.ITEM105.Size = New System.Drawing.Size(97, 22)
        Me.ITEM105.Text = "6"
        '
        'ITEM106
        '
        Me.ITEM106.Name = "ITEM106"
        Me.ITEM106.Size = New System.Drawing.Size(97, 22)
        Me.ITEM106.Text = "7"
        '
        'ITEM107
        '
        Me.ITEM107.Name = "ITEM107"
        Me.ITEM107.Size = New System.Drawing.Size(97, 22)
        Me.ITEM107.Text = "8"
        '
        'ITEM108
        '
        Me.ITEM108.Name = "ITEM108"
        Me.ITEM108.Size = New System.Drawing.Size(97, 22)
        Me.ITEM108.Text = "9"
        '
        'ITEM109
        '
        Me.ITEM109.Name = "ITEM109"
        Me.ITEM109.Size = New System.Drawing.Size(97, 22)
        Me.ITEM109.Text = "10"
        '
        'MENU11
        '
        Me.MENU11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ITEM110, Me.ITEM111, Me.ITEM112, Me.ITEM113, Me.ITEM114, Me.ITEM115, Me.ITEM116, Me.ITEM117, Me.ITEM118, Me.ITEM119})
        Me.MENU11.Name = "MENU11"
        Me.MENU11.Size = New System.Drawing.Size(159, 22)
        Me.MENU11.Text = "Menu L"
        '
        'ITEM110
        '
        Me.ITEM110.Name = "ITEM110"
        Me.ITEM110.Size = New System.Drawing.Size(97, 22)
        Me.ITEM110.Text = "1"
        '
        'ITEM111
        '
        Me.ITEM111.Name = "ITEM111"
        Me.ITEM111.Size = New System.Drawing.Size(97, 22)
        Me.ITEM111.Text = "2"
        '
        'ITEM112
        '
        Me.ITEM112.Name = "ITEM112"
        Me.ITEM112.Size = New System.Drawing.Size(97, 22)
        Me.ITEM112.Text = "3"
        '
        'ITEM113
        '
        Me.ITEM113.Name = "ITEM113"
        Me.ITEM113.Size = New System.Drawing.Size(97, 22)
        Me.ITEM113.Text = "4"
        '
        'ITEM114
        '
        Me.ITEM114.Name = "ITEM114"
        Me.ITEM114.Size = New System.Drawing.Size(97, 22)
        Me.ITEM114.Text = "5"
        '
        'ITEM115
        '
        Me.ITEM115.Name = "ITEM115"
        Me.ITEM115.Size = New System.Drawing.Size(97, 22)
        Me.ITEM115.Text = "6"
        '
        'ITEM116
        '
        Me.ITEM116.Name = "ITEM116"
        Me.ITEM116.Size = New System.Drawing.Size(97, 22)
        Me.ITEM116.Text = "7"
        '
        'ITEM117
        '
        Me.ITEM117.Name = "ITEM117"
        Me.ITEM117.Size = New System.Drawing.Size(97, 22)
        Me.ITEM117.Text = "8"
        '
        'ITEM118
        '
        Me.ITEM118.Name = "ITEM118"
        Me.ITEM118.Size = New System.Drawing.Size(97, 22)
        Me.ITEM118.Text = "9"
        '
        'ITEM119
        '
        Me.ITEM119.Name = "ITEM119"
        Me.ITEM119.Size = New System.Drawing.Size(97, 22)
        Me.ITEM119.Text = "10"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(156, 6)
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.editmenuitem, Me.RefreshKlikTrayToolStripMenuItem, Me.RegisterKlikTrayToolStripMenuItem, Me.LicenseAndDisclaimerToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'editmenuitem
        '
        Me.editmenuitem.Name = "editmenuitem"
        Me.editmenuitem.Size = New System.Drawing.Size(194, 22)
        Me.editmenuitem.Text = "Edit Buttons"
        '
        'RefreshKlikTrayToolStripMenuItem
        '
        Me.RefreshKlikTrayToolStripMenuItem.Name = "RefreshKlikTrayToolStripMenuItem"
        Me.RefreshKlikTrayToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.RefreshKlikTrayToolStripMenuItem.Text = "Refresh KlikTray"
        '
        'RegisterKlikTrayToolStripMenuItem
        '
        Me.RegisterKlikTrayToolStripMenuItem.Name = "RegisterKlikTrayToolStripMenuItem"
        Me.RegisterKlikTrayToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.RegisterKlikTrayToolStripMenuItem.Text = "Register KlikTray"
        '
        'LicenseAndDisclaimerToolStripMenuItem
        '
        Me.LicenseAndDisclaimerToolStripMenuItem.Name = "LicenseAndDisclaimerToolStripMenuItem"
        Me.LicenseAndDisclaimerToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.LicenseAndDisclaimerToolStripMenuItem.Text = "License and Disclaimer "
        '
        'ShortcutBarToolStripMenuItem
        '
        Me.ShortcutBarToolStripMenuItem.Name = "ShortcutBarToolStripMenuItem"
        Me.ShortcutBarToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ShortcutBarToolStripMenuItem.Text = "Shortcut Bar"
        '
        'AboutKlikTrayToolStripMenuItem
        '
        Me.AboutKlikTrayToolStripMenuItem.Name = "AboutKlikTrayToolStripMenuItem"
        Me.AboutKlikTrayToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.AboutKlikTrayToolStripMenuItem.Text = "About KlikTray"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ExitToolStripMenuItem.Text = "Close KlikTray"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(156, 6)
        '
        'settingsOKButton
        '
        Me.settingsOKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.settingsOKButton.Location = New System.Drawing.Point(209, 420)
        Me.settingsOKButton.Margin = New System.Windows.Forms.Padding(4)
        Me.settingsOKButton.Name = "settingsOKButton"
        Me.settingsOKButton.Size = New System.Drawing.Size(152, 28)
        Me.settingsOKButton.TabIndex = 8
        Me.settingsOKButton.Text = "Save Changes"
        '
        'settingsCancelButton
        '
        Me.settingsCancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.settingsCancelButton.Location = New System.Drawing.Point(116, 420)
        Me.settingsCancelButton.Margin = New System.Windows.Forms.Padding(4)
        Me.settingsCancelButton.Name = "settingsCancelButton"
        Me.settingsCancelButton.Size = New System.Drawing.Size(85, 28)
        Me.settingsCancelButton.TabIndex = 9
        Me.settingsCancelButton.Text = "Close"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(283, 40)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Item Number"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 210)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(614, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Step 3: Type the web address, email address, or copy/paste text you want to laun" & _
            "ch/paste below"
        '
        'linkTextBox
        '
        Me.linkTextBox.AllowDrop = True
        Me.linkTextBox.Location = New System.Drawing.Point(116, 268)
        Me.linkTextBox.Multiline = True
        Me.linkTextBox.Name = "linkTextBox"
        Me.linkTextBox.Size = New System.Drawing.Size(452, 136)
        Me.linkTextBox.TabIndex = 7
        '
        'itemNumberComboBox
        '
        Me.itemNumberComboBox.FormattingEnabled = True
        Me.itemNumberComboBox.Location = New System.Drawing.Point(387, 36)
        Me.itemNumberComboBox.Name = "itemNumberComboBox"
        Me.itemNumberComboBox.Size = New System.Drawing.Size(124, 24)
        Me.itemNumberComboBox.TabIndex = 1
        '
        'hotwordTextBox
        '
        Me.hotwordTextBox.Location = New System.Drawing.Point(116, 173)
        Me.hotwordTextBox.Name = "hotwordTextBox"
        Me.hotwordTextBox.Size = New System.Drawing.Size(124, 23)
        Me.hotwordTextBox.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 108)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(588, 17)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Step 2: The  .hotword. below - this is the shortcut phrase used to launch (no per" & _
            "iods please)"
        '
        'settingsNextItemButton
        '
        Me.settingsNextItemButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.settingsNextItemButton.Location = New System.Drawing.Point(447, 66)
        Me.settingsNextItemButton.Name = "settingsNextItemButton"
        Me.settingsNextItemButton.Size = New System.Drawing.Size(60, 23)
        Me.settingsNextItemButton.TabIndex = 5
        Me.settingsNextItemButton.Text = ">"
        Me.settingsNextItemButton.UseVisualStyleBackColor = True
        '
        'settingsPreviousItemButton
        '
        Me.settingsPreviousItemButton.Location = New System.Drawing.Point(387, 66)
        Me.settingsPreviousItemButton.Name = "settingsPreviousItemButton"
        Me.settingsPreviousItemButton.Size = New System.Drawing.Size(60, 23)
        Me.settingsPreviousItemButton.TabIndex = 4
        Me.settingsPreviousItemButton.Text = "<"
        Me.settingsPreviousItemButton.UseVisualStyleBackColor = True
        '
        'settingsPreviousMenuButton
        '
        Me.settingsPreviousMenuButton.Location = New System.Drawing.Point(125, 66)
        Me.settingsPreviousMenuButton.Name = "settingsPreviousMenuButton"
        Me.settingsPreviousMenuButton.Size = New System.Drawing.Size(60, 23)
        Me.settingsPreviousMenuButton.TabIndex = 3
        Me.settingsPreviousMenuButton.Text = "<<"
        Me.settingsPreviousMenuButton.UseVisualStyleBackColor = True
        '
        'settingsNextMenuButton
        '
        Me.settingsNextMenuButton.Location = New System.Drawing.Point(185, 66)
        Me.settingsNextMenuButton.Name = "settingsNextMenuButton"
        Me.settingsNextMenuButton.Size = New System.Drawing.Size(60, 23)
        Me.settingsNextMenuButton.TabIndex = 6
        Me.settingsNextMenuButton.Text = ">>"
        Me.settingsNextMenuButton.UseVisualStyleBackColor = True
        '
        'menuNameTextBox
        '
        Me.menuNameTextBox.Location = New System.Drawing.Point(125, 37)
        Me.menuNameTextBox.Name = "menuNameTextBox"
        Me.menuNameTextBox.Size = New System.Drawing.Size(124, 23)
        Me.menuNameTextBox.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 41)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 17)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Menu Name"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(8, 288)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(88, 17)
        Me.RadioButton1.TabIndex = 16
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Web (http://)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(8, 308)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(104, 17)
        Me.RadioButton2.TabIndex = 17
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Secure (https://)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(8, 328)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton3.TabIndex = 19
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Email"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(8, 348)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton4.TabIndex = 18
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "FTP"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(8, 368)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(74, 17)
        Me.RadioButton5.TabIndex = 20
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "LAN/UNC"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(8, 388)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(105, 17)
        Me.RadioButton6.TabIndex = 21
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Copy/Paste Text"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 268)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Type of Link"
        '
        'MemCleanandReload
        '
        Me.MemCleanandReload.Enabled = True
        Me.MemCleanandReload.Interval = 3600000
        '
        'Timerkey
        '
        Me.Timerkey.Interval = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(70, 125)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(517, 16)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Just type a .hotword (with the period before and after) and the web page or text " & _
            "to paste"
        '
        'settingsSaveAndCloseButton
        '
        Me.settingsSaveAndCloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.settingsSaveAndCloseButton.Location = New System.Drawing.Point(369, 420)
        Me.settingsSaveAndCloseButton.Margin = New System.Windows.Forms.Padding(4)
        Me.settingsSaveAndCloseButton.Name = "settingsSaveAndCloseButton"
        Me.settingsSaveAndCloseButton.Size = New System.Drawing.Size(199, 28)
        Me.settingsSaveAndCloseButton.TabIndex = 25
        Me.settingsSaveAndCloseButton.Text = "Save and Close"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(70, 227)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(556, 17)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "NOTE: Be sure to choose the type of link you are creating from the choices on the" & _
            " left!)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(70, 142)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(534, 16)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "will magically appear ANYWHERE within windows!  (Keep the phrase short for easy us" & _
            "e!!)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 9)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(629, 17)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Step 1: Choose the menu item to edit (the left chooses the menu, the right the it" & _
            "ems within a menu)"
        '
        'HelpOnKlikTrayToolStripMenuItem
        '
        Me.HelpOnKlikTrayToolStripMenuItem.Name = "HelpOnKlikTrayToolStripMenuItem"
        Me.HelpOnKlikTrayToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.HelpOnKlikTrayToolStripMenuItem.Text = "Help on Kliktray"
        '
        'KlikSettingsForm
        '
        Me.AcceptButton = Me.settingsOKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.settingsCancelButton
        Me.ClientSize = New System.Drawing.Size(674, 493)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.menuNameTextBox)
        Me.Controls.Add(Me.settingsSaveAndCloseButton)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.RadioButton6)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.itemNumberComboBox)
        Me.Controls.Add(Me.linkTextBox)
        Me.Controls.Add(Me.settingsNextMenuButton)
        Me.Controls.Add(Me.settingsPreviousMenuButton)
        Me.Controls.Add(Me.settingsPreviousItemButton)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.settingsNextItemButton)
        Me.Controls.Add(Me.hotwordTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.settingsOKButton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.settingsCancelButton)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KlikSettingsForm"
        Me.ShowInTaskbar = False
        Me.Text = "KlikTray Settings Panel"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.TrayContextMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KlikTrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents settingsOKButton As System.Windows.Forms.Button
    Friend WithEvents settingsCancelButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TrayContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AboutKlikTrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents ITEM117 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM118 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM119 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents linkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents itemNumberComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MENU10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM101 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM102 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM103 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM104 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM105 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM106 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM107 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM108 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM109 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM70 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM71 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM72 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM73 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM74 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM76 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM77 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM78 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM79 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM80 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM81 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM82 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM83 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM84 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM85 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM86 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM87 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM88 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM89 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM90 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM91 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM92 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM93 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM94 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM95 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM96 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM97 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM98 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM45 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM47 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM51 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM52 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM53 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM54 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM55 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM56 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM57 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM58 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM59 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM60 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM61 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM62 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM63 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM64 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM65 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM66 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM67 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM68 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM69 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM99 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM110 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM111 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM112 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM113 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM114 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM115 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITEM116 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents editmenuitem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshKlikTrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterKlikTrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseAndDisclaimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortcutBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents hotwordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents settingsNextItemButton As System.Windows.Forms.Button
    Friend WithEvents settingsPreviousItemButton As System.Windows.Forms.Button
    Friend WithEvents settingsPreviousMenuButton As System.Windows.Forms.Button
    Friend WithEvents settingsNextMenuButton As System.Windows.Forms.Button
    Friend WithEvents menuNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MemCleanandReload As System.Windows.Forms.Timer
    Friend WithEvents Timerkey As System.Windows.Forms.Timer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents settingsSaveAndCloseButton As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents HelpOnKlikTrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
