''' <summary>Job 7: Save, Save As and loading the list at the next start.</summary>
Public Class SaveTests
    <Fact>
    Public Sub SavedListComesBackAtTheNextStart()
        Dim Main = NewMainWindow()
        ' SaveList doubles each backslash and writes CR and LF as \r and \n, and LoadList undoes
        ' that, so the literal text "\n" and the line break come back distinct; the empty item
        ' keeps its own line.
        Dim Saved = {"plain", "two" & vbCrLf & "lines", "back\slash \n", ""}
        Main.lstToDo.Items.AddRange(Saved)
        Main.btnSave.PerformClick()
        Assert.Equal(Saved, Items(OpenMainWindow()))
    End Sub

    <Fact>
    Public Sub SaveWritesToTheFolderChosenWithSaveAs()
        Dim Folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "ToDoSaveAs")).FullName
        Dim Main = NewMainWindow("a")
        Main.fbdSaveAs.SelectedPath = Folder
        ' Accepting the folder dialog keeps the preset path, so later Saves go there while the
        ' list file beside the program stays as loaded.
        Answer(AddressOf Main.btnSaveAs.PerformClick, Sub() CType(TopDialog().AcceptButton, Button).PerformClick())
        Main.lstToDo.Items.Add("b")
        Main.btnSave.PerformClick()
        Assert.Equal({"a", "b"}, IO.File.ReadAllLines(IO.Path.Combine(Folder, ToDo.frmToDo.DefName)))
        Assert.Equal({"a"}, IO.File.ReadAllLines(ListFile))
    End Sub

    <Fact>
    Public Sub FailedWriteIsShownToTheUser()
        Dim Main = NewMainWindow("a")
        Dim Caption As String = ""
        Main.fbdSaveAs.SelectedPath = "/no/such/folder"
        Answer(AddressOf Main.btnSave.PerformClick, Sub() Caption = CloseMessageBox())
        Assert.Equal("ToDo", Caption)
    End Sub
End Class
