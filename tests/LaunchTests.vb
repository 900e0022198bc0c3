''' <summary>
''' Launching saved links from the tray, from the shortcut bar, and closing the program.
''' </summary>
Public Class LaunchTests
    Inherits TrayFixture

    <Test>
    Public Sub TrayItemOpensItsLinkWithItsTypesPrefix()
        SaveItem(tray, 0, "", "example.com/a", 1)
        tray.ITEM0.PerformClick()
        Assert.That(Opened(), [Is].EqualTo({"http://example.com/a"}))
    End Sub

    <Test>
    Public Sub PrefixIsAddedOnlyWhereMissingAndNeverToALanPath()
        SaveItem(tray, 1, "", "me@example.com", 3)
        SaveItem(tray, 2, "", "HTTPS://secure.example.com", 2)
        SaveItem(tray, 3, "", "//server/share/file.txt", 5)
        tray.ITEM1.PerformClick()
        tray.ITEM2.PerformClick()
        tray.ITEM3.PerformClick()
        Assert.That(Opened(), [Is].EquivalentTo({"mailto:me@example.com", "HTTPS://secure.example.com", "//server/share/file.txt"}))
    End Sub

    <Test>
    Public Sub CopyPasteTextGoesOnTheClipboardAndOpensNothing()
        SaveItem(tray, 4, "", "Kind regards", 6)
        tray.ITEM4.PerformClick()
        Pump(0.5)
        Assert.That(Clipboard.GetText(), [Is].EqualTo("Kind regards"))
        Assert.That(Opened(), [Is].Empty)
    End Sub

    <Test>
    Public Sub AnItemWithNoLinkOpensNothing()
        tray.ITEM5.PerformClick()
        Assert.That(Opened(), [Is].Empty)
    End Sub

    <Test>
    Public Sub CtrlOneOnTheShortcutBarOpensTheFirstItemOfMenuA()
        SaveItem(tray, 0, "", "example.com/first", 1)
        tray.ITEM0.PerformClick()
        Dim fromTheTray As String() = Opened()
        tray.ShortcutBarToolStripMenuItem.PerformClick()
        Pump(0.3)
        Process.Start("xdotool", "search --name ""KlikTray Bar"" windowfocus key ctrl+1").WaitForExit()
        Assert.That(Opened(), [Is].EqualTo(fromTheTray))
        Application.OpenForms("Form1").Hide()
    End Sub
End Class

''' <summary>
''' Closing runs the program as its own process, in a tray where its icon is the only one.
''' </summary>
Public Class CloseTests
    ''' <summary>
    ''' A right (3) or a left (1) click on the icon opens the tray menu, where Up then Return picks
    ''' its last item, Close.
    ''' </summary>
    <TestCase(3)>
    <TestCase(1)>
    Public Sub CloseFromTheMenuThatEitherClickOpensEndsTheProgram(ByVal button As Integer)
        Dim trayer As Process = Process.Start("trayer", "--edge bottom --align right --widthtype pixel --width 100 --height 32")
        Dim program As Process = Process.Start("mono", """" & GetType(KlikSettingsForm).Assembly.Location & """")
        Threading.Thread.Sleep(5000)
        ' The screen is 1024 by 768 (tests/run), so the icon sits in the bottom-right corner.
        Process.Start("xdotool", "mousemove 1010 748 click " & button).WaitForExit()
        Threading.Thread.Sleep(1000)
        Process.Start("xdotool", "key Up Return").WaitForExit()
        Dim ended As Boolean = program.WaitForExit(10000)
        If Not ended Then program.Kill()
        trayer.Kill()
        Assert.That(ended)
    End Sub
End Class
