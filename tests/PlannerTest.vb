''' <summary>
''' Base of the tests: opens the main window the way the program does at start, reaches its
''' controls by name and answers the modal dialogs that a click opens.
''' </summary>
Public MustInherit Class PlannerTest
    Implements IDisposable

    Protected ReadOnly Main As Form

    Protected Sub New()
        Main = StartMainForm()
    End Sub

    ''' <summary>My.Application names the main form in OnCreateMainForm; show it and wait until it is the active form.</summary>
    Protected Shared Function StartMainForm() As Form
        Dim appType As Type = GetType(Charbuilder.Form1).Assembly.GetType("Charbuilder.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(appType, True)
        Const hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        appType.GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Dim window As Form = appType.GetProperty("MainForm", hidden).GetValue(app, Nothing)
        window.Show()
        Dim until As Date = Now.AddSeconds(10)
        Do While Form.ActiveForm IsNot window AndAlso Now < until
            window.Activate()
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return window
    End Function

    Protected Function Ctl(name As String, Optional window As Form = Nothing) As Control
        Return If(window, Main).Controls.Find(name, True)(0)
    End Function

    Protected Function Menu(name As String, Optional window As Form = Nothing) As ToolStripItem
        For Each top As ToolStripMenuItem In If(window, Main).MainMenuStrip.Items
            If top.Name = name Then Return top
            For Each item As ToolStripItem In top.DropDownItems
                If item.Name = name Then Return item
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>Fills boxes from pairs of name and text.</summary>
    Protected Sub Enter(ParamArray namesAndTexts As String())
        For i As Integer = 0 To namesAndTexts.Length - 1 Step 2
            Ctl(namesAndTexts(i)).Text = namesAndTexts(i + 1)
        Next
    End Sub

    Protected Sub Click(name As String, Optional window As Form = Nothing)
        DirectCast(Ctl(name, window), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs action while a timer answers the first modal dialog that it opens with a button named
    ''' answer: typed is typed into it, then that button is clicked. Returns the dialog's title, or
    ''' Nothing when no dialog opened.
    ''' </summary>
    Protected Function Answering(answer As String, action As Action, Optional typed As String = "") As String
        Dim title As String = Nothing
        Dim waited As Integer = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Form.ActiveForm
                If dialog Is Nothing OrElse Not dialog.Modal OrElse String.IsNullOrEmpty(dialog.Text) Then Return
                Dim button As Button = FindButton(dialog, answer)
                If button Is Nothing Then
                    ' A dialog without that button is left to another answer, or closed after 10 s.
                    waited += 1
                    If waited = 100 Then dialog.Close()
                    Return
                End If
                timer.Stop()
                title = dialog.Text
                If typed <> "" Then SendKeys.SendWait(typed)
                button.PerformClick()
            End Sub
        timer.Start()
        action()
        timer.Stop()
        Return title
    End Function

    Private Shared Function FindButton(parent As Control, text As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = text Then Return child
            Dim found As Button = FindButton(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window As Form In Application.OpenForms.Cast(Of Form).ToList()
            window.Close()
        Next
    End Sub
End Class
