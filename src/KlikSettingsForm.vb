''' <summary>
''' The tray icon and its settings panel. The program runs this form's default instance, which
''' hides itself on Load so that only the tray icon shows. MENU0-MENU11 hold ITEM0-ITEM119, ten
''' each, and item n is launched by setting Buttonval to n and calling Loadthebutton.
''' </summary>
Public Class KlikSettingsForm
    Public Buttonval As Integer

    ''' <summary>
    ''' SaveSetting keeps each menu's name under Menu, and each item's hotword, link and link type
    ''' under Hotword, Link and Type, keyed by its number. A type is the number of its RadioButton.
    ''' </summary>
    Private Const AppName As String = "KlikTray"
    Private ReadOnly prefixes() As String = {"", "http://", "https://", "mailto:", "ftp://"}
    Private hotwords(119) As String
    Private typed As String = ""
    ' The menu that the panel edits; the item number chooses the item within it.
    Private menuNumber As Integer

    Private Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Integer) As Short

    Private Sub KlikSettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For n As Integer = 0 To 119
            AddHandler TrayItem(n).Click, AddressOf TrayItem_Click
        Next
        For i As Integer = 1 To 10
            itemNumberComboBox.Items.Add(CStr(i))
        Next
        Reloadthemenu()
        If GetSetting(AppName, "Settings", "rundisclaim", "") = "" Then
            SaveSetting(AppName, "Settings", "rundisclaim", "1")
            Form5.Show()
        End If
        Timerkey.Enabled = True
        Me.BeginInvoke(New MethodInvoker(AddressOf Hide))
    End Sub

    Private Function TrayItem(ByVal n As Integer) As ToolStripItem
        Return CType(TrayContextMenuStrip.Items(n \ 10), ToolStripMenuItem).DropDownItems(n Mod 10)
    End Function

    ''' <summary>
    ''' Reads the saved names and hotwords into the tray menu. A menu without a saved name shows its
    ''' designer text, Menu A to Menu L; an item without a hotword shows its number in its menu.
    ''' </summary>
    Private Sub Reloadthemenu()
        For m As Integer = 0 To 11
            TrayContextMenuStrip.Items(m).Text = GetSetting(AppName, "Menu", m, "Menu " & Chr(65 + m))
        Next
        For n As Integer = 0 To 119
            hotwords(n) = GetSetting(AppName, "Hotword", n, "")
            TrayItem(n).Text = IIf(hotwords(n) = "", CStr(n Mod 10 + 1), hotwords(n))
        Next
    End Sub

    Private Sub TrayItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Buttonval = CInt(CType(sender, ToolStripItem).Name.Substring(4))
        Loadthebutton()
    End Sub

    ''' <summary>
    ''' Launches item Buttonval. Web, Secure, Email and FTP links get their type's prefix unless they
    ''' have it; a LAN/UNC path opens as it is; Copy/Paste Text is pasted into the focused window.
    ''' Mono's Process.Start can't open an address, so on Mono xdg-open opens it.
    ''' </summary>
    Public Sub Loadthebutton()
        Dim link As String = GetSetting(AppName, "Link", Buttonval, "")
        Dim linkType As Integer = CInt(GetSetting(AppName, "Type", Buttonval, "1"))
        If link = "" Then Exit Sub
        If linkType = 6 Then
            Clipboard.SetText(link)
            SendKeys.Send("^v")
            Exit Sub
        End If
        If linkType < 5 AndAlso Not link.ToLower.StartsWith(prefixes(linkType)) Then link = prefixes(linkType) & link
        If Type.GetType("Mono.Runtime") Is Nothing Then
            Process.Start(link)
        Else
            Process.Start("xdg-open", Chr(34) & link & Chr(34))
        End If
    End Sub

    ''' <summary>
    ''' Keeps the last keys typed in any window and launches the item whose .hotword. they end in.
    ''' The period's virtual key is Keys.OemPeriod; a letter's or a digit's is its own code.
    ''' </summary>
    Private Sub Timerkey_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timerkey.Tick
        Dim keyed As Boolean = False
        For Each key As Char In "ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789."
            If GetAsyncKeyState(IIf(key = ".", Keys.OemPeriod, AscW(key))) And 1 Then
                typed = Strings.Right(typed & key, 80)
                keyed = True
            End If
        Next
        ' Only a key typed in this tick can complete a hotword.
        If Not keyed Then Exit Sub
        For n As Integer = 0 To 119
            If hotwords(n) <> "" AndAlso typed.EndsWith("." & hotwords(n).ToUpper & ".") Then
                typed = ""
                Buttonval = n
                Loadthebutton()
            End If
        Next
    End Sub

    Private Sub ShortcutBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortcutBarToolStripMenuItem.Click
        Form1.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        KlikTrayIcon.Visible = False
        End
    End Sub

    Private Sub editmenuitem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editmenuitem.Click
        menuNumber = 0
        itemNumberComboBox.SelectedIndex = 0
        Showthemenu()
        Me.WindowState = FormWindowState.Normal
        Me.Show()
        Me.Activate()
    End Sub

    Private Sub Showthemenu()
        menuNameTextBox.Text = TrayContextMenuStrip.Items(menuNumber).Text
        Showtheitem()
    End Sub

    ''' <summary>
    ''' Fills the panel with the saved values of the item that the menu arrows and the item number
    ''' choose.
    ''' </summary>
    Private Sub Showtheitem()
        Dim n As Integer = menuNumber * 10 + itemNumberComboBox.SelectedIndex
        hotwordTextBox.Text = hotwords(n)
        linkTextBox.Text = GetSetting(AppName, "Link", n, "")
        CType(Controls("RadioButton" & GetSetting(AppName, "Type", n, "1")), RadioButton).Checked = True
    End Sub

    Private Sub Savetheitem()
        Dim n As Integer = menuNumber * 10 + itemNumberComboBox.SelectedIndex
        SaveSetting(AppName, "Menu", menuNumber, menuNameTextBox.Text)
        SaveSetting(AppName, "Hotword", n, hotwordTextBox.Text.Replace(".", ""))
        SaveSetting(AppName, "Link", n, linkTextBox.Text)
        For t As Integer = 1 To 6
            If CType(Controls("RadioButton" & t), RadioButton).Checked Then SaveSetting(AppName, "Type", n, t)
        Next
        Reloadthemenu()
    End Sub

    Private Sub settingsPreviousMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settingsPreviousMenuButton.Click
        If menuNumber > 0 Then menuNumber -= 1
        Showthemenu()
    End Sub

    Private Sub settingsNextMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settingsNextMenuButton.Click
        If menuNumber < 11 Then menuNumber += 1
        Showthemenu()
    End Sub

    Private Sub settingsPreviousItemButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settingsPreviousItemButton.Click
        If itemNumberComboBox.SelectedIndex > 0 Then itemNumberComboBox.SelectedIndex -= 1
    End Sub

    Private Sub settingsNextItemButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settingsNextItemButton.Click
        If itemNumberComboBox.SelectedIndex < 9 Then itemNumberComboBox.SelectedIndex += 1
    End Sub

    Private Sub itemNumberComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itemNumberComboBox.SelectedIndexChanged
        Showtheitem()
    End Sub

    Private Sub settingsOKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settingsOKButton.Click
        Savetheitem()
    End Sub

    Private Sub settingsSaveAndCloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settingsSaveAndCloseButton.Click
        Savetheitem()
        Me.Hide()
    End Sub

    Private Sub settingsCancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settingsCancelButton.Click
        Me.Hide()
    End Sub

    Private Sub linkTextBox_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles linkTextBox.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub linkTextBox_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles linkTextBox.DragDrop
        linkTextBox.Text = e.Data.GetData(DataFormats.Text)
    End Sub

    ''' <summary>
    ''' Refresh and the hourly timer read the saved data again, so values saved elsewhere show.
    ''' </summary>
    Private Sub RefreshKlikTrayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshKlikTrayToolStripMenuItem.Click, MemCleanandReload.Tick
        Reloadthemenu()
        GC.Collect()
    End Sub

    Private Sub LicenseAndDisclaimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseAndDisclaimerToolStripMenuItem.Click
        Form5.Show()
    End Sub

    Private Sub HelpOnKlikTrayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpOnKlikTrayToolStripMenuItem.Click
        MsgBox("Menus A to L hold ten links each: click one to open its web page, email, FTP or network address, or to paste its text.  " & _
               "Settings > Edit Buttons names the menus and sets each item's hotword, link and type of link.  " & _
               "On the Shortcut Bar, Ctrl+1 to Ctrl+0 launch Menu A's items, Ctrl+Shift+1 to Ctrl+Shift+0 Menu B's, Ctrl+F1 to Ctrl+F10 Menu C's and Ctrl+Shift+F1 to Ctrl+Shift+F10 Menu D's.  " & _
               "Type an item's .hotword. (with the period before and after) in any window to launch it.", , "Help")
    End Sub

    Private Sub AboutKlikTrayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKlikTrayToolStripMenuItem.Click
        MsgBox("KlikTray version " & My.Application.Info.Version.ToString, , "About KlikTray")
    End Sub

    ''' <summary>
    ''' A left click opens the tray menu as a right click does. MouseClick tells the button, which
    ''' Mono's Click doesn't.
    ''' </summary>
    Private Sub KlikTrayIcon_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KlikTrayIcon.MouseClick
        If e.Button = MouseButtons.Left Then TrayContextMenuStrip.Show(Cursor.Position)
    End Sub

    Private Sub RegisterKlikTrayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterKlikTrayToolStripMenuItem.Click
        Dim code As String = InputBox("Enter your registration code", "Register KlikTray")
        If code = "" Then Exit Sub
        If RegistrationCheck.Accepts(code) Then
            MsgBox("Thank you for registering KlikTray", , "Register KlikTray")
        Else
            MsgBox("The registration code was not accepted", , "Register KlikTray")
        End If
    End Sub
End Class
