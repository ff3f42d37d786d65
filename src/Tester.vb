' Lets a student choose a test set from a tree, see per-test tallies in a grid, and work through
' one test's questions, storing each answer in the results data set. Selecting a tree leaf runs
' BuildTestTable, which fills TestTable and binds the grid. The Begin button fixes the chosen row
' as the active test, makes sure every question has a result row, and toggles between the help
' view and the quiz panels. QuestionsBS is shared state: several methods reassign its Filter, and
' each change of its current item calls NewQuestion. Submitted answers update the result row, are
' saved, and refresh the totals.
Imports System.Drawing.Printing


Public Class Tester
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One excerpt window is reused for every critical-reading question; NewQuestion shows it or
    ''' hides it.
    ''' </summary>
    Private mExcerpt As New ExcerptForm
    ''' <summary>
    ''' Declared WithEvents so that its CurrentChanged event drives NewQuestion. It is created only
    ''' at the end of Load. BuildTestTable, PopulateTestResults and the Begin handler each reassign
    ''' its Filter, so whichever ran last decides what it holds.
    ''' </summary>
    Private WithEvents QuestionsBS As BindingSource    ' subsets of Question
    ''' <summary>
    ''' Keyed by TreeKey, with one OutlineItem per key for the active test's subject; it is handed
    ''' to QuestionForm1.ShowQuestion.
    ''' </summary>
    Private Outlines As New Collection
    Private Results As New Collection
    Private SubInfo As SubjectInfo
    Public StudentID As Integer
    ''' <summary>
    ''' The grid's data, rebuilt by BuildTestTable for each set; Right, Atts and Ques hold counts as
    ''' strings.
    ''' </summary>
    Private TestTable As New DataTable
    Private SelectedTestItem As ListViewItem
    ''' <summary>
    ''' Grid row of the active test. CompileNewTotals writes into its cells and counts nothing while
    ''' it is Nothing.
    ''' </summary>
    Private SelectedTestRow As DataGridViewRow
    Private QuizPct As Double = 0
    ''' <summary>
    ''' Zero means no test has been begun; the Begin handler compares the chosen TestID with it to
    ''' decide whether to rebuild.
    ''' </summary>
    Private ActiveTestID As Integer = 0
    Public Event ChildClosing(ByVal child As Form)
    Private conDS As ConDataSet
    Private resDS As ResDataSet
    Private QuizQuestionsBindingSource As New BindingSource
    Private TestsBS As BindingSource
    Private TestResultsBindingSource As BindingSource
    ''' <summary>
    ''' Holds the constructor's student ID until Load copies it into StudentID.
    ''' </summary>
    Private mStudentID As Integer = 0

    ''' <summary>
    ''' The binding source over Tests is filtered per set later in BuildTestTable; the one over
    ''' TestResults is only committed, in the selection handlers.
    ''' </summary>
    Public Sub New(ByVal cDS As ConDataSet, ByVal rDS As ResDataSet, ByVal StudentID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        conDS = cDS
        resDS = rDS
        mStudentID = StudentID
        TestResultsBindingSource = New BindingSource(resDS, "TestResults")
        TestsBS = New BindingSource(conDS, "Tests")
    End Sub

    ''' <summary>
    ''' Every close request is cancelled, so the user cannot close this form and its state stays in
    ''' place.
    ''' </summary>
    Private Sub Tester_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
    End Sub
    Private Sub ByTest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The columns are cleared first, so a second Load does not try to add columns whose names
        ' already exist.
        TestTable.Columns.Clear()
        With TestTable.Columns
            .Add("TestID", GetType(Integer))
            .Add("Test", GetType(String))
            .Add("Right", GetType(String))
            .Add("Atts", GetType(String))
            .Add("Ques", GetType(String))
        End With


        ToolStripButtonStart.Text = "Begin"

        ' All result filters and new result rows use StudentID, the one passed to the constructor.
        StudentID = mStudentID
        ' ShowWeb renames the button to Start, so the Begin text set above does not last.
        ShowWeb()
        FillTree()

        AnswerForm1.Dock = DockStyle.Fill
        QuestionForm1.Dock = DockStyle.Fill
        ' Showing the form and pumping messages lets it paint before the question source is
        ' created.
        Show()
        Application.DoEvents()

        ToolStripSimulate.Visible = False 'this was for debugging

        ' These subsets are used to get filtered views of the Question table
        QuestionsBS = New BindingSource(conDS, "Questions")
    End Sub

    ''' <summary>
    ''' Fills the form with the help browser and puts it on top. Because SetVisibleControls tests
    ''' Helper1.Visible, the next Begin click switches to the quiz.
    ''' </summary>
    Private Sub ShowWeb()
        Helper1.Dock = DockStyle.Fill
        Helper1.Visible = True
        Helper1.BringToFront()
        Helper1.URLPath = "http://www.privedex.example/qh/ByTest.htm"
        With ToolStripButtonStart
            .Text = "Start"
        End With
        QuizQuestionsBindingSource.Position = 0
    End Sub

    ''' <summary>
    ''' Opens a top-level node for each run of consecutive test sets that share a ResourceTypeID,
    ''' labelled with the year and set name of the first set in the run. Each set becomes a leaf
    ''' labelled with its subject, and the leaf's Tag holds the TestSetsRow for AfterSelect.
    ''' Example: kept sets with types 2, 2, 3 give two parents, the first holding two leaves. Sets
    ''' of the same type separated by another type end up under separate parents.
    ''' </summary>
    Private Sub FillTree()
        TreeView1.Nodes.Clear()
        Dim node As TreeNode = Nothing
        Dim leaf As TreeNode
        Dim ResTyp As Integer = 0

        For Each TestSetRow As ConDataSet.TestSetsRow In conDS.TestSets.Rows
            Dim ResTypeRow As ConDataSet.ResourceTypesRow = conDS.ResourceTypes.FindByResourceTypeID(TestSetRow.ResourceTypeID)
            ' Any resource type whose name contains "flashcard", in any case, is left out of the
            ' tree.
            If ResTypeRow.ResourceType.IndexOf("flashcard", System.StringComparison.CurrentCultureIgnoreCase) >= 0 Then Continue For
            Dim iSubjectRow As ConDataSet.SubjectsRow = conDS.Subjects.FindBySubjectID(TestSetRow.SubjectID)
            ' Only a change from the previous kept row's type starts a new parent node.
            If TestSetRow.ResourceTypeID <> ResTyp Then
                node = TreeView1.Nodes.Add(TestSetRow.TestSetID.ToString(), CStr(TestSetRow.Year) & " " & TestSetRow.SetName, "subject")
            End If

            leaf = node.Nodes.Add(TestSetRow.TestSetID.ToString(), iSubjectRow.Subject, "doc")
            leaf.Tag = TestSetRow

            ResTyp = TestSetRow.ResourceTypeID
        Next
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' For each test in the set, first makes sure result rows exist. It then counts the test's
    ''' questions through QuestionsBS, and counts this student's answered rows (Answered&lt;&gt;0)
    ''' and right rows (Correct&lt;&gt;0). Tests with no questions are left out. Example: 20
    ''' questions, 12 answered and 9 right give the row Right "9", Atts "12", Ques "20".
    ''' </summary>
    Private Sub BuildTestTable(ByVal TestSetID As Integer)
        Dim aTestView As DataView
        ' The grid's rows and the question filter are replaced below, so the test begun before is
        ' let go and Begin sets up the chosen test afresh.
        ActiveTestID = 0
        SelectedTestRow = Nothing
        ' The grid is unbound before its table is emptied and refilled, and rebound only after the
        ' rows and sort are set.
        DataGridViewTests.DataSource = Nothing
        TestsBS.Filter = "TestSetID=" & CStr(TestSetID)
        TestTable.Rows.Clear()
        For Each rowView As DataRowView In TestsBS
            Dim testRow As ConDataSet.TestsRow = CType(rowView.Row, ConDataSet.TestsRow)
            ' PopulateTestResults also sets QuestionsBS.Filter; the lines below set it again to
            ' the same test before counting.
            PopulateTestResults(testRow.TestID)

            Dim sTitle As String = testRow.TestName
            If Not testRow.IsSubtitleNull Then
                sTitle += " " & testRow.Subtitle
            End If
            Dim strQuestions As String = String.Empty
            Dim strAttempts As String = String.Empty
            Dim strRight As String = String.Empty
            QuestionsBS.Filter = "TestID=" & CStr(testRow.TestID)

            strQuestions = CStr(QuestionsBS.List.Count)

            Dim rView As New DataView(resDS.TestResults)
            With rView
                .RowFilter = "StudentID=" & CStr(StudentID) & " and TestID=" & CStr(testRow.TestID) & " and Answered<>0"
            End With

            strAttempts = CStr(rView.Count)

            With rView
                .RowFilter = "StudentID=" & CStr(StudentID) & " and TestID=" & CStr(testRow.TestID) & " and Correct<>0"
            End With
            strRight = CStr(rView.Count)

            If QuestionsBS.List.Count > 0 Then
                TestTable.Rows.Add(testRow.TestID, sTitle, strRight, strAttempts, strQuestions)
            End If

        Next
        aTestView = TestTable.DefaultView
        ' Sorting by title makes the grid alphabetical rather than ordered by TestID.
        aTestView.Sort = "Test"

        DataGridViewTests.DataSource = aTestView

        ' The columns are generated from TestTable, so they are matched by DataPropertyName. The
        ' title gets four times the fill share of each count column.
        For Each col As DataGridViewColumn In DataGridViewTests.Columns
            Select Case col.DataPropertyName
                Case "TestID"
                    col.Visible = False
                Case "Test"
                    col.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    col.FillWeight = 400
                Case Else
                    col.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    col.FillWeight = 100
            End Select
        Next
        DataGridViewTests.AllowUserToAddRows = False

    End Sub

    ''' <summary>
    ''' Scans ResultSums and returns the first row for TestID, or Nothing when none matches.
    ''' </summary>
    Private Function GetSumRow(ByVal TestID As Integer) As ResDataSet.ResultSumsRow
        For Each row As ResDataSet.ResultSumsRow In resDS.ResultSums.Rows
            If TestID = row.TestID Then
                Return row
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Any change of grid selection commits pending edits, detaches the navigator and returns to
    ''' help, so Begin must be clicked to show the newly selected test.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridViewTests.SelectionChanged
        Validate()
        TestResultsBindingSource.EndEdit()
        QuestionForm1.QuesItem = Nothing
        BindingNavigator1.BindingSource = Nothing
        ShowWeb()
    End Sub

    Private Sub TreeView1_AfterSelect(sender As Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Validate()
        TestResultsBindingSource.EndEdit()
        ' Only leaves carry a TestSetsRow; clicking a parent node just commits edits and leaves
        ' the grid as it is.
        If TypeOf e.Node.Tag Is ConDataSet.TestSetsRow Then
            Dim TestSetRow As ConDataSet.TestSetsRow = CType(e.Node.Tag, ConDataSet.TestSetsRow)
            Dim SubjectRow As ConDataSet.SubjectsRow = conDS.Subjects.FindBySubjectID(TestSetRow.SubjectID)

            Label2.Tag = TestSetRow.TestSetID
            BuildTestTable(TestSetRow.TestSetID)
            Label2.Text = CStr(TestSetRow.Year) & " " & SubjectRow.SubjectLong & " " & TestSetRow.SetName

        End If
    End Sub

    ''' <summary>
    ''' A single full-row selection or a single selected cell both resolve to a row. Otherwise the
    ''' previously stored SelectedTestRow is reused, and if there is none the click does nothing.
    ''' </summary>
    Private Sub ButtonBegin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonStart.Click

        If DataGridViewTests.SelectedRows.Count = 1 Then 'single selection FullRowSelect
            SelectedTestRow = DataGridViewTests.SelectedRows(0)
        ElseIf DataGridViewTests.SelectedCells.Count = 1 Then   'single selection
            SelectedTestRow = DataGridViewTests.Rows(DataGridViewTests.SelectedCells(0).RowIndex)
        End If
        If SelectedTestRow Is Nothing Then Exit Sub
        Dim TestID As Integer = CInt(SelectedTestRow.Cells("TestID").Value)
        Dim testRow As ConDataSet.TestsRow = conDS.Tests.FindByTestID(TestID)

        ' Results, the title and Outlines are rebuilt only when a different test is chosen, or
        ' the set is chosen again. Clicking Begin again on the same test just toggles between
        ' help and quiz.
        If TestID <> ActiveTestID Then
            ActiveTestID = TestID
            PopulateTestResults(testRow.TestID)
            Dim TestSetRow As ConDataSet.TestSetsRow = conDS.TestSets.FindByTestSetID(testRow.TestSetID)
            Dim SubjectRow As ConDataSet.SubjectsRow = conDS.Subjects.FindBySubjectID(TestSetRow.SubjectID)
            Dim sTitle As String = CStr(TestSetRow.Year) & " " & SubjectRow.SubjectLong _
                & vbCrLf & TestSetRow.SetName & " " & testRow.TestName
            If Not testRow.IsSubtitleNull Then
                sTitle += vbCrLf & testRow.Subtitle
            End If
            AnswerForm1.TestInfo = sTitle

            SubInfo = New SubjectInfo(SubjectRow.SubjectID, SubjectRow.Subject, SubjectRow.SubjectLong, String.Empty)

            ' After PopulateTestResults, QuestionsBS is narrowed to this test; binding it to the
            ' navigator below lets the navigator's arrows step through these questions.
            QuestionsBS.Filter = "TestID='" & CStr(testRow.TestID) & "'"
            Outlines.Clear()
            For Each outlineRow As ConDataSet.OutlinesRow In conDS.Outlines.Rows
                If outlineRow.SubjectID = TestSetRow.SubjectID Then
                    ' Only the first outline per TreeKey is kept, because Collection.Add raises an
                    ' error on a duplicate key.
                    If Not Outlines.Contains(outlineRow.TreeKey) Then
                        Outlines.Add(New OutlineItem(outlineRow.OutlineID, outlineRow.TreeKey, outlineRow.Topic, outlineRow.Year, outlineRow.SubjectID), outlineRow.TreeKey)
                    End If
                End If
            Next
        End If
        ' When help is showing, as it is after ShowWeb, this reveals the quiz panels and calls
        ' NewQuestion.
        SetVisibleControls()
        BindingNavigator1.BindingSource = QuestionsBS

    End Sub

    ''' <summary>
    ''' Compares the test's question count with this student's result rows for it. Only when there
    ''' are fewer rows does it add one blank row per missing QuestionID, numbered from GetNextResID
    ''' upward, and then write the table back through TestResultsDA. Example: 20 questions and 17
    ''' rows add 3 rows with IDs n, n+1 and n+2. Sorting qView by QuestionID is what lets Find
    ''' search on that key.
    ''' </summary>
    Private Sub PopulateTestResults(ByVal TestID As Integer)
        QuestionsBS.Filter = "TestID=" & CStr(TestID)
        Dim qView As New DataView(resDS.TestResults, "TestID=" & CStr(TestID) & " and StudentID=" & CStr(StudentID), "QuestionID", DataViewRowState.CurrentRows)
        If QuestionsBS.Count > qView.Count Then
            Dim NewResID As Integer = QuizMain.dbTools.GetNextResID("TestResults")
            For Each qitem As DataRowView In QuestionsBS
                Dim qrow As ConDataSet.QuestionsRow = CType(qitem.Row, ConDataSet.QuestionsRow)
                Dim i As Integer = qView.Find(qrow.QuestionID)
                If i < 0 Then
                    Dim rrow As ResDataSet.TestResultsRow = resDS.TestResults.NewTestResultsRow
                    With rrow
                        .TestResultID = NewResID
                        NewResID += 1
                        .TestID = TestID
                        .QuestionID = qrow.QuestionID
                        .LastModified = Now
                        .StudentID = StudentID
                    End With
                    resDS.TestResults.Rows.Add(rrow)
                End If
            Next
            QuizMain.dbTools.TestResultsDA.Update(resDS.TestResults)
        End If
    End Sub

    ''' <summary>
    ''' Matches on question and student only, and returns the first such row or Nothing.
    ''' </summary>
    Private Function GetResultsRow(ByVal QuestionID As Integer) As ResDataSet.TestResultsRow
        Dim tView As New DataView(resDS.TestResults, "QuestionID=" & CStr(QuestionID) & " and StudentID=" & CStr(StudentID), "", DataViewRowState.CurrentRows)
        If tView.Count > 0 Then
            Return CType(tView(0).Row, ResDataSet.TestResultsRow)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Switches on Helper1.Visible. The button caption names what the next click brings: Help while
    ''' the quiz shows, Continue while help shows.
    ''' </summary>
    Private Sub SetVisibleControls()
        With ToolStripButtonStart
            If Helper1.Visible Then
                Helper1.Visible = False
                AnswerForm1.Visible = True
                QuestionForm1.Visible = True
                .Text = "Help"
                .Image = My.Resources.browser_alt
                NewQuestion()
            Else
                Helper1.Dock = DockStyle.Fill
                Helper1.BringToFront()
                Helper1.Visible = True
                AnswerForm1.Visible = False
                QuestionForm1.Visible = False
                .Text = "Continue"
                .Image = My.Resources.GoAlpaca
            End If
        End With
    End Sub

    ''' <summary>
    ''' Returns the first excerpt row for the test, or Nothing when there is none.
    ''' </summary>
    Private Function GetExcerpt(ByVal TestID As Integer) As ConDataSet.ExcerptsRow
        Dim eView As New DataView(conDS.Excerpts, "TestID=" & CStr(TestID), "", DataViewRowState.CurrentRows)
        If eView.Count > 0 Then
            Return CType(eView(0).Row, ConDataSet.ExcerptsRow)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs on each change of the current question and whenever the quiz is revealed. It needs a
    ''' selected tree node and the question's result row, and quietly stops without either. A
    ''' question with a stored result replays the saved answer on the answer panel. An unanswered
    ''' one is shown with a fresh Result. The excerpt window appears only for critical-reading
    ''' questions that have an excerpt.
    ''' </summary>
    Private Sub NewQuestion()
        If TreeView1.SelectedNode Is Nothing Then Exit Sub
        If QuestionsBS.Current IsNot Nothing Then
            Dim qRow As ConDataSet.QuestionsRow = QuestionsBS.Current.Row
            'get the results row for this question
            Dim rRow As ResDataSet.TestResultsRow = GetResultsRow(qRow.QuestionID)
            If rRow Is Nothing Then Return
            ' A question counts as submitted once Correct has a value, which AnswerSubmitted
            ' always sets to 0 or 1.
            Dim bSubmitted As Boolean = Not rRow.IsCorrectNull

            If qRow.TypeID = QuestionForm.QuestionType.CriticalReading Then
                Dim eRow As ConDataSet.ExcerptsRow = GetExcerpt(qRow.TestID)
                If eRow IsNot Nothing Then
                    mExcerpt.SetExcerpt(eRow)
                    mExcerpt.Show()
                    mExcerpt.BringToFront()
                End If
            Else
                mExcerpt.Hide()
            End If
            If bSubmitted Then
                Dim bIsCorrect As Boolean = (rRow.Correct = 1)
                Dim AnswerText As String = String.Empty
                If Not rRow.IsAnswerStringNull Then AnswerText = rRow.AnswerString

                AnswerForm1.SendResponses(bIsCorrect, qRow.Question, qRow.Answer1, AnswerText, qRow.AnswerGuide)
                AnswerForm1.Visible = True
                AnswerForm1.BringToFront()

            Else
                ' Position is zero-based, so position 4 shows "Question: 5".
                AnswerForm1.QuestionInfo = "Question: " & (QuestionsBS.Position + 1).ToString
                Dim treeKey As String = String.Empty
                treeKey = String.Empty
                If Not qRow.IsTreeKeyNull Then treeKey = qRow.TreeKey
                Dim aResult As New Result(qRow.QuestionID, Now, treeKey, 0)

                QuestionForm1.Visible = True
                QuestionForm1.BringToFront()
                QuestionForm1.ShowQuestion(New Question(qRow), Outlines, aResult, SubInfo)

            End If
            CompileNewTotals()
        Else
            ' When the test has no current question, a message appears only if a full grid row is
            ' selected.
            If DataGridViewTests.SelectedRows.Count = 1 Then 'single selection FullRowSelect()
                Dim sRow As DataRow = DataGridViewTests.SelectedRows(0).DataBoundItem.row
                MessageBox.Show("The quiz '" & TreeView1.SelectedNode.Text & " - " & sRow("Test") & "' has no questions.")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Finds the result row by question and student, sets Correct to 1 or 0 and Answered to 255,
    ''' and stores StartLocation as AnswerID along with the answer text. It then saves the table,
    ''' shows feedback and refreshes the totals.
    ''' </summary>
    Private Sub QuestionForm1_AnswerSubmitted(ByVal QuestionID As Integer, ByVal IsCorrect As Boolean, ByVal Answer As String, ByVal Correct As String, ByVal StartLocation As Integer) Handles QuestionForm1.AnswerSubmitted
        Dim tView As New DataView(resDS.TestResults, "QuestionID=" & CStr(QuestionID) & " and StudentID=" & CStr(StudentID), "", DataViewRowState.CurrentRows)
        If tView.Count > 0 Then 'This should always be true
            Dim rRow As ResDataSet.TestResultsRow = CType(tView(0).Row, ResDataSet.TestResultsRow)
            Dim qRow As ConDataSet.QuestionsRow = conDS.Questions.FindByQuestionID(QuestionID)
            rRow.Correct = 0
            If IsCorrect Then
                rRow.Correct = 1
            End If
            rRow.Answered = 255  'just did it
            rRow.LastModified = Now
            rRow.AnswerID = StartLocation
            rRow.AnswerString = Answer
            QuizMain.dbTools.TestResultsDA.Update(resDS.TestResults)

            AnswerForm1.SendResponses(IsCorrect, QuestionForm1.QuesItem.Question, Correct, Answer, qRow.AnswerGuide)
            AnswerForm1.Visible = True
            AnswerForm1.BringToFront()
            CompileNewTotals()
        End If
    End Sub

    ''' <summary>
    ''' Recounts this student's rows for ActiveTestID: all rows, answered rows, and rows with
    ''' Correct=1. It writes the counts into the active grid row and the score label. The score is
    ''' right over attempted, not over questions: 9 right of 12 attempted shows "9/12  75 %".
    ''' </summary>
    Private Sub CompileNewTotals()
        Dim i As Integer
        ' Nothing is counted unless Begin has chosen a test row that still has a place in the
        ' grid.
        If SelectedTestRow Is Nothing OrElse SelectedTestRow.Index < 0 Then
            i = 0
        Else
            i = 1
        End If
        If i <> 0 Then
            ' Only this student's rows are counted, as BuildTestTable counts them for the grid.
            Dim tView As New DataView(resDS.TestResults, "TestID=" & CStr(ActiveTestID) & " and StudentID=" & CStr(StudentID), "", DataViewRowState.CurrentRows)
            Dim TotQ As Integer = tView.Count
            With tView
                .RowFilter = "TestID=" & CStr(ActiveTestID) & " and StudentID=" & CStr(StudentID) & " and Answered<>0"
            End With
            Dim TotA As Integer = tView.Count
            With tView
                .RowFilter = "TestID=" & CStr(ActiveTestID) & " and StudentID=" & CStr(StudentID) & " and Correct=1"
            End With
            Dim TotC As Integer = tView.Count
            SelectedTestRow.Cells("Right").Value = TotC.ToString
            SelectedTestRow.Cells("Atts").Value = TotA.ToString
            SelectedTestRow.Cells("Ques").Value = TotQ.ToString

            Dim dblPct As Double = 0.0
            ' With no attempts the percentage stays 0 instead of the 0/0 result.
            If TotA > 0 Then
                dblPct = TotC / TotA
            End If
            ToolStripLabelTargetScore.Text = TotC.ToString & "/" & TotA.ToString & "  " & Format(dblPct, "##0 %")
            QuizPct = dblPct
        End If
    End Sub

    ''' <summary>
    ''' Every navigator move changes Current, so the display follows the selected question.
    ''' </summary>
    Private Sub QuestionsBS_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuestionsBS.CurrentChanged
        NewQuestion()
    End Sub

End Class
