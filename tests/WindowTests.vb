Public Class WindowTests
    Inherits PhonebookTest

    <Fact>
    Public Sub DragOnTheTitleBar_MovesTheFormUntilRelease()
        Start("1")
        Dim before = Form.Location
        Mouse(Form.BorderPanel, "MouseDown", 10, 10)
        Mouse(Form.BorderPanel, "MouseMove", 40, 30)
        Dim moved As New Point(before.X + 30, before.Y + 20)
        Assert.Equal(moved, Form.Location)
        Mouse(Form.BorderPanel, "MouseUp", 10, 10)
        Mouse(Form.BorderPanel, "MouseMove", 60, 60)
        Assert.Equal(moved, Form.Location)
    End Sub
End Class
