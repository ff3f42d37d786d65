Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Studying the flashcards of the sample content in Flashcards, opened as QuizMain opens it for the
''' logged-in student.
''' </summary>
Public Class FlashcardsTests
    Implements IDisposable

    Private ReadOnly mConDS As New ConDataSet
    Private ReadOnly mResDS As New ResDataSet
    Private ReadOnly mDbTools As CETools = NewDbTools(mConDS, mResDS)
    Private ReadOnly mOpened As New List(Of Form)

    Public Sub New()
        Invoke(New Setup(mConDS, mResDS, mDbTools), "ImportXML", SampleContent)
    End Sub

    ''' <summary>
    ''' Flashcards can never be closed (its FormClosing cancels), so the test's windows are disposed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In mOpened
            f.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Opens Flashcards in the main window for the student, who is the one in My.Settings, as
    ''' QuizMain.CheckLogin leaves it (set here through the settings object).
    ''' </summary>
    Private Function Opened(ByVal conDS As ConDataSet, ByVal resDS As ResDataSet, ByVal db As CETools, ByVal StudentID As Integer) As Flashcards
        Dim settings As Object = GetType(QuizMain).Assembly.GetType("LorsaVia.My.MySettings").GetProperty("Default").GetValue(Nothing)
        settings.GetType.GetProperty("CurrentStudentID").SetValue(settings, StudentID)
        MainWindow().Show()
        Dim cards As New Flashcards(conDS, resDS, db, StudentID)
        mOpened.Add(cards)
        cards.MdiParent = MainWindow()
        cards.Show()
        Return cards
    End Function

    Private Shared Sub SelectNode(ByVal cards As Flashcards, ByVal ParamArray path() As Integer)
        Dim nodes As TreeNodeCollection = Find(Of TreeView)(cards, "TreeViewOutline").Nodes
        Dim node As TreeNode = Nothing
        For Each i As Integer In path
            node = nodes(i)
            nodes = node.Nodes
        Next
        node.TreeView.SelectedNode = node
    End Sub

    Private Shared Function Outline(ByVal nodes As TreeNodeCollection) As String
        Return String.Join(",", nodes.Cast(Of TreeNode).Select(Function(n) n.Text & If(n.Nodes.Count > 0, "(" & Outline(n.Nodes) & ")", "")))
    End Function

    ''' <summary>
    ''' The card-type list: type, cards, unviewed, viewed, mastered.
    ''' </summary>
    Private Shared Function Types(ByVal cards As Flashcards) As String
        Return String.Join("; ", Find(Of ListView)(cards, "ListViewTypes").Items.Cast(Of ListViewItem) _
            .Select(Function(i) String.Join(" ", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))))
    End Function

    ''' <summary>
    ''' The bars of the progress chart, from the rows PlotGraph gives it.
    ''' </summary>
    Private Shared Function Bars(ByVal cards As Flashcards) As String
        Dim chart As Chart = Find(Of Chart)(cards, "Chart1")
        Return String.Join(",", CType(chart.DataSource, DataTable).Rows.Cast(Of DataRow) _
            .Select(Function(r) r(chart.Series(0).XValueMember) & "=" & r(chart.Series(0).YValueMembers)))
    End Function

    ''' <summary>
    ''' The card IDs in study order.
    ''' </summary>
    Private Shared Function Order(ByVal cards As Flashcards) As Integer()
        Dim bs As BindingSource = GetType(Flashcards).GetProperty("QuestionsBS", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(cards)
        Return bs.Cast(Of DataRowView).Select(Function(r) CInt(r!QuestionID)).ToArray
    End Function

    ''' <summary>
    ''' Paints the card panel and says which faces are drawn: each face carries the stripe of its
    ''' outline (red for 01/, blue for 02/), the front in the panel's top half, the back below.
    ''' </summary>
    Private Shared Function Faces(ByVal cards As Flashcards) As String
        Dim panel As Panel = Find(Of Panel)(cards, "PanelCard")
        Dim front As Boolean = False
        Dim back As Boolean = False
        Using bmp As New Bitmap(panel.Width, panel.Height)
            panel.DrawToBitmap(bmp, New Rectangle(Point.Empty, panel.Size))
            For y As Integer = 0 To bmp.Height - 1 Step 2
                For x As Integer = 0 To bmp.Width - 1 Step 2
                    Dim c As Integer = bmp.GetPixel(x, y).ToArgb
                    If c = Color.Red.ToArgb OrElse c = Color.Blue.ToArgb Then
                        If y < bmp.Height / 2 Then front = True Else back = True
                    End If
                Next
            Next
        End Using
        Return If(front, "Front", "") & If(back, " Back", "")
    End Function

    ''' <summary>
    ''' The tool bar over the type list (the help pane holds another ToolStrip1).
    ''' </summary>
    Private Shared Function TypeBar(ByVal cards As Flashcards) As ToolStrip
        Return Find(Of ToolStrip)(Find(Of SplitContainer)(cards, "SplitContainer2"), "ToolStrip1")
    End Function

    Private Shared Sub Begin(ByVal cards As Flashcards)
        Find(Of ToolStrip)(cards, "BindingNavigatorCards").Items("ToolStripButtonStart").PerformClick()
    End Sub

    ''' <summary>
    ''' Shows the card, turns it over with a click and presses the named mark button, as the
    ''' student does; returns the card's ID.
    ''' </summary>
    Private Shared Function Mark(ByVal cards As Flashcards, ByVal button As String) As Integer
        Faces(cards)
        Dim card As Integer = Order(cards)(0)
        Invoke(cards, "PanelCard_Click", Find(Of Panel)(cards, "PanelCard"), EventArgs.Empty)
        Faces(cards)
        Find(Of Button)(cards, button).PerformClick()
        Return card
    End Function

    ''' <summary>
    ''' The student's card records in the results file, read back through a new CETools: card,
    ''' Viewed, Mastered.
    ''' </summary>
    Private Function Saved(ByVal StudentID As Integer) As String()
        Dim resDS As New ResDataSet
        Dim db As New CETools(New ConDataSet, resDS)
        db.ResultsFilePath = mDbTools.ResultsFilePath
        Return resDS.CardTracker.Where(Function(r) r.StudentID = StudentID).OrderBy(Function(r) r.CardTrackerID) _
            .Select(Function(r) r.CardID & " " & r.Viewed & " " & r.Mastered).ToArray
    End Function

    <Fact>
    Public Sub OpeningCleansCardTypesAndListsOutlineAndTypesWithCounts()
        ' Card types as an editor might leave them: outer spaces, and a longer name for a type.
        mConDS.Questions.FindByQuestionID(13).CardType = "Vocabulary  "
        mConDS.Questions.FindByQuestionID(15).CardType = " Science Concept"
        mDbTools.QuestionsDA.Update(mConDS.Questions)

        Dim cards As Flashcards = Opened(mConDS, mResDS, mDbTools, 7)

        ' CardCleanup trims, then gives a type that contains a shorter one the shorter, lower-cased,
        ' and saves the content file.
        Dim content As New ConDataSet
        Dim db As New CETools(content, New ResDataSet)
        db.ContentFilePath = mDbTools.ContentFilePath
        Assert.Equal({"Vocabulary", "Vocabulary", "Concept", "concept"}, {12, 13, 14, 15}.Select(Function(id) content.Questions.FindByQuestionID(id).CardType))

        Assert.Equal("2024 Science(I. Matter and Energy(A. States of Matter,B. Energy and Waves,C. Measurement)," &
                     "II. Earth and Space(A. The Water Cycle,B. The Solar System))", Outline(Find(Of TreeView)(cards, "TreeViewOutline").Nodes))

        SelectNode(cards, 0)
        Assert.Equal("Concept 2 2 0 0; Vocabulary 2 2 0 0", Types(cards))
        SelectNode(cards, 0, 1)
        Assert.Equal("Concept 1 1 0 0; Vocabulary 2 2 0 0", Types(cards))
        Assert.Equal("Unviewed=3,Viewed=0,Mastered=0", Bars(cards))
        SelectNode(cards, 0, 0)
        Assert.Equal("Concept 1 1 0 0", Types(cards))

        ' Choosing a type in the list keeps only its cards.
        SelectNode(cards, 0)
        Find(Of ListView)(cards, "ListViewTypes").Items("Concept").Selected = True
        Assert.Equal("2", TypeBar(cards).Items("ToolStripLabelTotalCards").Text)
        Assert.Equal("Unviewed=2,Viewed=0,Mastered=0", Bars(cards))
        ' The question grid lists them too.
        Invoke(cards, "QuestionGridToolStripMenuItem_Click", Nothing, EventArgs.Empty)
        Assert.Equal(2, Find(Of DataGridView)(cards, "DataGridView1").Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
    End Sub

    ''' <summary>
    ''' A type inside a longer one, itself inside a third, collected middle first: both longer types
    ''' end up as the shortest.
    ''' </summary>
    <Fact>
    Public Sub TypesNestedThreeDeepAllTakeTheShortest()
        mConDS.Questions.FindByQuestionID(12).CardType = "Key Vocabulary"
        mConDS.Questions.FindByQuestionID(14).CardType = "Key Vocabulary Words"
        Dim cleanup As New CardCleanup(mConDS, mDbTools)
        Assert.Equal({"vocabulary", "Vocabulary", "vocabulary"}, {12, 13, 14}.Select(Function(id) mConDS.Questions.FindByQuestionID(id).CardType))
    End Sub

    ''' <summary>
    ''' A card of the eleventh outline section takes the first stripe colour again, and a character
    ''' written as &lt;chr&gt;65&lt;/chr&gt; is drawn as the character; a card without a logo is
    ''' drawn too.
    ''' </summary>
    <Fact>
    Public Sub CardsOfAnyOutlineSectionAndCharacterTagsAreDrawn()
        For Each q As ConDataSet.QuestionsRow In mConDS.Questions.Where(Function(r) r.TestID = 2)
            q.TreeKey = "11/01/"
            q.Question = "<chr>65</chr> " & q.Question
        Next
        Dim cards As Flashcards = Opened(mConDS, mResDS, mDbTools, 7)
        SelectNode(cards, 0)
        Begin(cards)
        Assert.Equal("Front", Faces(cards))

        Using bmp As New Bitmap(300, 200), g As Graphics = Graphics.FromImage(bmp)
            Call New Flashcard().PrintFront(g, New RectangleF(0, 0, 3, 2), "Matter", "Why does ice float?")
        End Using
    End Sub

    <Fact>
    Public Sub BeginShowsTheFrontAClickTheBackAndMarksAreSavedAndReorderTheSet()
        Dim cards As Flashcards = Opened(mConDS, mResDS, mDbTools, 7)
        SelectNode(cards, 0)
        Begin(cards)
        Assert.Equal("Front", Faces(cards))
        ' The progress chart has its own cell, under the mark buttons, not over the card.
        Assert.Equal(New TableLayoutPanelCellPosition(1, 2),
            Find(Of TableLayoutPanel)(cards, "TableLayoutPanelCards").GetPositionFromControl(Find(Of Chart)(cards, "Chart1")))
        ' The marks wait for the back.
        Find(Of Button)(cards, "ButtonMastered").PerformClick()
        Assert.Empty(Saved(7))

        Invoke(cards, "PanelCard_Click", Find(Of Panel)(cards, "PanelCard"), EventArgs.Empty)
        Assert.Equal("Front Back", Faces(cards))
        Dim first As Integer = Order(cards)(0)
        Find(Of Button)(cards, "ButtonMastered").PerformClick()
        Assert.Equal(first, Order(cards)(3))
        ' The next card comes face up.
        Assert.Equal("Front", Faces(cards))

        Dim second As Integer = Mark(cards, "ButtonNeedsWork")
        Assert.Equal({second, first}, Order(cards).Skip(2))

        Assert.Equal({first & " 255 255", second & " 255 0"}, Saved(7))
        Assert.Equal("Unviewed=2,Viewed=1,Mastered=1", Bars(cards))
        ' The type list, shown again for all types, counts unviewed, viewed and mastered cards.
        TypeBar(cards).Items("ToolStripButton1").PerformClick()
        Dim items As IEnumerable(Of ListViewItem) = Find(Of ListView)(cards, "ListViewTypes").Items.Cast(Of ListViewItem)
        Assert.Equal({4, 2, 2, 1}, {1, 2, 3, 4}.Select(Function(col) items.Sum(Function(i) CInt(i.SubItems(col).Text))))
    End Sub

    <Fact>
    Public Sub EachStudentSeesAndClearsOnlyTheirOwnRecords()
        Dim cards As Flashcards = Opened(mConDS, mResDS, mDbTools, 7)
        SelectNode(cards, 0)
        Begin(cards)
        Dim mastered As Integer = Mark(cards, "ButtonMastered")

        ' Another student logs in on a later start, which reads both files afresh.
        Dim conDS As New ConDataSet
        Dim resDS As New ResDataSet
        Dim db As New CETools(conDS, resDS)
        db.ContentFilePath = mDbTools.ContentFilePath
        db.ResultsFilePath = mDbTools.ResultsFilePath
        Dim other As Flashcards = Opened(conDS, resDS, db, 8)
        SelectNode(other, 0)
        Assert.Equal("Unviewed=4,Viewed=0,Mastered=0", Bars(other))
        Begin(other)
        ' The window keeps to the student it was made for, whoever the settings name.
        Settings()("CurrentStudentID") = 7
        Mark(other, "ButtonMastered")
        Assert.Equal("Unviewed=3,Viewed=0,Mastered=1", Bars(other))

        Dim captions As List(Of String) = Dialogs.Answering(Sub(f) f.DialogResult = DialogResult.Yes,
            Sub() Find(Of ToolStrip)(other, "BindingNavigatorCards").Items("ToolStripButtonClear").PerformClick())
        Assert.Equal({"Clear Records"}, captions)
        Assert.Equal("Unviewed=4,Viewed=0,Mastered=0", Bars(other))
        Assert.All(Saved(8), Sub(r) Assert.EndsWith(" 0 0", r))
        Assert.Equal(4, Saved(8).Length)
        Assert.Equal({mastered & " 255 255"}, Saved(7))
    End Sub

End Class
