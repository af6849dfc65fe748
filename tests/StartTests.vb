Imports System.IO
Imports Microsoft.Win32

''' <summary>
''' Checks what the form does at start: it lists the stored contacts and applies the stored theme.
''' When no settings exist yet, it asks for a contact folder, and cancelling that request closes it.
''' It also registers the .cpb file association, and a failed registry write makes the association
''' routine answer False.
''' </summary>
Public Class StartTests
    Inherits PhonebookTest

    <Fact>
    Public Sub Start_ListsTheFolderSortedAndAppliesTheStoredTheme()
        ' Zed is written first, so the listed order must come from sorting.
        Start("4", Contact("Zed", "Ray", "9"), Contact("Ann", "Lee", "5512"))
        Assert.Equal({"Ann", "Zed"}, Listed())
        Assert.Equal("4", Form.Label2.Text)
    End Sub

    <Fact>
    Public Sub FirstStart_WritesAndCreatesThePickedFolder()
        ' No Start here, so no Setting.dat exists and the form asks for a folder, which the dialog
        ' answer picks as Root.
        Answer("OK", Root)
        Show()
        Assert.Equal(Folder, File.ReadAllText(SettingsFolder & "Setting.dat"))
        Assert.True(Directory.Exists(Path.Combine(Root, "Crystal Phonebook")))
        Assert.True(Form.Visible)
    End Sub

    <Fact>
    Public Sub FirstStart_Cancelled_SaysSoAndCloses()
        ' The first answer cancels the folder dialog and the second dismisses the message box that
        ' follows, which makes that message Shown(1).
        Answer("Cancel")
        Answer("OK")
        Show()
        Assert.Equal("You Must create Contact folder", Shown(1))
        Assert.False(Form.Visible)
    End Sub

    <Fact>
    Public Sub Start_RegistersCpbFiles()
        Start("1")
        Assert.Equal("Crystal Phonebook", Registry.ClassesRoot.OpenSubKey(".cpb").GetValue(""))
        Dim command = Registry.ClassesRoot.OpenSubKey("Crystal Phonebook\Shell\Open\Command").GetValue("")
        Assert.EndsWith("Crystal Phonebook.exe ""%1""", CStr(command))
    End Sub

    <Fact>
    Public Sub CreateFileAssociation_AddsTheDot_AndAnswersFalseWhenAWriteFails()
        Try
            ' The extension is passed without a dot, so the key is checked as ".cpbtest".
            Assert.True(modRegistry.CreateFileAssociation("cpbtest", "CrystalTest.Doc", "Test", "prog"))
            Assert.Equal("CrystalTest.Doc", Registry.ClassesRoot.OpenSubKey(".cpbtest").GetValue(""))
            ' A 300-character class name exceeds the registry's 255-character key limit, so the
            ' write fails and the routine returns False.
            Assert.False(modRegistry.CreateFileAssociation(".cpbtest", New String("x"c, 300), "Test", "prog"))
        Finally
            ' False stops the cleanup from throwing when a key was never created.
            Registry.ClassesRoot.DeleteSubKeyTree(".cpbtest", False)
            Registry.ClassesRoot.DeleteSubKeyTree("CrystalTest.Doc", False)
        End Try
    End Sub
End Class
