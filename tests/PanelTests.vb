''' <summary>
''' Settings > Edit Buttons: the panel that edits and saves each menu's name and each item.
''' </summary>
Public Class PanelTests
    Inherits TrayFixture

    <Test>
    Public Sub SaveChangesKeepsThePanelOpenAndTheTrayOpensTheNewLink()
        tray.editmenuitem.PerformClick()
        tray.hotwordTextBox.Text = "news"
        tray.linkTextBox.Text = "news.example.com"
        tray.RadioButton2.Checked = True
        tray.settingsOKButton.PerformClick()
        Pump(0.3)
        Assert.That(tray.Visible And Not tray.IsDisposed)
        Assert.That(tray.ITEM0.Text, [Is].EqualTo("news"))
        tray.ITEM0.PerformClick()
        Assert.That(Opened(), [Is].EqualTo({"https://news.example.com"}))
    End Sub

    <Test>
    Public Sub ARenamedMenuShowsItsNewName()
        tray.editmenuitem.PerformClick()
        tray.settingsNextMenuButton.PerformClick()
        tray.menuNameTextBox.Text = "Work"
        tray.settingsSaveAndCloseButton.PerformClick()
        Assert.That(tray.MENU1.Text, [Is].EqualTo("Work"))
        Assert.That(tray.MENU0.Text, [Is].EqualTo("Menu A"))
        Assert.That(tray.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub ArrowsAndItemNumberReachEachItemsSavedValuesAndStopAtTheEnds()
        SaveItem(tray, 119, "last", "ftp.example.com", 4)
        SaveItem(tray, 21, "mid", "example.com/mid", 1)
        tray.editmenuitem.PerformClick()
        tray.settingsPreviousMenuButton.PerformClick()
        tray.settingsPreviousItemButton.PerformClick()
        Assert.That(tray.menuNameTextBox.Text, [Is].EqualTo("Menu A"))
        Assert.That(tray.itemNumberComboBox.SelectedIndex, [Is].EqualTo(0))
        For i As Integer = 1 To 12
            tray.settingsNextMenuButton.PerformClick()
            tray.settingsNextItemButton.PerformClick()
        Next
        Assert.That({tray.menuNameTextBox.Text, tray.hotwordTextBox.Text, tray.linkTextBox.Text}, [Is].EqualTo({"Menu L", "last", "ftp.example.com"}))
        Assert.That(tray.RadioButton4.Checked)
        For i As Integer = 1 To 9
            tray.settingsPreviousMenuButton.PerformClick()
        Next
        tray.itemNumberComboBox.SelectedIndex = 1
        Assert.That({tray.menuNameTextBox.Text, tray.hotwordTextBox.Text, tray.linkTextBox.Text}, [Is].EqualTo({"Menu C", "mid", "example.com/mid"}))
        Assert.That(tray.RadioButton1.Checked)
    End Sub

    <Test>
    Public Sub CloseDiscardsTheEdits()
        SaveItem(tray, 0, "go", "example.com", 1)
        tray.editmenuitem.PerformClick()
        tray.hotwordTextBox.Text = "changed"
        tray.linkTextBox.Text = "changed.example.com"
        tray.settingsCancelButton.PerformClick()
        Assert.That(tray.Visible, [Is].False)
        tray.ITEM0.PerformClick()
        Assert.That(Opened(), [Is].EqualTo({"http://example.com"}))
        tray.editmenuitem.PerformClick()
        Assert.That(tray.hotwordTextBox.Text, [Is].EqualTo("go"))
    End Sub

    <Test>
    Public Sub AHotwordIsSavedWithoutPeriods()
        SaveItem(tray, 0, ".g.o.", "example.com", 1)
        Assert.That(tray.ITEM0.Text, [Is].EqualTo("go"))
    End Sub

    <Test>
    Public Sub TextDroppedOnTheLinkBoxFillsIt()
        Dim drop As New DragEventArgs(New DataObject(DataFormats.Text, "dropped.example.com"), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
        GetType(Control).GetMethod("OnDragEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(tray.linkTextBox, {drop})
        Assert.That(drop.Effect, [Is].EqualTo(DragDropEffects.Copy))
        GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(tray.linkTextBox, {drop})
        Assert.That(tray.linkTextBox.Text, [Is].EqualTo("dropped.example.com"))
    End Sub
End Class
