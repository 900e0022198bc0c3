''' <summary>
''' The bar that relays the hidden menu's shortcut keys to KlikSettingsForm. It stays on top and
''' moves to the bottom-right corner each time it is activated.
''' </summary>
Public Class Form1


    ''' <summary>
    ''' Declare binds straight to the user32 export. hwnd is the window to reorder, and
    ''' hWndInsertAfter is either a real window handle or one of the special negative values that
    ''' SetTopmostWindow passes. The Integer result is nonzero when the call succeeds.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32" (ByVal hwnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer

    ''' <summary>
    ''' Changes only the Z-order. -1 lifts the window above all non-topmost windows and -2 returns
    ''' it to the normal band. Flags 3 combine SWP_NOSIZE and SWP_NOMOVE, so the zero position and
    ''' size arguments are ignored.
    ''' </summary>
    Public Sub SetTopmostWindow(ByVal hWnd As IntPtr, Optional ByVal topmost As Boolean = True)
        ' IIf evaluates both New IntPtr expressions and returns Object, which is converted back to
        ' IntPtr for the call. Neither branch has side effects, so building both does no harm. The
        ' result of SetWindowPos is not read, so the sub returns the same way whether or not the
        ' Z-order changed.
        SetWindowPos(hWnd, IIf(topmost, New IntPtr(-1), New IntPtr(-2)), 0, 0, 0, 0, 3)
    End Sub

    ''' <summary>
    ''' Runs on every activation, so the bar returns to the corner even after being dragged away or
    ''' after the taskbar moves.
    ''' </summary>
    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Uses the default topmost = True. Setting the topmost band again on each activation keeps
        ' the bar above normal windows even if its Z-order was changed after the last activation.
        SetTopmostWindow(Me.Handle)
        ' WorkingArea excludes the taskbar, so the bar lands next to it rather than underneath it.
        Dim workingArea As Rectangle = SystemInformation.WorkingArea
        ' Left + Width is the working area's right edge, so subtracting the form's size puts the
        ' bar's bottom-right corner on the working area's. For example, a working area of (0, 0,
        ' 1920, 1040) and a 300 by 60 bar give Location (1620, 980). With a 60-pixel taskbar
        ' docked on the left, Left is 60 and Width is 1860, so X is still 1620.
        ' SystemInformation.WorkingArea describes the primary screen, so the bar always returns to
        ' that screen.
        Me.Location = New Point(workingArea.Left + workingArea.Width - Me.Width, workingArea.Top + workingArea.Height - Me.Height)
    End Sub

    Private Sub TestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("HI")
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    ''' <summary>
    ''' Each handler passes a zero-based button index, and an item whose text is ItemN maps to N -
    ''' 1. Ctrl+1..9,0 give 0-9, Ctrl+Shift+1..9,0 give 10-19, Ctrl+F1..F10 give 20-29 and
    ''' Ctrl+Shift+F1..F10 give 30-39. Loadthebutton takes no argument, so Buttonval has to be
    ''' assigned before each call.
    ''' </summary>
    Private Sub Item1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item1ToolStripMenuItem.Click
        ' Item1 maps to index 0, the first of the forty indexes that the handlers below cover.
        ' Buttonval keeps this value after Loadthebutton returns, until the next shortcut
        ' overwrites it.
        KlikSettingsForm.Buttonval = 0
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item2ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 1
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item3ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 2
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item4ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 3
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item5ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 4
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item6ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item6ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 5
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item7ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item7ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 6
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item8ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item8ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 7
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item9ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item9ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 8
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item10ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item10ToolStripMenuItem.Click
        ' Item10 gives 9, the last index of the first block of ten.
        KlikSettingsForm.Buttonval = 9
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item11ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item11ToolStripMenuItem.Click
        ' Item11 gives 10, where the second block of ten starts.
        KlikSettingsForm.Buttonval = 10
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item12ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item12ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 11
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item13ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item13ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 12
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item14ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item14ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 13
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item15ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item15ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 14
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item16ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item16ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 15
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item17ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item17ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 16
        KlikSettingsForm.Loadthebutton()
    End Sub

    ''' <summary>
    ''' The handlers in this file are not in numeric order. Item18's handler sits at the end, and
    ''' the pairs 21/22, 25/26 and 36/37 appear swapped. Each Handles clause binds by control name,
    ''' so the order has no effect. When editing, check each index against its own item number
    ''' rather than against the neighbouring handler.
    ''' </summary>
    Private Sub Item19ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item19ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 18
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item20ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item20ToolStripMenuItem.Click
        ' Item20 gives 19, the end of the second block of ten.
        KlikSettingsForm.Buttonval = 19
        KlikSettingsForm.Loadthebutton()
    End Sub

    ''' <summary>
    ''' The menu strip is hidden, but its shortcut keys are still handled while this form has focus.
    ''' That is why the message tells the user to click the bar first.
    ''' </summary>
    Private Sub Form1_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        ' HelpButtonClicked is raised only when the form shows the caption help button. MsgBox is
        ' modal, so the handler returns only after the user closes the box. The second argument is
        ' skipped, which gives the default OK-only style with "Help" as the title. e.Cancel is
        ' left False, so the caption click goes on to the default help-mode handling once the box
        ' closes.
        MsgBox("Click on this bar to activate it and then press a shortcut key.  The Shortcut Keys are found on the KlikTray Menu from the tray icon", , "Help")
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Item22ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item22ToolStripMenuItem.Click
        ' Item22 gives 21. This handler comes before Item21's in the file, but its index still
        ' follows the N - 1 rule.
        KlikSettingsForm.Buttonval = 21
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item21ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item21ToolStripMenuItem.Click
        ' Item21 gives 20, the first index of the third block of ten.
        KlikSettingsForm.Buttonval = 20
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item21ToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        KlikSettingsForm.Buttonval = 20
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item23ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item23ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 22
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item24ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item24ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 23
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item26ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item26ToolStripMenuItem.Click
        ' Item26 gives 25. The Item25 handler that follows gives 24.
        KlikSettingsForm.Buttonval = 25
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item25ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item25ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 24
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item27ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item27ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 26
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item28ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item28ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 27
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item29ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item29ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 28
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item30ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item30ToolStripMenuItem.Click
        ' Item30 gives 29, which closes the third block. Item31 below starts the fourth block at
        ' 30.
        KlikSettingsForm.Buttonval = 29
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item31ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item31ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 30
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item32ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item32ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 31
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item33ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item33ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 32
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item34ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item34ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 33
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item35ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item35ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 34
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item37ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item37ToolStripMenuItem.Click
        ' Item37 gives 36. The Item36 handler that follows gives 35, so the pair is swapped in the
        ' file but not in value.
        KlikSettingsForm.Buttonval = 36
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item36ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item36ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 35
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item38ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item38ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 37
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item39ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item39ToolStripMenuItem.Click
        KlikSettingsForm.Buttonval = 38
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item40ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item40ToolStripMenuItem.Click
        ' Item40 gives 39, the highest index any handler here passes. Together with Item18 below,
        ' the handlers cover every index from 0 to 39 exactly once per item.
        KlikSettingsForm.Buttonval = 39
        KlikSettingsForm.Loadthebutton()
    End Sub

    Private Sub Item18ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item18ToolStripMenuItem.Click
        ' Item18 gives 17. Its handler is placed last but fills the gap between index 16 from
        ' Item17 and index 18 from Item19.
        KlikSettingsForm.Buttonval = 17
        KlikSettingsForm.Loadthebutton()
    End Sub
End Class
