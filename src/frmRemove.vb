''' <summary>
''' Confirmation dialog for removing a to-do entry: on load it copies the entry selected in
''' frmToDo.lstToDo into a textbox. OK or Cancel reports the answer by writing YES or NO into
''' frmToDo.lblRemove and then disposes the dialog, so the caller reads that label afterwards. The
''' two checkboxes only change how the textbox shows the entry, and their handlers hand focus back
''' to Cancel.
''' </summary>
Public Class frmRemove

    ''' <summary>
    ''' Show() comes before Focus() because a control on a form that is not yet visible cannot take
    ''' focus.
    ''' </summary>
    Private Sub frmRemove_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ''display the selected item in the textbox
        txtSelectedItem.Text = frmToDo.lstToDo.SelectedItem

        ''show the dialog
        Show()

        ''focus on the default button
        btnCancel.Focus()

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ''pass the YES to the form >> lbl.text = YES
        frmToDo.lblRemove.Text = "YES"

        ' The label is written before Dispose so the answer is in place once the dialog is gone.
        Dispose()

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ''pass the NO to the form >> lbl.text = NO
        frmToDo.lblRemove.Text = "NO"
        Dispose()
    End Sub

    Private Sub chkWordWrap_CheckedChanged(sender As Object, e As EventArgs) Handles chkWordWrap.CheckedChanged

        If chkWordWrap.Checked = True Then
            txtSelectedItem.WordWrap = True
            btnCancel.Focus()
        Else
            txtSelectedItem.WordWrap = False
            btnCancel.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Clicking the textbox beeps and moves focus to Cancel, so the entry is only for reading.
    ''' </summary>
    Private Sub txtSelectedItem_MouseDown(sender As Object, e As MouseEventArgs) Handles txtSelectedItem.MouseDown
        Beep()
        btnCancel.Focus()
    End Sub

    Private Sub chkScrollbars_CheckedChanged(sender As Object, e As EventArgs) Handles chkScrollbars.CheckedChanged

        If chkScrollbars.Checked = True Then
            ' Scrollbars are switched on and off together with the border.
            txtSelectedItem.BorderStyle = BorderStyle.FixedSingle
            txtSelectedItem.ScrollBars = ScrollBars.Both
            btnCancel.Focus()
        Else
            txtSelectedItem.BorderStyle = BorderStyle.None
            txtSelectedItem.ScrollBars = ScrollBars.None
            btnCancel.Focus()

        End If

    End Sub
End Class
