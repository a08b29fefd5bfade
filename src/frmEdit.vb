''' <summary>
''' Edits the text held in frmToDo.lblEdit, which serves as both input and result: OK writes the
''' edited text back, and Cancel or Escape clears it. The newline checkbox is mirrored onto
''' frmToDo.chkNewline the moment it changes, so that setting survives a Cancel. While it is
''' unchecked, Enter submits the edit.
''' </summary>
Public Class frmEdit

    Private Sub frmEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        chkNewline.Checked = frmToDo.chkNewline.Checked
        txtEdit.Text = frmToDo.lblEdit.Text
        ' Placing the caret after the last character lets typing continue at the end of the
        ' existing text.
        txtEdit.SelectionStart = Len(frmToDo.lblEdit.Text)
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        frmToDo.lblEdit.Text = txtEdit.Text
        Me.Dispose()
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        frmToDo.lblEdit.Text = ""
        Me.Dispose()
    End Sub

    Private Sub txtEdit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEdit.KeyPress
        'NOTE:  In EDIT there is no line by line edit.  
        ' So we only perform the edit when the  
        ' user clicks the OK button.

        If e.KeyChar = ChrW(Keys.Return) Then 'ENTER key
            If chkNewline.Checked = False Then
                btnOK.PerformClick()
                e.Handled = True
            End If
        ElseIf e.KeyChar = ChrW(Keys.Escape) Then 'ESC key
            btnCancel.PerformClick()
            e.Handled = True
        End If
    End Sub

    Private Sub txtEdit_TextChanged(sender As Object, e As EventArgs) Handles txtEdit.TextChanged
        ' Setting the text in Load fires this with equal values, so OK starts disabled and is
        ' enabled only after a real change.
        If txtEdit.Text = frmToDo.lblEdit.Text Then
            btnOK.Enabled = False
        Else
            btnOK.Enabled = True
        End If
    End Sub

    Private Sub chkNewline_CheckedChanged(sender As Object, e As EventArgs) Handles chkNewline.CheckedChanged
        If chkNewline.Checked = False Then
            frmToDo.chkNewline.Checked = False
        Else
            frmToDo.chkNewline.Checked = True
        End If
        txtEdit.Focus()
    End Sub
End Class
