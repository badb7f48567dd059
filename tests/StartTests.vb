''' <summary>
''' Checks that the window PlannerTest starts is a visible, active Form1 with the expected title.
''' </summary>
Public Class StartTests
    Inherits PlannerTest

    <Fact>
    Public Sub MainWindowOpens()
        Assert.IsType(Of Charbuilder.Form1)(Main)
        Assert.True(Main.Visible)
        Assert.Same(Main, Form.ActiveForm)
        Assert.Equal("Rubies of Eventide character planner by Quillwright", Main.Text)
    End Sub
End Class
