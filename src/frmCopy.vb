''' <summary>
''' Dialog that confirms copying the items of the list chosen on frmToDo into the section named
''' there, and returns the chosen prefix through frmToDo.txtPrefix. OK writes the local prefix text,
''' either "No prefix" or what the user typed, while Cancel leaves that box empty. So once the
''' dialog is disposed, the outcome rests in that box.
''' </summary>
Public Class frmCopy
    Private Sub frmCopy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim strCopy As String = "Copy all items in the " & frmToDo.lstToDo.Text
        strCopy = strCopy & " to the " & frmToDo.lblSection.Text
        lblCopy.Text = strCopy
        ' The shared box says Cancel until OK passes the prefix on, so closing the window copies
        ' nothing; unchecking the box restores "No prefix".
        frmToDo.txtPrefix.Text = ""
        txtPrefix.Text = "No prefix"
        Me.Show()
        btnOK.Focus()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        frmToDo.txtPrefix.Text = ""
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        frmToDo.txtPrefix.Text = txtPrefix.Text
        Me.Dispose()
    End Sub

    Private Sub chkPrefix_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrefix.CheckedChanged
        If chkPrefix.Checked = True Then
            txtPrefix.Enabled = True
            txtPrefix.Text = "My prefix - "
            txtPrefix.Focus()
        Else
            txtPrefix.Enabled = False
            txtPrefix.Text = "No prefix"
            btnOK.Focus()
        End If
    End Sub

    Private Sub txtPrefix_TextChanged(sender As Object, e As EventArgs) Handles txtPrefix.TextChanged
        If txtPrefix.Text = "" Then
            ' An empty prefix would look the same as Cancel in frmToDo.txtPrefix, so OK stays
            ' blocked until some text is typed.
            btnOK.Enabled = False
        Else
            btnOK.Enabled = True
        End If
    End Sub
End Class
