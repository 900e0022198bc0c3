''' <summary>
''' The tray's other items: Refresh and the hourly reload, the licence and the welcome, Help,
''' About and Register.
''' </summary>
Public Class TrayItemsTests
    Inherits TrayFixture

    <Test>
    Public Sub RefreshAndTheHourlyReloadShowWhatWasSavedElsewhere()
        Dim elsewhere As New KlikSettingsForm()
        elsewhere.Show()
        SaveItem(elsewhere, 0, "first", "example.com/1", 1)
        Assert.That(tray.ITEM0.Text, [Is].EqualTo("1"))
        tray.RefreshKlikTrayToolStripMenuItem.PerformClick()
        Assert.That(tray.ITEM0.Text, [Is].EqualTo("first"))
        SaveItem(elsewhere, 1, "second", "example.com/2", 1)
        tray.MemCleanandReload.Interval = 100
        Pump(0.3)
        Assert.That(tray.ITEM1.Text, [Is].EqualTo("second"))
        elsewhere.Dispose()
    End Sub

    <Test>
    Public Sub TheWelcomeShowsOnTheFirstStartOnlyAndIAgreeHidesIt()
        Dim welcome As Form = Application.OpenForms("Form5")
        Assert.That(welcome.Visible)
        CType(welcome.Controls("agreeButton"), Button).PerformClick()
        Assert.That(welcome.Visible, [Is].False)
        Dim later As New KlikSettingsForm()
        later.Show()
        Pump(0.3)
        Assert.That(welcome.Visible, [Is].False)
        later.Dispose()
    End Sub

    <Test>
    Public Sub LicenseAndDisclaimerShowsTheStatement()
        Dim statement As Form = Application.OpenForms("Form5")
        CType(statement.Controls("agreeButton"), Button).PerformClick()
        tray.LicenseAndDisclaimerToolStripMenuItem.PerformClick()
        Pump(0.3)
        Assert.That(statement.Visible)
        Assert.That(statement.Controls("DISCLAIM").Text, Does.Contain("DISCLAIMS ANY WARRANTIES"))
    End Sub

    <Test>
    Public Sub HelpSaysHowToUseTheMenusTheShortcutsAndHotwords()
        Dim said As String = AnswerDialogs(AddressOf tray.HelpOnKlikTrayToolStripMenuItem.PerformClick)
        Assert.That(said, Does.StartWith("Help: Menus A to L").And.Contain("Edit Buttons").And.Contain("Ctrl+Shift+F1").And.Contain(".hotword."))
    End Sub

    <Test>
    Public Sub AboutSaysTheNameAndVersion()
        Assert.That(AnswerDialogs(AddressOf tray.AboutKlikTrayToolStripMenuItem.PerformClick), [Is].EqualTo("About KlikTray: KlikTray version 1.0.0.0" & vbLf))
    End Sub

    <Test>
    Public Sub ARegistrationCodeIsRefusedAndAnEmptyBoxDoesNothing()
        Dim said As String = AnswerDialogs(AddressOf tray.RegisterKlikTrayToolStripMenuItem.PerformClick, "ABCD-1234")
        Assert.That(said, [Is].EqualTo("Register KlikTray: Enter your registration code" & vbLf & "Register KlikTray: The registration code was not accepted" & vbLf))
        said = AnswerDialogs(AddressOf tray.RegisterKlikTrayToolStripMenuItem.PerformClick)
        Assert.That(said, [Is].EqualTo("Register KlikTray: Enter your registration code" & vbLf))
    End Sub
End Class
