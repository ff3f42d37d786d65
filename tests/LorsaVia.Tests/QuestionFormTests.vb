''' <summary>
''' Laying out questions in QuestionForm, as Tester shows them.
''' </summary>
Public Class QuestionFormTests

    <Fact>
    Public Sub MultipleChoiceShowsTheQuestionText()
        Dim form As New QuestionForm With {.Width = 690, .Height = 504}
        Dim ques As New Question(7, "1", QuestionForm.QuestionType.SimpleMultipleChoice, "Which planet is largest?", _
                                 "Jupiter", "Mars", "Venus", "", "", "", 1, "", 0, "", "", 0, "")
        form.ShowQuestion(ques, New Collection, New Result(7, Now, "", 0), Nothing)
        Assert.Contains("Which planet is largest?", CType(form.Controls("welvevioQuestion"), WelvevioBox).RTF)
    End Sub

End Class
