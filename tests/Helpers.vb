Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the real Phonebook form the way the program does, on files a test makes, and raises the
''' events that a user's clicks and keys raise. Runs with MONO_IOMAP=all, as the README's command
''' sets, so the program's Windows paths land below the working folder and the temporary folder.
''' </summary>
Public MustInherit Class PhonebookTest
    Implements IDisposable

    Protected ReadOnly Root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Protected Form As Phonebook
    Protected Shown As New List(Of String)

    Public Sub New()
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.GetFullPath("config"))
        If Directory.Exists(SettingsFolder) Then Directory.Delete(SettingsFolder, True)
        Directory.CreateDirectory(Root)
    End Sub

    ''' <summary>The user's settings folder, which New points below the tests' working folder.</summary>
    Protected Shared ReadOnly Property SettingsFolder As String
        Get
            Return Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/Crystal Phonebook/"
        End Get
    End Property

    ''' <summary>The contact folder as the program writes it: picked folder + "\Crystal Phonebook\".</summary>
    Protected ReadOnly Property Folder As String
        Get
            Return Root & "\Crystal Phonebook\"
        End Get
    End Property

    Protected Shared Function Contact(first As String, last As String, number As String) As PersonalData
        Return New PersonalData With {.FirstName = first, .LastName = last, .CellPhone = number}
    End Function

    ''' <summary>Writes Setting.dat, themes.dat and the contacts, then shows the form.</summary>
    Protected Sub Start(theme As String, ParamArray contacts As PersonalData())
        Directory.CreateDirectory(Path.Combine(Root, "Crystal Phonebook"))
        Directory.CreateDirectory(SettingsFolder)
        File.WriteAllText(SettingsFolder & "Setting.dat", Folder)
        File.WriteAllText(SettingsFolder & "themes.dat", theme)
        For Each pd As PersonalData In contacts
            ProjectSerializer.Serialize(Folder & pd.FirstName & ".cpb", pd)
        Next
        Show()
    End Sub

    Protected Sub Show()
        Form = New Phonebook()
        Form.Show()
        Application.DoEvents()
    End Sub

    Protected Function Listed() As String()
        Return Form.Phonelist.Items.Cast(Of String).ToArray()
    End Function

    ''' <summary>Calls the control's On(name) method, as Windows Forms does for a user's input.</summary>
    Protected Shared Sub Raise(target As Object, name As String, e As EventArgs)
        target.GetType().GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public,
                                   Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Protected Shared Sub Mouse(target As Control, name As String, Optional x As Integer = 1, Optional y As Integer = 1)
        Raise(target, name, New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    Protected Shared Sub Press(target As Control)
        Mouse(target, "MouseDown")
        Mouse(target, "MouseUp")
    End Sub

    Protected Shared Function Key(target As Control, c As Char) As Boolean
        Dim e As New KeyPressEventArgs(c)
        Raise(target, "KeyPress", e)
        Return e.Handled
    End Function

    Private ReadOnly Answers As New Queue(Of String())
    Private ReadOnly Answered As New List(Of Form)
    Private WithEvents Answerer As New Timer With {.Interval = 100}

    ''' <summary>
    ''' Answers the next dialog or message box with the named button, as a user would, and keeps its
    ''' message (or title) in Shown. With a folder given, the folder dialog picks it first.
    ''' </summary>
    Protected Sub Answer(button As String, Optional pick As String = Nothing)
        Answers.Enqueue({button, pick})
        Answerer.Start()
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each f As Form In Application.OpenForms
            If f Is Form OrElse Not f.Visible OrElse Answered.Contains(f) OrElse Answers.Count = 0 Then Continue For
            Dim a = Answers.Dequeue()
            Answered.Add(f)
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Shown.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
            If a(1) IsNot Nothing Then Pick(Controls(f).OfType(Of TreeView)().First(), a(1))
            Controls(f).OfType(Of Button)().First(Function(b) b.Text = a(0)).PerformClick()
            Exit For
        Next
    End Sub

    ''' <summary>Opens My Computer and each folder down to the path, then clicks the path's node.</summary>
    Private Shared Sub Pick(tree As TreeView, folder As String)
        Dim node = tree.Nodes(0).Nodes.Cast(Of TreeNode)().First(Function(n) RealPath(n) = "MyComputer://")
        Do Until RealPath(node) = folder
            node.Expand()
            node = node.Nodes.Cast(Of TreeNode)().First(Function(n) (folder & "/").StartsWith(RealPath(n).TrimEnd("/"c) & "/"))
        Loop
        tree.SelectedNode = node
    End Sub

    Private Shared Function RealPath(node As TreeNode) As String
        Return CStr(node.GetType().GetProperty("RealPath", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(node))
    End Function

    Private Shared Iterator Function Controls(parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each d In Controls(c)
                Yield d
            Next
        Next
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Dispose()
        If Form IsNot Nothing AndAlso Not Form.IsDisposed Then Form.Dispose()
        Directory.Delete(Root, True)
    End Sub
End Class
