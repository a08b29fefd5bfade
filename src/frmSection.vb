''' <summary>
''' Lists the to-do entries that end in "section:" so the user can pick one. OK writes the pick into
''' frmToDo.lblSection and Cancel writes an empty string, and both then dispose the form. A
''' double-click and Enter both go through btnOK.PerformClick, so OK is the one path that returns a
''' choice.
''' </summary>
Public Class frmSection
    Private Sub frmSection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer = 0
        Dim entry As String = ""
        '' loop through items adding listofsections
        For i = 0 To frmToDo.lstToDo.Items.Count - 1
            entry = frmToDo.lstToDo.Items(i)
            If Len(entry) >= 10 Then
                ' Mid from Len-7 takes the last 8 characters, compared without case; for example
                ' "Work Section:" (13 characters) gives "section:" from position 6.
                If Mid(LCase(entry), Len(entry) - 7) = "section:" Then
                    lstSection.Items.Add(entry)
                End If
            End If
        Next i

        ' Preselecting the first match lets Enter or OK return an entry right away.
        If lstSection.Items.Count > 0 Then
            lstSection.SelectedIndex = 0
        End If
        lstSection.Focus()

    End Sub

    Private Sub lstSection_DoubleClick(sender As Object, e As EventArgs) Handles lstSection.DoubleClick
        btnOK.PerformClick()
    End Sub

    Private Sub lstSection_KeyPress(sender As Object, e As KeyPressEventArgs) Handles lstSection.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            btnOK.PerformClick()
            e.Handled = True
        End If
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        frmToDo.lblSection.Text = lstSection.SelectedItem
        Dispose()

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        frmToDo.lblSection.Text = ""
        Dispose()

    End Sub
End Class
