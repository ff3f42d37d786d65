''' <summary>
''' Laying out and answering questions in QuestionForm, as Tester shows them.
''' </summary>
Public Class QuestionFormTests

    Private mAnswers As New List(Of String)

    Private Function Shown(ByVal TypeID As Integer, ByVal Question As String, ByVal Answer1 As String, ByVal Answer2 As String) As QuestionForm
        Dim form As New QuestionForm With {.Width = 690, .Height = 504}
        Dim ques As New Question(7, "1", TypeID, Question, Answer1, Answer2, "Venus", "", "", "", 1, "", 0, "", "", 0, "")
        AddHandler form.AnswerSubmitted, Sub(id, IsCorrect, Answer, Correct, start) mAnswers.Add(IsCorrect & " " & Answer & " " & Correct)
        form.ShowQuestion(ques, New Collection, New Result(7, Now, "", 0), Nothing)
        Return form
    End Function

    ''' <summary>
    ''' Types the text into the answer box and presses Enter.
    ''' </summary>
    Private Shared Sub Enter(ByVal form As QuestionForm, ByVal text As String)
        Dim box As TextBox = form.Controls("TextBox1")
        box.Text = text
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    <Fact>
    Public Sub MultipleChoiceShowsTheQuestionText()
        Dim form As QuestionForm = Shown(QuestionForm.QuestionType.SimpleMultipleChoice, "Which planet is largest?", "Jupiter", "Mars")
        Assert.Contains("Which planet is largest?", CType(form.Controls("welvevioQuestion"), WelvevioBox).RTF)
    End Sub

    <Fact>
    Public Sub ANumericAnswerIsRightOnlyForTheExpectedNumber()
        Dim form As QuestionForm = Shown(QuestionForm.QuestionType.NumericShort, "6 times 7?", "42", "")
        Enter(form, "42")
        Enter(form, "41")
        Enter(form, "forty")
        Assert.Equal({"True 42 42", "False 41 42", "False forty 42"}, mAnswers)
    End Sub

    <Fact>
    Public Sub AFormulaAnswerIsComparedWithTheWorkedOutExpression()
        Dim form As QuestionForm = Shown(QuestionForm.QuestionType.Formula, "x = <a>; x + 1?", "a+1", "5 or 5")
        Enter(form, "6")
        Enter(form, "5")
        Assert.Equal({"True 6 5+1", "False 5 5+1"}, mAnswers)
    End Sub

End Class
