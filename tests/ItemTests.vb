''' <summary>Jobs 2 to 6: add, select and deselect, edit, remove and move an item.</summary>
Public Class ItemTests
    ''' <summary>
    ''' A reply that types the text into frmEdit and presses OK; an empty lblEdit afterwards would
    ''' mean no change.
    ''' </summary>
    Private Function Reply(Text As String) As Action
        Return Sub()
                   Forms.frmEdit.txtEdit.Text = Text
                   Forms.frmEdit.btnOK.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' For Add, lblEdit starts empty, and for Edit it starts with the item's own text, so the list
    ''' stays the same whether Cancel clears it or leaves it.
    ''' </summary>
    Private ReadOnly CancelEdit As Action = Sub() Forms.frmEdit.btnCancel.PerformClick()

    <Fact>
    Public Sub AddPutsTheTextBelowTheSelectedItemOrAtTheEnd()
        Dim Main = NewMainWindow("a", "b")
        ' Index 0 is selected, so btnAdd_Click inserts at 0 + 1 = 1 and selects the new item
        ' there.
        Main.lstToDo.SelectedIndex = 0
        Answer(AddressOf Main.btnAdd.PerformClick, Reply("new"))
        Assert.Equal({"a", "new", "b"}, Items(Main))
        Assert.Equal(1, Main.lstToDo.SelectedIndex)

        ' With nothing selected, Index stays at Items.Count, 3, so the item is appended.
        Main.lstToDo.SelectedIndex = -1
        Answer(AddressOf Main.btnAdd.PerformClick, Reply("last"))
        Assert.Equal({"a", "new", "b", "last"}, Items(Main))
    End Sub

    <Fact>
    Public Sub EditReplacesTheItemAndKeepsTheNewlineChoice()
        Dim Main = NewMainWindow("a", "b")
        Dim Shown As String = ""
        Dim NewlineKept As Boolean = False
        Main.lstToDo.SelectedIndex = 1
        ' btnEdit_Click puts the selected item in lblEdit first, so frmEdit must show "b".
        Answer(AddressOf Main.btnEdit.PerformClick, Sub()
                                         Shown = Forms.frmEdit.txtEdit.Text
                                         Forms.frmEdit.chkNewline.Checked = True
                                         Reply("b" & vbCrLf & "more")()
                                     End Sub)
        Assert.Equal("b", Shown)
        Assert.Equal({"a", "b" & vbCrLf & "more"}, Items(Main))

        ' a double-click edits too
        Main.lstToDo.SelectedIndex = 0
        ' A list box has no PerformClick, so the double-click is raised. The frmEdit it opens is a
        ' new instance, so a ticked chkNewline shows the choice survived disposal.
        Answer(Sub() Raise(Main.lstToDo, "OnDoubleClick", EventArgs.Empty), Sub()
                                         NewlineKept = Forms.frmEdit.chkNewline.Checked
                                         Reply("A")()
                                     End Sub)
        Assert.True(NewlineKept)
        Assert.Equal("A", Main.lstToDo.Items(0))
    End Sub

    <Fact>
    Public Sub CancelInAddOrEditChangesNothing()
        Dim Main = NewMainWindow("a", "b")
        Answer(AddressOf Main.btnAdd.PerformClick, CancelEdit)
        Main.lstToDo.SelectedIndex = 0
        Answer(AddressOf Main.btnEdit.PerformClick, CancelEdit)
        Assert.Equal({"a", "b"}, Items(Main))
    End Sub

    <Fact>
    Public Sub RemoveAsksFirstAndTheDeleteKeyDoesNot()
        Dim Main = NewMainWindow("a", "b", "c")
        Dim Shown As String = ""
        Main.lstToDo.SelectedIndex = 1
        ' btnRemove_Click removes only when lblRemove reads YES after the dialog, so Cancel keeps
        ' "b" and OK removes it.
        Answer(AddressOf Main.btnRemove.PerformClick, Sub()
                                           Shown = Forms.frmRemove.txtSelectedItem.Text
                                           Forms.frmRemove.btnCancel.PerformClick()
                                       End Sub)
        Assert.Equal("b", Shown)
        Assert.Equal({"a", "b", "c"}, Items(Main))

        Answer(AddressOf Main.btnRemove.PerformClick, Sub() Forms.frmRemove.btnOk.PerformClick())
        Assert.Equal({"a", "c"}, Items(Main))

        Main.lstToDo.SelectedIndex = 0
        ' The Delete key calls RemoveItem directly, with no dialog to answer.
        Raise(Main.lstToDo, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal({"c"}, Items(Main))
    End Sub

    <Fact>
    Public Sub RightClickDeselects()
        Dim Main = NewMainWindow("a", "b")
        Main.lstToDo.SelectedIndex = 1
        Raise(Main.lstToDo, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
        Assert.Equal(-1, Main.lstToDo.SelectedIndex)
    End Sub

    <Fact>
    Public Sub ArrowsMoveTheSelectedItemAndStopAtTheEnds()
        Dim Main = NewMainWindow("a", "b", "c")
        Main.lstToDo.SelectedIndex = 0
        ' With no hold before it, MoveRepeated is False, so each click moves once; the second Up
        ' at index 0 fails in MoveItem since 0 - 1 < 0.
        Main.btnDown.PerformClick()
        Assert.Equal({"b", "a", "c"}, Items(Main))
        Assert.Equal(1, Main.lstToDo.SelectedIndex)
        Main.btnUp.PerformClick()
        Main.btnUp.PerformClick()
        Assert.Equal({"a", "b", "c"}, Items(Main))
        Assert.Equal(0, Main.lstToDo.SelectedIndex)
    End Sub

    <Fact>
    Public Sub HoldingAnArrowRepeatsTheMove()
        Dim Main = NewMainWindow("a", "b", "c", "d", "e", "f", "g", "h")
        ' The release must come from a timer: the raised MouseDown does not return until MoveHeld
        ' is cleared or MoveItem fails at the end.
        Dim Release As New Timer With {.Interval = 1500}
        AddHandler Release.Tick, Sub()
                                     Release.Stop()
                                     Raise(Main.btnDown, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                                 End Sub
        Main.lstToDo.SelectedIndex = 0
        Release.Start()
        Raise(Main.btnDown, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        ' moves at 500, 900, 1220 and 1476 ms, and no more once let go at 1500 ms
        Assert.InRange(Main.lstToDo.SelectedIndex, 2, 5)
        ' Eight items keep index 7, the end, out of reach, and "a" still being selected shows the
        ' item itself moved.
        Assert.Equal("a", Main.lstToDo.SelectedItem)
    End Sub
End Class
