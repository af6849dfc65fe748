Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' Drives the Phonebook form through its contact features: opening a file, adding, viewing,
''' editing, removing, searching and reloading. Each test first calls Start, which writes the
''' settings files and any contacts and then shows the form. It then acts through PhonebookTest's
''' Raise, Mouse, Press, Key and Answer helpers and checks the controls, the Listed names and the
''' .cpb files on disk. View and Tick wrap the two inputs that load a contact and let the form
''' update its buttons, so a test that checks Edit or Remove calls View and then Tick first.
''' </summary>
Public Class ContactTests
    Inherits PhonebookTest

    ''' <summary>Picks a listed name with the mouse: the selection changes, then MouseClick.</summary>
    Private Sub View(name As String)
        Form.Phonelist.SelectedItem = name
        Mouse(Form.Phonelist, "MouseClick")
    End Sub

    ''' <summary>
    ''' Raises Timer1's protected OnTick directly, so the test never waits for the timer's interval.
    ''' </summary>
    Private Sub Tick()
        Raise(Form.Timer1, "Tick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Each assignment raises TextChanged, so any button state tied to the fields is updated once
    ''' per field.
    ''' </summary>
    Private Sub Fill(first As String, last As String, number As String)
        Form.txtFirstName.Text = first
        Form.txtLastName.Text = last
        Form.txtCellPhone.Text = number
    End Sub

    <Fact>
    Public Sub OpenFromPath_FillsTheFields()
        Start("1")
        ' The file is written straight under Root, outside the contact folder, so OpenFromPath is
        ' shown to work from any path.
        ProjectSerializer.Serialize(Path.Combine(Root, "Ann.cpb"), Contact("Ann", "Lee", "5512"))
        Form.OpenFromPath(Path.Combine(Root, "Ann.cpb"))
        Assert.Equal({"Ann", "Lee", "5512"}, {Form.txtFirstName.Text, Form.txtLastName.Text, Form.txtCellPhone.Text})
    End Sub

    ''' <summary>A serializable type other than a contact, which notes when a formatter builds one.</summary>
    <Serializable>
    Public Class Note
        ''' <summary>
        ''' Shared, so the test can read it without holding the instance a formatter would build.
        ''' </summary>
        Public Shared Built As Boolean

        ''' <summary>
        ''' Runs only after a formatter has finished building a Note, so Built turns True only if
        ''' that build took place.
        ''' </summary>
        <OnDeserialized>
        Private Sub Done(context As StreamingContext)
            Built = True
        End Sub
    End Class

    <Fact>
    Public Sub OpenFromPath_BuildsNoObjectButAContact()
        Start("1")
        Dim other = Path.Combine(Root, "Note.cpb")
        Using stream = File.Create(other)
            ' Writes a Note graph, which is not a contact, under the .cpb extension the program
            ' opens.
            Call New BinaryFormatter().Serialize(stream, New Note())
        End Using
        ' Queued before the call, so the timer dismisses any message box the form shows when it
        ' turns the file down.
        Answer("OK")
        ' Swallows whatever OpenFromPath throws so that the assertion below still runs.
        Record.Exception(Sub() Form.OpenFromPath(other))
        Assert.False(Note.Built)
    End Sub

    <Fact>
    Public Sub Add_SavesTheFileAndListsTheNameInOrder_OnceAllFieldsHoldText()
        ' Zed is stored first, so finding Ann before Zed afterwards proves the list is sorted.
        Start("1", Contact("Zed", "Ray", "9"))
        Press(Form.PBAddContact)
        Fill("Ann", "Lee", "")
        ' The number is still empty here, so Save must stay off.
        Assert.False(Form.PBSave.Enabled)
        Form.txtCellPhone.Text = "5512"
        Assert.True(Form.PBSave.Enabled)
        Press(Form.PBSave)
        ' Folder is the program's backslash form of the path, which MONO_IOMAP maps to the folder
        ' that Start created.
        Dim saved = ProjectSerializer.Deserialize(Folder & "Ann.cpb")
        Assert.Equal({"Ann", "Lee", "5512"}, {saved.FirstName, saved.LastName, saved.CellPhone})
        Assert.Equal({"Ann", "Zed"}, Listed())
    End Sub

    <Fact>
    Public Sub Add_RefusesAFirstNameListedInAnotherCase()
        Start("1", Contact("Ann", "Lee", "5512"))
        Press(Form.PBAddContact)
        ' ANN differs from the listed Ann only in case.
        Fill("ANN", "Other", "1")
        ' Dismisses the refusal message box and records its text in Shown.
        Answer("OK")
        Press(Form.PBSave)
        Assert.Equal({"The name of Contact already Exist"}, Shown)
        ' Only the first contact's file exists, so the refused name wrote nothing.
        Assert.Equal({"Ann.cpb"}, Directory.GetFiles(Path.Combine(Root, "Crystal Phonebook")).Select(AddressOf Path.GetFileName))
    End Sub

    <Fact>
    Public Sub NumberField_TakesDigitsAndBackspaceOnly()
        Start("1")
        ' Key returns Handled: False lets the character into the field, and True suppresses it.
        Assert.False(Key(Form.txtCellPhone, "0"c))
        Assert.False(Key(Form.txtCellPhone, "9"c))
        Assert.False(Key(Form.txtCellPhone, ControlChars.Back))
        Assert.True(Key(Form.txtCellPhone, "a"c))
    End Sub

    <Fact>
    Public Sub View_ShowsTheContactReadOnlyAndSetsTheFlag()
        Start("1", Contact("Ann", "Lee", "5512"), Contact("Bob", "Day", "77"))
        View("Bob")
        Assert.Equal({"Bob", "Day", "77"}, {Form.txtFirstName.Text, Form.txtLastName.Text, Form.txtCellPhone.Text})
        Assert.True(Form.txtFirstName.ReadOnly And Form.txtLastName.ReadOnly And Form.txtCellPhone.ReadOnly)
        ' View sets Label3 to "1"; the edit test shows that finishing an edit puts it back to "0".
        Assert.Equal("1", Form.Label3.Text)
    End Sub

    <Fact>
    Public Sub Tick_EnablesEditAndRemoveOnlyForALoadedContactWithAllFields()
        ' A number of "0" is still text, so it counts as a filled field.
        Start("1", Contact("Ann", "Lee", "0"))
        View("Ann")
        Tick()
        Assert.True(Form.PBEdit.Enabled And Form.PBRemove.Enabled)
        ' After Add no listed contact is loaded, so the next tick must turn both buttons off.
        Press(Form.PBAddContact)
        Tick()
        Assert.False(Form.PBEdit.Enabled Or Form.PBRemove.Enabled)
    End Sub

    <Fact>
    Public Sub Edit_OverwritesTheFileAndReturnsToView()
        Start("1", Contact("Ann", "Lee", "5512"))
        View("Ann")
        Tick()
        Press(Form.PBEdit)
        ' While editing, the first name, which names the file, stays locked.
        Assert.True(Form.txtFirstName.ReadOnly)
        Assert.False(Form.txtLastName.ReadOnly Or Form.txtCellPhone.ReadOnly)
        Form.txtLastName.Text = "Ray"
        Form.txtCellPhone.Text = "77"
        Press(Form.PBEditdone)
        Dim saved = ProjectSerializer.Deserialize(Folder & "Ann.cpb")
        Assert.Equal({"Ann", "Ray", "77"}, {saved.FirstName, saved.LastName, saved.CellPhone})
        Assert.True(Form.txtLastName.ReadOnly And Form.PBEdit.Visible And Form.Phonelist.Enabled)
        Assert.False(Form.PBEditdone.Visible)
        Assert.Equal("0", Form.Label3.Text)
    End Sub

    <Fact>
    Public Sub Remove_DeletesTheFileAndDropsTheNameFromListAndSearch()
        Start("1", Contact("Ann", "Lee", "5512"), Contact("Bob", "Day", "77"), Contact("Cy", "Ray", "4"))
        View("Ann")
        Press(Form.PBRemove)
        Assert.False(File.Exists(Folder & "Ann.cpb"))
        Assert.Equal({"Bob", "Cy"}, Listed())
        Assert.Equal("", Form.txtFirstName.Text)
        ' Neither Bob nor Cy starts with "a", so an empty list shows that Ann left the search
        ' source too.
        Form.TBSearch.Text = "a"
        Assert.Empty(Listed())
        ' Removing while a search hides some names leaves each of them listed once.
        Form.TBSearch.Text = "b"
        ' Bob is picked while the filter "b" hides Cy.
        View("Bob")
        Press(Form.PBRemove)
        Form.TBSearch.Text = ""
        Assert.Equal({"Cy"}, Listed())
    End Sub

    <Fact>
    Public Sub Remove_DoesNothingUnlessAListedContactIsLoaded()
        Start("1", Contact("Ann", "Lee", "5512"))
        View("Ann")
        Press(Form.PBAddContact)
        Press(Form.PBRemove)
        Assert.True(File.Exists(Folder & "Ann.cpb"))
        Assert.Equal({"Ann"}, Listed())
    End Sub

    <Fact>
    Public Sub Search_ListsNamesStartingWithTheTextIgnoringCase()
        Start("1", Contact("Ann", "Lee", "1"), Contact("Anton", "Day", "2"), Contact("Bob", "Ray", "3"))
        ' Clicks the search box first, as a user would before typing.
        Raise(Form.TBSearch, "Click", EventArgs.Empty)
        ' Mixed case still matches the prefix of Ann and Anton and leaves out Bob.
        Form.TBSearch.Text = "aN"
        Assert.Equal({"Ann", "Anton"}, Listed())
        Form.TBSearch.Text = ""
        Assert.Equal({"Ann", "Anton", "Bob"}, Listed())
    End Sub

    <Fact>
    Public Sub ClickOnTheFormOrAField_RestoresSearchAndReloadsFromDisk()
        Start("1", Contact("Ann", "Lee", "1"))
        Form.TBSearch.Text = ""
        ' Bob is written behind the form's back, so only a reload from disk can list him.
        ProjectSerializer.Serialize(Folder & "Bob.cpb", Contact("Bob", "Ray", "3"))
        Mouse(Form, "MouseDown")
        Assert.Equal("Search...", Form.TBSearch.Text)
        Assert.Equal({"Ann", "Bob"}, Listed())
        Form.TBSearch.Text = ""
        ProjectSerializer.Serialize(Folder & "Cy.cpb", Contact("Cy", "Ray", "4"))
        ' A click on a field must do the same as a MouseDown on the form.
        Mouse(Form.txtLastName, "MouseClick")
        Assert.Equal("Search...", Form.TBSearch.Text)
        Assert.Equal({"Ann", "Bob", "Cy"}, Listed())
    End Sub
End Class
