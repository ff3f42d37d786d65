Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions

''' <summary>
''' Set Up: choosing the database files and importing content, on fresh files as QuizMain opens it.
''' </summary>
Public Class SetupTests

    ''' <summary>
    ''' The same content dataset goes to mDbTools and to mSetup, so both work on the rows CETools
    ''' loads.
    ''' </summary>
    Private ReadOnly mConDS As New ConDataSet
    ''' <summary>
    ''' VB runs field initializers before the constructor body, so mDbTools exists when New passes
    ''' it to Setup.
    ''' </summary>
    Private ReadOnly mDbTools As CETools = NewDbTools(mConDS, New ResDataSet)
    Private ReadOnly mSetup As Setup

    Public Sub New()
        ' Setup gets its own new ResDataSet, not the one held by mDbTools; only the content
        ' dataset is shared.
        mSetup = New Setup(mConDS, New ResDataSet, mDbTools)
        ' xUnit builds a new instance for each test, so each test gets its own freshly shown Set
        ' Up window.
        mSetup.Show()
    End Sub

    ''' <summary>
    ''' The file list of the named FolderView of Set Up.
    ''' </summary>
    Private Function Files(ByVal folderView As String) As ListView
        ' Found in two steps by name: first the FolderView inside Set Up, then its file list
        ' inside that.
        Return Find(Of ListView)(Find(Of FolderView)(mSetup, folderView), "ListViewFiles")
    End Function

    Private Function Listed(ByVal folderView As String) As String
        ' Only items tagged with a FileInfo count, so other entries are left out. Names are
        ' sorted, giving for example "Biology.sdf,Contents.sdf,Results.sdf" whatever the list
        ' order.
        Return String.Join(",", Files(folderView).Items.Cast(Of ListViewItem).Where(Function(i) TypeOf i.Tag Is FileInfo) _
            .Select(Function(i) i.Text).OrderBy(Function(n) n))
    End Function

    ''' <summary>
    ''' Selects only the listed files of those names, as a click and control-clicks would.
    ''' </summary>
    Private Sub SelectFiles(ByVal folderView As String, ByVal ParamArray names() As String)
        For Each item As ListViewItem In Files(folderView).Items
            ' Every item is set, so any item not named is deselected; passing no names clears the
            ' selection.
            item.Selected = names.Contains(item.Text)
        Next
    End Sub

    Private Function ToolItem(ByVal toolStrip As String, ByVal name As String) As ToolStripItem
        ' Items(name) yields Nothing for an unknown name, so a misspelled name fails only when the
        ' item is used.
        Return Find(Of ToolStrip)(mSetup, toolStrip).Items(name)
    End Function

    <Fact>
    Public Sub NewContentIsListedAndSelectingAFileSwitchesToIt()
        ' Taken before the switch, since ContentFilePath becomes Biology.sdf further down.
        Dim folder As String = Path.GetDirectoryName(mDbTools.ContentFilePath)
        Assert.Equal("Contents.sdf,Results.sdf", Listed("FolderViewConn"))

        ToolItem("ToolStrip2", "ToolStripButtonCreateContent").PerformClick()
        ' The name is typed into the box the prompt shows, which must have room for it.
        Dim box As TextBox = CType(ToolItem("ToolStrip2", "ToolStripTextBoxFilename"), ToolStripTextBox).TextBox
        Assert.True(box.Width > 50)
        box.Text = "Biology"
        ToolItem("ToolStrip2", "ToolStripButtonCreate").PerformClick()
        Assert.Equal("Biology.sdf,Contents.sdf,Results.sdf", Listed("FolderViewConn"))

        ' The two select buttons follow the selection: the results file enables only its button,
        ' and a content file enables only the content one.
        SelectFiles("FolderViewConn", "Results.sdf")
        Assert.True(ToolItem("ToolStrip2", "ToolStripButtonSelectResults").Enabled)
        Assert.False(ToolItem("ToolStrip2", "ToolStripButtonSelectContent").Enabled)

        SelectFiles("FolderViewConn", "Biology.sdf")
        Assert.True(ToolItem("ToolStrip2", "ToolStripButtonSelectContent").Enabled)
        Assert.False(ToolItem("ToolStrip2", "ToolStripButtonSelectResults").Enabled)
        ToolItem("ToolStrip2", "ToolStripButtonSelectContent").PerformClick()
        ' Selecting switches the path inside mDbTools itself, and Set Up's label shows the new
        ' path.
        Assert.Equal(Path.Combine(folder, "Biology.sdf"), mDbTools.ContentFilePath)
        Assert.Equal(mDbTools.ContentFilePath, Find(Of Label)(mSetup, "LabelContents").Text)
    End Sub

    <Fact>
    Public Sub ImportAddsNewRowsOnceListsTheTestsAndNamesAFileThatIsNotContent()
        ' Extra.bin is Sample.bin with one more question in test 1; Other.bin is a DataSet of other tables.
        Dim folder As String = NewFolder()
        ' Read as text so the XML can be edited with plain string operations.
        Dim sample As String = File.ReadAllText(SampleContent)
        File.WriteAllText(Path.Combine(folder, "Sample.bin"), sample)
        ' Singleline lets .*? cross line breaks. The lazy match stops at the first closing tag, so
        ' only question 1's element is taken.
        Dim question As String = Regex.Match(sample, "<Questions QuestionID=""1"" .*?</Questions>", RegexOptions.Singleline).Value
        ' Adds before </Content> a copy of question 1 renumbered 16, plus a TestsAndQuestions row
        ' that puts it in test 1 as number 12.
        File.WriteAllText(Path.Combine(folder, "Extra.bin"), sample.Replace("</Content>",
            question.Replace("QuestionID=""1""", "QuestionID=""16""") &
            "<TestsAndQuestions TestsAndQuestionsID=""16"" TestID=""1"" QuestionID=""16"" QuesNumber=""12"" AuxNum=""1"" RandList=""0"" /></Content>"))
        ' Well-formed XML, but with none of the content tables.
        File.WriteAllText(Path.Combine(folder, "Other.bin"), "<Other><Students StudentID=""1"" Login=""ann"" /></Other>")

        Find(Of TabControl)(mSetup, "TabControl1").SelectedTab = Find(Of TabPage)(mSetup, "TabPageImport")
        Find(Of FolderView)(mSetup, "FolderViewImport").SetPath(folder, "*.bin")
        ' All three files are imported in a single call.
        SelectFiles("FolderViewImport", "Sample.bin", "Extra.bin", "Other.bin")
        Dim texts As New List(Of String)
        Dim captions As List(Of String) = Dialogs.Answering(
            Sub(f)
                ' The message text is read by reflection from the non-public field msgbox_text,
                ' and the box is then closed.
                texts.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Close()
            End Sub,
            Sub() Invoke(mSetup, "ToolStripButtonImportContent_Click", Nothing, EventArgs.Empty))
        ' Exactly one message box for the whole import; its text names Other.bin but not the valid
        ' Sample.bin.
        Assert.Single(captions)
        Assert.Contains("Other.bin", texts(0))
        Assert.DoesNotContain("Sample.bin", texts(0))

        ' The rows are in the file: a new CETools reads them back, each once.
        Dim saved As New ConDataSet
        ' Assigning ContentFilePath is what makes this CETools load that file into saved.
        Dim db As New CETools(saved, New ResDataSet)
        db.ContentFilePath = mDbTools.ContentFilePath
        ' Extra.bin repeats every row of Sample.bin and adds one question. A count of 16 means the
        ' shared rows were stored once and only question 16 was new.
        Assert.Equal(16, saved.Questions.Count)
        Assert.Equal(16, saved.TestsAndQuestions.Count)
        Assert.Equal(2, saved.TestSets.Count)
        Assert.Equal(2, saved.Questions.FindByQuestionID(14).CardTypeID)

        Dim tree As TreeView = Find(Of TreeView)(mSetup, "TreeView1")
        Assert.Equal({"Practice Test", "Flashcards"}, tree.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        ' Nodes are looked up by key, first the resource type and then "Science" under it.
        tree.SelectedNode = tree.Nodes("Practice Test").Nodes("Science")
        Dim tests As ListView = Find(Of ListView)(mSetup, "ListViewTests")
        Assert.Equal({"Test 1 One question of each type", "12"},
                     tests.Items.Cast(Of ListViewItem).Single.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
        tree.SelectedNode = tree.Nodes("Flashcards").Nodes("Science")
        ' Only the flashcard test appears under this node, so Single holds, and its second column
        ' reads 4.
        Assert.Equal("4", tests.Items.Cast(Of ListViewItem).Single.SubItems(1).Text)
    End Sub

End Class
