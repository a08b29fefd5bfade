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
        IO.File.WriteAllLines(ListFile, Items)
        Return OpenMainWindow()
    End Function

    ''' <summary>A new main window, shown, as a new start behind the licence checks makes it.</summary>
    Friend Function OpenMainWindow() As ToDo.frmToDo
        Forms.frmToDo = Nothing
        Forms.frmToDo.Show()
        Return Forms.frmToDo
    End Function

    ''' <summary>Raises a key or mouse event on the control, as its own On... method does.</summary>
    Friend Sub Raise(Target As Control, OnEvent As String, Args As EventArgs)
        GetType(Control).GetMethod(OnEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Target, {Args})
    End Sub

    ''' <summary>Opens a dialog; each tick of a timer then gives the open dialog the next reply.</summary>
    Friend Sub Answer(Open As Action, ParamArray Replies() As Action)
        Dim Queue As New Queue(Of Action)(Replies)
        Dim Unexpected As New List(Of String)
        Dim Ticker As New Timer With {.Interval = 300}
        AddHandler Ticker.Tick, Sub()
                                    If Queue.Count > 0 Then
                                        Queue.Dequeue()()
                                    Else
                                        ' a dialog that no reply was meant for: closed, and the test fails
                                        Unexpected.Add(TopDialog().Text)
                                        TopDialog().Close()
                                    End If
                                End Sub
        Ticker.Start()
        Open()
        Ticker.Dispose()
        Assert.Empty(Queue)
        Assert.Empty(Unexpected)
    End Sub

    ''' <summary>Closes the open message box and gives its caption.</summary>
    Friend Function CloseMessageBox() As String
        Dim Box As Form = TopDialog()
        CloseMessageBox = Box.Text
        Box.Close()
    End Function

    ''' <summary>The dialog opened last, such as a message box or the folder dialog.</summary>
    Friend Function TopDialog() As Form
        Return Application.OpenForms(Application.OpenForms.Count - 1)
    End Function

    Friend Function Items(Main As ToDo.frmToDo) As String()
        Return Main.lstToDo.Items.Cast(Of String).ToArray()
    End Function
End Module
