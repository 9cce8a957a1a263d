Public Class frmMain
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Const intFIRST As Integer = 1
        Const intLAST As Integer = 3
        Dim intQuestion As Integer
        Dim strInput As String
        ' Posttest loop: the prompt always runs once, so intQuestion's initial zero is never
        ' tested.
        Do
            strInput = InputBox("Enter a question to be answered from the menu on the main form", "Question Selection")
            ' Cancel, or an empty box, gives an empty string and ends the selection.
            If strInput = "" Then Exit Sub
            Try
                ' CInt rounds numeric text, so "2.6" is accepted as question 3.
                intQuestion = CInt(strInput)
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                ' Text that is not a number, or too large for an Integer, is asked for again.
                intQuestion = 0
            End Try
        Loop Until (intQuestion >= intFIRST And intQuestion <= intLAST)

        ' The loop only exits with 1 to 3, so no Case Else is needed.
        Select Case intQuestion
            Case 1
                txtAnswer.Text = "George Washington"
            Case 2
                txtAnswer.Text = "Hugh Henry Brackenridge"
            Case 3
                txtAnswer.Text = "Pittsburgh Steelers"
        End Select
    End Sub
End Class
