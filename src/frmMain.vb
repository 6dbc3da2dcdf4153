''' <summary>
''' A five-question quiz cycles through fixed questions in order and checks typed answers. Loading
''' clicks the new-question button, which advances a shared index, fetches that question's text and
''' expected answer, and clears the answer box. Answering colors the box, shows a message, then asks
''' the next question. The index and expected answer are shared form-level state, so each check must
''' run before the next question replaces them.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Starting at -1 makes the first advance on load land on question 0.
    ''' </summary>
    Dim gloQuestionNumber As Integer = -1
    Dim gloAnswer As String = ""

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Randomize()
        btnNew.PerformClick()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        'This should get the next question.
        Dim outQuestion As String = ""
        gloQuestionNumber = gloQuestionNumber + 1
        ' Wraps the index after the last question, so 4 + 1 = 5 becomes 0.
        gloQuestionNumber = gloQuestionNumber Mod 5

        GetQuestionInfoByNumber(gloQuestionNumber, outQuestion, gloAnswer)

        lblQuestion.Text = outQuestion
        txtAnswer.ForeColor = Color.Black
        txtAnswer.Text = ""
    End Sub

    Private Sub btnAnswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnswer.Click
        'On click, should validate txtAnswer input, and then fire btnNew event

        'When done, request new question
        If IsAnswerCorrect(txtAnswer.Text) Then
            txtAnswer.ForeColor = Color.Green
            MessageBox.Show("Congratulations, You Are Correct!", "Correct!")
        Else
            txtAnswer.ForeColor = Color.Red
            MessageBox.Show("Sorry, You Are Incorrect...", "Incorrect...")
        End If
        ' Runs only after the message box closes, then turns the text back to black.
        btnNew.PerformClick()
    End Sub

    Sub GetQuestionInfoByNumber(ByVal questionNumber As Integer, ByRef question As String, ByRef answer As String)
        Select Case questionNumber
            Case 0
                question = "Who was the first President of The United States of America?"
                answer = "george washington"
            Case 1
                question = "Who founded the University of Pittsburgh?"
                answer = "hugh henry brackenridge"
            Case 2
                question = "Who won the Super Bowl in 1975?"
                answer = "pittsburgh steelers"
            Case 3
                question = "What is a number greater than 50?"
                answer = "varies"
            ' Catches 4 and any other index value.
            Case Else 'case 4
                question = "What is (9 - 5) * (2 * (4 - 3)?"
                answer = "8"
        End Select
    End Sub

    Function IsAnswerCorrect(ByVal inAnswer As String) As Boolean
        'Function takes an input answer from the user and returns if the specified
        'question is correct. For question 3, a number greater than 50 is required. 
        inAnswer = inAnswer.Trim.ToLower
        ' Questions 0–2 and 4 need an exact match with the stored lowercase answer; question 3
        ' ignores its stored answer and accepts any number above 50, so "51" passes and "50"
        ' fails.
        If gloQuestionNumber < 3 Or gloQuestionNumber = 4 Then
            Return (inAnswer = gloAnswer)
        ElseIf IsNumeric(inAnswer) Then
            Return (CDbl(inAnswer) > 50)
        Else
            Return False
        End If
    End Function

End Class
