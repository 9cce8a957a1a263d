' Both jobs share Application.OpenForms, so they stay in one class and each closes what it opened.
Public Class frmMainTests
    <Fact>
    Public Sub Start_ShowsTheMenuFormAndEndsWhenItCloses()
        Dim shown As Form = Nothing
        Dim menu As String = Nothing
        ' The tick runs on this thread's message loop, which the entry point starts below, so it
        ' can inspect and close the form while Invoke is still blocking.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   ' The first open form is the one the entry point showed.
                                   shown = Application.OpenForms(0)
                                   menu = shown.Controls("lblMenu").Text
                                   ' Closing the form ends the message loop, which lets Invoke
                                   ' return so the assertions can run.
                                   shown.Close()
                               End Sub
        timer.Start()

        ' The entry point gets an empty argument array and returns only after the form above is
        ' closed.
        GetType(frmMain).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})

        Assert.IsType(Of frmMain)(shown)
        Assert.Equal("Posttest Do Loop Example 1", shown.Text)
        Assert.StartsWith("1) Who was the first President", menu)
    End Sub

    <Theory>
    <InlineData("1", "George Washington")>
    <InlineData("2", "Hugh Henry Brackenridge")>
    <InlineData("3", "Pittsburgh Steelers")>
    <InlineData(Nothing, "")>
    Public Sub SelectAQuestion_AsksUntilOneToThreeOrCancelThenAnswers(question As String, answer As String)
        ' Text, a number too large for an Integer, and 0 and 4 just outside the menu are each asked again;
        ' a question of Nothing presses Cancel, which must end the selection with no answer.
        Dim replies As New Queue(Of String)({"abc", "99999999999", "0", "4", question})
        Dim answered As Form = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each prompt As Form In Application.OpenForms
                                       ' Remembering the last handled prompt keeps a later tick
                                       ' from answering it again before it closes, so each new
                                       ' prompt takes exactly one reply.
                                       If TypeOf prompt IsNot frmMain AndAlso prompt IsNot answered Then
                                           answered = prompt
                                           Dim reply As String = replies.Dequeue()
                                           prompt.Controls.OfType(Of TextBox)().Single().Text = reply
                                           If reply Is Nothing Then prompt.CancelButton.PerformClick() Else prompt.AcceptButton.PerformClick()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        Using form As New frmMain
            form.Show()
            timer.Start()
            ' The click returns only when the selection ends, so every prompt meanwhile is
            ' answered by the timer's ticks.
            CType(form.Controls("btnSelect"), Button).PerformClick()
            timer.Stop()

            ' An empty queue shows all four bad replies were rejected and asked again.
            Assert.Empty(replies)
            Assert.Equal(answer, form.Controls("txtAnswer").Text)
        End Using
    End Sub
End Class
