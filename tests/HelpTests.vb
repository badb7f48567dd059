''' <summary>
''' Opens the help window with the help button, checks its text and that its calculate button brings
''' up a dialog, closes it with Button1, then reopens it with F1 from the main window.
''' </summary>
Public Class HelpTests
    Inherits PlannerTest

    <Fact>
    Public Sub HelpOpensItsWindowThatExplainsEachFieldAndCloses()
        Click("help")
        Dim help As Form = Application.OpenForms.OfType(Of Charbuilder.Form2)().Single()
        Assert.Contains("Click on any field below", Ctl("Label7", help).Text)
        Assert.NotNull(Answering("OK", Sub() Click("calculate", help)))
        Click("Button1", help)
        Assert.True(help.IsDisposed)
        ' F1 as the keyboard hands it to the focused control.
        Dim focused As Control = Ctl("calculate")
        focused.Focus()
        ' PreProcessMessage sends the key through the normal keyboard path.
        focused.PreProcessMessage(Message.Create(focused.Handle, &H100, New IntPtr(Keys.F1), IntPtr.Zero))
        Assert.True(Application.OpenForms.OfType(Of Charbuilder.Form2)().Single().Visible)
    End Sub
End Class
