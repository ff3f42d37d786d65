''' <summary>
''' Review, opened from the main window's menu after a login, on answers to the sample test saved
''' as Tester saves them.
''' </summary>
Public Class ReviewerTests
    Implements IDisposable

    Private ReadOnly mDbTools As CETools = StartWithContent()
    Private ReadOnly mResDS As ResDataSet = MainField(Of ResDataSet)("ResDS")

    ''' <summary>
    ''' Question 1 answered in Tester and never reviewed (level 0), 3 reviewed right twice (history
    ''' 15, level 2), 4 reviewed right, right, wrong (history 62, level 1); question 2 has only the
    ''' blank row Tester adds, and question 5 is another student's answer.
    ''' </summary>
    Public Sub New()
        LoginFormTests.AddStudent(mResDS, 8, "Bo", "Ray", "bo", "pw")
        AddResult(mDbTools, mResDS, 8, 1, 0)
        AddResult(mDbTools, mResDS, 8, 2, -1)
        AddResult(mDbTools, mResDS, 8, 3, 1, 15)
        AddResult(mDbTools, mResDS, 8, 4, 0, 62)
        AddResult(mDbTools, mResDS, 9, 5, 1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseMainWindow()
    End Sub

    Private Shared Function Open() As Reviewer
        Return OpenModule(Of Reviewer)("ReviewToolStripMenuItem_Click", "bo", "pw")
    End Function

    ''' <summary>
    ''' The item of that name on the tool strip under the chart (order, count) or under the question.
    ''' </summary>
    Private Shared Function Tool(ByVal review As Reviewer, ByVal name As String) As ToolStripItem
        Dim strips() As ToolStrip = {Find(Of Control)(review, "TabPageLevels").Controls("ToolStrip1"), Find(Of ToolStrip)(review, "ToolStrip2")}
        Return strips.Select(Function(s) s.Items(name)).First(Function(i) i IsNot Nothing)
    End Function

    Private Shared Sub Choose(ByVal review As Reviewer, ByVal order As String)
        CType(Tool(review, "ToolStripDropDownButtonOrder"), ToolStripDropDownButton).DropDownItems(order).PerformClick()
    End Sub

    Private Shared Function Listed(ByVal review As Reviewer) As IEnumerable(Of Integer)
        Return Find(Of DataGridView)(review, "DataGridViewQuestions").Rows.Cast(Of DataGridViewRow) _
            .Where(Function(r) Not r.IsNewRow).Select(Function(r) CInt(r.Cells("QuestionID").Value))
    End Function

    ''' <summary>
    ''' The level chart's bars as level=count.
    ''' </summary>
    Private Shared Function Bars(ByVal review As Reviewer) As String
        Return String.Join(" ", Find(Of DataVisualization.Charting.Chart)(review, "Chart1").Series("Level").Points _
            .Where(Function(p) p.YValues(0) > 0).OrderBy(Function(p) p.XValue).Select(Function(p) p.XValue & "=" & p.YValues(0)))
    End Function

    ''' <summary>
    ''' The review histories in the results file, read back by a new CETools, by question.
    ''' </summary>
    Private Function SavedHistories() As IEnumerable(Of String)
        Dim resDS As New ResDataSet
        Dim db As New CETools(New ConDataSet, resDS)
        db.ResultsFilePath = mDbTools.ResultsFilePath
        Return resDS.TestResults.OrderBy(Function(r) r.QuestionID) _
            .Select(Function(r) r.QuestionID & "=" & If(r.IsReviewHistoryNull, "", CStr(r.ReviewHistory)))
    End Function

    <Fact>
    Public Sub AnsweredQuestionsAreReviewedAndLevelledFromTheirHistory()
        Dim review As Reviewer = Open()
        Dim tree As TreeView = Find(Of TreeView)(review, "TreeViewOutline")
        Assert.Equal({"I. Matter and Energy", "II. Earth and Space"}, tree.Nodes("1").Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        tree.SelectedNode = tree.Nodes("1")
        Assert.Equal("3", Tool(review, "ToolStripLabelCount").Text)
        Assert.Equal("0=1 1=1 2=1", Bars(review))
        Choose(review, "SortByLevelToolStripMenuItem")
        Assert.Equal({1, 4, 3}, Listed(review))

        ' Review shows the lowest level first; a right answer raises it a level and is saved.
        Tool(review, "ToolStripButtonReview").PerformClick()
        Dim form As QuestionForm = Find(Of QuestionForm)(review, "QuestionForm1")
        Assert.Equal(1, form.QuesItem.QuestionID)
        Assert.Equal("0", Tool(review, "ToolStripLabelLevel").Text)
        form.Controls.OfType(Of Button).Single(Function(b) b.Visible AndAlso CType(b.Tag, MultTag).Answer = "Oxygen").PerformClick()
        Assert.Equal("1=2 2=1", Bars(review))
        Assert.Equal({"1=3", "2=", "3=15", "4=62", "5="}, SavedHistories())

        ' Next moves on in the order chosen: by question number, from 1 to 3.
        Choose(review, "SortByTestToolStripMenuItem")
        Tool(review, "ToolStripButtonNext").PerformClick()
        Assert.Equal(3, form.QuesItem.QuestionID)
        Assert.Equal("2", Tool(review, "ToolStripLabelLevel").Text)
    End Sub

    ''' <summary>
    ''' Also: the subject's outline goes on into a second year under the same keys, and question 6,
    ''' reviewed once wrong, is at level 0 beside question 1.
    ''' </summary>
    <Fact>
    Public Sub TheOrderIsRememberedAndClearMarksPutsTheQuestionsBackToLevel0()
        MainField(Of ConDataSet)("ConDS").Outlines.AddOutlinesRow(8, 2025, 1, "01/", "Matter")
        AddResult(mDbTools, mResDS, 8, 6, 0, 2)
        Settings()("ReviewMode") = String.Empty   ' as on a first run
        Dim review As Reviewer = Open()
        Choose(review, "SortByTestToolStripMenuItem")
        review.Dispose()

        review = Open()
        Assert.Equal("Sort by Test", Tool(review, "ToolStripDropDownButtonOrder").Text)
        Assert.Equal({1, 3, 4, 6}, Listed(review))

        Dim tree As TreeView = Find(Of TreeView)(review, "TreeViewOutline")
        tree.SelectedNode = tree.Nodes("1")
        ' In Level order a cleared question takes a later time, so it moves past the other
        ' question of level 0, which is cleared all the same.
        Choose(review, "SortByLevelToolStripMenuItem")
        Threading.Thread.Sleep(1100)
        Assert.Equal({"Clear Records"}, Dialogs.Answering(Sub(f) f.DialogResult = DialogResult.Yes,
                                                           Sub() Tool(review, "ToolStripButtonClearMarks").PerformClick()))
        Assert.Equal("0=4", Bars(review))
        Assert.Equal({"1=", "2=", "3=", "4=", "5=", "6="}, SavedHistories())
    End Sub

    <Fact>
    Public Sub AReviewMadeForAStudentListsThatStudentsAnswers()
        Settings()("CurrentStudentID") = 9
        Dim review As New Reviewer(MainField(Of ConDataSet)("ConDS"), mResDS, mDbTools) With {.StudentID = 8, .MdiParent = MainWindow()}
        review.Show()
        Assert.Equal({1, 3, 4}, Listed(review).OrderBy(Function(id) id))
    End Sub

    <Fact>
    Public Sub FlashcardsOpenAfterReviewOnTheSameContent()
        Open()
        OpenModule(Of Flashcards)("FlashcardsToolStripMenuItem_Click", "bo", "pw")
        Assert.Equal(2, MainWindow().MdiChildren.Count(Function(f) TypeOf f Is Reviewer OrElse TypeOf f Is Flashcards))
    End Sub

End Class
