' Main window of a contact book that keeps each contact as one .cpb file, named by its first name,
' in a folder the user picks. On load it reads the folder path and a theme number from two small
' files in application data, then scans the folder into the list box and into lstFiles, which the
' search box filters by prefix. Selecting a name deserializes its file into the three text boxes,
' and Add, Save, Edit and Remove switch those boxes between read-only and editable while writing
' or deleting files. Between handlers, Label2 holds the theme number and Label3 is "1" only while
' a loaded contact may be edited or removed; Timer1 reads that flag to enable Remove and Edit.
Option Explicit On
Imports System.IO
Public Class Phonebook
    ''' <summary>
    ''' The contact most recently loaded or saved; every load and save replaces it with a new
    ''' instance.
    ''' </summary>
    Public pd As PersonalData
    Public strPath As String = ""
    ''' <summary>
    ''' Appended to any folder chosen in a dialog, so the stored save path always ends in a
    ''' separator and a contact file path is simply the path followed by the name and ".cpb".
    ''' </summary>
    Private MFN As String = "\Crystal Phonebook\"
    ''' <summary>
    ''' Setting.dat and themes.dat sit in the user's own application data folder, which a user
    ''' without administrator rights can write. Load creates that folder before reading them.
    ''' </summary>
    Private stf As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Crystal Phonebook\Setting.dat"
    ''' <summary>
    ''' Holds only the theme digit "1" to "6" that PBOK writes and Load puts into Label2.
    ''' </summary>
    Private themesFile As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Crystal Phonebook\themes.dat"

    Public Sub New()
        InitializeComponent()
        ' BorderPanel_MouseDown has no Handles clause, so this line is the only thing that
        ' connects it to the panel, and dragging the window depends on it.
        AddHandler BorderPanel.MouseDown, AddressOf BorderPanel_MouseDown
    End Sub

    Private Sub disabledPB()
        PBSetting.Enabled = False
        PBEdit.Enabled = False
        PBHelp.Enabled = False
        PBAddContact.Enabled = False
        PBClose.Enabled = False
    End Sub
    Private Sub enabledPB()
        PBSetting.Enabled = True
        PBEdit.Enabled = True
        PBHelp.Enabled = True
        PBAddContact.Enabled = True
        PBClose.Enabled = True
    End Sub
    ''' <summary>
    ''' StreamWriter opened on a path overwrites the file, so Setting.dat always holds just the
    ''' current save folder; Load reads it back whole with ReadAllText.
    ''' </summary>
    Private Sub CreatSF()
        Dim a As StreamWriter
        a = New StreamWriter(stf)
        a.Write(txtSaveAddress.Text)
        a.Close()
    End Sub
    ''' <summary>
    ''' Lists every .cpb file under the save folder, including subfolders, by bare name: for the
    ''' path D:\x\Ann.cpb, Replace gives D:\x\Ann and GetName gives Ann. Callers clear the list
    ''' first, and any exception stops the scan and leaves the list partly filled.
    ''' </summary>
    Private Sub GETPN()
        Try
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(txtSaveAddress.Text, FileIO.SearchOption.SearchAllSubDirectories, "*.cpb")
                Phonelist.Items.Add(My.Computer.FileSystem.GetName(foundFile.Replace(".cpb", "")))
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Puts the form into view mode: the fields are gray and read-only, Save is off and Add is back
    ''' on.
    ''' </summary>
    Private Sub TBbackColorDisable()
        PBSave.Enabled = False
        PBAddContact.Enabled = True
        txtFirstName.BackColor = Color.LightGray
        txtLastName.BackColor = Color.LightGray
        txtCellPhone.BackColor = Color.LightGray
        txtFirstName.ReadOnly = True
        txtLastName.ReadOnly = True
        txtCellPhone.ReadOnly = True
    End Sub
    ''' <summary>
    ''' Clearing the three boxes raises their TextChanged handlers, which turn Save off until all
    ''' three are filled again.
    ''' </summary>
    Private Sub TBbackColorEnabled()
        txtFirstName.BackColor = Color.White
        txtLastName.BackColor = Color.White
        txtCellPhone.BackColor = Color.White
        txtFirstName.ReadOnly = False
        txtLastName.ReadOnly = False
        txtCellPhone.ReadOnly = False
        txtFirstName.Text = ""
        txtLastName.Text = ""
        txtCellPhone.Text = ""
        Refresh()
    End Sub
    ''' <summary>
    ''' Any Label2 value outside "1" to "6", such as the empty text when themes.dat is missing,
    ''' leaves the background as it is.
    ''' </summary>
    Private Sub Pictureload()
        If Label2.Text = "1" Then
            Me.BackgroundImage = My.Resources.backphonbook
        End If
        If Label2.Text = "2" Then
            Me.BackgroundImage = My.Resources.backphonbook2
        End If
        If Label2.Text = "3" Then
            Me.BackgroundImage = My.Resources.backphonbook3
        End If
        If Label2.Text = "4" Then
            Me.BackgroundImage = My.Resources.backphonbook4
        End If
        If Label2.Text = "5" Then
            Me.BackgroundImage = My.Resources.backphonbook5
        End If
        If Label2.Text = "6" Then
            Me.BackgroundImage = My.Resources.backphonbook6
        End If
        Refresh()
    End Sub

    ''' <summary>
    ''' Removes the "Search..." placeholder; the empty text makes TBSearch_TextChanged show the
    ''' whole of lstFiles.
    ''' </summary>
    Private Sub TBSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBSearch.Click
        TBSearch.Text = ""
        TBSearch.ForeColor = Color.Black
    End Sub
    Private Sub PBClose_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBClose.MouseUp
        PBClose.SizeMode = PictureBoxSizeMode.StretchImage
        Refresh()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Label3 is reset so Timer1 keeps Edit off for the new, unsaved entry.
    ''' </summary>
    Private Sub PBAddContact_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBAddContact.MouseUp
        PBAddContact.SizeMode = PictureBoxSizeMode.StretchImage
        PBAddContact.Enabled = False
        TBbackColorEnabled()
        Label3.Text = "0"
    End Sub
    Private Sub PBHelp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBHelp.MouseUp
        PBHelp.SizeMode = PictureBoxSizeMode.StretchImage
        Panel1.Show()
    End Sub
    ''' <summary>
    ''' Selecting the first name that begins with the search text raises SelectedIndexChanged, which
    ''' loads that contact.
    ''' </summary>
    Private Sub PBSearch_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        PBEdit.SizeMode = PictureBoxSizeMode.StretchImage
        Dim foundAt As Integer = -1
        foundAt = Phonelist.FindString(TBSearch.Text)
        If foundAt > -1 Then
            Phonelist.SelectedIndex = foundAt
        Else
            MsgBox("Contact Not Found", MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' The main buttons stay disabled while the settings panel is open, and PBOK enables them
    ''' again.
    ''' </summary>
    Private Sub PBSetting_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBSetting.MouseUp
        PBSetting.SizeMode = PictureBoxSizeMode.StretchImage
        SettingPanel.Visible = True
        Call disabledPB()
    End Sub
    ''' <summary>
    ''' The chosen theme is already on screen from the thumbnail click, and only this handler saves
    ''' it to disk; a failed write is ignored, so the theme lasts only for this session.
    ''' </summary>
    Private Sub PBOK_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBOK.MouseUp
        PBOK.SizeMode = PictureBoxSizeMode.StretchImage
        Try
            Dim a As StreamWriter
            a = New StreamWriter(themesFile)
            a.Write(Label2.Text)
            a.Close()
        Catch ex As Exception
        End Try
        SettingPanel.Visible = False
        Call enabledPB()
        Panel7.Visible = False

    End Sub
    Private Sub PBthemes_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBthemes.MouseUp
        PBthemes.SizeMode = PictureBoxSizeMode.StretchImage
        ThemesP.Visible = True
        KeysP.Visible = False
        Panel7.Visible = False
    End Sub
    Private Sub PBkeys_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBkeys.MouseUp
        PBkeys.SizeMode = PictureBoxSizeMode.StretchImage
        KeysP.Visible = True
        ThemesP.Visible = False
        Panel7.Visible = False
    End Sub
    ''' <summary>
    ''' Enters edit mode. The first name stays read-only because it names the file, and the list,
    ''' search box, Save, Add and Remove are hidden or disabled so the selection cannot change until
    ''' PBEditdone ends the edit.
    ''' </summary>
    Private Sub PBEdit_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBEdit.MouseUp
        PBEdit.Image = My.Resources.Edit
        Label3.Text = "0"
        Phonelist.Enabled = False
        PBSave.Visible = False
        PBAddContact.Visible = False
        PBRemove.Visible = False
        txtFirstName.BackColor = Color.White
        txtLastName.BackColor = Color.White
        txtCellPhone.BackColor = Color.White
        ' This later setting wins, so only the first-name box ends up gray.
        txtFirstName.BackColor = Color.LightGray
        txtFirstName.ReadOnly = True
        txtLastName.ReadOnly = False
        txtCellPhone.ReadOnly = False
        TBSearch.Enabled = False
        PBEditdone.Visible = True
        PBEdit.Visible = False
    End Sub
    Private Sub PBRemove_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBRemove.MouseHover
        ' Once started, Timer1 keeps ticking, because no method here stops it.
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Acts only when Label3 is "1", meaning a contact was loaded from its file; Label3 is reset
    ''' afterwards either way, so a second removal needs a fresh selection.
    ''' </summary>
    Private Sub PBRemove_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBRemove.MouseUp
        PBRemove.Image = My.Resources.remove
        If Label3.Text = "1" Then
            For Each strFile As String In lstFiles.ToArray()
                lstFiles.Remove(strFile)
            Next
            Try
                ' A delete that fails is ignored, but the list and lstFiles are still rebuilt from
                ' disk below, so they match whatever files remain.
                My.Computer.FileSystem.DeleteFile(txtSaveAddress.Text & Me.Phonelist.SelectedItem & ".cpb")
                Phonelist.Items.Remove(Phonelist.SelectedItem)
            Catch ex As Exception
            End Try
            Phonelist.Items.Clear()
            GETPN()
            For Each strFile As String In Phonelist.Items
                lstFiles.Add(strFile)
            Next
            TBbackColorDisable()
            txtFirstName.Text = ""
            txtLastName.Text = ""
            txtCellPhone.Text = ""
        End If
        Label3.Text = "0"
    End Sub
    ''' <summary>
    ''' The duplicate check compares, ignoring case, against the names now in the list box; with Ann
    ''' listed, saving ann is refused, because both would map to the same file.
    ''' </summary>
    Private Sub PBSave_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBSave.MouseUp
        PBSave.SizeMode = PictureBoxSizeMode.StretchImage
        For Each Fn As String In Phonelist.Items
            If Fn.ToLower = txtFirstName.Text.ToLower Then
                MsgBox("The name of Contact already Exist")
                Exit Sub
            End If
        Next
        ' For example, a save folder ending in a separator plus the first name Ann gives that
        ' folder followed by Ann.cpb.
        Dim sFilePath As String = txtSaveAddress.Text & txtFirstName.Text & ".cpb"
        If sFilePath = "" Then
            Exit Sub
        End If
        pd = New PersonalData
        pd.FirstName = txtFirstName.Text
        pd.LastName = txtLastName.Text
        pd.CellPhone = txtCellPhone.Text
        ProjectSerializer.Serialize(sFilePath, pd)
        Phonelist.Items.Add(txtFirstName.Text)
        txtFirstName.Text = ""
        txtLastName.Text = ""
        txtCellPhone.Text = ""
        Call TBbackColorDisable()
        ' Each listed name is removed from lstFiles once and then added back once, so the new name
        ' reaches lstFiles without doubling any name that was already there.
        For Each strFile As String In Phonelist.Items
            lstFiles.Remove(strFile)
        Next
        For Each strFile As String In Phonelist.Items
            lstFiles.Add(strFile)
        Next
        Call TBbackColorDisable()
    End Sub
    ''' <summary>
    ''' Only the digits 0 to 9 and Backspace get through to the box. Every other key is
    ''' swallowed.
    ''' </summary>
    Private Sub txtCellPhone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCellPhone.KeyPress
        Select Case e.KeyChar
            Case "0"c To "9"c
            Case ControlChars.Back
            Case Else : e.Handled = True
        End Select
    End Sub
    ''' <summary>
    ''' Loads the clicked contact and sets Label3 to "1". A file that fails to load leaves the
    ''' previous field values in place and sets the flag to "0".
    ''' </summary>
    Private Sub Phonelist_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Phonelist.MouseClick
        txtFirstName.ReadOnly = True
        txtLastName.ReadOnly = True
        txtCellPhone.ReadOnly = True
        Try
            Dim sFilePath As String = (txtSaveAddress.Text & Me.Phonelist.SelectedItem & ".cpb")
            pd = ProjectSerializer.Deserialize(sFilePath)
            txtFirstName.Text = pd.FirstName
            txtLastName.Text = pd.LastName
            txtCellPhone.Text = pd.CellPhone
            Label3.Text = "1"
        Catch ex As Exception
            Label3.Text = "0"
        End Try
        Call TBbackColorDisable()
    End Sub
    ''' <summary>
    ''' Also raised by selection from code and by the keyboard. On success it loads the contact into
    ''' view mode and sets Label3 to "1"; any failure sets it to "0", which keeps Edit and Remove
    ''' off.
    ''' </summary>
    Private Sub Phonelist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Phonelist.SelectedIndexChanged
        Try
            Dim sFilePath As String = (txtSaveAddress.Text & Me.Phonelist.SelectedItem & ".cpb")
            pd = ProjectSerializer.Deserialize(sFilePath)
            txtFirstName.Text = pd.FirstName
            txtLastName.Text = pd.LastName
            txtCellPhone.Text = pd.CellPhone
            Call TBbackColorDisable()
            Label3.Text = "1"
        Catch ex As Exception
            Label3.Text = "0"
        End Try
    End Sub
    ''' <summary>
    ''' Exceptions from the serializer reach the caller; Load wraps each call in its own Try.
    ''' </summary>
    Public Sub OpenFromPath(ByVal sFilePath As String)
        pd = ProjectSerializer.Deserialize(sFilePath)
        txtFirstName.Text = pd.FirstName
        txtLastName.Text = pd.LastName
        txtCellPhone.Text = pd.CellPhone
    End Sub
    ''' <summary>
    ''' Every contact name found on disk; the search box filters this list rather than the list box,
    ''' which holds only the current matches.
    ''' </summary>
    Private lstFiles As New List(Of String)
    Private Sub Phonebook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Registers the .cpb extension with this program's executable, so opening such a file
        ' starts the program with its path as an argument, which the loop below loads.
        modRegistry.CreateFileAssociation(".cpb", "Crystal Phonebook", _
        "Crystal Phonebook", "C:\Program Files\Crystal Phonebook\Crystal Phonebook.exe")
        TBbackColorDisable()
        ' The application data folder must exist before settings are read here and before CreatSF
        ' writes Setting.dat.
        System.IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Crystal Phonebook\")
        Try
            ' Both reads share one Try, so if Setting.dat is missing the theme is not read either
            ' and Label2 keeps its design-time text.
            txtSaveAddress.Text = My.Computer.FileSystem.ReadAllText(stf)
            Label2.Text = My.Computer.FileSystem.ReadAllText(themesFile)
        Catch ex As Exception
        End Try
        ' Each argument is opened as a contact file. One that cannot be read is skipped, after the
        ' serializer's message if it is not a contact's data.
        For Each strOpenPath As String In My.Application.CommandLineArgs
            Try
                OpenFromPath(strOpenPath)
            Catch
            End Try
        Next

        ' With no stored folder the user is asked for one. If the dialog is cancelled the path
        ' stays empty, CreateDirectory below throws on the empty string, and the form shows the
        ' message and closes.
        If txtSaveAddress.Text = "" Then
            Dim thePathWhere As New FolderBrowserDialog
            If thePathWhere.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtSaveAddress.Text = thePathWhere.SelectedPath & MFN
            End If
            Call CreatSF()
        End If
        Try
            ' Creating the folder before the scan means a stored path whose folder was deleted is
            ' recreated rather than failing.
            System.IO.Directory.CreateDirectory(txtSaveAddress.Text)
            GETPN()
            For Each strFile As String In Phonelist.Items
                lstFiles.Add(strFile)
            Next
            Call Pictureload()
        Catch ex As Exception
            MsgBox("You Must create Contact folder")
            Close()
        End Try
    End Sub
    Private Sub CBShowintaskbar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBShowintaskbar.CheckedChanged
        If Not CBShowintaskbar.Checked Then
            Me.ShowInTaskbar = False
        Else
            Me.ShowInTaskbar = True
        End If
        Refresh()
    End Sub
    Private Sub CBAlwayontop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBAlwayontop.CheckedChanged
        If Not CBAlwayontop.Checked Then
            Me.TopMost = False
        Else
            Me.TopMost = True
        End If
        Refresh()
    End Sub
    ''' <summary>
    ''' Changes the save folder and stores it. A cancelled dialog keeps the old path, and the list
    ''' is not rescanned here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim thePathWhere As New FolderBrowserDialog()
        thePathWhere.ShowNewFolderButton = False
        thePathWhere.Description = "Where Did you Want to save?"
        If thePathWhere.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtSaveAddress.Text = thePathWhere.SelectedPath & MFN
        End If
        System.IO.Directory.CreateDirectory(txtSaveAddress.Text)
        Call CreatSF()
    End Sub

    ''' <summary>
    ''' The press point within the border panel, subtracted on every move so the point that was
    ''' grabbed stays under the cursor.
    ''' </summary>
    Private mouseD As Point
    Private drag As Boolean

    Private Sub BorderPanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = True
        mouseD = New Point(e.X, e.Y)
    End Sub

    Private Sub BorderPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPanel.MouseMove
        If (drag) Then
            ' For a press at (40, 10), the window's new location is the cursor's screen point
            ' shifted by (-40, -10).
            Dim p As Point = Me.PointToScreen(New Point(e.X, e.Y))
            p.Offset(-mouseD.X, -mouseD.Y)
            Me.Location = p
        End If
    End Sub

    ' stop moving
    Private Sub BorderPanel_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPanel.MouseUp
        drag = False
    End Sub
    ''' <summary>
    ''' Enter moves focus to the next control, so the user can go from field to field without Tab.
    ''' </summary>
    Private Sub txtFirstName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFirstName.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub txtFirstName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFirstName.TextChanged
        ' Save is enabled only while all three fields are non-empty; the same test runs for each
        ' field's changes.
        PBSave.Enabled = txtFirstName.Text <> "" And txtLastName.Text <> "" And txtCellPhone.Text <> ""

    End Sub

    Private Sub txtLastName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLastName.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub txtLastName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLastName.TextChanged
        PBSave.Enabled = txtFirstName.Text <> "" And txtLastName.Text <> "" And txtCellPhone.Text <> ""

    End Sub

    Private Sub txtCellPhone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCellPhone.TextChanged
        PBSave.Enabled = txtFirstName.Text <> "" And txtLastName.Text <> "" And txtCellPhone.Text <> ""

    End Sub

    Private Sub PBAddContact_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBAddContact.MouseHover
        Label1.Text = "Add New Contact"
    End Sub
    Private Sub PBAddContact_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBAddContact.MouseLeave
        Label1.Text = ""
    End Sub

    Private Sub PBSave_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBSave.MouseHover
        Label1.Text = "Save Contact as New"
    End Sub
    Private Sub PBSave_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBSave.MouseLeave
        Label1.Text = ""
    End Sub
    Private Sub Phonelist_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Phonelist.MouseHover
        Label1.Text = "Your Saved Contact"
    End Sub
    Private Sub Phonelist_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Phonelist.MouseLeave
        Label1.Text = ""
    End Sub
    Private Sub TBSearch_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBSearch.MouseHover
        Label1.Text = "Search Contact From List"
    End Sub
    Private Sub TBSearch_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBSearch.MouseLeave
        Label1.Text = ""
    End Sub
    Private Sub lblfn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblfn.MouseHover, _
        txtFirstName.MouseHover
        Label1.Text = "Here You Type First Name Of Contact."
    End Sub
    Private Sub lblfn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblfn.MouseLeave, _
           txtFirstName.MouseLeave
        Label1.Text = ""
    End Sub
    Private Sub lblln_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblln.MouseHover, txtLastName.MouseHover
        Label1.Text = "Here You Type Last Name Of Contact."
    End Sub
    Private Sub lblln_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblln.MouseLeave, txtLastName.MouseLeave
        Label1.Text = ""
    End Sub
    Private Sub lblnum_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblnum.MouseHover, txtCellPhone.MouseHover
        Label1.Text = "Here You Type Phone Number Of Contact."
    End Sub

    Private Sub lblnum_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblnum.MouseLeave, txtCellPhone.MouseLeave
        Label1.Text = ""
    End Sub
    ''' <summary>
    ''' Each thumbnail applies its background and sets Label2 to the matching number, which
    ''' Pictureload maps back to the same image on the next start. Two themes also switch the hint
    ''' label to a contrasting color.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.BackgroundImage = My.Resources.backphonbook
        Label1.ForeColor = Color.LightGray
        Label2.Text = "1"
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Me.BackgroundImage = My.Resources.backphonbook2
        Label1.ForeColor = Color.Black
        Label2.Text = "2"
    End Sub
    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Me.BackgroundImage = My.Resources.backphonbook3
        Label1.ForeColor = Color.Black
        Label2.Text = "3"
    End Sub
    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Me.BackgroundImage = My.Resources.backphonbook4
        Label1.ForeColor = Color.LightGray
        Label2.Text = "4"
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Me.BackgroundImage = My.Resources.backphonbook5
        Label2.Text = "5"
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Me.BackgroundImage = My.Resources.backphonbook6
        Label2.Text = "6"
    End Sub
    ''' <summary>
    ''' MouseDown shrinks a button image to Zoom and MouseUp sets it back to StretchImage, which
    ''' makes the button look pressed.
    ''' </summary>
    Private Sub PBClose_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBClose.MouseDown
        PBClose.SizeMode = PictureBoxSizeMode.Zoom
    End Sub
    Private Sub PBSave_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBSave.MouseDown
        PBSave.SizeMode = PictureBoxSizeMode.Zoom

    End Sub
    Private Sub PBAddContact_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBAddContact.MouseDown
        PBAddContact.SizeMode = PictureBoxSizeMode.Zoom

    End Sub
    Private Sub PBHelp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBHelp.MouseDown
        PBHelp.SizeMode = PictureBoxSizeMode.Zoom

    End Sub
    Private Sub PBSearch_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        PBEdit.SizeMode = PictureBoxSizeMode.Zoom
    End Sub
    ''' <summary>
    ''' Setting the placeholder raises TBSearch_TextChanged, which fills the list with names
    ''' matching "Search..."; the Clear and rescan that follow replace that with the full listing
    ''' from disk.
    ''' </summary>
    Private Sub Phonebook_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If TBSearch.Text = "" Then
            TBSearch.Text = "Search..."
            TBSearch.ForeColor = Color.DarkGray
        End If
        Phonelist.Items.Clear()
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(txtSaveAddress.Text, FileIO.SearchOption.SearchAllSubDirectories, "*.cpb")
            Phonelist.Items.Add(My.Computer.FileSystem.GetName(foundFile.Replace(".cpb", "")))
        Next
    End Sub
    Private Sub PBSetting_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBSetting.MouseDown
        PBSetting.SizeMode = PictureBoxSizeMode.Zoom
    End Sub
    Private Sub PBkeys_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBkeys.MouseDown
        PBkeys.SizeMode = PictureBoxSizeMode.Zoom
    End Sub
    Private Sub PBthemes_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBthemes.MouseDown
        PBthemes.SizeMode = PictureBoxSizeMode.Zoom
    End Sub
    Private Sub PBOK_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBOK.MouseDown
        PBOK.SizeMode = PictureBoxSizeMode.Zoom
    End Sub
    ''' <summary>
    ''' Edit and Remove show a pressed look by swapping images rather than resizing, and MouseUp
    ''' puts the normal image back.
    ''' </summary>
    Private Sub PBEdit_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBEdit.MouseDown
        PBEdit.Image = My.Resources.Edit_Down
    End Sub
    Private Sub PBRemove_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBRemove.MouseDown
        PBRemove.Image = My.Resources.remove_down
    End Sub
    ''' <summary>
    ''' The match is a prefix match that ignores case: "an" matches Ann and Andy but not Dan.
    ''' </summary>
    Private Sub TBSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBSearch.TextChanged
        Phonelist.Items.Clear()
        If TBSearch.Text = "" Then
            Phonelist.Items.AddRange(lstFiles.ToArray)
        Else
            For i As Integer = 0 To lstFiles.Count - 1
                If lstFiles(i).ToLower.StartsWith(TBSearch.Text.ToLower) Then
                    Phonelist.Items.Add(lstFiles(i))
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Clicking any of the three fields restores the search placeholder and reloads the full list,
    ''' in the same order as Phonebook_MouseDown.
    ''' </summary>
    Private Sub txtCellPhone_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        txtCellPhone.MouseClick, txtFirstName.MouseClick, txtLastName.MouseClick
        If TBSearch.Text = "" Then
            TBSearch.Text = "Search..."
            TBSearch.ForeColor = Color.DarkGray
        End If
        Phonelist.Items.Clear()
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(txtSaveAddress.Text, FileIO.SearchOption.SearchAllSubDirectories, "*.cpb")
            Phonelist.Items.Add(My.Computer.FileSystem.GetName(foundFile.Replace(".cpb", "")))
        Next
    End Sub
    ''' <summary>
    ''' Remove needs all three fields filled. Edit also needs Label3 to be "1", and it is forced off
    ''' while PBEditdone is visible, that is, during an edit.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            PBRemove.Enabled = txtFirstName.Text <> "" And txtLastName.Text <> "" And txtCellPhone.Text <> ""
            PBEdit.Enabled = txtFirstName.Text <> "" And txtLastName.Text <> "" And txtCellPhone.Text <> "" And Label3.Text = "1"
        Catch ex As Exception

        End Try
        If PBEditdone.Visible = True Then
            PBEdit.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Writes to the path built from the unchanged first name, the same path the contact was loaded
    ''' from, then returns the form to view mode. Remove stays off until Timer1 re-evaluates it.
    ''' </summary>
    Private Sub PBEditdone_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBEditdone.MouseUp
        Dim sFilePath As String = txtSaveAddress.Text & txtFirstName.Text & ".cpb"
        If sFilePath = "" Then
            Exit Sub
        End If
        pd = New PersonalData
        pd.FirstName = txtFirstName.Text
        pd.LastName = txtLastName.Text
        pd.CellPhone = txtCellPhone.Text

        ProjectSerializer.Serialize(sFilePath, pd)
        Label3.Text = "0"
        Phonelist.Enabled = True
        PBSave.Visible = True
        PBAddContact.Visible = True
        PBRemove.Visible = True
        txtLastName.BackColor = Color.LightGray
        txtCellPhone.BackColor = Color.LightGray
        txtFirstName.BackColor = Color.LightGray
        txtFirstName.ReadOnly = True
        txtLastName.ReadOnly = True
        txtCellPhone.ReadOnly = True
        TBSearch.Enabled = True
        PBEditdone.Visible = False
        PBEdit.Visible = True
        PBSave.Enabled = False
        PBRemove.Enabled = False
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        Panel1.Visible = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://author.example/ContactMe.aspx")
    End Sub

    ''' <summary>
    ''' Opens the about panel inside help; PBOK, PBthemes and PBkeys hide it again.
    ''' </summary>
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        Panel7.Visible = True
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("www.author.example")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("http://author.example/MyOwnSoftware.aspx")
    End Sub
End Class
