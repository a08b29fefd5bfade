''' <summary>
''' Shows a help window in which a list of topic names picks which explanatory text appears beside
''' it. On load the names are added in a fixed order, then the index kept in
''' frmToDo.lblUserHelpTopic is reapplied, which raises SelectedIndexChanged. That handler sets the
''' heading, picks the text method by matching the topic name, and writes the new index back to the
''' same label. The label thus carries the last viewed topic between openings of the window, and the
''' Close button disposes the form.
''' </summary>
Public Class frmHelp

    Private Sub frmHelp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadListOfTopics()
        ' LoadListOfTopics must run first, because assigning SelectedIndex needs the items to
        ' exist. The label text must parse as an integer from -1 to 10, so "3" selects "Add an
        ' item" and raises SelectedIndexChanged, which fills the heading and body.
        lstTopic.SelectedIndex = CInt(frmToDo.lblUserHelpTopic.Text)
    End Sub

    ''' <summary>
    ''' The order of these eleven adds fixes each topic's index, and that index is what gets stored
    ''' in frmToDo.lblUserHelpTopic. Reordering or inserting a topic makes a stored value open a
    ''' different topic; for example, 9 currently means "Save the list".
    ''' </summary>
    Private Sub LoadListOfTopics()
        lstTopic.Items.Add("Welcome")
        lstTopic.Items.Add("Overview")
        lstTopic.Items.Add("Getting started")
        lstTopic.Items.Add("Add an item")
        lstTopic.Items.Add("Select an item")
        lstTopic.Items.Add("Copy an item")
        lstTopic.Items.Add("Edit an item")
        lstTopic.Items.Add("Move an item")
        lstTopic.Items.Add("Remove an item")
        lstTopic.Items.Add("Save the list")
        lstTopic.Items.Add("Create a Section")
    End Sub

    Private Sub lstTopic_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstTopic.SelectedIndexChanged
        lblHeading.Text = lstTopic.Text
        ' Dispatch is by the visible text, so each Case string must match its Items.Add string
        ' exactly. Text that matches no Case still updates the heading but leaves lblTopic showing
        ' the previous topic's body.
        Select Case lstTopic.Text
            Case "Welcome" : DoWelcome()
            Case "Overview" : DoOverview()
            Case "Getting started" : DoGettingStarted()
            Case "Add an item" : DoAddAnItem()
            Case "Select an item" : DoSelectAnItem()
            Case "Copy an item" : DoCopyAnItem()
            Case "Edit an item" : DoEditAnItem()
            Case "Move an item" : DoMoveAnItem()
            Case "Remove an item" : DoRemoveAnItem()
            Case "Save the list" : DoSaveTheList()
            Case "Create a Section" : DoCreateSection()
        End Select
        ' Writing the index back into the frmToDo label keeps it in step with the user's choice,
        ' so the load handler reselects this topic when the window is loaded again.
        frmToDo.lblUserHelpTopic.Text = CStr(lstTopic.SelectedIndex)
    End Sub

    Private Sub DoWelcome()
        ' Each Do method builds one string from vbCrLf-separated pieces and assigns it to
        ' lblTopic, so the label breaks lines exactly where the pieces are split here.
        Dim answer As String = "Do you have a lot on your mind, too many " + vbCrLf _
            + "things to do, with so little time to do them?" + vbCrLf + vbCrLf _
            + "If your answer is yes then Dalvotia ToDo" + vbCrLf _
            + "may be just what you need." + vbCrLf + vbCrLf _
            + "Please select the next topic in the list."
        lblTopic.Text = answer
    End Sub

    Private Sub DoOverview()
        Dim answer As String = "Dalvotia ToDo lets you store all of those " + vbCrLf _
            + "'things you have to do' in a simple list. " + vbCrLf + vbCrLf _
            + "You can quickly prioritise the list so that " + vbCrLf _
            + "you always know what you have to do next." + vbCrLf + vbCrLf _
            + "You can create Sections, these will help " + vbCrLf _
            + "keep your list neat and tidy and give you " + vbCrLf _
            + "quick access to the items stored in them." + vbCrLf + vbCrLf _
            + "Lets get started shall we?"
        lblTopic.Text = answer
    End Sub

    Private Sub DoGettingStarted()
        Dim answer As String = "Select each help topic in turn to learn how " + vbCrLf _
            + "the ToDo list works. " + vbCrLf + vbCrLf _
            + "Take it for a test run. Practice with a simple " + vbCrLf _
            + "list first before you start adding Sections." + vbCrLf + vbCrLf _
            + "For instance, try adding some of the things " + vbCrLf _
            + "you have to do over the coming week. " + vbCrLf + vbCrLf _
            + "Select the 'Add an item' topic to learn how. "
        lblTopic.Text = answer
    End Sub

    Private Sub DoAddAnItem()
        Dim answer As String = "To Add an item, simply click the Add button. " + vbCrLf _
            + "Enter your text into the Edit box then click " + vbCrLf _
            + "the OK button when done."
        lblTopic.Text = answer
    End Sub

    Private Sub DoSelectAnItem()
        Dim answer As String = "Before you can Copy, Edit or Move an item " + vbCrLf _
            + "first left-click the item to select it." + vbCrLf + vbCrLf _
            + "To deselect an item, right-click it. "
        lblTopic.Text = answer
    End Sub

    Private Sub DoCopyAnItem()
        Dim answer As String = "To Copy an item, click the item to select " + vbCrLf _
            + "it then click the Copy button." + vbCrLf + vbCrLf _
            + "If the Sections list appears, select " + vbCrLf _
            + "the Section you want to copy to then " + vbCrLf _
            + "click OK."
        lblTopic.Text = answer
    End Sub

    Private Sub DoEditAnItem()
        Dim answer As String = "To Edit an item, click the item in the list " + vbCrLf _
            + "to select it then click the Edit button." + vbCrLf + vbCrLf _
            + "Alternatively, double-click the item."
        lblTopic.Text = answer
    End Sub

    Private Sub DoMoveAnItem()
        Dim answer As String = "To Move an item, click the item to select " + vbCrLf _
            + "it then click a green arrow button to move " + vbCrLf _
            + "the item within the list." + vbCrLf + vbCrLf _
            + "Hold the green arrow button down to " + vbCrLf _
            + "accelerate the item through the list."
        lblTopic.Text = answer
    End Sub

    Private Sub DoRemoveAnItem()
        Dim answer As String = "To remove an item, click the item to select " + vbCrLf _
            + "it then click the Remove button. " + vbCrLf _
            + "In the confirm dialog box, click Yes. " + vbCrLf + vbCrLf _
            + "To remove items fast, without the confirm " + vbCrLf _
            + "dialog showing, click the item then press " + vbCrLf _
            + "the Delete key."
        lblTopic.Text = answer
    End Sub

    Private Sub DoSaveTheList()
        ' The file name is read from frmToDo.DefName each time this topic is shown and is inserted
        ' twice into the text.
        Dim fName As String = frmToDo.DefName
        Dim answer As String = "After making changes to your list, click " + vbCrLf _
            + "the Save button, this will save your list " + vbCrLf _
            + "to the default '" + fName + "' file, located " + vbCrLf _
            + "in the folder containing the App's 'exe'." + vbCrLf + vbCrLf _
            + "If you want to save '" + fName + "' to a " + vbCrLf _
            + "folder of your choice, click the 'Save As' " + vbCrLf _
            + "button and select the folder. The next " + vbCrLf _
            + "time you click the Save button, your list " + vbCrLf _
            + "will be saved there."
        lblTopic.Text = answer
    End Sub

    Private Sub DoCreateSection()
        Dim answer As String = "To create a section, to keep similar items " + vbCrLf _
            + "together, click the Add button. Enter the " + vbCrLf _
            + "NAME of the section, followed by a space " + vbCrLf _
            + "then the word SECTION followed by a colon " + vbCrLf _
            + " e.g. " + " MONDAY SECTION: " + " then click OK." + vbCrLf + vbCrLf _
            + "After you create your first section, the " + vbCrLf _
            + "Section button below the list will become " + vbCrLf _
            + "operational. Click the button to see your " + vbCrLf _
            + "Section in the Sections list. Select your " + vbCrLf _
            + "Section to go to it in the ToDo list."
        lblTopic.Text = answer
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Dispose closes the window and releases the form and its controls, rather than only
        ' hiding it.
        Me.Dispose()
    End Sub

End Class
