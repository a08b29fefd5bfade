''' <summary>
''' Pause waits the given milliseconds without freezing the UI, pumping messages with DoEvents until
''' the timer's Tick handler stops it and writes "STOPPED!" to lblPause.
''' </summary>
Public Class frmGeneral

    Public Sub Pause(milliSeconds As Double)
        tmrPause.Enabled = True
        tmrPause.Interval = CInt(milliSeconds)
        tmrPause.Start()
        lblPause.Text = "Running..."

        Do Until lblPause.Text = "STOPPED!"
            Application.DoEvents()
        Loop

        tmrPause.Enabled = False
    End Sub

    Private Sub tmrPause_Tick(sender As Object, e As EventArgs) Handles tmrPause.Tick
        tmrPause.Stop()
        lblPause.Text = "STOPPED!"
    End Sub
End Class
