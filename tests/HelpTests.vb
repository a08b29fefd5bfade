''' <summary>
''' Checks that help reopens on the topic last picked: one opening selects topic 9 and closes, and
''' the next reads the selection back. ShowDialogOf disposes the dialog in between, so the topic
''' must be kept elsewhere.
''' </summary>
Public Class HelpTests
    <Fact>
    Public Sub HelpRemembersTheTopicBetweenOpenings()
        Dim Main = NewMainWindow()
        Dim Shown As Integer = -1
        Answer(AddressOf Main.btnHelp.PerformClick, Sub()
                                         Forms.frmHelp.lstTopic.SelectedIndex = 9
                                         Forms.frmHelp.btnClose.PerformClick()
                                     End Sub)
        Answer(AddressOf Main.btnHelp.PerformClick, Sub()
                                         Shown = Forms.frmHelp.lstTopic.SelectedIndex
                                         Forms.frmHelp.btnClose.PerformClick()
                                     End Sub)
        Assert.Equal(9, Shown)
    End Sub
End Class
