<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' What the tests share: the message loop, the links that the xdg-open stand-in was asked to open,
''' and the panel and the dialogs, driven as a user drives them.
''' </summary>
Public Module Helpers
    ''' <summary>
    ''' Runs the message loop for a while, as Application.Run does in the program: DoEvents alone
    ''' would skip the shortcut keys.
    ''' </summary>
    Public Sub Pump(ByVal seconds As Double)
        Dim running As New ApplicationContext()
        Dim timer As New Timer With {.Interval = CInt(seconds * 1000)}
        AddHandler timer.Tick, Sub() running.ExitThread()
        timer.Start()
        Application.Run(running)
        timer.Dispose()
    End Sub

    ''' <summary>
    ''' The targets handed to xdg-open since the last call. The stand-in runs as a process of its
    ''' own, so this waits for it a little first.
    ''' </summary>
    Public Function Opened() As String()
        Dim log As String = Environment.GetEnvironmentVariable("XDG_OPEN_LOG")
        Pump(0.5)
        If Not IO.File.Exists(log) Then Return New String() {}
        Dim targets As String() = IO.File.ReadAllLines(log)
        IO.File.Delete(log)
        Return targets
    End Function

    ''' <summary>
    ''' Saves item n through the panel: Edit Buttons, >> to its menu, the item number to its item,
    ''' the three steps, then Save and Close.
    ''' </summary>
    Public Sub SaveItem(ByVal tray As KlikSettingsForm, ByVal n As Integer, ByVal hotword As String, ByVal link As String, ByVal linkType As Integer)
        tray.editmenuitem.PerformClick()
        For m As Integer = 1 To n \ 10
            tray.settingsNextMenuButton.PerformClick()
        Next
        tray.itemNumberComboBox.SelectedIndex = n Mod 10
        tray.hotwordTextBox.Text = hotword
        tray.linkTextBox.Text = link
        CType(tray.Controls("RadioButton" & linkType), RadioButton).Checked = True
        tray.settingsSaveAndCloseButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs action and answers each modal dialog that it opens: types answer into the dialog's text
    ''' box, if it has one, and presses OK. Returns each dialog's title and text, one a line.
    ''' </summary>
    Public Function AnswerDialogs(ByVal action As Action, Optional ByVal answer As String = "") As String
        Dim seen As New List(Of Form)
        Dim said As String = ""
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If Not dialog.Modal OrElse seen.Contains(dialog) Then Continue For
                    seen.Add(dialog)
                    ' Mono's message box draws its text itself and keeps it in this field.
                    Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    said &= dialog.Text & ": " & If(text Is Nothing, "", text.GetValue(dialog))
                    For Each control As Control In dialog.Controls
                        If TypeOf control Is Label Then said &= control.Text
                        If TypeOf control Is TextBox Then control.Text = answer
                    Next
                    said &= vbLf
                    dialog.DialogResult = DialogResult.OK
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return said
    End Function
End Module

''' <summary>
''' Each test starts a tray of its own with nothing saved, as on a first start.
''' </summary>
Public MustInherit Class TrayFixture
    Protected tray As KlikSettingsForm

    <SetUp>
    Public Sub StartTray()
        If GetSetting("KlikTray", "Settings", "rundisclaim", "") <> "" Then DeleteSetting("KlikTray")
        tray = New KlikSettingsForm()
        tray.Show()
        Pump(0.3)
        Opened()
    End Sub

    <TearDown>
    Public Sub CloseTray()
        tray.Dispose()
    End Sub
End Class
