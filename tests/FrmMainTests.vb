Imports System.Reflection
Imports System.Windows.Forms
Imports WindowsApplication1
Imports Xunit

Public Class FrmMainTests

    ' Creates and shows the main form the way the program's start (My.MyApplication) does.
    Private Shared Function StartMainForm() As frmMain
        ' OnCreateMainForm and MainForm are non-public instance members of the application class,
        ' so the lookups need both NonPublic and Instance flags.
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' The application class is found by its full name in the form's assembly; if that name
        ' changes, GetType returns Nothing and CreateInstance throws.
        Dim app = Activator.CreateInstance(GetType(frmMain).Assembly.GetType("WindowsApplication1.My.MyApplication"))
        ' This call must come first because it sets MainForm; reading the property before it would
        ' give Nothing.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form = DirectCast(app.GetType().GetProperty("MainForm", flags).GetValue(app), frmMain)
        ' Show raises the form's Load event before any test reads the label.
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub Start_OpensOnTheFirstQuestionWithAnEmptyAnswer()
        Using form = StartMainForm()
            Assert.Equal("Quiz Game!", form.Text)
            Assert.Equal("Who was the first President of The United States of America?", form.Controls("lblQuestion").Text)
            Assert.Equal("", form.Controls("txtAnswer").Text)
        End Using
    End Sub

    <Fact>
    Public Sub GenerateNewQuestion_ShowsTheFiveInTurnThenWraps()
        Using form = StartMainForm()
            Dim question As String = "", answer As String = ""
            ' Each click moves on by one question, so the fifth click gives 5 Mod 5 = 0 and wraps
            ' back to the first question.
            For number = 1 To 5
                ' Text is typed before each click so the test can check that a new question clears
                ' the answer box.
                form.Controls("txtAnswer").Text = "typed"
                DirectCast(form.Controls("btnNew"), Button).PerformClick()
                form.GetQuestionInfoByNumber(number Mod 5, question, answer)
                Assert.Equal(question, form.Controls("lblQuestion").Text)
                Assert.Equal("", form.Controls("txtAnswer").Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SubmitAnswer_ChecksTheAnswerToTheQuestionOnShow()
        Using form = StartMainForm()
            ' This answer passes despite its case and padding, so the check is expected to ignore
            ' case and outer spaces.
            Assert.True(form.IsAnswerCorrect("  George WASHINGTON "))
            Assert.False(form.IsAnswerCorrect("john adams"))
            Assert.False(form.IsAnswerCorrect(""))
            ' Three clicks reach question 3, which accepts "50.5" but not "50"; one more click
            ' reaches question 4.
            For i = 1 To 3
                DirectCast(form.Controls("btnNew"), Button).PerformClick()
            Next
            Assert.False(form.IsAnswerCorrect("50"))
            Assert.True(form.IsAnswerCorrect("50.5"))
            Assert.False(form.IsAnswerCorrect("varies"))
            DirectCast(form.Controls("btnNew"), Button).PerformClick()
            Assert.True(form.IsAnswerCorrect("8"))
        End Using
    End Sub

End Class
