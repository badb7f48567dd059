''' <summary>
''' Saves and opens builds through the File menu, with Answering typing a path into the file dialog
''' and pressing Save or Open. Boxes snapshots the name and text of the text and combo boxes, so one
''' round trip compares the whole form. Other tests check that an unusable file, non-numeric input
''' or an unwritable path each end in a dialog titled "Error", and that Exit asks before closing.
''' </summary>
Public Class FileTests
    Inherits PlannerTest

    ''' <summary>
    ''' Looks only at the children of each top-level control, not deeper; two boxes with one name
    ''' would make ToDictionary throw.
    ''' </summary>
    Private Function Boxes(window As Form) As Dictionary(Of String, String)
        Return window.Controls.Cast(Of Control)().SelectMany(Function(group) group.Controls.Cast(Of Control)()).
            Where(Function(c) (TypeOf c Is TextBox OrElse TypeOf c Is ComboBox) AndAlso c.Name <> "all_results").
            ToDictionary(Function(c) c.Name, Function(c) c.Text)
    End Function

    <Fact>
    Public Sub SaveThenOpenGivesBackEveryBoxAndTheCalculation()
        ' A fresh GUID name keeps runs from sharing a file.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Enter("select_race", "Elf", "select_profession", "Archer", "select_lvl", "20", "Sword_lvl", "30", "sword_mod", "5",
              "Strength_lvl", "60", "Strength_init", "10", "spell_cost_input", "40", "spellschool_input", "Sorcery")
        Answering("Save", Sub() Menu("SaveToolStripMenuItem").PerformClick(), path)
        ' The saved file always has 107 lines for this form.
        Assert.Equal(107, File.ReadAllLines(path).Length)
        Dim saved As Dictionary(Of String, String) = Boxes(Main)

        Main.Close()
        Dim cleared As Form = StartMainForm()
        ' A new window proves the values come from the file, not from the form that typed them.
        Assert.NotSame(Main, cleared)
        Answering("Open", Sub() Menu("OpenToolStripMenuItem", cleared).PerformClick(), path)
        Assert.Equal(saved, Boxes(cleared))
        ' Opening also recalculates, since the result labels show the race and profession.
        Assert.Equal({"Elf", "Archer"}, {Ctl("r_Race", cleared).Text, Ctl("r_Profession", cleared).Text})
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub OpenOfAFileItCannotUseSaysItIsCorrupt()
        Dim path As String = IO.Path.GetTempFileName()
        ' Three lines plus 104 zeros match the 107-line length, so the file is rejected for its
        ' content.
        File.WriteAllLines(path, {"Elf", "Archer", "-1"}.Concat(Enumerable.Repeat("0", 104)))
        Dim title As String = Nothing
        ' The outer answer fills in the open dialog; the inner one catches the message box that
        ' follows.
        Answering("Open", Sub() title = Answering("OK", Sub() Menu("OpenToolStripMenuItem").PerformClick()), path)
        Assert.Equal("Error", title)
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub SaveRefusesTextThatIsNotANumber()
        Enter("select_lvl", "ten")
        Assert.Equal("Error", Answering("OK", Sub() Menu("SaveToolStripMenuItem").PerformClick()))
    End Sub

    <Fact>
    Public Sub SaveThatCannotWriteItsFileSaysSo()
        ' A folder that is not there, as a read-only folder or a full disk would, makes the write fail.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString(), "build.txt")
        Dim title As String = Nothing
        Answering("Save", Sub() title = Answering("OK", Sub() Menu("SaveToolStripMenuItem").PerformClick()), path)
        Assert.Equal("Error", title)
    End Sub

    <Fact>
    Public Sub ExitAsksAndClosesOnYesOnly()
        Assert.Equal("Exit?", Answering("No", Sub() Menu("ExitToolStripMenuItem").PerformClick()))
        Assert.True(Main.Visible)
        ' Ctrl+X as the keyboard hands it to a box is left to the box, to cut; Exit's shortcut is Ctrl+Q.
        Dim box As Control = Ctl("select_lvl")
        ' ProcessCmdKey is protected, so reflection reaches it; &H100 is WM_KEYDOWN.
        Dim processCmdKey As MethodInfo = GetType(Control).GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim press As Action(Of Keys) =
            Sub(key) processCmdKey.Invoke(box, {Message.Create(box.Handle, &H100, New IntPtr(key), IntPtr.Zero), Keys.Control Or key})
        ' No dialog opens, so Answering returns Nothing.
        Assert.Null(Answering("No", Sub() press(Keys.X)))
        Assert.Equal("Exit?", Answering("No", Sub() press(Keys.Q)))
        Answering("Yes", Sub() Menu("ExitToolStripMenuItem").PerformClick())
        Assert.True(Main.IsDisposed)
    End Sub
End Class
