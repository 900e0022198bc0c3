''' <summary>
''' Hotwords: keys pressed on the X server, in whichever window has the focus, as a user types.
''' </summary>
Public Class HotwordTests
    Inherits TrayFixture

    Private Sub Press(ByVal ParamArray keys As String())
        For Each key As String In keys
            Process.Start("xdotool", "keydown " & key).WaitForExit()
            Pump(0.05)
            Process.Start("xdotool", "keyup " & key).WaitForExit()
            Pump(0.05)
        Next
    End Sub

    <Test>
    Public Sub TypingAHotwordBetweenPeriodsOpensItsItem()
        SaveItem(tray, 57, "Go", "example.com/go", 1)
        Press("period", "g", "o", "period")
        Assert.That(Opened(), [Is].EqualTo({"http://example.com/go"}))
    End Sub

    <Test>
    Public Sub KeysThatDoNotEndInAHotwordBetweenPeriodsOpenNothing()
        SaveItem(tray, 0, "go", "example.com/go", 1)
        Press("period", "g", "o", "space")
        Press("g", "o", "period")
        Press("period", "g", "o", "x", "period")
        Assert.That(Opened(), [Is].Empty)
    End Sub
End Class
