''' <summary>
''' Runs a review session in which one student answers again the questions they already have results
''' for, and tracks a mastery level for each question. On load, an outline tree is built from the
''' Outlines rows, and BuildSet keeps only questions with an answered result for that student.
''' BuildSet gives each kept question a random key and a level-and-time key to sort by. Choosing a
''' tree node narrows QuestionsBS through AlterFilter, then rebuilds the per-test summary grid, the
''' subject's outline list and the level chart. Each move in the list shows the current question. A
''' submitted answer is appended to the result row's two-bit ReviewHistory, saved through dbTools
''' and given a new sort key, while resCol and the order mode held in
''' ToolStripDropDownButtonOrder.Tag are shared by the methods.
''' </summary>
Public Class Reviewer

    Private conDS As ConDataSet
    Private resDS As ResDataSet

    Private mExcerpt As New ExcerptForm

    Private qCol As New Collection
    ''' <summary>
    ''' Maps QuestionID text to this student's TestResultsRow; BuildSet fills it, and NewQuestion
    ''' and BuildTestTable read it without checking that the key exists.
    ''' </summary>
    Private resCol As New Collection

    Private qTable As DataTable

    Private mStudentID As Integer

    Private SubInfo As SubjectInfo

    ''' <summary>
    ''' One summary row per test in the current filter, bound to DataGridViewTests; BuildTestTable
    ''' rebuilds it on each tree selection.
    ''' </summary>
    Private TestTable As New DataTable
    ''' <summary>
    ''' The selected subject's OutlineItems keyed by TreeKey, handed to QuestionForm1 with each
    ''' question.
    ''' </summary>
    Private Outlines As New Collection
    Private Answered As Boolean = False
    ''' <summary>
    ''' Origin of the seconds part of every Lev key, so keys written later in the session sort after
    ''' earlier ones of the same level.
    ''' </summary>
    Private SetStartDate As DateTime = Now

    Private WithEvents QuestionsBS As BindingSource
    Private WithEvents SubjectsBS As BindingSource

    Private dbTools As CETools

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Load and BuildSet use conDS, resDS and QuestionsBS, which only this constructor sets.
    ''' </summary>
    Public Sub New(ByVal contentDS As ConDataSet, ByVal resultsDS As ResDataSet, ByVal dataTools As CETools)

        InitializeComponent()

        conDS = contentDS
        resDS = resultsDS
        dbTools = dataTools

        QuestionsBS = New BindingSource(conDS, "Questions")

        qTable = conDS.Questions
        ' The extra columns are added to the shared Questions table only when absent, so a later
        ' Reviewer over the same dataset reuses them.
        If Not qTable.Columns.Contains("RndCol") Then
            qTable.Columns.Add("RndCol", GetType(Double))
        End If
        If Not qTable.Columns.Contains("Lev") Then
            qTable.Columns.Add("Lev", GetType(String))
        End If

        ' Right and Atts are String columns although they hold counts; BuildTestTable's += turns
        ' the text into a number and stores the sum back as text.
        With TestTable.Columns
            .Clear()
            .Add("TestID", GetType(Integer))
            .Add("Test", GetType(String))
            .Add("Right", GetType(String))
            .Add("Atts", GetType(String))
            .Add("Ques", GetType(Integer))
        End With

        ' A saved mode is used only when it is one of the three known keys; any other value falls
        ' back to Random.
        Dim Key As String = "Random"
        If {"Random", "Level", "Test"}.Contains(My.Settings.ReviewMode) Then
            Key = My.Settings.ReviewMode
        End If
        SetBindingSort(Key)

    End Sub

    ''' <summary>
    ''' Read only during Load, and only a non-zero value takes precedence over the saved
    ''' CurrentStudentID.
    ''' </summary>
    Public Property StudentID As Integer
        Get
            Return mStudentID
        End Get
        Set(value As Integer)
            mStudentID = value
        End Set
    End Property

    ''' <summary>
    ''' Every close request is cancelled whatever its reason, so the form instance and its loaded
    ''' state are kept.
    ''' </summary>
    Private Sub Reviewer_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
    End Sub
    Private Sub Reviewer_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' The saved CurrentStudentID is taken when no StudentID was set beforehand.
        If mStudentID = 0 Then mStudentID = My.Settings.CurrentStudentID
        ' Docked before anything is laid out or painted in them, as Tester does: at the designer's
        ' small sizes their layouts ask for fonts of size 0, which GDI+ rejects.
        AnswerForm1.Dock = DockStyle.Fill
        QuestionForm1.Dock = DockStyle.Fill
        FillTree()
        BuildSet()
    End Sub

    Private Sub Reviewer_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        ShowHelp()
    End Sub

    ''' <summary>
    ''' Puts the help page in front and labels the toggle button "Review", so the next press of
    ''' ToolStripButtonReview starts questioning.
    ''' </summary>
    Private Sub ShowHelp()
        Helper1.Visible = True
        Helper1.URLPath = "http://www.quizhelp.example/qh/review.htm"
        Helper1.Dock = DockStyle.Fill
        Helper1.BringToFront()
        ToolStripButtonReview.Text = "Review"
        ToolStripButtonReview.Image = My.Resources.GoAlpaca
    End Sub

    Private Sub BuildSet()

        Dim ResRow As ResDataSet.TestResultsRow
        Dim row As DataRow
        Dim rID As Integer
        Dim History As Long

        resCol.Clear()

        ' Keyed by QuestionID as text. Only the first row of each question with a non-null
        ' Answered is kept, of this student's rows only, which GetResultsRow looks up. Later
        ' duplicates are ignored.
        For Each ResRow In resDS.TestResults.Rows
            If Not resCol.Contains(ResRow.QuestionID.ToString) Then
                If Not ResRow.IsAnsweredNull AndAlso ResRow.StudentID = mStudentID Then
                    resCol.Add(ResRow, ResRow.QuestionID.ToString)
                End If
            End If
        Next

        ' Every question without an entry in resCol gets AuxNum 0, so the AuxNum>0 filter below
        ' leaves only rows that resCol can answer for.
        For Each row In qTable.Rows
            rID = CInt(row("QuestionID"))
            If resCol.Contains(rID.ToString) Then
                ResRow = resCol.Item(rID.ToString)
                row("RndCol") = Rnd()
                History = 0
                If Not ResRow.IsReviewHistoryNull Then
                    History = ResRow.ReviewHistory
                End If
                ' Lev joins the two-digit level and five-digit seconds, so text order follows
                ' level first and then time: level 3 at 42 seconds gives "03-00042", which sorts
                ' before "03-00100" and after "02-99999".
                row("Lev") = Format(CalcLevel(History), "00") & "-" & Format(DateDiff(DateInterval.Second, SetStartDate, Now), "00000")
            Else
                ' Mark ineligible questions with AuxNum = 0
                row("AuxNum") = 0
            End If
        Next

        Dim view As New DataView(qTable)

        ' The view replaces the Questions table that the constructor bound, which drops the sort
        ' set there, hence the call to SetBindingSort below.
        QuestionsBS.DataSource = view
        QuestionsBS.Filter = "AuxNum>0"
        ' The order the constructor took from settings applies to the new list too.
        SetBindingSort(ToolStripDropDownButtonOrder.Tag)

        DataGridViewQuestions.DataSource = QuestionsBS
        DataGridViewQuestions.Columns("Lev").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

    End Sub

    ''' <summary>
    ''' A root node is started whenever Year or SubjectID differs from the previous row, so each
    ''' subject-year must be contiguous in Outlines, and a parent outline must come before its
    ''' children for AddTreeNode to find them.
    ''' </summary>
    Private Sub FillTree()
        TreeViewOutline.Nodes.Clear()
        Dim LastYear As Integer = 0
        Dim LastSubject As Integer = 0
        Dim LastNode As TreeNode = Nothing
        For Each OutlineRow As ConDataSet.OutlinesRow In conDS.Outlines.Rows
            If LastYear <> OutlineRow.Year Or LastSubject <> OutlineRow.SubjectID Then
                Dim SubRow As ConDataSet.SubjectsRow = conDS.Subjects.FindBySubjectID(OutlineRow.SubjectID)
                Dim label As String = OutlineRow.Year & " " & SubRow.Subject
                LastNode = TreeViewOutline.Nodes.Add(SubRow.SubjectID.ToString, label, "folder", "folder")
                LastNode.Tag = SubRow
            End If
            LastYear = OutlineRow.Year
            LastSubject = OutlineRow.SubjectID
            Dim OutItem As New OutlineItem(OutlineRow.OutlineID, OutlineRow.TreeKey, OutlineRow.Topic, OutlineRow.Year, OutlineRow.SubjectID)
            AddTreeNode(LastNode, OutItem.TreeKey, OutItem)
        Next

    End Sub

    ''' <summary>
    ''' TreeKey is read in three-character segments: "001002" finds the child keyed "001" under
    ''' Parent and adds "002" beneath it as a leaf. Each node's key is only its own segment, and a
    ''' key whose length is not a multiple of three reaches Substring with too few characters.
    ''' </summary>
    Private Sub AddTreeNode(ByVal Parent As Object, ByVal Key As String, ByVal OItem As OutlineItem)
        If Key.Length = 3 Then
            Dim Node As TreeNode = Parent.Nodes.Add(Key, OItem.ToString, "file", "file")
            Node.Tag = OItem
        Else
            Dim NodeKey As String = Key.Substring(0, 3)
            Dim SubKey As String = Key.Substring(3)
            Dim Node As TreeNode = Parent.Nodes(NodeKey)
            AddTreeNode(Node, SubKey, OItem)
        End If
    End Sub

    ''' <summary>
    ''' An outline node filters on its subject, its year and every TreeKey starting with its own, so
    ''' its subtopics are included; a subject node drops the year and topic clauses. Each filter
    ''' change rebuilds the test grid, the outline list and the chart in that order.
    ''' </summary>
    Private Sub TreeViewOutline_AfterSelect(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewOutline.AfterSelect
        Dim SubjectID As Integer = 0
        If TypeOf e.Node.Tag Is OutlineItem Then
            Dim OItem As OutlineItem = CType(e.Node.Tag, OutlineItem)
            SubjectID = OItem.SubjectID
            AlterFilter(QuestionsBS, "SubjectID", OItem.SubjectID)
            AlterFilter(QuestionsBS, "Year", OItem.Year)
            AlterFilter(QuestionsBS, "TreeKey", OItem.TreeKey & "%")
        End If
        If TypeOf e.Node.Tag Is ConDataSet.SubjectsRow Then
            Dim SubRow As ConDataSet.SubjectsRow = e.Node.Tag
            SubjectID = SubRow.SubjectID
            AlterFilter(QuestionsBS, "SubjectID", SubRow.SubjectID)
            AlterFilter(QuestionsBS, "Year", String.Empty)
            AlterFilter(QuestionsBS, "TreeKey", String.Empty)
        End If

        BuildTestTable()

        ' Every node FillTree builds carries one of the two tag types, so SubjectID has been set
        ' by this point.
        Dim SubRow2 As ConDataSet.SubjectsRow = conDS.Subjects.FindBySubjectID(SubjectID)

        SubInfo = New SubjectInfo(SubRow2.SubjectID, SubRow2.Subject, SubRow2.SubjectLong, String.Empty)

        Outlines.Clear()
        For Each OutRow As ConDataSet.OutlinesRow In conDS.Outlines.Rows
            If OutRow.SubjectID = SubInfo.SubjectID Then
                Dim O As New OutlineItem(OutRow.OutlineID, OutRow.TreeKey, OutRow.Topic, OutRow.Year, OutRow.SubjectID)
                ' Outlines are keyed by TreeKey and the first row wins, as in Tester: two rows of
                ' this subject can share a key, such as the same key in two years.
                If Not Outlines.Contains(OutRow.TreeKey) Then Outlines.Add(O, OutRow.TreeKey)
            End If
        Next
        PlotGraph()
    End Sub

    ''' <summary>
    ''' Swaps one field's clause in the " and "-joined filter and keeps the others. From
    ''' "AuxNum&gt;0", SubjectID 5 gives "AuxNum&gt;0 and SubjectID='5'". A value containing % gives
    ''' a like clause, and an empty value removes the field's clause.
    ''' </summary>
    Private Sub AlterFilter(ByVal BS As BindingSource, ByVal Field As String, ByVal Value As String)
        Dim NewFilterClause As String = String.Empty
        If Value.Length > 0 Then
            If InStr(Value, "%") > 0 Then
                NewFilterClause = Field & " like '" & Value & "'"
            Else
                NewFilterClause = Field & "='" & Value & "'"
            End If
        End If
        Dim OldFilter As String = BS.Filter
        Dim Phrases As String() = Split(OldFilter, " and ")
        Dim NewFilter As String = String.Empty
        For Each Phrase In Phrases
            ' The match is a substring test on the whole phrase, so any phrase that contains the
            ' field name is taken as that field's clause.
            If InStr(Phrase, Field) > 0 Then
                Phrase = NewFilterClause
                ' Emptying the clause after its first use drops any later phrase for the same
                ' field and stops it being appended again below.
                NewFilterClause = String.Empty
            End If
            If Phrase.Length > 0 Then
                If NewFilter.Length > 0 Then NewFilter &= " and "
                NewFilter &= Phrase
            End If
        Next
        If NewFilterClause.Length > 0 And NewFilter.Length > 0 Then
            NewFilter &= " and "
        End If
        NewFilter &= NewFilterClause
        BS.Filter = NewFilter
    End Sub

    Private Sub BuildTestTable()
        Dim HashTests As New Collection
        Me.DataGridViewTests.DataSource = Nothing
        TestTable.Rows.Clear()
        ' Counts over the filtered list only, so the grid describes the current topic.
        For Cnt = 0 To QuestionsBS.Count - 1
            Dim QRow As ConDataSet.QuestionsRow = QuestionsBS(Cnt).row
            Dim trow As ConDataSet.TestsRow = conDS.Tests.FindByTestID(QRow.TestID)
            Dim tsrow As ConDataSet.TestSetsRow = conDS.TestSets.FindByTestSetID(trow.TestSetID)
            Dim sbrow As ConDataSet.SubjectsRow = conDS.Subjects.FindBySubjectID(tsrow.SubjectID)
            ' Every row left by the AuxNum>0 filter has a resCol entry, because BuildSet zeroed
            ' AuxNum on the rest.
            Dim ResRow As ResDataSet.TestResultsRow = resCol.Item(QRow.QuestionID.ToString)
            Dim Test As String = sbrow.Subject & " " & tsrow.SetName & " " & trow.TestName
            Dim IdxRow As DataRow
            ' HashTests maps TestID text to the row's index in TestTable, so each test gets one
            ' row however many of its questions appear.
            If Not HashTests.Contains(QRow.TestID.ToString) Then
                IdxRow = TestTable.Rows.Add(QRow.TestID, Test, 0, 0, 0)
                HashTests.Add(TestTable.Rows.Count - 1, QRow.TestID.ToString)
            Else
                Dim IdxNum As Integer = HashTests.Item(QRow.TestID.ToString)
                IdxRow = TestTable.Rows(IdxNum)
            End If
            IdxRow("Ques") += 1
            If ResRow.Correct = 1 Then IdxRow("Right") += 1
            If ResRow.Answered <> 0 Then IdxRow("Atts") += 1
        Next
        With Me.DataGridViewTests
            .DataSource = TestTable
            For Each Col As DataGridViewColumn In .Columns
                Dim PropName As String = Col.DataPropertyName
                If PropName = "TestID" Then
                    Col.Visible = False
                ElseIf PropName = "Test" Then
                    Col.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    Col.FillWeight = 400
                Else
                    Col.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    Col.FillWeight = 100
                End If
            Next
            .AllowUserToAddRows = False
            .AlternatingRowsDefaultCellStyle.BackColor = Color.LightGray

        End With
    End Sub

    ''' <summary>
    ''' Despite its name this handles PositionChanged, as QuestionsBS_PositionChanged does, so each
    ''' move both shows the question and updates the position label.
    ''' </summary>
    Private Sub QuestionsBS_CurrentChanged(sender As System.Object, e As System.EventArgs) Handles QuestionsBS.PositionChanged
        NewQuestion()
    End Sub

    Private Sub NewQuestion()

        ' Before a topic is chosen, or while help covers the panels, moves in the list show
        ' nothing.
        If TreeViewOutline.SelectedNode Is Nothing OrElse Helper1.Visible = True Then
            Exit Sub
        End If
        If QuestionsBS.Current IsNot Nothing Then

            Dim QRow As ConDataSet.QuestionsRow = QuestionsBS.Current.Row
            Dim ResRow As ResDataSet.TestResultsRow = resCol(QRow.QuestionID.ToString)
            Dim History As Long = 0
            If Not ResRow.IsReviewHistoryNull Then
                History = ResRow.ReviewHistory
            End If

            ' The level shown is computed from the stored history each time, not read from the Lev
            ' column.
            ToolStripLabelLevel.Text = CalcLevel(History)

            ' Critical-reading questions open the test's first excerpt in the one shared
            ' ExcerptForm; any other type hides it.
            If QRow.TypeID = QuestionForm.QuestionType.CriticalReading Then
                Dim row As ConDataSet.ExcerptsRow = GetExcerpt(QRow.TestID)
                If row IsNot Nothing Then
                    mExcerpt.SetExcerpt(row)
                    mExcerpt.Show()
                    mExcerpt.BringToFront()
                End If
            Else
                mExcerpt.Hide()
            End If

            ' When Answered is set, the stored result is replayed on AnswerForm1 instead of asking
            ' the question again.
            If Answered Then
                Dim correct As Boolean = ResRow.Correct = 1
                Dim answer As String = String.Empty
                If Not ResRow.IsAnswerStringNull Then
                    answer = ResRow.AnswerString
                End If
                AnswerForm1.SendResponses(correct, QRow.Question, QRow.Answer1, answer, QRow.AnswerGuide)
                AnswerForm1.Visible = True
                AnswerForm1.BringToFront()
            Else
                AnswerForm1.QuestionInfo = "Question: " & (QuestionsBS.Position + 1).ToString
                Dim TreeKey As String = String.Empty

                TreeKey = String.Empty
                If Not QRow.IsTreeKeyNull Then
                    TreeKey = QRow.TreeKey
                End If
                Dim QueItem As New Result(QRow.QuestionID, Now, TreeKey, 0)

                QuestionForm1.Visible = True
                QuestionForm1.BringToFront()
                QuestionForm1.ShowQuestion(New Question(QRow), Outlines, QueItem, SubInfo)
                ' Next stays hidden until an answer is submitted; the AnswerSubmitted handler
                ' shows it again.
                ToolStripButtonNext.Visible = False

                Dim TRow As ConDataSet.TestsRow = conDS.Tests.FindByTestID(QRow.TestID)
                Dim TSRow As ConDataSet.TestSetsRow = conDS.TestSets.FindByTestSetID(TRow.TestSetID)
                Dim SRow As ConDataSet.SubjectsRow = conDS.Subjects.FindBySubjectID(TSRow.SubjectID)
                Dim Title As String = TSRow.Year & " " & SRow.SubjectLong & vbNewLine & TSRow.SetName & " " & TRow.TestName
                If Not TRow.IsSubtitleNull Then
                    Title &= vbNewLine & TRow.Subtitle
                End If

                AnswerForm1.TestInfo = Title

                ' Highlights the summary grid rows of the question's test so the user can see
                ' which test it came from.
                For Each R As DataGridViewRow In DataGridViewTests.Rows
                    If R.Cells("TestID").Value = QRow.TestID Then
                        R.Selected = True
                    Else
                        R.Selected = False
                    End If
                Next

            End If
        End If
    End Sub

    Private Function GetExcerpt(ByVal TestID As Integer) As ConDataSet.ExcerptsRow
        For Each row As ConDataSet.ExcerptsRow In conDS.Excerpts.Rows
            If TestID = row.TestID Then
                Return row
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Buckets the filtered questions by level, with Spread covering levels 0 to 100, and plots
    ''' only the non-empty buckets.
    ''' </summary>
    Private Sub PlotGraph()
        Dim Hit As Boolean
        Dim Spread(100) As Integer
        For Cnt = 0 To QuestionsBS.Count - 1
            Dim QRow As DataRow = QuestionsBS(Cnt).row
            ' GetResultsRow returns Nothing unless the student has exactly one row for the
            ' question; such a question is counted at level 0.
            Dim RRow As ResDataSet.TestResultsRow = GetResultsRow(CInt(QRow("QuestionID")))
            Dim History As Long = 0
            If RRow IsNot Nothing AndAlso Not RRow.IsReviewHistoryNull Then History = RRow.ReviewHistory
            Dim Lev As Integer = CalcLevel(History)
            Spread(Lev) += 1
        Next
        Hit = False
        ' Hit records whether any question is at level 1 or above; when none is, a zero-height
        ' point at level 1 is plotted beside any level-0 bar.
        For I = 1 To Spread.GetUpperBound(0)
            If Spread(I) > 0 Then
                Hit = True
                Exit For
            End If
        Next
        With Chart1
            Dim ca As DataVisualization.Charting.ChartArea = .ChartAreas(0)
            With ca
                .Axes(0).Title = "Mastery Level"
                .Axes(1).Title = "Frequency"
            End With
            With .Legends
                .Clear()
            End With
            With .Series
                .Clear()
                Chart1.ChartAreas(0).Axes(0).MajorGrid.Interval = 1
                .Add("Level")
                .Item("Level").MarkerBorderWidth = 0
                With .Item("Level").Points
                    If Not Hit Then
                        .AddXY(1, 0)
                    End If
                    For I = 0 To Spread.GetUpperBound(0)
                        If Spread(I) > 0 Then
                            .AddXY(I, Spread(I))
                        End If
                    Next
                End With
            End With
        End With
    End Sub

    ''' <summary>
    ''' History holds one two-bit code per answer, oldest in the highest bits: 3 for correct, 2 for
    ''' wrong. Each correct answer raises the level by one, and each other answer lowers it by one
    ''' but not below zero. History 62 holds the codes 3,3,2, which give 1, 2 and then 1.
    ''' </summary>
    Private Function CalcLevel(ByVal History As Long) As Integer
        Dim HistMemory As Long = 0
        ' Reverses the order of the two-bit codes, so the second loop reads the oldest answer
        ' first; History 0 becomes 0 and yields level 0.
        Do While 1
            HistMemory <<= 2
            HistMemory += History Mod 4
            History >>= 2
            If History <= 0 Then
                Exit Do
            End If
        Loop
        Dim Lvl As Integer = 0
        Do
            If HistMemory Mod 4 = 3 Then
                Lvl += 1
            ElseIf Lvl > 0 Then
                Lvl -= 1
            End If
            HistMemory >>= 2
            If HistMemory = 0 Then
                Exit Do
            End If
        Loop
        If Lvl < 0 Then
            Lvl = 0
        End If
        Return Lvl
    End Function

    ''' <summary>
    ''' Shifts in the newest answer. Wrong is coded 2 rather than 0 so every answer leaves a nonzero
    ''' pair: a first answer coded 0 would leave History at 0 and be lost to CalcLevel. Starting
    ''' from 0, correct, correct, wrong gives 3, 15 and 62.
    ''' </summary>
    Private Function AddResult(ByVal Prev As Long, ByVal IsCorrect As Boolean)
        Prev <<= 2
        If IsCorrect Then
            Prev += 3
        Else
            Prev += 2
        End If
        Return Prev
    End Function

    ''' <summary>
    ''' Exact-match lookup in the live table; zero or several rows for the question and student give
    ''' Nothing. Unlike resCol, it does not require Answered to be set.
    ''' </summary>
    Private Function GetResultsRow(ByVal QuestionID As Integer) As ResDataSet.TestResultsRow
        Dim vu As New DataView(resDS.TestResults, "QuestionID=" & QuestionID & " and StudentID=" & mStudentID, "", DataViewRowState.CurrentRows)
        If vu.Count = 1 Then
            Return CType(vu(0).Row, ResDataSet.TestResultsRow)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' The drop-down button takes the image, text and tag of the item whose Tag matches, so the
    ''' button's Tag always holds the active mode for BuildSet and SetNextQuestion. A key with no
    ''' matching item leaves the button and the sort unchanged, but the key is still saved to
    ''' settings.
    ''' </summary>
    Private Sub SetBindingSort(ByVal Key As String)
        For Each Smi As ToolStripMenuItem In ToolStripDropDownButtonOrder.DropDownItems
            If Smi.Tag = Key Then
                With ToolStripDropDownButtonOrder
                    .Image = Smi.Image
                    .Text = Smi.Text
                    .Tag = Smi.Tag
                End With
            End If
        Next
        Select Case Key
            Case "Random"
                QuestionsBS.Sort = "RndCol"
            Case "Level"
                QuestionsBS.Sort = "Lev"
            Case "Test"
                QuestionsBS.Sort = "QuestionID"
        End Select
        My.Settings.ReviewMode = Key
    End Sub

    Private Sub ToolStripButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonNext.Click
        SetNextQuestion()
    End Sub

    ''' <summary>
    ''' Random and Test step forward and wrap to the first question. Each move raises
    ''' PositionChanged, which calls NewQuestion.
    ''' </summary>
    Private Sub SetNextQuestion()
        Select Case ToolStripDropDownButtonOrder.Tag
            Case "Random", "Test"
                If QuestionsBS.Position < QuestionsBS.Count - 1 Then
                    QuestionsBS.Position += 1
                Else
                    QuestionsBS.Position = 0
                End If
                Answered = False
            ' In Level order the first row is the lowest level, answered longest ago, so review
            ' always takes the top. The position may already be 0 and raise no event, hence the
            ' direct call.
            Case "Level"
                QuestionsBS.Position = 0
                Answered = False
                NewQuestion()
        End Select
    End Sub

    ''' <summary>
    ''' Runs on every filter, sort or data change, so the count labels and the Review button follow
    ''' the filtered list.
    ''' </summary>
    Private Sub QuestionsBS_ListChanged(sender As System.Object, e As System.ComponentModel.ListChangedEventArgs) Handles QuestionsBS.ListChanged
        If QuestionsBS.Count = 0 Then
            ToolStripButtonReview.Enabled = False
            ToolStripLabelCount.Text = "None"
            ToolStripLabelCount.BackColor = Color.Pink
            LabelQuestionsMessage.Text = "No review questions available for this topic. Please choose another topic."
            LabelQuestionsMessage.BackColor = Color.Red
            LabelQuestionsMessage.ForeColor = Color.White
        Else
            ToolStripButtonReview.Enabled = True
            ToolStripLabelCount.Text = QuestionsBS.Count
            ToolStripLabelCount.BackColor = Color.LightGreen
            LabelQuestionsMessage.Text = QuestionsBS.Count & " review questions available."
            LabelQuestionsMessage.BackColor = Color.Green
            LabelQuestionsMessage.ForeColor = Color.White
        End If
    End Sub

    Private Sub QuestionsBS_PositionChanged(sender As System.Object, e As System.EventArgs) Handles QuestionsBS.PositionChanged
        ToolStripLabelPosition.Text = (QuestionsBS.Position + 1)
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs)
        If Helper1.Visible Then
            If QuestionsBS.Current IsNot Nothing Then
                Helper1.Visible = False
                AnswerForm1.Visible = True
                QuestionForm1.Visible = True
                SetNextQuestion()
                NewQuestion()
                ToolStripButtonReview.Text = "Help"
                ToolStripButtonReview.Image = My.Resources.browser_alt
            End If
        Else
            Helper1.Dock = DockStyle.Fill
            Helper1.BringToFront()
            Helper1.Visible = True
            AnswerForm1.Visible = False
            QuestionForm1.Visible = False
            ToolStripButtonReview.Text = "Review"
            ToolStripButtonReview.Image = My.Resources.GoAlpaca
        End If

    End Sub

    ''' <summary>
    ''' Shared by four menu items: all four panels are hidden, and the one whose name equals the
    ''' sender's Text is shown.
    ''' </summary>
    Private Sub AnswerFormToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AnswerFormToolStripMenuItem.Click, QuestionToolStripMenuItem.Click, BrowserToolStripMenuItem.Click, TableToolStripMenuItem.Click
        AnswerForm1.Visible = False
        QuestionForm1.Visible = False
        Helper1.Visible = False
        DataGridViewQuestions.Visible = False
        Dim CallerID As Object = sender.text
        If CallerID = "Question" Then
            QuestionForm1.Visible = True
        ElseIf CallerID = "Answer" Then
            AnswerForm1.Visible = True
        ElseIf CallerID = "Browser" Then
            Helper1.Visible = True
        ElseIf CallerID = "Table" Then
            DataGridViewQuestions.Visible = True
        End If
    End Sub

    Private Sub ToolStripButtonClearMarks_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonClearMarks.Click

        Dim r As DialogResult = MessageBox.Show("Clear the Records of this Question Set?", "Clear Records", MessageBoxButtons.YesNo)

        If r = DialogResult.Yes Then

            ' Clearing sets ReviewHistory to null and puts each listed question back to level 0.
            ' The Correct flag is left as it is. The rows are taken first: in Level order each
            ' new Lev moves its row in the list.
            For Each row As DataRow In QuestionsBS.List.Cast(Of DataRowView).Select(Function(v) v.Row).ToList

                Dim QID As Integer = CInt(row("QuestionID"))

                Dim ResRow As ResDataSet.TestResultsRow = GetResultsRow(CInt(row("QuestionID")))
                ResRow.SetReviewHistoryNull()

                Dim qrow As DataRow = qTable.Rows.Find(QID)
                qrow("Lev") = "00-" & Format(DateDiff(DateInterval.Second, SetStartDate, Now), "00000")
            Next

            ' Sends the nulled histories through the adapter; Correct values stay as they were.
            dbTools.TestResultsDA.Update(resDS.TestResults)

            PlotGraph()

        End If

    End Sub

    ''' <summary>
    ''' Toggles between help and questioning. Hiding Helper1 comes before SetNextQuestion so that
    ''' the position event it raises can show a question; the direct NewQuestion then covers a move
    ''' that raised no event. In Random order with five questions at position 0, the first question
    ''' shown is the second.
    ''' </summary>
    Private Sub ToolStripButtonReview_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonReview.Click
        If Helper1.Visible Then
            If QuestionsBS.Current IsNot Nothing Then
                Helper1.Visible = False
                AnswerForm1.Visible = True
                QuestionForm1.Visible = True
                SetNextQuestion()
                NewQuestion()
                ToolStripButtonReview.Text = "Help"
                ToolStripButtonReview.Image = My.Resources.browser_alt
            End If
        Else
            Helper1.Dock = DockStyle.Fill
            Helper1.BringToFront()
            Helper1.Visible = True
            AnswerForm1.Visible = False
            QuestionForm1.Visible = False
            ToolStripButtonReview.Text = "Review"
            ToolStripButtonReview.Image = My.Resources.GoAlpaca
        End If
    End Sub

    ''' <summary>
    ''' Records the answer on the student's result row, saves it, and shows the outcome on
    ''' AnswerForm1. qTable.Rows.Find relies on QuestionID being the Questions table's primary key.
    ''' </summary>
    Private Sub QuestionForm1_AnswerSubmitted1(QuestionID As Integer, IsCorrect As Boolean, Answer As String, Correct As String, StartLocation As Integer) Handles QuestionForm1.AnswerSubmitted

        Dim resRow As ResDataSet.TestResultsRow = GetResultsRow(QuestionID)
        Dim qRow As DataRow = qTable.Rows.Find(QuestionID)

        resRow.Correct = 0
        If IsCorrect Then
            resRow.Correct = 1
        End If

        Dim History As Long = 0
        If Not resRow.IsReviewHistoryNull Then History = resRow.ReviewHistory
        ' Each answer appends one code, so the level can only move one step per answer.
        History = AddResult(History, IsCorrect)
        resRow.ReviewHistory = History

        dbTools.TestResultsDA.Update(resDS.TestResults)

        ' The new Lev key moves the row in Level order. A wrong answer at level 0 after 120
        ' seconds gives "00-00120", which sorts after a "00-00002" row that has not been answered
        ' since load.
        qRow("Lev") = Format(CalcLevel(History), "00") & "-" & Format(DateDiff(DateInterval.Second, SetStartDate, Now), "00000")

        AnswerForm1.SendResponses(IsCorrect, CStr(qRow("Question")), Correct, Answer, CStr(qRow("AnswerGuide")))
        AnswerForm1.Visible = True
        AnswerForm1.BringToFront()
        ToolStripButtonNext.Visible = True
        PlotGraph()

    End Sub

    ''' <summary>
    ''' Each sort menu item carries its mode key, "Random", "Level" or "Test", in its Tag.
    ''' </summary>
    Private Sub SortByTestToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SortByLevelToolStripMenuItem.Click, SortByTestToolStripMenuItem.Click, RandomizeToolStripMenuItem.Click
        SetBindingSort(CType(sender.tag, String))
    End Sub
End Class
