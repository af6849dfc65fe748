Imports System.IO

''' <summary>
''' Exercises the form's window behaviour: dragging by the title bar, the theme and window options
''' in the settings panel, changing the contact folder, help hints, the about panel and closing.
''' Each test starts the form with Start, raises input on the named controls and checks visibility,
''' enabled state, form properties or the settings files written under SettingsFolder.
''' </summary>
Public Class WindowTests
    Inherits PhonebookTest

    <Fact>
    Public Sub DragOnTheTitleBar_MovesTheFormUntilRelease()
        Start("1")
        Dim before = Form.Location
        ' Press at (10,10) and move to (40,30), so the form is expected to shift by (30,20).
        Mouse(Form.BorderPanel, "MouseDown", 10, 10)
        Mouse(Form.BorderPanel, "MouseMove", 40, 30)
        Dim moved As New Point(before.X + 30, before.Y + 20)
        Assert.Equal(moved, Form.Location)
        ' After release, the move to (60,60) must leave the form where it was.
        Mouse(Form.BorderPanel, "MouseUp", 10, 10)
        Mouse(Form.BorderPanel, "MouseMove", 60, 60)
        Assert.Equal(moved, Form.Location)
    End Sub

    <Fact>
    Public Sub Theme_PictureThenOK_StoresItsNumberAndTurnsTheButtonsBackOn()
        Start("1")
        Press(Form.PBSetting)
        ' While the settings panel is open, the other main buttons are expected to be off.
        Assert.False(Form.PBHelp.Enabled Or Form.PBAddContact.Enabled Or Form.PBClose.Enabled)
        Press(Form.PBthemes)
        Assert.True(Form.ThemesP.Visible)
        ' Picking PictureBox5 is expected to store the theme number "5" once OK is pressed.
        Raise(Form.PictureBox5, "Click", EventArgs.Empty)
        Press(Form.PBOK)
        Assert.Equal("5", File.ReadAllText(SettingsFolder & "themes.dat"))
        Assert.False(Form.SettingPanel.Visible)
        Assert.True(Form.PBSetting.Enabled And Form.PBHelp.Enabled And Form.PBAddContact.Enabled And Form.PBClose.Enabled)
    End Sub

    <Fact>
    Public Sub WindowOptions_SetTopMostAndShowInTaskbar()
        Start("1")
        Press(Form.PBSetting)
        Press(Form.PBkeys)
        Assert.True(Form.KeysP.Visible)
        ' One click on each box must turn both options off, so both start on; a second click turns
        ' them back on.
        Raise(Form.CBAlwayontop, "Click", EventArgs.Empty)
        Raise(Form.CBShowintaskbar, "Click", EventArgs.Empty)
        Assert.False(Form.TopMost Or Form.ShowInTaskbar)
        Raise(Form.CBAlwayontop, "Click", EventArgs.Empty)
        Raise(Form.CBShowintaskbar, "Click", EventArgs.Empty)
        Assert.True(Form.TopMost And Form.ShowInTaskbar)
    End Sub

    <Fact>
    Public Sub ChangeAddress_WritesAndCreatesThePickedFolder_OrKeepsTheOldOneOnCancel()
        Start("1")
        Directory.CreateDirectory(Path.Combine(Root, "other"))
        Press(Form.PBSetting)
        Press(Form.PBkeys)
        Answer("Cancel")
        ' Cancelling the folder dialog must leave Setting.dat holding the old folder.
        Form.Button1.PerformClick()
        Assert.Equal(Folder, File.ReadAllText(SettingsFolder & "Setting.dat"))
        ' This time the dialog picks Root/other, and the program then adds its own Crystal
        ' Phonebook subfolder.
        Answer("OK", Path.Combine(Root, "other"))
        Form.Button1.PerformClick()
        Assert.Equal(Path.Combine(Root, "other") & "\Crystal Phonebook\", File.ReadAllText(SettingsFolder & "Setting.dat"))
        Assert.True(Directory.Exists(Path.Combine(Root, "other", "Crystal Phonebook")))
    End Sub

    <Fact>
    Public Sub Help_OpensAndCloses_AndTheHintNamesWhatIsUnderTheMouse()
        Start("1")
        Press(Form.PBHelp)
        Assert.True(Form.Panel1.Visible)
        ' PictureBox14 is the help panel's close picture.
        Raise(Form.PictureBox14, "Click", EventArgs.Empty)
        Assert.False(Form.Panel1.Visible)
        ' Hovering over a field shows its hint in Label1, and leaving clears it.
        Raise(Form.txtLastName, "MouseHover", EventArgs.Empty)
        Assert.Equal("Here You Type Last Name Of Contact.", Form.Label1.Text)
        Raise(Form.txtLastName, "MouseLeave", EventArgs.Empty)
        Assert.Equal("", Form.Label1.Text)
    End Sub

    <Fact>
    Public Sub About_ShowsTheAboutPanel()
        Start("1")
        Press(Form.PBSetting)
        Raise(Form.PictureBox15, "Click", EventArgs.Empty)
        Assert.True(Form.Panel7.Visible)
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Start("1")
        ' Closing disposes the form and does not just hide it.
        Press(Form.PBClose)
        Assert.True(Form.IsDisposed)
    End Sub
End Class
