''' <summary>
''' Runs a flashcard review for one student: a subject and outline tree plus a card-type list narrow
''' a bound view of the Questions table, and the current card is drawn with its front and, after a
''' click, its back. Marking a card writes the student's CardTracker row through the data adapter,
''' then re-sorts the deck by the in-memory Lev and RndCol columns so unviewed cards come before
''' viewed and mastered ones. QuestionsBS is the shared state: AlterFilter builds its Filter one
''' clause at a time, and every filter change or mark recounts the chart from it. Load fills Lev
''' before anything sorts on it.
''' </summary>
Public Class Flashcards

    Private resDS As ResDataSet
    Private conDS As ConDataSet
    Private dbTools As CETools
    ''' <summary>
    ''' One card renderer is reused for every paint. Its layout ratios are set again at the start of
    ''' each paint.
    ''' </summary>
    Private myCard As New Flashcard
    Private qTable As DataTable
    ''' <summary>
    ''' "Front" or "Back". It is reset to "Front" whenever the current card changes, and a click on
    ''' the panel sets it to "Back".
    ''' </summary>
    Private Side As String = "Front"
    ''' <summary>
    ''' Indexed by the stripe number worked out in PanelCard_Paint, so it needs exactly ten entries
    ''' for that Mod 10 result.
    ''' </summary>
    Private StripeColors() As Color = {Color.Red, Color.Blue, Color.Green, Color.Magenta, Color.Orange, Color.SkyBlue, Color.Turquoise, Color.PeachPuff, Color.Purple, Color.ForestGreen}
    ''' <summary>
    ''' Lev values hold the whole seconds elapsed since this moment. Within a level, the card marked
    ''' earlier sorts first.
    ''' </summary>
    Private SetStartDate As Date = Now()

    Private WithEvents QuestionsBS As BindingSource
    ''' <summary>
    ''' Every tracker lookup filters on this ID, so one results table can hold rows for several
    ''' students.
    ''' </summary>
    Private mStudentID As Integer = 0

    Public Sub New(ByVal contentDS As LorsaVia.ConDataSet, ByVal resultsDS As LorsaVia.ResDataSet, ByVal sqlCETools As LorsaVia.CETools, ByVal StudentID As Integer)
        InitializeComponent()
        conDS = contentDS
        resDS = resultsDS
        dbTools = sqlCETools
        mStudentID = StudentID
        ' Constructing this object is the only use of CardCleanup here. Its instance is not kept.
        Dim CardCleanup As New CardCleanup(conDS, sqlCETools)
        With ListViewTypes
            .Columns.Clear()
            With .Columns
                .Add("Type", 140)
                .Add("Cards", 70)
                .Add("Unviewed", 70)
                .Add("Viewed", 70)
                .Add("Mastered", 70)
            End With
            .View = View.Details
        End With

        qTable = conDS.Questions
        ' These helper columns exist only in memory and carry random order, progress flags and
        ' sort level. Each is added only when missing, since Reviewer or an earlier Flashcards may
        ' have added it to the same dataset.
        If Not qTable.Columns.Contains("RndCol") Then
            qTable.Columns.Add("RndCol", GetType(Double))
        End If
        If Not qTable.Columns.Contains("Mastered") Then
            qTable.Columns.Add("Mastered", GetType(Boolean))
        End If
        If Not qTable.Columns.Contains("Viewed") Then
            qTable.Columns.Add("Viewed", GetType(Boolean))
        End If
        If Not qTable.Columns.Contains("Lev") Then
            qTable.Columns.Add("Lev", GetType(String))
        End If

        ' Every card view, count and chart in this form reads from this BindingSource, never from
        ' qTable directly.
        QuestionsBS = New BindingSource(conDS, "Questions")

        Dim ResourceTypeID As Integer = 0
        Dim DV As New DataView(conDS.ResourceTypes)

        DV.RowFilter = "ResourceType='Flashcards'"

        ' The deck is limited to one resource type only when exactly one ResourceTypes row is
        ' named Flashcards. Otherwise it starts with no filter.
        If DV.Count = 1 Then
            Dim DR As ConDataSet.ResourceTypesRow = DV(0).Row
            ResourceTypeID = DR.ResourceTypeID
        End If

        If ResourceTypeID > 0 Then
            ' The Integer ID is turned into a String here. The clause becomes ResourceTypeID='n'
            ' and is kept by later AlterFilter calls, because they only replace clauses naming
            ' other fields.
            AlterFilter(QuestionsBS, "ResourceTypeID", ResourceTypeID)
        End If
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub Flashcards_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is always cancelled, so the form and its loaded dataset stay alive, and the code
        ' that owns the form decides when it goes away.
        e.Cancel = True
    End Sub

    Private Sub Flashcards_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        FillTree()
        ' This must run before anything sorts on Lev, because that column is empty until this
        ' fills it.
        AttachResultsToQuestions()
        QuestionsBS.Sort = "QuestionID"
        ShowWeb()
    End Sub

    Private Sub AttachResultsToQuestions()
        ' Reseeds the generator so each session shuffles the cards into a different order.
        Randomize()

        For Each DR As DataRow In qTable.Rows
            Dim myLevel As Integer = 0

            DR!RndCol = Rnd()
            DR!Mastered = False
            DR!Viewed = False

            Dim mRow As ResDataSet.CardTrackerRow = GetExistingCardTrackerRow(DR!QuestionID)

            If Not mRow Is Nothing Then
                DR!Mastered = mRow.Mastered
                DR!Viewed = mRow.Viewed
            End If

            If DR!Mastered Then
                myLevel += 10
            End If

            If DR!Viewed Then
                myLevel += 1
            End If

            ' Lev is a two-digit level, a dash, then five digits of seconds, and it sorts as a
            ' string. Level 0 is unviewed, 1 viewed, 10 mastered only and 11 mastered and viewed.
            ' A viewed card found 3 seconds after start gets "01-00003", and it sorts after every
            ' "00-" card.
            DR!Lev = Format(myLevel, "00") & "-" & Format(DateDiff(DateInterval.Second, SetStartDate, Now()), "00000")
        Next

    End Sub
    Private Sub ShowWeb()
        Helper1.Dock = DockStyle.Fill
        Helper1.Visible = True
        Helper1.BringToFront()
        Helper1.URLPath = "http://www.quizhelp.example/qh/Flashcards.htm"
    End Sub

    Private Sub FillTree()
        TreeViewOutline.Nodes.Clear()

        Dim CurrentYear As Integer = 0
        Dim CurrentSubjectID As Integer = 0
        Dim mTreeNode As TreeNode = Nothing

        For Each mRow As ConDataSet.OutlinesRow In conDS.Outlines.Rows
            ' A new subject node starts only when Year or SubjectID differs from the previous row.
            ' The Outlines rows must therefore come grouped by year and subject, or a subject
            ' would appear twice.
            If CurrentYear <> mRow.Year Or CurrentSubjectID <> mRow.SubjectID Then
                Dim mSubject As ConDataSet.SubjectsRow = conDS.Subjects.FindBySubjectID(mRow.SubjectID)
                Dim Label As String = mRow.Year & " " & mSubject.Subject
                mTreeNode = TreeViewOutline.Nodes.Add(mRow.SubjectID.ToString, Label, "subject", "subject")
                mTreeNode.Tag = mSubject
            End If
            CurrentYear = mRow.Year
            CurrentSubjectID = mRow.SubjectID
            Dim mItem As New OutlineItem(mRow.OutlineID, mRow.TreeKey, mRow.Topic, mRow.Year, mRow.SubjectID)
            ' The whole TreeKey is passed in, and AddTreeNode walks it one three-character segment
            ' at a time below the subject node.
            AddTreeNode(mTreeNode, mItem.TreeKey, mItem)
        Next

    End Sub

    Private Sub AddTreeNode(ByVal Parent As Object, ByVal Key As String, ByVal OItem As OutlineItem)
        ' A key of "03/02/" finds child "03/" under Parent, then recurses with "02/". That last
        ' segment is exactly three characters, so it is added as a leaf. The parent segment's node
        ' must already exist, so outline rows have to list a parent before its children.
        If Key.Length = 3 Then
            Dim mTreeNode As TreeNode = Parent.Nodes.Add(Key, OItem.ToString, "card")
            mTreeNode.Tag = OItem
        Else
            Dim ChildKey As String = Key.Substring(0, 3)
            Dim GrandChildKey As String = Key.Substring(3)
            Dim ChildNode As TreeNode = Parent.Nodes(ChildKey)
            AddTreeNode(ChildNode, GrandChildKey, OItem)
        End If
    End Sub

    Private Sub TreeViewOutline_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewOutline.AfterSelect
        'Outline has returned either a subject row or outline item.
        If TypeOf (e.Node.Tag) Is OutlineItem Then
            Dim OutLine As OutlineItem = e.Node.Tag
            AlterFilter(QuestionsBS, "SubjectID", OutLine.SubjectID)
            AlterFilter(QuestionsBS, "Year", OutLine.Year)
            ' The trailing % makes AlterFilter write a LIKE clause, so the deck includes the
            ' chosen topic and every subtopic whose key starts with it.
            AlterFilter(QuestionsBS, "TreeKey", OutLine.TreeKey & "%")
        End If

        If TypeOf (e.Node.Tag) Is LorsaVia.ConDataSet.SubjectsRow Then
            Dim Subject As ConDataSet.SubjectsRow = e.Node.Tag
            AlterFilter(QuestionsBS, "SubjectID", Subject.SubjectID)
            ' An empty value removes that clause from the filter, which widens the deck to the
            ' whole subject.
            AlterFilter(QuestionsBS, "Year", String.Empty)
            AlterFilter(QuestionsBS, "TreeKey", String.Empty)
        End If

        ' Choosing in the tree also clears any card-type, viewed or mastered clause left over from
        ' an earlier selection.
        AlterFilter(QuestionsBS, "CardType", String.Empty)
        AlterFilter(QuestionsBS, "Viewed", String.Empty)
        AlterFilter(QuestionsBS, "Mastered", String.Empty)

        QuestionsBS.Sort = "Lev,RndCol"

        ' CompileTypes leaves the list sorted by CardType, but PanelCard_Paint sets Lev,RndCol
        ' again before drawing.
        CompileTypes()

        PlotGraph()
    End Sub

    Private Sub CompileTypes()
        ListViewTypes.Items.Clear()

        ' Changing the sort can move the current position. The rows are only counted here, so
        ' their order does not matter.
        QuestionsBS.Sort = "CardType"
        Dim DV As New DataView(resDS.CardTracker)

        For Each DRV As DataRowView In QuestionsBS.List
            Dim DR As ConDataSet.QuestionsRow = DRV.Row

            If Not DR.IsCardTypeNull AndAlso DR.CardType.Length > 0 Then
                ' Only the tracker flags count here, not the in-memory Viewed and Mastered
                ' columns. The counts therefore reflect what is saved for this student.
                DV.RowFilter = "CardID=" & DR.QuestionID & " and StudentID=" & mStudentID

                Dim TDR As ResDataSet.CardTrackerRow = Nothing

                If DV.Count = 1 Then
                    TDR = DV(0).Row
                End If

                Dim blnViewed As Boolean = False
                Dim blnMastered As Boolean = False

                If Not TDR Is Nothing Then
                    ' Tracker flags are stored as numbers, 0 or 255 when marked in this form, so
                    ' any nonzero value counts as set.
                    blnViewed = TDR.Viewed <> 0
                    blnMastered = TDR.Mastered <> 0
                End If

                Dim LI As ListViewItem = Nothing

                If ListViewTypes.Items.ContainsKey(DR.CardType) Then
                    LI = ListViewTypes.Items(DR.CardType)
                Else
                    ' Items are keyed by the raw CardType, and the four subitems hold Cards,
                    ' Unviewed, Viewed and Mastered as text counters starting at "0".
                    LI = ListViewTypes.Items.Add(DR.CardType, DR.CardType, 0)
                    LI.SubItems.Add("0")
                    LI.SubItems.Add("0")
                    LI.SubItems.Add("0")
                    LI.SubItems.Add("0")
                End If
                Dim CardCount As Integer = CType(LI.SubItems(1).Text, Integer)
                CardCount += 1
                LI.SubItems(1).Text = CardCount.ToString

                Dim ViewedCount As Integer = LI.SubItems(3).Text
                If blnViewed Then
                    ViewedCount += 1
                End If
                LI.SubItems(3).Text = ViewedCount

                Dim MasteredCount As Integer = LI.SubItems(4).Text
                If blnMastered Then
                    MasteredCount += 1
                End If
                LI.SubItems(4).Text = MasteredCount

                ' Unviewed is derived, not counted. Three cards with one viewed give 3 - 1 = 2.
                LI.SubItems(2).Text = (CardCount - ViewedCount).ToString
            End If
        Next

        ' Only the display text becomes proper case. The keys stay as stored, so the lookups above
        ' keep matching.
        For Each LI As ListViewItem In ListViewTypes.Items
            LI.Text = StrConv(LI.Text, VbStrConv.ProperCase)
        Next

    End Sub

    Private Sub ListViewTypes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewTypes.SelectedIndexChanged
        If ListViewTypes.SelectedItems.Count = 1 Then
            ' The filter uses the proper-cased display text, not the stored CardType.
            AlterFilter(QuestionsBS, "CardType", ListViewTypes.SelectedItems(0).Text)
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        AlterFilter(QuestionsBS, "CardType", String.Empty)
        CompileTypes()
    End Sub

    Private Sub AlterFilter(ByVal BS As BindingSource, ByVal Field As String, ByVal Value As String)
        Dim NewConstraint As String = String.Empty
        ' An empty Value builds no new clause. Any existing clause for Field is then dropped, and
        ' nothing is added.
        If Value.Length > 0 Then
            ' Single quotes are doubled so a value such as O'Neil stays inside the quoted literal.
            Value = Replace(Value, "'", "''")
            If InStr(Value, "%") > 0 Then
                NewConstraint = Field & " like '" & Value & "'"
            Else
                NewConstraint = Field & "='" & Value & "'"
            End If
        End If

        ' The filter is treated as clauses joined by " and ". A null or empty Filter gives one
        ' empty clause, which the length test below skips.
        Dim myConstraints() As String = Split(BS.Filter, " and ")

        Dim FinalConstraint As String = String.Empty
        For Each ExistingConstraint As String In myConstraints
            ' A clause matches when its text contains Field anywhere. The first match takes the
            ' new clause, and later matches are dropped because NewConstraint is empty by then.
            If InStr(ExistingConstraint, Field) > 0 Then
                ExistingConstraint = NewConstraint
                NewConstraint = String.Empty
            End If

            If ExistingConstraint.Length > 0 Then
                If FinalConstraint.Length > 0 Then
                    FinalConstraint &= " and "
                End If
                FinalConstraint &= ExistingConstraint
            End If
        Next

        ' With no match, the new clause is appended. For example, "SubjectID='2'" plus Year 5
        ' becomes "SubjectID='2' and Year='5'".
        If NewConstraint.Length > 0 And FinalConstraint.Length > 0 Then
            FinalConstraint &= " and "
        End If
        FinalConstraint &= NewConstraint

        BS.Filter = FinalConstraint
        ' Every filter change redraws the chart, so its counts always follow the visible deck.
        PlotGraph()
    End Sub

    Private Sub QuizQuestionsBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionsBS.CurrentChanged
        Side = "Front"
        PanelCard.Invalidate()
    End Sub

    Private Sub PanelCard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelCard.Click
        ' Only front-to-back is possible by clicking. The card shows its front again only when
        ' another card becomes current.
        If Side = "Front" Then
            Side = "Back"
            PanelCard.Invalidate()
        End If
    End Sub

    Private Sub PanelCard_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelCard.Paint
        With myCard
            .Logo = My.Resources.Logo
            .BodyFontToCardRatio = 0.075
            .SourceFontToCardHeight = 0.065
            .StripeFontToStripeHeight = 0.36
            .BleedToWidthRatio = 0.02
            .GutterToWidthRatio = 0.01
            .GraphicToHeightRatio = 0.25
            .LogoToHeightRatio = 0.15
            .ShowCropMarks = False
            .ShowBorder = False
        End With

        ' The deck is re-sorted on every paint, because CompileTypes can leave it sorted by
        ' CardType.
        QuestionsBS.Sort = "Lev,RndCol"

        If Not QuestionsBS.Current Is Nothing Then
            Dim StripeNumber As Integer = 0
            Dim DR As ConDataSet.QuestionsRow = QuestionsBS.Current.row
            Dim mySubject As ConDataSet.SubjectsRow = conDS.Subjects.FindBySubjectID(DR.SubjectID)
            Dim myText As String = mySubject.Subject

            If Not DR.IsTreeKeyNull AndAlso DR.TreeKey.Length >= 3 Then
                Dim CurrentTreeKey As String = DR.TreeKey.Substring(0, 3)
                ' The first key segment picks the stripe colour after its slash is removed, e.g.
                ' "03/" gives 2 (Green). StripeColors holds ten entries, so the colours repeat from
                ' "11/" on, and "00/" takes the last.
                StripeNumber = (CType(Replace(CurrentTreeKey, "/", ""), Integer) + 9) Mod 10
                Dim DROutline As ConDataSet.OutlinesRow = GetOutlineRow(DR.Year, DR.SubjectID, CurrentTreeKey)
                If Not DROutline Is Nothing Then
                    myText = DROutline.Topic
                End If
            End If

            ' The rectangles are in inches, the panel's pixel size divided by its dpi, and
            ' PrintFront and PrintBack draw in those units.
            Dim FullRect As New RectangleF(0, 0, PanelCard.Width / e.Graphics.DpiX, PanelCard.Height / e.Graphics.DpiY)
            Dim rectCard As RectangleF

            With PanelCard.ClientRectangle
                ' The card keeps a 7:8 width-to-height ratio and fills the limiting side. A 700 by
                ' 1000 pixel panel at 96 dpi has ratio 0.7, so the card is 7.29 in wide and 8.33
                ' in tall, placed 1.04 in from the top.
                If .Width / .Height < 0.875 Then
                    'Find minimum Height:
                    Dim CardHeight As Double = FullRect.Width * 8 / 7
                    rectCard = New RectangleF(0, FullRect.Height / 2 - CardHeight / 2, FullRect.Width, CardHeight)
                Else
                    'Find minimum width
                    Dim CardWidth As Double = FullRect.Height * 7 / 8
                    rectCard = New RectangleF(FullRect.Width / 2 - CardWidth / 2, 0, CardWidth, FullRect.Height)
                End If
            End With

            With myCard
                ' The marking buttons stay disabled until the back has been drawn, so a card
                ' cannot be marked from its front.
                ButtonMastered.Enabled = False
                ButtonNeedsWork.Enabled = False

                ' The front uses the top half of the card rectangle and the back uses the bottom
                ' half.
                Dim rectFront As New RectangleF(rectCard.Left, rectCard.Top, rectCard.Width, rectCard.Height / 2)

                .SubjectImage = Nothing
                .StripeColor = StripeColors(StripeNumber)
                .PrintFront(e.Graphics, rectFront, myText, DR.Question)

                Dim rectBack As New RectangleF(rectCard.Left, rectCard.Top + rectCard.Height / 2, rectCard.Width, rectCard.Height / 2)
                If Side = "Back" Then
                    Dim myCardType As String = "Review"
                    If Not DR.IsCardTypeNull Then
                        myCardType = DR.CardType
                    End If

                    Dim myGuide As String = String.Empty
                    If Not DR.IsAnswerGuideNull Then
                        myGuide = DR.AnswerGuide
                    End If

                    ' "N" is the level shown when the question has no DiffShort value.
                    Dim myLevel As String = "N"
                    If Not DR.IsDiffShortNull Then
                        myLevel = DR.DiffShort
                    End If

                    Dim mySource As String = String.Empty
                    If Not DR.IsSourceNull Then
                        mySource = DR.Source
                    End If

                    .PrintBack(e.Graphics, rectBack, StrConv(myCardType, VbStrConv.ProperCase), myGuide, mySource, myLevel)

                    ButtonMastered.Enabled = True
                    ButtonNeedsWork.Enabled = True
                Else
                    Dim myFont As New Font("Times", 12, FontStyle.Regular, GraphicsUnit.Point)
                    Dim mymsg As String = "Click here to view the back of the card."
                    Dim Size As SizeF = e.Graphics.MeasureString(mymsg, myFont)
                    ' The hint is centred across the drawing area, three quarters of the way down,
                    ' where the back would appear.
                    Dim CenterX As Integer = CType(e.Graphics.VisibleClipBounds.Width / 2 - Size.Width / 2, Integer)
                    Dim CenterY As Integer = CType(e.Graphics.VisibleClipBounds.Height * 0.75 - Size.Height / 2, Integer)
                    Dim Brush As New SolidBrush(Color.Black)
                    e.Graphics.DrawString(mymsg, myFont, Brush, New System.Drawing.PointF(CenterX, CenterY))
                    myFont.Dispose()
                    Brush.Dispose()
                End If
            End With

            Dim qr As ConDataSet.QuestionsRow = QuestionsBS.Current.row
            Dim CardInfo As ResDataSet.CardTrackerRow = GetExistingCardTrackerRow(qr.QuestionID)

            ' The status line reads the saved tracker row. Mastered takes precedence over Viewed,
            ' and a missing row counts as Unviewed.
            Dim Status As String = "Unviewed"
            If Not CardInfo Is Nothing AndAlso Not CardInfo.IsViewedNull Then
                If CardInfo.Mastered Then
                    Status = "Mastered"
                ElseIf CardInfo.Viewed Then
                    Status = "Viewed"
                End If
            End If

            ToolStripLabelStatus.Text = Status
        End If

    End Sub

    ''' <summary>
    ''' Does a linear scan of all outline rows and returns the first one whose year, subject and
    ''' three-character key all match, or Nothing.
    ''' </summary>
    Private Function GetOutlineRow(ByVal Year As Integer, ByVal SubjectID As Integer, ByVal TreeKey As String) As Object

        For Each DR As ConDataSet.OutlinesRow In conDS.Outlines.Rows
            If DR.Year = Year And DR.SubjectID = SubjectID And DR.TreeKey = TreeKey Then
                Return DR 'Found it
            End If
        Next

        Return Nothing 'Didn't find it
    End Function

    Private Sub LargeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LargeIconsToolStripMenuItem.Click, ListToolStripMenuItem.Click, SmallIconsToolStripMenuItem.Click, DetailsToolStripMenuItem.Click
        ' Each view menu item's Tag holds a View enumeration value, so one handler serves all four
        ' items.
        Dim myView As Integer = sender.tag
        ListViewTypes.View = myView
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMastered.Click, ButtonNeedsWork.Click
        ' The button's Tag picks the action. Any text other than the two cases still creates or
        ' fetches a tracker row and saves it unchanged.
        Dim myAction As String = sender.tag
        Dim qdr As ConDataSet.QuestionsRow = QuestionsBS.Current.row

        ' GetCardTrackerRow always returns a row, adding a new one on the first mark, so the
        ' assignments below never reach Nothing.
        Dim CardInfo As ResDataSet.CardTrackerRow = GetCardTrackerRow(qdr.QuestionID)
        Dim myLevel As Integer = 1
        Select Case myAction
            Case "Mastered"
                ' Marks give level 11 for Mastered and 2 for Needs Work. A card needing work sorts
                ' after fresh viewed cards ("01") and before mastered ones.
                myLevel += 10
                CardInfo.Viewed = 255
                CardInfo.Mastered = 255
                CardInfo.LastViewedDate = Now()
                CardInfo.MasteredDate = Now()
                qdr!Mastered = True
                qdr!Viewed = True
            Case "Needs Work"
                myLevel += 1
                CardInfo.Viewed = 255
                CardInfo.Mastered = 0
                CardInfo.LastViewedDate = Now()
                qdr!Mastered = False
                qdr!Viewed = True
        End Select

        ' The mark is saved at once through the adapter, so it survives even though closing the
        ' form is always cancelled.
        dbTools.CardTrackerDA.Update(resDS.CardTracker)

        ' Rows.Find needs QuestionID to be the primary key of the Questions table.
        Dim DR As DataRow = qTable.Rows.Find(qdr.QuestionID)
        ' The seconds part makes this card sort after others at its level that were marked
        ' earlier. A Needs Work mark 42 seconds in gives "02-00042".
        DR!Lev = Format(myLevel, "00") & "-" & Format(DateDiff(DateInterval.Second, SetStartDate, Now()), "00000")
        ReRand()
        QuestionsBS.Sort = "Lev,RndCol"
        ' Going back to position 0 shows the first card in the new order: an unviewed one if any
        ' remain, otherwise the lowest level.
        QuestionsBS.Position = 0
        ' The next card starts face up. It can take the marked card's position, and then no
        ' CurrentChanged is raised to turn it.
        Side = "Front"
        PanelCard.Invalidate()
        PlotGraph()
    End Sub

    Private Sub ReRand()
        Randomize()
        ' The rows are taken first: each new value moves its row in the sorted list.
        For Each DR As DataRow In QuestionsBS.List.Cast(Of DataRowView).Select(Function(v) v.Row).ToList
            DR!RndCol = Rnd()
        Next
    End Sub

    ''' <summary>
    ''' Counts only the cards passing the current filter. A card with no tracker row is unviewed,
    ''' and a viewed card is split by its Mastered flag.
    ''' </summary>
    Private Sub PlotGraph()
        Dim Unviewed As Integer = 0
        Dim ViewedNotMastered As Integer = 0
        Dim Mastered As Integer = 0

        For Index As Integer = 0 To QuestionsBS.Count - 1
            Dim DR As DataRow = QuestionsBS(Index).row
            Dim CardInfo As ResDataSet.CardTrackerRow = GetExistingCardTrackerRow(DR!QuestionID)

            If CardInfo Is Nothing Then
                Unviewed += 1
            Else
                If Not CardInfo.Viewed Then
                    Unviewed += 1
                Else
                    If CardInfo.Mastered Then
                        Mastered += 1
                    Else
                        ViewedNotMastered += 1
                    End If
                End If
            End If

        Next

        With Chart1.ChartAreas(0)
            .Axes(0).Title = String.Empty
            .Axes(1).Title = "Flashcards"
        End With

        ' A new three-row table is bound each time, and the chart redraws from it.
        Dim myTable As New DataTable
        myTable.Columns.Add("X", GetType(String))
        myTable.Columns.Add("Y", GetType(Int16))
        myTable.Rows.Add("Unviewed", Unviewed)
        myTable.Rows.Add("Viewed", ViewedNotMastered)
        myTable.Rows.Add("Mastered", Mastered)
        Chart1.Series(0).XValueMember = "X"
        Chart1.Series(0).YValueMembers = "Y"
        Chart1.DataSource = myTable
    End Sub

    ''' <summary>
    ''' Returns this student's tracker row for this CardID, or Nothing.
    ''' </summary>
    Private Function GetExistingCardTrackerRow(ByVal QuestionID As Integer) As ResDataSet.CardTrackerRow
        ' Scans the whole table linearly on every call. PlotGraph and AttachResultsToQuestions
        ' call it once per card.
        Dim CardInfo As ResDataSet.CardTrackerRow = Nothing
        For Each CardInfo In resDS.CardTracker.Rows
            If CardInfo.CardID = QuestionID AndAlso CardInfo.StudentID = mStudentID Then
                Return CardInfo
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns this student's tracker row for the card. If there is none, it adds one with flags
    ''' cleared, and that row is saved on the next adapter Update.
    ''' </summary>
    Private Function GetCardTrackerRow(ByVal QuestionID As Integer) As ResDataSet.CardTrackerRow
        Dim DV As DataView = New DataView(resDS.CardTracker, "CardID=" & QuestionID & " and StudentID=" & mStudentID, "", DataViewRowState.CurrentRows)
        Dim CardInfo As ResDataSet.CardTrackerRow

        If DV.Count = 0 Then
            CardInfo = resDS.CardTracker.NewCardTrackerRow
            With CardInfo
                ' The new ID comes from GetNextResID, not from the database on insert, so it is
                ' known before the row is saved.
                .CardTrackerID = dbTools.GetNextResID("CardTracker")
                .StudentID = mStudentID
                .CardID = QuestionID
                .Viewed = 0
                .Mastered = 0
                .LastViewedDate = Now()
                .MasteredDate = Now()
            End With

            resDS.CardTracker.Rows.Add(CardInfo)
        Else
            CardInfo = DV(0).Row
        End If

        Return CardInfo
    End Function

    Private Sub ToolStripButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonStart.Click
        If Helper1.Visible Then
            Helper1.Visible = False
            TableLayoutPanelCards.Visible = True
            TableLayoutPanelCards.BringToFront()
            TableLayoutPanelCards.Dock = DockStyle.Fill
            sender.Text = "Help"
            sender.Image = My.Resources.browser_alt
            ' Each switch from help to cards runs InitSet, which re-reads the saved flags for the
            ' visible deck.
            InitSet()
        Else
            Helper1.Dock = DockStyle.Fill
            Helper1.BringToFront()
            Helper1.Visible = True
            TableLayoutPanelCards.Visible = False
            sender.Text = "Review"
            sender.Image = My.Resources.GoAlpaca
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the Viewed, Mastered and Lev columns only for the cards in the current filter. The
    ''' seconds part is set to zero, so cards at one level are ordered by RndCol alone.
    ''' </summary>
    Private Sub InitSet()
        Dim DV As DataView = New DataView(resDS.CardTracker)

        For Each DRV As DataRowView In QuestionsBS
            Dim QDR As ConDataSet.QuestionsRow = DRV.Row
            DV.RowFilter = "CardID=" & QDR.QuestionID & " and StudentID=" & mStudentID
            Dim Mastered As Boolean = False
            Dim Viewed As Boolean = False
            If DV.Count = 1 Then
                Dim TDR As ResDataSet.CardTrackerRow = DV(0).Row
                Mastered = TDR.Mastered <> 0
                Viewed = TDR.Viewed <> 0
            End If
            QDR!Mastered = Mastered
            QDR!Viewed = Viewed
            Dim myLevel As Integer = 0
            If Mastered Then
                myLevel += 10
            End If
            If Viewed Then
                myLevel += 1
            End If
            QDR!Lev = Format(myLevel, "00") & "-00000"
        Next

    End Sub
    Private Sub CardsBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles QuestionsBS.ListChanged
        ' Updates the label whenever the list changes through a filter, sort or row edit.
        ToolStripLabelTotalCards.Text = QuestionsBS.Count
    End Sub

    Private Sub ToolStripButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonClear.Click
        Dim myReply As System.Windows.Forms.DialogResult = MessageBox.Show("Clear the Records of this Card Set?", "Clear Records", MessageBoxButtons.YesNo)
        If myReply = Windows.Forms.DialogResult.Yes Then
            ' Covers only the cards in the current filter. Any card without a tracker row gets
            ' one, so every cleared card has a zeroed saved row.
            For index As Integer = 0 To QuestionsBS.Count - 1
                Dim qdr As ConDataSet.QuestionsRow = QuestionsBS(index).row
                Dim CardInfo As ResDataSet.CardTrackerRow = GetCardTrackerRow(qdr.QuestionID)
                Dim myTableRow As DataRow = qTable.Rows.Find(qdr.QuestionID)
                Dim Hold As String = myTableRow!Lev
                ' Keeps the "-seconds" suffix and resets the level prefix to "00". "11-00042"
                ' becomes "00-00042".
                Hold = Hold.Substring(Hold.IndexOf("-"))
                myTableRow!Lev = "00" & Hold
                CardInfo.Viewed = 0
                CardInfo.Mastered = 0
            Next
            ' The cleared rows are written to the database, as a mark is.
            dbTools.CardTrackerDA.Update(resDS.CardTracker)
            PlotGraph()
        End If
    End Sub

    Private Sub QuestionGridToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionGridToolStripMenuItem.Click
        With DataGridView1
            ' The grid lists the cards of the current set.
            .DataSource = QuestionsBS
            .Dock = DockStyle.Fill
            .Visible = True
            .BringToFront()
        End With
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        With Helper1
            .Dock = DockStyle.Fill
            .Visible = True
            .BringToFront()
        End With
    End Sub

    ''' <summary>
    ''' Shows the card panel again after the grid or help page has covered it. Unlike the Start
    ''' button, it does not run InitSet.
    ''' </summary>
    Private Sub CardsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CardsToolStripMenuItem.Click
        With TableLayoutPanelCards
            .Dock = DockStyle.Fill
            .Visible = True
            .BringToFront()
        End With

    End Sub
End Class
