Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' The main window. Each dialog disposes itself and hands its answer back through one of the
''' hidden controls here (lblEdit, lblFind, lblSection, txtPrefix, lblRemove).
''' </summary>
Public Class frmToDo
    Public Const DefName As String = "ToDo.txt"
    Public AppFilePath As String = My.Application.Info.DirectoryPath
    Public DefListColour As Color = Color.LightYellow
    Dim MoveHeld As Boolean = False
    Dim MoveRepeated As Boolean = False

    Private Sub frmToDo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Save writes to the folder last chosen with Save As, the exe's folder until then.
        fbdSaveAs.SelectedPath = AppFilePath
        If My.Computer.FileSystem.FileExists(AppFilePath & "\" & DefName) Then
            Call LoadList()
        End If
    End Sub

    ''' <summary>
    ''' The dialogs close themselves with Dispose(), which under Mono leaves this window disabled.
    ''' One closed with the window's close button is only hidden: disposed here, the next opening
    ''' starts afresh.
    ''' </summary>
    Private Sub ShowDialogOf(Dialog As Form)
        Dialog.ShowDialog()
        Dialog.Dispose()
        Enabled = True
    End Sub

    Public Sub MiExMsg(Description As String, Number As Integer, FormName As String, ProcName As String)
        MsgBox(Description & vbCrLf & vbCrLf & "Error " & Number & " in " & FormName & "." & ProcName, vbExclamation, "ToDo")
    End Sub

    ''' <summary>
    ''' One item a line; a backslash and the line breaks inside an item are written as \\, \r and \n.
    ''' </summary>
    Private Sub LoadList()
        Try
            For Each TextLine As String In File.ReadAllLines(AppFilePath & "\" & DefName)
                lstToDo.Items.Add(Regex.Replace(TextLine, "\\[\\rn]", Function(m) If(m.Value = "\r", vbCr, If(m.Value = "\n", vbLf, "\"))))
            Next
        Catch ex As Exception
            MiExMsg(Err.Description, Err.Number, "frmToDo", "LoadList")
        End Try
        Call SetSectionButton()
    End Sub

    Private Sub SaveList()
        Try
            Using SW As New StreamWriter(fbdSaveAs.SelectedPath & "\" & DefName)
                For Each Item As String In lstToDo.Items
                    SW.WriteLine(Item.Replace("\", "\\").Replace(vbCr, "\r").Replace(vbLf, "\n"))
                Next
            End Using
        Catch ex As Exception
            MiExMsg(Err.Description, Err.Number, "frmToDo", "SaveList")
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Call SaveList()
    End Sub

    Private Sub btnSaveAs_Click(sender As Object, e As EventArgs) Handles btnSaveAs.Click
        If fbdSaveAs.ShowDialog() = DialogResult.OK Then
            Call SaveList()
        End If
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim Index As Integer = lstToDo.Items.Count
        lblEdit.Text = ""
        ShowDialogOf(frmEdit)
        If lblEdit.Text <> "" Then
            ' Below the selected item, or at the end when none is selected.
            If lstToDo.SelectedIndex >= 0 Then Index = lstToDo.SelectedIndex + 1
            lstToDo.Items.Insert(Index, lblEdit.Text)
            lstToDo.SelectedIndex = Index
            Call SetSectionButton()
        End If
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Dim Index As Integer = lstToDo.SelectedIndex
        If Index < 0 Then Exit Sub
        lblEdit.Text = lstToDo.Items(Index)
        ShowDialogOf(frmEdit)
        If lblEdit.Text <> "" Then
            lstToDo.Items(Index) = lblEdit.Text
            lstToDo.SelectedIndex = Index
            Call SetSectionButton()
        End If
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        If lstToDo.SelectedIndex < 0 Then Exit Sub
        lblRemove.Text = ""
        ShowDialogOf(frmRemove)
        If lblRemove.Text = "YES" Then
            Call RemoveItem()
        End If
    End Sub

    Private Sub RemoveItem()
        lstToDo.Items.RemoveAt(lstToDo.SelectedIndex)
        Call SetSectionButton()
    End Sub

    Private Sub lstToDo_DoubleClick(sender As Object, e As EventArgs) Handles lstToDo.DoubleClick
        btnEdit.PerformClick()
    End Sub

    Private Sub lstToDo_MouseDown(sender As Object, e As MouseEventArgs) Handles lstToDo.MouseDown
        ' right-click deselects
        If e.Button = MouseButtons.Right Then
            lstToDo.SelectedIndex = -1
        End If
    End Sub

    Private Sub lstToDo_KeyDown(sender As Object, e As KeyEventArgs) Handles lstToDo.KeyDown
        If e.KeyCode = Keys.Delete AndAlso lstToDo.SelectedIndex >= 0 Then
            Call RemoveItem()
        ElseIf e.KeyCode = Keys.F3 AndAlso lblFind.Text <> "" Then
            Call FindNext()
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected item one place; False when nothing is selected or it is at the end.
    ''' </summary>
    Private Function MoveItem(Offset As Integer) As Boolean
        Dim Index As Integer = lstToDo.SelectedIndex
        If Index < 0 OrElse Index + Offset < 0 OrElse Index + Offset >= lstToDo.Items.Count Then Return False
        Dim Item As Object = lstToDo.Items(Index)
        lstToDo.Items.RemoveAt(Index)
        lstToDo.Items.Insert(Index + Offset, Item)
        lstToDo.SelectedIndex = Index + Offset
        Return True
    End Function

    Private Sub btnArrow_Click(sender As Object, e As EventArgs) Handles btnUp.Click, btnDown.Click
        ' A click after a held button has already moved the item.
        If MoveRepeated = False Then
            MoveItem(If(sender Is btnUp, -1, 1))
        End If
        MoveRepeated = False
    End Sub

    Private Sub btnArrow_MouseDown(sender As Object, e As MouseEventArgs) Handles btnUp.MouseDown, btnDown.MouseDown
        ' Held down, the button repeats the move, a little faster each time.
        Dim Delay As Double = 500
        MoveHeld = True
        MoveRepeated = False
        frmGeneral.Pause(Delay)
        Do While MoveHeld AndAlso MoveItem(If(sender Is btnUp, -1, 1))
            MoveRepeated = True
            Delay = Math.Max(50, Delay * 0.8)
            frmGeneral.Pause(Delay)
        Loop
    End Sub

    Private Sub btnArrow_MouseUp(sender As Object, e As MouseEventArgs) Handles btnUp.MouseUp, btnDown.MouseUp
        MoveHeld = False
    End Sub

    ''' <summary>
    ''' A heading is 10 or more characters ending in "section:", the rule of frmSection_Load.
    ''' </summary>
    Private Function IsSection(Entry As String) As Boolean
        Return Len(Entry) >= 10 AndAlso LCase(Entry).EndsWith("section:")
    End Function

    Private Sub SetSectionButton()
        btnSection.Enabled = False
        For Each Entry As String In lstToDo.Items
            If IsSection(Entry) Then btnSection.Enabled = True
        Next
    End Sub

    ''' <summary>
    ''' Shows frmSection; False on Cancel, else lblSection holds the chosen heading.
    ''' </summary>
    Private Function ChooseSection() As Boolean
        lblSection.Text = ""
        ShowDialogOf(frmSection)
        Return lblSection.Text <> ""
    End Function

    Private Sub btnSection_Click(sender As Object, e As EventArgs) Handles btnSection.Click
        If ChooseSection() Then
            lstToDo.SelectedIndex = lstToDo.Items.IndexOf(lblSection.Text)
        End If
    End Sub

    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        Dim Index As Integer = lstToDo.SelectedIndex
        Dim Copies As New List(Of String)
        If Index < 0 Then Exit Sub

        If IsSection(lstToDo.Text) Then
            ' every item under the selected heading, up to the next heading
            If Not ChooseSection() Then Exit Sub
            ShowDialogOf(frmCopy)
            If txtPrefix.Text = "" Then Exit Sub
            Dim i As Integer = Index + 1
            Do While i < lstToDo.Items.Count AndAlso Not IsSection(lstToDo.Items(i))
                Copies.Add(If(txtPrefix.Text = "No prefix", "", txtPrefix.Text) & lstToDo.Items(i))
                i += 1
            Loop
        ElseIf btnSection.Enabled Then
            If Not ChooseSection() Then Exit Sub
            Copies.Add(lstToDo.Text)
        Else
            ' no sections: the copy goes right below the item
            lstToDo.Items.Insert(Index + 1, lstToDo.Text)
            Exit Sub
        End If

        ' to the end of the target section
        Dim Target As Integer = lstToDo.Items.IndexOf(lblSection.Text) + 1
        Do While Target < lstToDo.Items.Count AndAlso Not IsSection(lstToDo.Items(Target))
            Target += 1
        Loop
        For Each Copy As String In Copies
            lstToDo.Items.Insert(Target, Copy)
            Target += 1
        Next
    End Sub

    Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click
        ShowDialogOf(frmFind)
        If lblFind.Text <> "" Then
            ' F3 and Delete work on the list at once.
            lstToDo.Focus()
            Call FindNext()
        End If
    End Sub

    ''' <summary>
    ''' Selects the next item after the selected one that holds lblFind's text, ignoring case and
    ''' wrapping to the top.
    ''' </summary>
    Private Sub FindNext()
        Dim Index As Integer
        For i As Integer = 1 To lstToDo.Items.Count
            Index = (lstToDo.SelectedIndex + i) Mod lstToDo.Items.Count
            If InStr(lstToDo.Items(Index), lblFind.Text, CompareMethod.Text) > 0 Then
                lstToDo.SelectedIndex = Index
                Exit Sub
            End If
        Next
        MsgBox("'" & lblFind.Text & "' was not found.", vbInformation, "Find")
    End Sub

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        ShowDialogOf(frmHelp)
    End Sub

    Private Sub picLogo_Click(sender As Object, e As EventArgs) Handles picLogo.Click
        chkLogoClicked.Checked = True
        ShowDialogOf(frmAbout)
    End Sub
End Class
