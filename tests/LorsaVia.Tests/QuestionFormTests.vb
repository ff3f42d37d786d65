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
        Dim form As QuestionForm = Shown(QuestionForm.QuestionType.SimpleMultipleChoice, "Which planet is <b>largest <i>by</i> far</b>?", "Jupiter", "Mars")
        ' Italics inside bold.
        Assert.Contains("Which planet is largest by far?", form.Controls("welvevioQuestion").Controls("rtBox").Text)

        ' A variable choice question of fewer choices shows no buttons of the earlier question.
        form.ShowQuestion(New Question(8, "2", QuestionForm.QuestionType.VariableMultipleChoice, "<var> is?", "1+1\2", "2+2\4", "", "", "", "", 0, "", 0, "", "", 0, ""),
                          New Collection, New Result(8, Now, "", 0), Nothing)
        Assert.Equal({True, True, False, False, False}, Enumerable.Range(0, 5).Select(Function(i) form.Controls("Button" & i).Visible))

        ' A true/false question after it shows none of the earlier question's choice boxes.
        form.ShowQuestion(New Question(9, "3", QuestionForm.QuestionType.SimpleTrueFalse, "Rivers always flow north.", "False", "", "", "", "", "", 0, "", 0, "", "", 0, ""),
                          New Collection, New Result(9, Now, "", 0), Nothing)
        Assert.Equal({False, False, False, False, False}, Enumerable.Range(0, 5).Select(Function(i) form.Controls("Answer" & i).Visible))
    End Sub

    ''' <summary>
    ''' A multiple true/false question shows one of its statements, the last of five among them,
    ''' without its T or F mark.
    ''' </summary>
    <Fact>
    Public Sub MultipleTrueFalseCanShowEachStatement()
        Dim form As New QuestionForm With {.Width = 690, .Height = 504}
        Dim ques As New Question(9, "3", QuestionForm.QuestionType.MultipleTrueFalse, "", "TOne", "TTwo", "TThree", "TFour", "FFive", "", 0, "", 0, "", "", 0, "")
        Dim seen As New HashSet(Of String)
        For i As Integer = 1 To 100
            form.ShowQuestion(ques, New Collection, New Result(9, Now, "", 0), Nothing)
            seen.Add(form.Controls("welvevioQuestion").Controls("rtBox").Text.Trim)
            If seen.Contains("Five") Then Exit For
        Next
        Assert.Contains("Five", seen)
        Assert.Equal("False", CType(form.Controls("Button0").Tag, MultTag).Correct)
    End Sub

    ''' <summary>
    ''' The feedback panel beside the question, squeezed so low that its label rows have no height
    ''' left, still draws, also for a question whose text holds a start tag with no end tag.
    ''' </summary>
    <Fact>
    Public Sub TheFeedbackPanelDrawsWhenSqueezed()
        Dim feedback As New AnswerForm With {.Size = New Drawing.Size(400, 40)}
        feedback.SendResponses(False, "A lake is <a> km long and <b> km wide.", "8", "6", "Area is length times width.")
        Using host As New Form, bmp As New Drawing.Bitmap(400, 40)
            host.Controls.Add(feedback)
            host.Show()
            Assert.Equal(0, feedback.Controls.Find("LabelQuestion", True)(0).Height)
            feedback.DrawToBitmap(bmp, New Drawing.Rectangle(0, 0, 400, 40))
        End Using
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
