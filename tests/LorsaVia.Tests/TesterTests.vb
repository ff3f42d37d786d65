''' <summary>
''' Take Test, opened from the main window's menu after a login, on the sample content.
''' </summary>
Public Class TesterTests
    Implements IDisposable

    Private ReadOnly mDbTools As CETools = StartWithContent()
    Private mTester As Tester

    Public Sub New()
        LoginFormTests.AddStudent(MainField(Of ResDataSet)("ResDS"), 7, "Ann", "Lee", "ann", "pw")
        mTester = OpenModule(Of Tester)("StudyByTestToolStripMenuItem_Click", "ann", "pw")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseMainWindow()
    End Sub

    Private Function Tool(ByVal name As String) As ToolStripItem
        Return Find(Of BindingNavigator)(mTester, "BindingNavigator1").Items(name)
    End Function

    ''' <summary>
    ''' Chooses the sample test in the tree and presses Begin; returns the question window.
    ''' </summary>
    Private Function Begun() As QuestionForm
        Dim tree As TreeView = Find(Of TreeView)(mTester, "TreeView1")
        tree.SelectedNode = tree.Nodes(0).Nodes(0)
        Tool("ToolStripButtonStart").PerformClick()
        Return Find(Of QuestionForm)(mTester, "QuestionForm1")
    End Function

    <Fact>
    Public Sub EachAnswerIsSavedAtOnceUnderTheLoggedInStudentAndScored()
        ' The tree leaves the flashcards' resource type out; the grid shows the chosen set's test.
        Dim tree As TreeView = Find(Of TreeView)(mTester, "TreeView1")
        Assert.Equal({"2024 Sample Set"}, tree.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        ' Another student's answer to the test is neither shown nor counted.
        AddResult(mDbTools, MainField(Of ResDataSet)("ResDS"), 9, 3, 1)
        MainField(Of ConDataSet)("ConDS").Questions.FindByQuestionID(1).Source = "Chemistry, p. 4"
        Dim form As QuestionForm = Begun()
        Dim row As DataGridViewRow = Find(Of DataGridView)(mTester, "DataGridViewTests").Rows(0)
        Assert.Equal("Test 1 One question of each type", row.Cells("Test").Value)
        Assert.Equal(1, form.QuesItem.QuestionID)
        Assert.Equal("Chemistry, p. 4", form.QuesItem.Reference)

        ' The user clicks the button of the right choice, then types a wrong fill-in answer.
        form.Controls.OfType(Of Button).Single(Function(b) b.Visible AndAlso CType(b.Tag, MultTag).Answer = "Oxygen").PerformClick()
        Assert.True(Find(Of AnswerForm)(mTester, "AnswerForm1").IsCorrect)
        Assert.Equal("1/1  100 %", Tool("ToolStripLabelTargetScore").Text)
        Tool("BindingNavigatorMoveNextItem").PerformClick()
        Dialogs.TypeAndEnter(form, "TextBox1", "condensation")
        Assert.False(Find(Of AnswerForm)(mTester, "AnswerForm1").IsCorrect)
        Assert.Equal("1/2  50 %", Tool("ToolStripLabelTargetScore").Text)
        Assert.Equal({"1", "2", "11"}, {"Right", "Atts", "Ques"}.Select(Function(c) CStr(row.Cells(c).Value)))

        ' A new CETools reads both answers back from the results file, under the student's ID.
        Dim resDS As New ResDataSet
        Dim db As New CETools(New ConDataSet, resDS)
        db.ResultsFilePath = mDbTools.ResultsFilePath
        Assert.Equal({"1 7 1", "2 7 0", "3 9 1"}, resDS.TestResults.Where(Function(r) Not r.IsAnsweredNull) _
            .OrderBy(Function(r) r.QuestionID).Select(Function(r) r.QuestionID & " " & r.StudentID & " " & r.Correct))
    End Sub

    <Fact>
    Public Sub ACriticalReadingQuestionOpensThePassageOfItsTest()
        Begun()
        Tool("BindingNavigatorMoveLastItem").PerformClick()
        Dim excerpt As ExcerptForm = Application.OpenForms.OfType(Of ExcerptForm).Single(Function(f) f.Visible)
        Assert.Equal("The Journey of Water - A. Rivers", Find(Of Label)(excerpt, "LabelTitle").Text)
        Assert.Contains("The sun warms the sea", Find(Of WelvevioBox)(excerpt, "WelvevioBox1").RTF)

        ' The passage itself (TypeID 23) is no critical reading question, and the window hides.
        Tool("BindingNavigatorMovePreviousItem").PerformClick()
        Assert.False(excerpt.Visible)
    End Sub

    <Fact>
    Public Sub ATesterMadeForAStudentScoresThatStudentsAnswers()
        Settings()("CurrentStudentID") = 9
        mTester = New Tester(MainField(Of ConDataSet)("ConDS"), MainField(Of ResDataSet)("ResDS"), 7) With {.MdiParent = MainWindow()}
        mTester.Show()
        Begun().Controls.OfType(Of Button).Single(Function(b) b.Visible AndAlso CType(b.Tag, MultTag).Answer = "Ice").PerformClick()
        Assert.Equal("0/1  0 %", Tool("ToolStripLabelTargetScore").Text)
        Assert.Equal({"1 7 0"}, MainField(Of ResDataSet)("ResDS").TestResults.Where(Function(r) Not r.IsAnsweredNull) _
            .Select(Function(r) r.QuestionID & " " & r.StudentID & " " & r.Correct))
    End Sub

    ''' <summary>
    ''' Choosing the set again lists its tests anew; Begin then shows the test chosen in the grid,
    ''' here the one begun before, not the set's last test.
    ''' </summary>
    <Fact>
    Public Sub BeginAfterTheSetIsChosenAgainShowsTheChosenTest()
        Dim conDS As ConDataSet = MainField(Of ConDataSet)("ConDS")
        conDS.Tests.AddTestsRow(3, 1, "Test 2", "One more")
        Dim more As ConDataSet.QuestionsRow = conDS.Questions.NewQuestionsRow
        more.ItemArray = conDS.Questions.FindByQuestionID(2).ItemArray
        more.QuestionID = 16
        more.TestID = 3
        conDS.Questions.AddQuestionsRow(more)
        Dim form As QuestionForm = Begun()
        Assert.Equal(1, form.QuesItem.QuestionID)

        Dim tree As TreeView = Find(Of TreeView)(mTester, "TreeView1")
        tree.SelectedNode = tree.Nodes(0)
        tree.SelectedNode = tree.Nodes(0).Nodes(0)
        Dim grid As DataGridView = Find(Of DataGridView)(mTester, "DataGridViewTests")
        Assert.Equal(2, grid.Rows.Count)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("Test").Value).StartsWith("Test 1")).Cells("Test")
        Tool("ToolStripButtonStart").PerformClick()
        Assert.Equal(1, form.QuesItem.QuestionID)
    End Sub

End Class
