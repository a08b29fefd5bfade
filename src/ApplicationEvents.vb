Namespace My
    ''' <summary>
    ''' The start: frmAbout's licence checks run here, before the main window frmToDo is shown.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ToDo.frmToDo
        End Sub

        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' chkLogoClicked is unchecked here, so every check runs; a failed one ends the program.
            frmAbout.ShowDialog()
        End Sub
    End Class
End Namespace
