''' <summary>
''' Prompts for a search term seeded from frmToDo.lblFind, which also carries the result: OK leaves
''' the typed term there, and Cancel or Escape empties it. An empty term keeps OK disabled, so a
''' non-empty lblFind means a confirmed search.
''' </summary>
Public Class frmFind

    Private Sub frmFind_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtFind.Text = frmToDo.lblFind.Text
        ' Empty until OK, so closing the window searches no more than Cancel does.
        frmToDo.lblFind.Text = ""
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        frmToDo.lblFind.Text = txtFind.Text
        Me.Dispose()
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        frmToDo.lblFind.Text = ""
        Me.Dispose()
    End Sub
    Private Sub txtFind_TextChanged(sender As Object, e As EventArgs) Handles txtFind.TextChanged
        If txtFind.Text = "" Then
            btnOK.Enabled = False
        Else
            btnOK.Enabled = True
        End If
    End Sub

    Private Sub txtFind_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFind.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then 'ENTER key
            btnOK.PerformClick()
            ' Marking the key handled keeps the Enter or Escape character out of the text box.
            e.Handled = True
        ElseIf e.KeyChar = ChrW(Keys.Escape) Then 'ESC key
            btnCancel.PerformClick()
            e.Handled = True
        End If
    End Sub

End Class
