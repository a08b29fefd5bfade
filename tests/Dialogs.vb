<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Makes the main window as the program does (its default instance, shown), and answers the modal
''' dialogs that a click opens, one reply a dialog, as a user would.
''' </summary>
Friend Module Dialogs
    Friend ReadOnly ListFile As String = IO.Path.Combine(ToDo.My.Application.Info.DirectoryPath, ToDo.frmToDo.DefName)

    Friend ReadOnly Property Forms As ToDo.My.MyProject.MyForms
        Get
            Return ToDo.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>A new main window, shown, that has loaded these items from its list file.</summary>
    Friend Function NewMainWindow(ParamArray Items() As String) As ToDo.frmToDo
        Forms.frmToDo = Nothing
        IO.File.WriteAllLines(ListFile, Items)
        Forms.frmToDo.Show()
        Return Forms.frmToDo
    End Function

    ''' <summary>Clicks the button; each tick of a timer then gives the open dialog the next reply.</summary>
    Friend Sub ClickAndAnswer(Button As Button, ParamArray Replies() As Action)
        Dim Queue As New Queue(Of Action)(Replies)
        Dim Ticker As New Timer With {.Interval = 300}
        AddHandler Ticker.Tick, Sub()
                                    If Queue.Count > 0 Then Queue.Dequeue()()
                                End Sub
        Ticker.Start()
        Button.PerformClick()
        Ticker.Dispose()
        Assert.Empty(Queue)
    End Sub

    ''' <summary>Closes the open message box and gives its caption.</summary>
    Friend Function CloseMessageBox() As String
        Dim Box As Form = Form.ActiveForm
        CloseMessageBox = Box.Text
        Box.Close()
    End Function

    Friend Function Items(Main As ToDo.frmToDo) As String()
        Return Main.lstToDo.Items.Cast(Of String).ToArray()
    End Function
End Module
