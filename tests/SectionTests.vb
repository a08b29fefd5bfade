''' <summary>Jobs 8 to 10: sections, copy and find.</summary>
Public Class SectionTests
    ''' <summary>
    ''' Two headings that IsSection accepts, with two items under Monday and one under Tuesday;
    ''' later tests count positions in this layout.
    ''' </summary>
    Private ReadOnly Week As String() = {"MONDAY SECTION:", "wash", "iron", "TUESDAY SECTION:", "shop"}

    ''' <summary>
    ''' frmSection's rows are expected in list order, so 0 picks Monday and 1 picks Tuesday.
    ''' </summary>
    Private Function PickSection(Index As Integer) As Action
        Return Sub()
                   Forms.frmSection.lstSection.SelectedIndex = Index
                   Forms.frmSection.btnOK.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub SectionButtonWorksOnceAHeadingExists()
        ' "SECTION:" has only 8 characters, under IsSection's 10, so the button starts disabled;
        ' "Home Section:" has 13 and matches after LCase, and btnAdd_Click then calls
        ' SetSectionButton.
        Dim Main = NewMainWindow("a", "SECTION:")
        Assert.False(Main.btnSection.Enabled)
        Answer(AddressOf Main.btnAdd.PerformClick, Sub()
                                                       Forms.frmEdit.txtEdit.Text = "Home Section:"
                                                       Forms.frmEdit.btnOK.PerformClick()
                                                   End Sub)
        Assert.True(Main.btnSection.Enabled)
    End Sub

    <Fact>
    Public Sub SectionButtonGoesToTheChosenHeading()
        Dim Main = NewMainWindow(Week)
        Answer(AddressOf Main.btnSection.PerformClick, PickSection(1))
        Assert.Equal(3, Main.lstToDo.SelectedIndex)
        ' Cancel leaves lblSection empty, so ChooseSection returns False and the selection stays
        ' at 3.
        Answer(AddressOf Main.btnSection.PerformClick, Sub() Forms.frmSection.btnCancel.PerformClick())
        Assert.Equal(3, Main.lstToDo.SelectedIndex)

        ' after closing it with the window's close button, the next opening lists each heading once
        Dim Listed As Integer
        Answer(AddressOf Main.btnSection.PerformClick, Sub() Forms.frmSection.Close())
        Answer(AddressOf Main.btnSection.PerformClick, Sub()
                                                           Listed = Forms.frmSection.lstSection.Items.Count
                                                           Forms.frmSection.btnCancel.PerformClick()
                                                       End Sub)
        Assert.Equal(2, Listed)
    End Sub

    <Fact>
    Public Sub CopyingAHeadingCopiesItsItemsToTheEndOfTheTarget()
        Dim Main = NewMainWindow(Week)
        Dim Shown As String = ""
        Main.lstToDo.SelectedIndex = 0
        ' Index 0 is a heading, so wash and iron, up to TUESDAY, are gathered; Target starts at 4,
        ' passes shop to 5, the end, and the copies go there in order.
        Answer(AddressOf Main.btnCopy.PerformClick, PickSection(1), Sub()
                                                                        Shown = Forms.frmCopy.lblCopy.Text
                                                                        Forms.frmCopy.chkPrefix.Checked = True
                                                                        Forms.frmCopy.btnOK.PerformClick()
                                                                    End Sub)
        Assert.Equal("Copy all items in the MONDAY SECTION: to the TUESDAY SECTION:", Shown)
        Assert.Equal({"MONDAY SECTION:", "wash", "iron", "TUESDAY SECTION:", "shop", "My prefix - wash", "My prefix - iron"}, Items(Main))

        ' Copying TUESDAY now gathers shop and both prefixed copies; Monday's end is index 3,
        ' where TUESDAY stands, so the three are inserted before it.
        Main.lstToDo.SelectedIndex = 3
        Answer(AddressOf Main.btnCopy.PerformClick, PickSection(0), Sub() Forms.frmCopy.btnOK.PerformClick())
        Assert.Equal({"MONDAY SECTION:", "wash", "iron", "shop", "My prefix - wash", "My prefix - iron", "TUESDAY SECTION:", "shop", "My prefix - wash", "My prefix - iron"}, Items(Main))
    End Sub

    <Fact>
    Public Sub CopyingAnItemGoesIntoTheChosenSectionOrBelowIt()
        Dim Main = NewMainWindow(Week)
        ' shop is not a heading but btnSection is enabled, so only a target is chosen; Monday's
        ' end is index 3, where the single copy lands.
        Main.lstToDo.SelectedIndex = 4
        Answer(AddressOf Main.btnCopy.PerformClick, PickSection(0))
        Assert.Equal({"MONDAY SECTION:", "wash", "iron", "shop", "TUESDAY SECTION:", "shop"}, Items(Main))

        ' Without headings btnSection is disabled, so the copy goes straight to Index + 1 and no
        ' dialog opens.
        Main = NewMainWindow("a", "b")
        Main.lstToDo.SelectedIndex = 0
        Main.btnCopy.PerformClick()
        Assert.Equal({"a", "a", "b"}, Items(Main))
    End Sub

    <Fact>
    Public Sub CancelInEitherCopyDialogCopiesNothing()
        Dim Main = NewMainWindow(Week)
        Main.lstToDo.SelectedIndex = 0
        ' btnCopy_Click does not clear txtPrefix before frmCopy and copies unless it is empty
        ' afterwards, so Cancel and closing must both leave it empty; Cancel in frmSection stops
        ' before frmCopy.
        Answer(AddressOf Main.btnCopy.PerformClick, Sub() Forms.frmSection.btnCancel.PerformClick())
        Answer(AddressOf Main.btnCopy.PerformClick, PickSection(1), Sub() Forms.frmCopy.btnCancel.PerformClick())
        ' closing the window is a Cancel too
        Answer(AddressOf Main.btnCopy.PerformClick, PickSection(1), Sub() Forms.frmCopy.Close())
        Assert.Equal(Week, Items(Main))
    End Sub

    <Fact>
    Public Sub FindSelectsTheNextMatchAndF3Repeats()
        Dim Main = NewMainWindow("Milk", "bread", "more milk")
        Main.btnFind.Select() ' as a click on it does
        ' Nothing is selected, so FindNext tests (-1 + 1) mod 3 = 0 first, and CompareMethod.Text
        ' lets "MILK" match "Milk".
        Answer(AddressOf Main.btnFind.PerformClick, Sub()
                                                        Forms.frmFind.txtFind.Text = "MILK"
                                                        Forms.frmFind.btnOK.PerformClick()
                                                    End Sub)
        Assert.Equal(0, Main.lstToDo.SelectedIndex)
        ' F3 reaches the list only where it holds the focus.
        Assert.Same(Main.lstToDo, Main.ActiveControl)
        ' From 0, F3 checks 1, bread, then 2; the next F3 wraps, (2 + 1) mod 3 = 0.
        Raise(Main.lstToDo, "OnKeyDown", New KeyEventArgs(Keys.F3))
        Assert.Equal(2, Main.lstToDo.SelectedIndex)
        Raise(Main.lstToDo, "OnKeyDown", New KeyEventArgs(Keys.F3))
        Assert.Equal(0, Main.lstToDo.SelectedIndex)
    End Sub

    <Fact>
    Public Sub FindWithoutAMatchOrAfterCancelSelectsNothing()
        Dim Main = NewMainWindow("Milk")
        Dim Caption As String = ""
        ' btnFind_Click searches only when lblFind holds text, so Cancel must leave it empty; the
        ' "eggs" search fails on the one item and opens the Find message box, which the second
        ' reply closes.
        Answer(AddressOf Main.btnFind.PerformClick, Sub() Forms.frmFind.btnCancel.PerformClick())
        Answer(AddressOf Main.btnFind.PerformClick, Sub()
                                                        Forms.frmFind.txtFind.Text = "eggs"
                                                        Forms.frmFind.btnOK.PerformClick()
                                                    End Sub, Sub() Caption = CloseMessageBox())
        ' closing the window searches no more than Cancel does
        Answer(AddressOf Main.btnFind.PerformClick, Sub() Forms.frmFind.Close())
        Assert.Equal("Find", Caption)
        ' FindNext changes SelectedIndex only on a match, so it stays -1.
        Assert.Equal(-1, Main.lstToDo.SelectedIndex)
    End Sub
End Class
