''' <summary>
''' A setup form that picks or creates content and results database files and merges exported XML
''' content into the content dataset passed in by the caller. The constructor lays out the test
''' list, makes sure a content file exists and points both folder views. Entering the import tab
''' refills every content table and the tree. The import button runs each selected file through a
''' check that all nine tables are present, then through one merge method per table; each merge adds
''' only new keys and saves through its adapter. Selecting a test set lists its tests with question
''' counts, and settings are saved when the form closes.
''' </summary>
Public Class Setup
    ''' <summary>
    ''' Content dataset owned by the caller; the fills and merges below change it in place, so the
    ''' caller sees every imported row.
    ''' </summary>
    Private conDS As ConDataSet
    Private resDS As ResDataSet
    ''' <summary>
    ''' Supplies the table adapters, the current file paths and connection strings, and the file
    ''' creation and type checks used by this form.
    ''' </summary>
    Private dbTools As CETools

    Public Sub New(ByVal contentDS As ConDataSet, ByVal resultsDS As ResDataSet, ByVal dataTools As CETools)

        ' This call is required by the designer.
        InitializeComponent()

        resDS = resultsDS
        conDS = contentDS
        dbTools = dataTools

        Dim ContentPath As String

        ' Column widths are in pixels; the second column holds the question count that
        ' TreeView1_AfterSelect adds as a subitem.
        ListViewTests.Columns.Clear()
        With ListViewTests.Columns
            .Add("Test", 400)
            .Add("Ques", 50)
        End With

        ' The filename prompt stays hidden until one of the two create buttons shows it.
        HidePrompt()

        ' The path comes from the saved setting, so if that file has gone missing dbTools.Init is
        ' called before anything reads content.
        ContentPath = dbTools.PathFromString(My.Settings.ContentConnStr)
        If Not My.Computer.FileSystem.FileExists(ContentPath) Then
            dbTools.Init()
        End If

        ' This first path is replaced below by the folder of the content file dbTools reports.
        FolderViewConn.SetPath(ContentPath, "*.sdf")

        LabelContents.Text = dbTools.PathFromString(dbTools.ContentConnStr)
        LabelResults.Text = dbTools.PathFromString(dbTools.ResultsConnStr)

        ' The label text is used as a file path here, so it must be the plain path from
        ' PathFromString and not a connection string.
        Dim fi As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(LabelContents.Text)

        FolderViewConn.SetPath(fi.DirectoryName, "*.sdf")

        ' The saved import folder is used only if it still exists; otherwise the import view keeps
        ' its own default.
        If My.Computer.FileSystem.DirectoryExists(My.Settings.XMLImportFolder) Then
            FolderViewImport.SetPath(My.Settings.XMLImportFolder, "*.bin")
        End If


        LabelContents.Text = dbTools.PathFromString(dbTools.ContentConnStr)
        LabelResults.Text = dbTools.PathFromString(dbTools.ResultsConnStr)

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saves any paths and folders changed through this form.
        My.Settings.Save()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs)

        ShowWeb("http://www.quizhelp.example/qh/Import.htm")

    End Sub

    Private Sub ShowWeb(Url As String)
        ' The help view fills the form and is brought in front of the other controls whenever a
        ' help page is shown.
        Helper1.Dock = DockStyle.Fill
        Helper1.Visible = True
        Helper1.BringToFront()
        Helper1.URLPath = Url


    End Sub
    ''' <summary>
    ''' Builds a two-level tree with a folder node per resource type and one child per test set,
    ''' named by its subject. A new folder node starts only when the type differs from the row
    ''' before, so grouping depends on row order: types A, A, B, A give folders A, B, A. A test set
    ''' whose subject is not found gets no node. Each child keeps its TestSetsRow in Tag for
    ''' TreeView1_AfterSelect.
    ''' </summary>
    Private Sub FillTree()
        TreeView1.Nodes.Clear()

        Dim LastType As String = String.Empty
        Dim mainNode As TreeNode = Nothing

        For Each tsRow As ConDataSet.TestSetsRow In conDS.TestSets.Rows

            If Not LastType = tsRow.ResourceType Then

                mainNode = TreeView1.Nodes.Add(tsRow.ResourceType, tsRow.ResourceType, "folder")

            End If

            Dim subjRow As ConDataSet.SubjectsRow = conDS.Subjects.FindBySubjectID(tsRow.SubjectID)

            If subjRow IsNot Nothing Then

                Dim subNode As TreeNode = mainNode.Nodes.Add(subjRow.Subject, subjRow.Subject, "exam")
                subNode.Tag = tsRow

            End If

            LastType = tsRow.ResourceType

        Next

        ' Lets the form repaint after a large tree rebuild.
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Loads all nine content tables from the current content file. These typed tables have primary
    ''' keys, so refilling refreshes matching rows instead of duplicating them, and the merge
    ''' methods can rely on FindBy lookups.
    ''' </summary>
    Public Sub FillMainTables()
        With dbTools
            .OutlinesDA.Fill(conDS.Outlines)
            .OutlinesAndQuestionsDA.Fill(conDS.OutlinesAndQuestions)
            .QuestionsDA.Fill(conDS.Questions)
            .TestsAndQuestionsDA.Fill(conDS.TestsAndQuestions)
            .TestsDA.Fill(conDS.Tests)
            .TestSetsDA.Fill(conDS.TestSets)
            .SubjectsDA.Fill(conDS.Subjects)
            .CardTypesDA.Fill(conDS.CardTypes)
            .ResourceTypesDA.Fill(conDS.ResourceTypes)
        End With
    End Sub

    ''' <summary>
    ''' Writes the byte resource to the user's application data folder under dbFile only when no
    ''' file of that name is there, so an existing file is never overwritten. File must hold a Byte
    ''' array or DirectCast throws.
    ''' </summary>
    Public Sub TransferStarter(ByVal File As Object, ByVal dbFile As String)
        Dim bytes As Byte() = DirectCast(File, Byte())
        Dim filePath As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\" & dbFile

        If Not My.Computer.FileSystem.FileExists(filePath) Then

            Dim fileStream As System.IO.FileStream = System.IO.File.Create(filePath)
            fileStream.Write(bytes, 0, bytes.Length)
            fileStream.Close()

        End If

    End Sub
    ''' <summary>
    ''' Merges resource types by ResourceTypeID: rows whose key is already loaded are left as they
    ''' are, new ones are added, then Update writes the added rows to the content file. The other
    ''' Add methods follow the same pattern.
    ''' </summary>
    Private Sub AddResourceTypes(ByVal dt As DataTable)
        Dim id As Integer
        Dim ResourceTypesRow As ConDataSet.ResourceTypesRow

        For Each r As DataRow In dt.Rows

            ' The column value is converted implicitly to Integer; a DBNull key makes this throw.
            id = r("ResourceTypeID")
            ResourceTypesRow = conDS.ResourceTypes.FindByResourceTypeID(id)

            If ResourceTypesRow Is Nothing Then

                ResourceTypesRow = conDS.ResourceTypes.NewResourceTypesRow

                With ResourceTypesRow

                    .ResourceTypeID = id
                    .ResourceType = r("ResourceType")
                    .Year = r("Year")

                End With

                conDS.ResourceTypes.Rows.Add(ResourceTypesRow)

            End If

        Next

        dbTools.ResourceTypesDA.Update(conDS.ResourceTypes)

    End Sub

    Private Sub AddCardTypes(ByVal dt As DataTable)
        Dim id As Integer
        Dim CardTypesRow As ConDataSet.CardTypesRow

        For Each r As DataRow In dt.Rows

            id = r("CardTypeID")
            CardTypesRow = conDS.CardTypes.FindByCardTypeID(id)

            If CardTypesRow Is Nothing Then

                CardTypesRow = conDS.CardTypes.NewCardTypesRow

                With CardTypesRow

                    .CardTypeID = id
                    .CardType = r("CardType")

                End With

                conDS.CardTypes.Rows.Add(CardTypesRow)

            End If

        Next

        dbTools.CardTypesDA.Update(conDS.CardTypes)

    End Sub

    Private Sub AddSubjects(ByVal dt As DataTable)
        Dim id As Integer
        Dim SubjectsRow As ConDataSet.SubjectsRow

        For Each r As DataRow In dt.Rows

            id = r("SubjectID")
            SubjectsRow = conDS.Subjects.FindBySubjectID(id)

            If SubjectsRow Is Nothing Then

                SubjectsRow = conDS.Subjects.NewSubjectsRow

                With SubjectsRow

                    ' The key is read again from the row instead of using id; both hold the same
                    ' SubjectID.
                    .SubjectID = r("SubjectID")
                    .Subject = r("Subject")
                    .SubjectLong = r("SubjectLong")

                End With

                conDS.Subjects.Rows.Add(SubjectsRow)

            End If

        Next

        dbTools.SubjectsDA.Update(conDS.Subjects)

    End Sub
    ''' <summary>
    ''' Copies the resource type name and its ID onto each new test set; FillTree groups by the
    ''' name, not the ID.
    ''' </summary>
    Private Sub AddTestSets(ByVal dt As DataTable)
        Dim id As Integer
        Dim TestSetsRow As ConDataSet.TestSetsRow

        For Each r As DataRow In dt.Rows

            id = r("TestSetID")
            TestSetsRow = conDS.TestSets.FindByTestSetID(id)

            If TestSetsRow Is Nothing Then

                TestSetsRow = conDS.TestSets.NewTestSetsRow

                With TestSetsRow

                    .TestSetID = id
                    .SubjectID = r("SubjectID")
                    .SetName = r("SetName")
                    .Year = r("Year")
                    .ResourceType = r("ResourceType")
                    .ResourceTypeID = r("ResourceTypeID")

                End With

                conDS.TestSets.Rows.Add(TestSetsRow)

            End If

        Next

        dbTools.TestSetsDA.Update(conDS.TestSets)

    End Sub
    Private Sub AddTests(ByVal dt As DataTable)
        Dim id As Integer
        Dim TestsRow As ConDataSet.TestsRow

        For Each r As DataRow In dt.Rows

            id = r("TestID")

            TestsRow = conDS.Tests.FindByTestID(id)

            If TestsRow Is Nothing Then

                TestsRow = conDS.Tests.NewTestsRow

                With TestsRow

                    .TestID = id
                    .TestSetID = r("TestSetID")
                    .TestName = r("TestName")
                    ' A DBNull subtitle leaves the field null, which TreeView1_AfterSelect tests
                    ' with IsSubtitleNull before appending it.
                    If Not IsDBNull(r("Subtitle")) Then
                        .Subtitle = r("Subtitle")
                    End If

                End With

                conDS.Tests.Rows.Add(TestsRow)

            End If

        Next

        dbTools.TestsDA.Update(conDS.Tests)

    End Sub

    Private Sub AddTestsAndQuestions(ByVal dt As DataTable)
        Dim id As Integer
        Dim TestsAndQuestionsRow As ConDataSet.TestsAndQuestionsRow

        For Each r As DataRow In dt.Rows

            id = r("TestsAndQuestionsID")

            TestsAndQuestionsRow = conDS.TestsAndQuestions.FindByTestsAndQuestionsID(id)

            If TestsAndQuestionsRow Is Nothing Then

                TestsAndQuestionsRow = conDS.TestsAndQuestions.NewTestsAndQuestionsRow

                With TestsAndQuestionsRow

                    .TestsAndQuestionsID = id
                    .TestID = r("TestID")
                    .QuestionID = r("QuestionID")
                    .QuesNumber = r("QuesNumber")
                    .AuxNum = r("AuxNum")
                    .RandList = r("RandList")

                End With

                conDS.TestsAndQuestions.Rows.Add(TestsAndQuestionsRow)

            End If

        Next

        dbTools.TestsAndQuestionsDA.Update(conDS.TestsAndQuestions)

    End Sub

    ''' <summary>
    ''' Optional text and type columns are copied only if the imported table has them and the value
    ''' is not DBNull, so older exports without some columns still import. The columns read directly
    ''' later are required; if one is missing the lookup throws and the import stops.
    ''' </summary>
    Private Sub AddQuestions(ByVal dt As DataTable)
        Dim id As Integer
        Dim QuestionsRow As ConDataSet.QuestionsRow

        For Each r As DataRow In dt.Rows

            id = r("QuestionID")

            QuestionsRow = conDS.Questions.FindByQuestionID(id)

            If QuestionsRow Is Nothing Then

                QuestionsRow = conDS.Questions.NewQuestionsRow

                With QuestionsRow

                    .QuestionID = id

                    If r.Table.Columns.Contains("Question") Then
                        If Not IsDBNull(r("Question")) Then
                            .Question = r("Question")
                        End If
                    End If

                    If r.Table.Columns.Contains("Answer1") Then
                        If Not IsDBNull(r("Answer1")) Then
                            .Answer1 = r("Answer1")
                        End If
                    End If

                    If r.Table.Columns.Contains("Answer2") Then
                        If Not IsDBNull(r("Answer2")) Then
                            .Answer2 = r("Answer2")
                        End If
                    End If

                    If r.Table.Columns.Contains("Answer3") Then
                        If Not IsDBNull(r("Answer3")) Then
                            .Answer3 = r("Answer3")
                        End If
                    End If

                    If r.Table.Columns.Contains("Answer4") Then
                        If Not IsDBNull(r("Answer4")) Then
                            .Answer4 = r("Answer4")
                        End If
                    End If

                    If r.Table.Columns.Contains("Answer5") Then
                        If Not IsDBNull(r("Answer5")) Then
                            .Answer5 = r("Answer5")
                        End If
                    End If

                    If r.Table.Columns.Contains("AnswerGuide") Then
                        If Not IsDBNull(r("AnswerGuide")) Then
                            .AnswerGuide = r("AnswerGuide")
                        End If
                    End If

                    If r.Table.Columns.Contains("Source") Then
                        If Not IsDBNull(r("Source")) Then
                            .Source = r("Source")
                        End If
                    End If

                    If r.Table.Columns.Contains("FootNote") Then
                        If Not IsDBNull(r("FootNote")) Then
                            .Footnote = r("Footnote")
                        End If
                    End If

                    If r.Table.Columns.Contains("TypeID") Then
                        If Not IsDBNull(r("TypeID")) Then
                            .TypeID = r("TypeID")
                        End If
                    End If

                    If r.Table.Columns.Contains("CardTypeID") Then
                        If Not IsDBNull(r("CardTypeID")) Then
                            .CardTypeID = r("CardTypeID")
                        End If
                    End If

                    ' These columns have no Contains check, so every imported Questions table must
                    ' carry them.
                    .Year = r("Year")
                    .SubjectID = r("SubjectID")
                    .QuesNumber = r("QuesNumber")
                    .AuxNum = r("AuxNum")
                    .RandList = r("RandList")
                    .ResourceTypeID = r("ResourceTypeID")

                    If Not IsDBNull(r("TreeKey")) Then
                        .TreeKey = r("TreeKey")
                    End If

                    .TestID = r("TestID")

                    ' Empty string first, so the field is never left null when the import has no
                    ' value.
                    .DiffShort = String.Empty

                    If Not IsDBNull(r("DiffShort")) Then
                        .DiffShort = r("DiffShort")
                    End If

                    ' Same default as DiffShort: empty rather than null.
                    .CardType = String.Empty

                    If Not IsDBNull(r("CardType")) Then
                        .CardType = r("CardType")
                    End If

                End With

                conDS.Questions.Rows.Add(QuestionsRow)

            End If

        Next

        dbTools.QuestionsDA.Update(conDS.Questions)
        ' Tester and Reviewer find a test's passage in Excerpts, which is read from the saved
        ' questions, so it is read again to take in the passages just imported.
        dbTools.ExcerptsDA.Fill(conDS.Excerpts)

    End Sub

    ''' <summary>
    ''' Outline merge keyed by OutlineID; Year, SubjectID, TreeKey and Topic are all required and
    ''' must not be DBNull.
    ''' </summary>
    Private Sub AddOutlines(ByVal dt As DataTable)
        Dim id As Integer
        Dim OutlinesRow As ConDataSet.OutlinesRow

        For Each r As DataRow In dt.Rows

            id = r("OutlineID")

            OutlinesRow = conDS.Outlines.FindByOutlineID(id)

            If OutlinesRow Is Nothing Then

                OutlinesRow = conDS.Outlines.NewOutlinesRow

                With OutlinesRow

                    .OutlineID = id
                    .Year = r("Year")
                    .SubjectID = r("SubjectID")
                    .TreeKey = r("TreeKey")
                    .Topic = r("Topic")

                End With

                conDS.Outlines.Rows.Add(OutlinesRow)

            End If

        Next

        dbTools.OutlinesDA.Update(conDS.Outlines)

    End Sub

    ''' <summary>
    ''' Link rows between outlines and questions, merged by their own ID; the OutlineID and
    ''' QuestionID values are copied as given.
    ''' </summary>
    Private Sub AddOutlinesAndQuestions(ByVal dt As DataTable)
        Dim id As Integer
        Dim OutlinesAndQuestionsRow As ConDataSet.OutlinesAndQuestionsRow

        For Each r As DataRow In dt.Rows

            id = r("OutlinesAndQuestionsID")
            OutlinesAndQuestionsRow = conDS.OutlinesAndQuestions.FindByOutlinesAndQuestionsID(id)

            If OutlinesAndQuestionsRow Is Nothing Then

                OutlinesAndQuestionsRow = conDS.OutlinesAndQuestions.NewOutlinesAndQuestionsRow

                With OutlinesAndQuestionsRow

                    .OutlinesAndQuestionsID = id
                    .OutlineID = r("OutlineID")
                    .QuestionID = r("QuestionID")

                End With

                conDS.OutlinesAndQuestions.Rows.Add(OutlinesAndQuestionsRow)

            End If

        Next

        dbTools.OutlinesAndQuestionsDA.Update(conDS.OutlinesAndQuestions)

    End Sub

    ''' <summary>
    ''' Only child nodes carry a TestSetsRow in Tag, so selecting a resource type folder changes
    ''' nothing. For the chosen set, each test with at least one question in conDS.Questions is
    ''' listed with that count; tests with no questions are left out. For example, a test with
    ''' TestID 12 and 30 matching question rows shows its name and subtitle with 30 in the second
    ''' column.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        If TypeOf e.Node.Tag Is ConDataSet.TestSetsRow Then

            Dim TSRow As ConDataSet.TestSetsRow = e.Node.Tag
            LabelTests.Text = CType(TSRow.Year, String) & " " & e.Node.Text & " " & TSRow.SetName

            ListViewTests.Items.Clear()

            Dim dv As New DataView(conDS.Questions)
            For Each t As ConDataSet.TestsRow In conDS.Tests.Rows
                ' The filter is set for every test, including tests of other sets; the set check
                ' comes after.
                dv.RowFilter = "TestID=" & t.TestID.ToString

                If t.TestSetID = TSRow.TestSetID AndAlso dv.Count > 0 Then
                    Dim TestText As String = t.TestName
                    If Not t.IsSubtitleNull Then
                        TestText &= " " & t.Subtitle
                    End If
                    Dim tli As ListViewItem = ListViewTests.Items.Add(TestText, "document")

                    tli.SubItems.Add(dv.Count.ToString)

                End If
            Next
        End If

    End Sub

    Private Sub LargeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListToolStripMenuItem.Click, LargeIconsToolStripMenuItem.Click, DetailsToolStripMenuItem.Click, SmallIconsToolStripMenuItem.Click
        ' Shared handler for the four view menu items; each item's Tag must hold a View value,
        ' read late-bound from sender.
        ListViewTests.View = CType(sender.tag, System.Windows.Forms.View)
    End Sub

    Private Sub TabPageImport_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPageImport.Enter

        ShowWeb("http://www.quizhelp.example/qh/Import.htm")

        ' Tables are reloaded every time the tab is entered, so the tree follows the current
        ' content file and any earlier imports.
        FillMainTables()
        FillTree()

    End Sub

    Private Sub ButtonCreateNewResultsFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim OFD As New OpenFileDialog

        ' Lets the user type a name that does not exist yet, since the dialog is used to name a
        ' new file.
        OFD.CheckFileExists = False
        OFD.Title = "Creat New Results File"
        OFD.CustomPlaces.Add(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData)
        OFD.CustomPlaces.Add(My.Computer.FileSystem.SpecialDirectories.MyDocuments)

        ' When the saved results file exists, the dialog opens on its folder with its name filled
        ' in.
        If My.Computer.FileSystem.FileExists(dbTools.PathFromString(My.Settings.ResultsConnStr)) Then
            Dim fi As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(dbTools.PathFromString(My.Settings.ResultsConnStr))

            OFD.InitialDirectory = fi.DirectoryName
            OFD.FileName = fi.Name
        End If

        Dim result As DialogResult = OFD.ShowDialog

        If result = Windows.Forms.DialogResult.OK Then
            Dim fi As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(OFD.FileName)
            ' The blank results resource is handed to dbTools with the chosen folder and name, and
            ' the tools are then pointed at that file.
            dbTools.TransferStarter(My.Resources.ResultsBlank, fi.DirectoryName, fi.Name)
            dbTools.ResultsFilePath = My.Computer.FileSystem.CombinePath(fi.DirectoryName, fi.Name)
        End If
    End Sub

    Private Sub ButtonBrowseExistingResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim OFD As New OpenFileDialog

        OFD.Title = "Connect to an Existing Results File"
        OFD.CheckFileExists = True

        OFD.CustomPlaces.Add(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData)
        OFD.CustomPlaces.Add(My.Computer.FileSystem.SpecialDirectories.MyDocuments)

        Dim result As DialogResult = OFD.ShowDialog

        ' Any result but Cancel is taken as a choice.
        If Not result = Windows.Forms.DialogResult.Cancel Then

            dbTools.ResultsFilePath = OFD.FileName
            ' The connection string is read back after the path is set and stored in settings,
            ' which are saved when the form closes.
            My.Settings.ResultsConnStr = dbTools.ResultsConnStr
        End If
    End Sub

    Private Sub TabPageResults_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPageResults.Enter
        ShowWeb("http://www.quizhelp.example/qh/Configure.htm")

    End Sub


    Private Sub ToolStripButtonImportContent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonImportContent.Click

        ' Names of files that failed to import; Collection is 1-based, which the loop below
        ' follows.
        Dim ImportFailed As New Collection

        For Each vfile As ListViewItem In FolderViewImport.SelectedFiles

            If TypeOf vfile.Tag Is System.IO.FileInfo Then

                Dim fi As System.IO.FileInfo = vfile.Tag
                ' An empty message means success; otherwise it holds the file name to report.
                Dim msg As String = ImportXML(fi.FullName)

                If msg = String.Empty Then
                    'successful import here
                    FillTree()
                Else
                    ImportFailed.Add(msg)
                End If
            End If
        Next

        ' Remembers the folder the user imported from for the next time the form opens.
        My.Settings.XMLImportFolder = FolderViewImport.Path

        If ImportFailed.Count > 0 Then
            Dim msg As String = "These files didn't import correctly:" & vbCrLf

            For index As Integer = 1 To ImportFailed.Count
                msg &= vbCrLf & ImportFailed.Item(index)
            Next

            MessageBox.Show(msg)
        End If

    End Sub

    ''' <summary>
    ''' Reads the file into a new DataSet and, if it holds all nine content tables, merges them in
    ''' the order called below. Returns an empty string on success and the bare file name if the
    ''' tables are missing; read or merge exceptions are not caught here.
    ''' </summary>
    Private Function ImportXML(ByVal FileName As String) As String
        Dim DS As New DataSet
        Dim xmlSettings As New System.Xml.XmlReaderSettings
        ' DTDs are ignored and no resolver is set, so reading does not fetch external resources
        ' named in the file.
        xmlSettings.DtdProcessing = System.Xml.DtdProcessing.Ignore
        xmlSettings.XmlResolver = Nothing
        Using xmlReader As System.Xml.XmlReader = System.Xml.XmlReader.Create(FileName, xmlSettings)
            DS.ReadXml(xmlReader)
        End Using

        If XMLIsContentFile(DS) Then


            AddResourceTypes(DS.Tables("ResourceTypes"))
            AddSubjects(DS.Tables("Subjects"))
            AddTestSets(DS.Tables("TestSets"))
            AddTests(DS.Tables("Tests"))
            AddTestsAndQuestions(DS.Tables("TestsAndQuestions"))
            AddQuestions(DS.Tables("Questions"))
            AddOutlines(DS.Tables("Outlines"))
            AddOutlinesAndQuestions(DS.Tables("OutlinesAndQuestions"))
            AddCardTypes(DS.Tables("CardTypes"))

            ' Lets the form repaint between files.
            My.Application.DoEvents()

            Return String.Empty
        Else
            Dim fi As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(FileName)
            Return fi.Name
        End If

    End Function

    ''' <summary>
    ''' True only when every one of the nine names is present; extra tables do not matter. A file
    ''' holding eight of them counts 8, not 9, and is rejected.
    ''' </summary>
    Private Function XMLIsContentFile(ByVal DS As Data.DataSet) As Boolean
        Dim TableCount As Integer
        Dim Tablenames() As String = {"CardTypes", "Outlines", "OutlinesAndQuestions", "Questions", "ResourceTypes", "Subjects", "Tests", "TestsAndQuestions", "TestSets"}

        For Each Tablename As String In Tablenames
            If DS.Tables.Contains(Tablename) Then
                TableCount += 1
            End If
        Next

        Return TableCount = Tablenames.Count

    End Function

    Private Sub ButtonBrowseExistingContent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim OFD As New OpenFileDialog

        OFD.Title = "Connect to an Existing Content File"
        OFD.CheckFileExists = True

        OFD.CustomPlaces.Add(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData)
        OFD.CustomPlaces.Add(My.Computer.FileSystem.SpecialDirectories.MyDocuments)

        ' The first filter, compact data files, is selected when the dialog opens.
        OFD.Filter = "Compact Data Files (*.sdf)|*.sdf|All Files (*.*)|*.*"
        OFD.FilterIndex = 1

        Dim result As DialogResult = OFD.ShowDialog

        If Not result = Windows.Forms.DialogResult.Cancel Then

            ' The path is set first so the connection string stored in settings reflects the new
            ' file.
            dbTools.ContentFilePath = OFD.FileName
            My.Settings.ContentConnStr = dbTools.ContentConnStr
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonCreateContent.Click
        ' Suggests a default name and records which kind of file the Create button should make.
        ToolStripTextBoxFilename.Text = "Content.sdf"
        CreateTitle = "Content"
        ShowPrompt("New Content Filename:")
    End Sub

    Private Sub ToolStripButtonNewResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonNewResults.Click
        ' Same as the content button, but for a results file.
        ToolStripTextBoxFilename.Text = "Results.SDF"
        CreateTitle = "Results"
        ShowPrompt("New Results Filename:")
    End Sub

    ''' <summary>
    ''' Creates the kind of file picked earlier in the current connection folder, under the name in
    ''' the prompt box. If CreateTitle is neither value nothing is created, yet the folder is still
    ''' refreshed and the prompt hidden.
    ''' </summary>
    Private Sub ToolStripButtonCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonCreate.Click
        Select Case CreateTitle
            Case "Content"
                dbTools.CreateContentSDF(FolderViewConn.Path, ToolStripTextBoxFilename.Text)
            Case "Results"
                dbTools.CreateResultsSDF(FolderViewConn.Path, ToolStripTextBoxFilename.Text)
        End Select

        FolderViewConn.RefreshFolder()
        HidePrompt()

    End Sub

    ''' <summary>
    ''' Shows the separator, label, name box and Create button together; HidePrompt hides the same
    ''' four.
    ''' </summary>
    Private Sub ShowPrompt(Prompt As String)
        ToolStripSeparator1.Visible = True
        ToolStripLabelPrompt.Visible = True
        ToolStripLabelPrompt.Text = Prompt
        ToolStripTextBoxFilename.Visible = True
        ' Under Mono a box hidden before the first layout comes back 0 px wide until its width
        ' is set again.
        ToolStripTextBoxFilename.Width = 100
        ToolStripButtonCreate.Visible = True
    End Sub

    Private Sub HidePrompt()
        ToolStripSeparator1.Visible = False
        ToolStripLabelPrompt.Visible = False
        ToolStripTextBoxFilename.Visible = False
        ToolStripButtonCreate.Visible = False
    End Sub

    Private Sub ToolStripButtonBrowseForContent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSelectContent.Click
        ' Checks again that the file exists, since it may have changed after it was selected.
        If My.Computer.FileSystem.FileExists(SelFile) Then
            dbTools.ContentFilePath = SelFile
            LabelContents.Text = dbTools.PathFromString(dbTools.ContentConnStr)
            My.Settings.ContentConnStr = dbTools.ContentConnStr
        End If
    End Sub

    ''' <summary>
    ''' Turns each select button on only when dbTools recognises the file as that kind. SelFile is
    ''' taken from the folder view, not from the event argument.
    ''' </summary>
    Private Sub FolderView1_FileSelected(sender As Object, e As StringEventArgs) Handles FolderViewConn.FileSelected

        ToolStripButtonSelectContent.Enabled = dbTools.IsContentFile(e.Str)
        ToolStripButtonSelectResults.Enabled = dbTools.IsResultsFile(e.Str)
        SelFile = FolderViewConn.File
    End Sub

    ''' <summary>
    ''' Set by the two new-file buttons and read by ToolStripButtonCreate_Click; Nothing until one
    ''' of them is clicked.
    ''' </summary>
    Private CreateTitle As String
    ''' <summary>
    ''' Last file selected in the connection folder view, used by both select buttons.
    ''' </summary>
    Private SelFile As String
    ''' <summary>
    ''' Points the tools at the selected results file, shows its path and stores the connection
    ''' string in settings.
    ''' </summary>
    Private Sub ToolStripButtonBrowseForResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSelectResults.Click
        If My.Computer.FileSystem.FileExists(SelFile) Then
            dbTools.ResultsFilePath = SelFile
            LabelResults.Text = dbTools.PathFromString(dbTools.ResultsConnStr)
            My.Settings.ResultsConnStr = dbTools.ResultsConnStr
        End If

    End Sub
End Class
