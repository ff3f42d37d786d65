''' <summary>
''' Lays out one quiz question on the form and reports the learner's answer through AnswerSubmitted.
''' A caller hands in a question through one of the ShowQuestion overloads or the properties. Build
''' then creates the shared controls once through CreateControls, sizes, fills and shows or hides
''' them according to the question's TypeID, and stores the expected answer in each control's Tag.
''' The click and Enter handlers read those Tags back to raise the event. FirstHandler is reset by
''' ShowQuestion after each Build and makes the button and key path report only once per question,
''' while Resize reruns Build so the layout follows the form size.
''' </summary>
Public Class QuestionForm
    Private mSelectedChoice As Object
    Private mPoolQues As PoolQuestion
    Private mResultItem As Result
    Private mQuesItem As Question
    Private mAnswersCol As Collection
    Private mOutline As Collection
    Private mSubject As SubjectInfo
    Private mDefaultPicturePath As String
    Private mQuestionPath As String
    ''' <summary>
    ''' Background applied on each Build to the history panel, the text boxes and the outline. The
    ''' highlight for TestTypeID 2 overrides it on the answer boxes with yellow and white.
    ''' </summary>
    Private mWindowColor As Color = Color.White
    ''' <summary>
    ''' Gate for ButtonHandler and HandleKeyPress: while it is true the next choice raises
    ''' AnswerSubmitted, and either handler sets it false. Only the ShowQuestion overloads set it
    ''' back, so a rebuild from Resize does not reopen a question already answered.
    ''' </summary>
    Private FirstHandler As Boolean = True

    ''' <summary>
    ''' Raised by the button, key and text-box handlers. Correct carries the expected answer text.
    ''' StartLocation is the choice's position before shuffling for the tags of types 1 and 19, and
    ''' 0 for every other tag and for the text-box handlers.
    ''' </summary>
    Public Event AnswerSubmitted(ByVal QuestionID As Integer, ByVal IsCorrect As Boolean, ByVal Answer As String, ByVal Correct As String, ByVal StartLocation As Integer)

    ''' <summary>
    ''' The question types, by TypeID, that Build lays out.
    ''' </summary>
    Public Enum QuestionType
        ''' <summary>
        ''' Build compares mQuesItem.TypeID with these values. CriticalReading takes the same branch
        ''' as SimpleMultipleChoice, and the LitExcerpt branch has no body.
        ''' </summary>
        SimpleMultipleChoice = 1
        FillIn = 2
        SimpleTrueFalse = 3
        NumericShort = 4
        Formula = 5
        MultipleTrueFalse = 6
        VariableMultipleChoice = 7
        VariableFillIn = 8
        VariableNumeric = 9
        Matching = 10
        CriticalReading = 19
        LitExcerpt = 23
    End Enum


    ''' <summary>
    ''' Within Build, only the multiple-choice branch reads this, taking Scores and Right for its
    ''' highlight. The PoolQuestion overload fills it from the pool question's Result.
    ''' </summary>
    Public Property ResultItem() As Result
        Get
            Return mResultItem
        End Get
        Set(ByVal value As Result)
            mResultItem = value
        End Set
    End Property


    Public Property SelectedChoice() As Integer
        Get
            Return mSelectedChoice
        End Get
        Set(ByVal value As Integer)
            mSelectedChoice = value
        End Set
    End Property


    Public Property QuesItem() As Question
        Get
            Return mQuesItem
        End Get
        Set(ByVal value As Question)
            mQuesItem = value
        End Set
    End Property

    ''' <summary>
    ''' The displayed order of the multiple-choice MultTags. Build reuses a non-empty collection as
    ''' it stands and shuffles only a fresh one, so a Resize keeps the same order. HandleKeyPress
    ''' indexes it from 1, which matches buttons A, B, C in that order.
    ''' </summary>
    Public Property AnswersCol() As Collection
        Get
            Return mAnswersCol
        End Get
        Set(ByVal value As Collection)
            mAnswersCol = value
        End Set
    End Property

    ''' <summary>
    ''' Root folder searched, together with all its subfolders, for the question's figure file.
    ''' </summary>
    Public Property QuestionPath() As String
        Get
            Return mQuestionPath
        End Get
        Set(ByVal value As String)
            mQuestionPath = value
        End Set
    End Property

    Public Property DefaultPicturePath() As String
        Get
            Return mDefaultPicturePath
        End Get
        Set(ByVal value As String)
            mDefaultPicturePath = value
        End Set
    End Property

    Public Property WindowColor() As Color
        Get
            Return mWindowColor
        End Get
        Set(ByVal value As Color)
            mWindowColor = value
        End Set
    End Property

    ''' <summary>
    ''' Keyed by outline path strings such as "01/03/", and each item has a Topic. FormatOutline
    ''' looks up every prefix of the question's Key1 in it.
    ''' </summary>
    Public Property Outlines() As Collection
        Get
            Return mOutline
        End Get
        Set(ByVal value As Collection)
            mOutline = value
        End Set
    End Property

    ''' <summary>
    ''' The SubjectLong text of this becomes the root node of the outline tree.
    ''' </summary>
    Public Property Subject() As SubjectInfo
        Get
            Return mSubject
        End Get
        Set(ByVal value As SubjectInfo)
            mSubject = value
        End Set
    End Property

    ''' <summary>
    ''' Needed when the question's TestTypeID is 1, because Build then reads Result.Scores from this
    ''' pool question to draw the history.
    ''' </summary>
    Public Property PoolQues() As PoolQuestion
        Get
            Return mPoolQues
        End Get
        Set(ByVal value As PoolQuestion)
            mPoolQues = value
        End Set
    End Property

    ''' <summary>
    ''' Rebuilds from whatever the properties already hold, so callers set QuesItem and the rest
    ''' first. AnswersCol is left alone, so a non-empty one keeps its order.
    ''' </summary>
    Public Sub ShowQuestion()
        'If the question item is nothing, then wait to build the screen
        'Reset the first time flag for the question form
        Call Build()
        FirstHandler = True
    End Sub

    ''' <summary>
    ''' Starts a new question: AnswersCol is replaced with an empty collection, which makes Build
    ''' shuffle the choices afresh. PoolQues is not touched, so a question with TestTypeID 1 still
    ''' depends on the one set earlier.
    ''' </summary>
    Public Sub ShowQuestion(ByVal QuesItem As Question, ByVal Outlines As Collection, _
                            ByVal ResultItem As Result, ByVal Subject As SubjectInfo)
        mQuesItem = QuesItem
        mOutline = Outlines
        mSubject = Subject
        mResultItem = ResultItem
        mAnswersCol = New Collection

        'If the question item is nothing, then wait to build the screen
        'Reset the first time flag for the question form
        Call Build()
        FirstHandler = True
    End Sub

    ''' <summary>
    ''' The question and result are taken from the pool question. AnswersCol is kept, so an order
    ''' stored by an earlier build is shown again unless that collection is empty or Nothing.
    ''' </summary>
    Public Sub ShowQuestion(ByVal PQ As PoolQuestion, ByVal Outline As Collection, ByVal Subject As SubjectInfo)
        mPoolQues = PQ
        mOutline = Outline
        mSubject = Subject
        mQuesItem = PQ.Question
        mResultItem = PQ.Result

        'If the question item is nothing, then wait to build the screen
        'Reset the first time flag for the question form
        Call Build()
        FirstHandler = True

        FirstHandler = True
    End Sub

    ''' <summary>
    ''' Lays everything out as fractions of the client area, so every size and position scales with
    ''' the form. The steps run in this order: create any missing controls, derive fonts from the
    ''' area, place the picture and history, then run one branch per TypeID. That branch fills the
    ''' controls it needs and hides the rest. Each branch must hide what the other branches show,
    ''' because all question types share the same controls.
    ''' </summary>
    Public Sub Build()
        If mQuesItem Is Nothing Then
            Exit Sub
        End If
        Dim AvailHeight As Integer = Me.ClientRectangle.Height
        Dim AvailWidth As Integer = Me.ClientRectangle.Width
        ' Tests with TestTypeID 1 keep the rightmost 4% of the width for the history panel, which
        ' is placed at Left = AvailWidth.
        If mQuesItem.TestTypeID = 1 Then
            AvailWidth = Me.ClientRectangle.Width * 0.96
        End If

        Dim LeftSpace As Single = 0.02 * AvailWidth
        Dim TopSpace As Single = 0.02 * AvailHeight
        ' Must run before any control is looked up by name below, since every lookup assumes the
        ' control already exists.
        CreateControls()
        ' The font size grows with the area and is capped at 16 points. For an available 800 by
        ' 600, 480000 / 42000 gives about 11.4, so the question and answers use 11.4, the excerpt
        ' 10.3 and the button letters 17.1. At 1024 by 768 the quotient is about 18.7, and the cap
        ' gives 16.
        Dim fntBase As Single = (AvailWidth * AvailHeight) / 42000
        If fntBase > 16 Then
            fntBase = 16
        End If
        Dim fntBaseLarge As Single = 1.5 * fntBase
        Dim fntBaseSmall As Single = 0.9 * fntBase

        Dim fntAnswer As New System.Drawing.Font("Arial", fntBase, FontStyle.Regular)
        Dim fntQues As New System.Drawing.Font("Times New Roman", fntBaseSmall, FontStyle.Regular)
        Dim fntButton As New System.Drawing.Font("Arial", fntBaseLarge, FontStyle.Regular)

        ' The picture takes the top-left block, 40% by 40%, in every layout. Zoom size mode keeps
        ' the image's proportions inside it.
        Dim myPicture As PictureBox = Me.Controls("myPicture")
        With myPicture
            .Left = LeftSpace
            .Top = TopSpace
            .Height = 0.4 * AvailHeight
            .Width = 0.4 * AvailWidth
            .SizeMode = PictureBoxSizeMode.Zoom
            .Visible = True
        End With

        'If the question is a history question, then set up the history:
        If mQuesItem.TestTypeID = 1 Then
            Dim History As Panel = Me.Controls("History")
            With History
                ' Sits just right of the reduced available width, 3% wide and nearly full height,
                ' in the strip reserved above.
                .Left = AvailWidth
                .Top = 0.02 * AvailHeight
                .Height = 0.96 * AvailHeight
                .Width = 0.03 * AvailWidth
                .BorderStyle = BorderStyle.Fixed3D
                .BackColor = mWindowColor
                .Visible = True
            End With
        Else
            'If the history panel exists, make it invisible
            If Me.Controls.ContainsKey("History") Then
                Me.Controls("History").Visible = False
            End If
        End If


        'Set up the image for the current question
        If mQuesItem.FigurePath Is Nothing Then
            myPicture.Image = My.Resources.Logo
        ElseIf mQuesItem.FigurePath.Length = 0 Then
            myPicture.Image = My.Resources.Logo
        Else
            ' InStrRev gives the 1-based position of the last backslash, which as a 0-based
            ' Substring start skips that backslash. For "figs\q12.png" it returns 5, giving
            ' "q12.png". A path with no backslash gives 0 and is used whole.
            Dim sName As String = mQuesItem.FigurePath.Substring(InStrRev(mQuesItem.FigurePath, "\"))
            Dim Files As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
            ' Any file in QuestionPath or below whose name ends with that file name matches, and
            ' the first one found is loaded. With no match the picture keeps whatever it showed
            ' before.
            Files = My.Computer.FileSystem.GetFiles(mQuestionPath, _
               Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*" & sName)
            If Files.Count > 0 Then
                myPicture.Load(Files(0))
            End If
        End If

        ' ShowHistory draws on the panel placed above, so it has to run after that layout.
        If mQuesItem.TestTypeID = 1 Then
            ShowHistory(mPoolQues.Result.Scores)
        End If

        Select Case mQuesItem.TypeID
            Case QuestionType.SimpleMultipleChoice, QuestionType.CriticalReading 'this code is exactly the same for both types
                'The difference will be in format of the answer choices
                'If there is a literary excerpt then set up line references before
                'anything else.
                Dim LitExcerpt As LitExcerpt
                ' The converted texts are written back into the Question itself. Each later Build,
                ' including one from Resize, therefore passes the already converted text through
                ' LineRefs again.
                If Not mQuesItem.LitExcerpt Is Nothing Then
                    LitExcerpt = mQuesItem.LitExcerpt
                    mQuesItem.Question = LitExcerpt.LineRefs(mQuesItem.Question)
                    mQuesItem.Answer1 = LitExcerpt.LineRefs(mQuesItem.Answer1)
                    mQuesItem.Answer2 = LitExcerpt.LineRefs(mQuesItem.Answer2)
                    mQuesItem.Answer3 = LitExcerpt.LineRefs(mQuesItem.Answer3)
                    mQuesItem.Answer4 = LitExcerpt.LineRefs(mQuesItem.Answer4)
                    mQuesItem.Answer5 = LitExcerpt.LineRefs(mQuesItem.Answer5)
                    mQuesItem.AnswerGuide = LitExcerpt.LineRefs(mQuesItem.AnswerGuide)
                    LitExcerpt = Nothing
                End If
                ' Collection indexes start at 1, so the five answers sit at 1 to 5 before blanks
                ' are dropped.
                Dim Choices As New Collection
                Choices.Add(mQuesItem.Answer1)
                Choices.Add(mQuesItem.Answer2)
                Choices.Add(mQuesItem.Answer3)
                Choices.Add(mQuesItem.Answer4)
                Choices.Add(mQuesItem.Answer5)

                ' Removing an item shifts the later ones down, so j advances only when the item
                ' stays. Answers "x", "", "y", "", "" leave Choices as "x", "y".
                Dim j As Integer = 1
                Do While j <= Choices.Count
                    If Choices.Item(j).trim.length = 0 Then
                        Choices.Remove(j)
                    Else
                        j += 1
                    End If
                Loop

                Dim bxLitExcerpt As WelvevioBox = Me.Controls("welvevioExcerptBox")
                LitExcerpt = mQuesItem.LitExcerpt
                ' When there is an excerpt, it takes the picture's top band at full width and the
                ' picture is hidden. The choices are then laid out below it, using TopOffset.
                If Not LitExcerpt Is Nothing Then
                    bxLitExcerpt.Visible = True
                    bxLitExcerpt.NewExcerpt(LitExcerpt)
                    myPicture.Visible = False
                    With bxLitExcerpt
                        .Font = fntQues
                        .Left = 0.02 * AvailWidth
                        .Top = 0.02 * AvailHeight
                        .Height = 0.4 * AvailHeight
                        .Width = 0.96 * AvailWidth
                        .WelvevioColor = mWindowColor
                    End With
                Else
                    bxLitExcerpt.Visible = False
                End If

                'The answer choices collection is filled with the proper values here
                Dim AC As New Collection
                ' AC becomes the stored collection itself, not a copy. When it is empty, the tags
                ' added below land straight in it.
                If Not AnswersCol Is Nothing Then
                    AC = AnswersCol
                End If
                If AC.Count = 0 Then
                    Dim i As Integer
                    For i = 1 To Choices.Count
                        ' Each tag carries the choice text, the text of the correct choice,
                        ' whether this choice is the correct one, and its 0-based position before
                        ' shuffling. AnsID is 0-based over the compacted choices, hence the +1 for
                        ' the 1-based Collection. With AnsID 1, the second non-blank answer is
                        ' correct.
                        Dim MC As New MultTag(Choices.Item(i), Choices.Item(mQuesItem.AnsID + 1), _
                                              mQuesItem.AnsID = i - 1, i - 1)
                        AC.Add(MC)
                    Next

                    ' Thirty times, a random item from 1 to Count inclusive is taken out and
                    ' appended at the end, which mixes the order. The result is stored, so later
                    ' rebuilds and HandleKeyPress see the same order.
                    Dim r As New Random
                    Dim p As Integer = 1
                    For p = 1 To 30
                        Dim u As Integer = r.Next(1, AC.Count + 1)
                        Dim HoldVal As MultTag = AC.Item(u)
                        AC.Remove(u)
                        AC.Add(HoldVal)
                    Next
                    mAnswersCol = AC
                End If
                ' The question text sits under the picture and is 32% tall, which leaves the
                ' bottom band for the outline.
                Dim bxWelvevio As WelvevioBox = Me.Controls("welvevioQuestion")
                With bxWelvevio
                    .Font = fntAnswer
                    .Left = 0.02 * AvailWidth
                    .Top = 0.44 * AvailHeight
                    .Height = 0.32 * AvailHeight
                    .Width = 0.4 * AvailWidth
                    .WelvevioColor = mWindowColor
                    .NewText(mQuesItem.Question)
                    .Visible = True
                End With


                Dim tvOutline As TreeView = Me.Controls("outline")
                With tvOutline
                    .Font = fntAnswer
                    .Left = 0.02 * AvailWidth
                    .Top = 0.78 * AvailHeight
                    .Height = 0.2 * AvailHeight
                    .Width = 0.4 * AvailWidth
                    .BackColor = mWindowColor
                    .Visible = True
                End With
                FormatOutline()

                ' These are collected from 0 through Choices.Count, so the 1-based item i of BX
                ' and BN holds Answer(i-1) and Button(i-1). The extra last item is not laid out.
                Dim BX As New Collection
                Dim BN As New Collection
                Dim m As Integer
                For m = 0 To Choices.Count
                    BX.Add(Me.Controls.Item("Answer" & m))
                    BN.Add(Me.Controls.Item("Button" & m))
                Next

                'The y-offset for the choice boxes
                Dim YOffset As Single = (1 - (Choices.Count + 1) * 0.02) / Choices.Count
                Dim ButtonHeight As Single = 0.12
                Dim TopOffset As Single = 0
                ' With an excerpt, the choices share the lower 58%, starting at 0.42. For four
                ' choices, YOffset is (0.58 - 0.10) / 4 = 0.12, so the first top is at 0.44 and
                ' the last box ends at 0.98.
                If Not mQuesItem.LitExcerpt Is Nothing Then
                    YOffset = (0.58 - (Choices.Count + 1) * 0.02) / Choices.Count
                    ButtonHeight = 0.08
                    TopOffset = 0.42
                End If

                For i As Integer = 1 To Choices.Count
                    Dim bxAnswer As WelvevioBox = BX.Item(i)
                    With bxAnswer
                        .Font = fntAnswer
                        .Left = 0.58 * AvailWidth
                        .Top = (TopOffset + 0.02 * i + YOffset * (i - 1)) * AvailHeight
                        .Height = CSng(YOffset * AvailHeight)
                        .Width = 0.4 * AvailWidth
                        .WelvevioColor = mWindowColor
                        .NewText(AC.Item(i).Answer)
                        ' Box and button get the same tag, so clicking either reports the same
                        ' choice.
                        .Tag = AC.Item(i)
                        .Visible = True
                    End With
                    Dim bnAnswer As System.Windows.Forms.Button = BN.Item(i)
                    With bnAnswer
                        .Font = fntButton
                        .Left = 0.44 * AvailWidth
                        .Height = CSng(ButtonHeight * AvailHeight)
                        ' Centres the button on its answer box. The letters run A, B, C in display
                        ' order, the same order HandleKeyPress uses.
                        .Top = bxAnswer.Top + (bxAnswer.Height - .Height) / 2
                        .Width = 0.12 * AvailWidth
                        .FlatStyle = FlatStyle.System
                        .Text = Chr(65 + i - 1)
                        .Tag = AC.Item(i)
                        .Visible = True
                    End With
                Next
                ' For TestTypeID 2 with a non-zero Scores, the box whose original position equals
                ' the result's Right is painted yellow and the others white.
                If mQuesItem.TestTypeID = 2 And mResultItem.Scores > 0 Then
                    Dim k As Integer
                    For k = 1 To Choices.Count
                        Dim LocalTag As MultTag = BX(k).Tag
                        If LocalTag.StartLocation = mResultItem.Right Then
                            BX(k).WelvevioColor = Color.Yellow
                        Else
                            BX(k).WelvevioColor = Color.White
                        End If
                    Next
                End If

                'Now we have to hide any of the answer buttons and boxes that do not have
                'a corresponding answer choice
                Dim L As Integer
                ' Controls Count to 4 are the ones past the last choice, because choice i uses
                ' control i-1.
                For L = Choices.Count To 4
                    Me.Controls("Button" & L).Visible = False
                    Me.Controls("Answer" & L).Visible = False
                Next

                'Make sure the fill in text box is not visible:
                Me.Controls("TextBox1").Visible = False
            ' Fill-in: SubmitFillIn checks the typed text on Enter against all five answers, which
            ' are held in the Tag as an array.
            Case QuestionType.FillIn
                Dim bxWelvevio As WelvevioBox = Me.Controls("welvevioQuestion")
                With bxWelvevio
                    .Font = fntAnswer
                    .Left = 0.44 * AvailWidth
                    .Top = 0.02 * AvailHeight
                    .Height = 0.4 * AvailHeight
                    .Width = 0.54 * AvailWidth
                    .WelvevioColor = mWindowColor
                    .NewText(mQuesItem.Question)
                    .Visible = True
                End With

                Dim txtAnswer As TextBox = Me.Controls("TextBox1")
                Dim arrSpelling As String() = {mQuesItem.Answer1, mQuesItem.Answer2, _
                                               mQuesItem.Answer3, mQuesItem.Answer4, _
                                               mQuesItem.Answer5}
                With txtAnswer
                    .Font = fntAnswer
                    .Left = 0.5 * AvailWidth
                    .Top = 0.5 * AvailHeight
                    .Height = 0.08 * AvailHeight
                    .Width = 0.44 * AvailWidth
                    .Tag = arrSpelling
                    .Visible = True
                End With
                ' CreateControls detached every KeyDown answer handler at the start of this Build,
                ' so this adds the only one.
                AddHandler txtAnswer.KeyDown, AddressOf SubmitFillIn


                Me.Controls("welvevioExcerptBox").Visible = False
                'Hide all of the answer buttons and boxes
                Dim L As Integer
                For L = 0 To 4
                    Me.Controls("Button" & L).Visible = False
                    Me.Controls("Answer" & L).Visible = False
                Next


            Case QuestionType.SimpleTrueFalse
                'Set up the first button depending on whether the answer is true
                'or false
                Dim BX As WelvevioBox = Me.Controls("welvevioQuestion")
                With BX
                    .Font = fntAnswer
                    .Left = 0.44 * AvailWidth
                    .Top = 0.02 * AvailHeight
                    .Height = 0.4 * AvailHeight
                    .Width = 0.54 * AvailWidth
                    .WelvevioColor = mWindowColor
                    .NewText(mQuesItem.Question)
                    .Visible = True
                End With

                ' Only the first letter of Answer1 counts: "T" or "t" makes True the right button,
                ' and anything else makes False right.
                Dim TrueFalse As String = mQuesItem.Answer1.Substring(0, 1).ToUpper
                If TrueFalse = "T" Then
                    TrueFalse = "True"
                Else
                    TrueFalse = "False"
                End If

                Dim Bn0 As System.Windows.Forms.Button = Me.Controls("Button0")
                With Bn0
                    .Font = fntAnswer
                    .Left = 0.55 * AvailWidth
                    .Top = 0.5 * AvailHeight
                    .Height = 0.08 * AvailHeight
                    .Width = 0.12 * AvailWidth
                    .Text = "True"
                    .FlatStyle = FlatStyle.System
                    ' Each button's tag compares its own label with the right answer, so exactly
                    ' one of the two carries IsCorrect.
                    .Tag = New MultTag("True", TrueFalse, TrueFalse = "True", 0)
                    .Visible = True
                End With
                ' Button0 and Button1 already carry ButtonHandler from CreateControls, so one is
                ' detached first and each build leaves them with one.
                RemoveHandler Bn0.Click, AddressOf ButtonHandler
                AddHandler Bn0.Click, AddressOf ButtonHandler

                Dim Bn1 As System.Windows.Forms.Button = Me.Controls("Button1")
                With Bn1
                    .Font = fntAnswer
                    .Left = 0.75 * AvailWidth
                    .Top = 0.5 * AvailHeight
                    .Height = 0.08 * AvailHeight
                    .Width = 0.12 * AvailWidth
                    .FlatStyle = FlatStyle.System
                    .Text = "False"
                    .Tag = New MultTag("False", TrueFalse, TrueFalse = "False", 0)
                    .Visible = True
                End With
                RemoveHandler Bn1.Click, AddressOf ButtonHandler
                AddHandler Bn1.Click, AddressOf ButtonHandler

                Dim k As Integer
                For k = 2 To 4
                    Me.Controls("Button" & k).Visible = False
                    Me.Controls("Answer" & k).Visible = False
                Next
                ' Answer0 and Answer1 are hidden as well, since a true/false question answers
                ' through the two buttons only.
                Me.Controls("Answer0").Visible = False
                Me.Controls("Answer1").Visible = False

                Me.Controls("welvevioExcerptBox").Visible = False
                Me.Controls("TextBox1").Visible = False

            ' The Tag holds Answer1 as an expression string, which SubmitNumber evaluates when
            ' Enter is pressed.
            Case QuestionType.NumericShort
                'Set the welvevio question text
                Dim bxWelvevio As WelvevioBox = Me.Controls("welvevioQuestion")
                With bxWelvevio
                    .Font = fntAnswer
                    .Left = 0.44 * AvailWidth
                    .Top = 0.02 * AvailHeight
                    .Height = 0.4 * AvailHeight
                    .Width = 0.54 * AvailWidth
                    .WelvevioColor = mWindowColor
                    .NewText(mQuesItem.Question)
                    .Visible = True
                End With

                'Set the default answer field
                Dim txtAnswer As TextBox = Me.Controls("TextBox1")
                With txtAnswer
                    .Font = fntAnswer
                    .Left = 0.5 * AvailWidth
                    .Top = 0.5 * AvailHeight
                    .Height = 0.08 * AvailHeight
                    .Width = 0.44 * AvailWidth
                    .Tag = mQuesItem.Answer1
                    .Visible = True
                End With
                AddHandler txtAnswer.KeyDown, AddressOf SubmitNumber

                Me.Controls("welvevioExcerptBox").Visible = False
                'Set the choice buttons invisible
                Dim k As Integer
                For k = 0 To 4
                    Me.Controls("Button" & k).Visible = False
                    Me.Controls("Answer" & k).Visible = False
                Next

            ' Answer2 to Answer5 each hold the options for one placeholder, <a> to <d>, separated
            ' by " or ".
            Case QuestionType.Formula
                Dim r As New Random

                Dim Choices As Collection
                Choices = New Collection
                'Need to have 4 separate answers other wise it will be one
                'answer that has "or" in it
                Choices.Add(mQuesItem.Answer2)
                Choices.Add(mQuesItem.Answer3)
                Choices.Add(mQuesItem.Answer4)
                Choices.Add(mQuesItem.Answer5)


                ' These are working copies, so the stored Question and Answer1 keep their
                ' placeholders. Each Build, including one from Resize, draws new values.
                Dim sPlainQuestion As String = mQuesItem.Question
                Dim sExpectedAnswer As String = mQuesItem.Answer1
                Dim i As Integer
                For i = 1 To 4
                    ' Chr(96 + i) gives "a" to "d" for i from 1 to 4.
                    Dim sTag As String = Chr(96 + i)
                    Dim sAnswers() As String = Split(Choices.Item(i), " or ")
                    Dim iPos As Integer
                    ' Only a list with more than one option is substituted. A random option
                    ' replaces "<a>" in the question and every "a" in the expected answer. With
                    ' Answer2 "3 or 5", question "What is <a>+1?" and Answer1 "a+1", choosing 5
                    ' shows "What is 5+1?" and expects "5+1", which SubmitNumber computes as 6.
                    If sAnswers.GetUpperBound(0) > 0 Then
                        ' The upper bound of r.Next is exclusive, so adding 1 makes every index
                        ' from 0 to the last one possible.
                        iPos = r.Next(sAnswers.GetLowerBound(0), sAnswers.GetUpperBound(0) + 1)
                        sPlainQuestion = Replace(sPlainQuestion, "<" & sTag & ">", sAnswers(iPos))
                        sExpectedAnswer = Replace(sExpectedAnswer, sTag, sAnswers(iPos))
                    End If
                Next
                Dim bxWelvevio As WelvevioBox = Me.Controls("welvevioQuestion")
                With bxWelvevio
                    .Font = fntAnswer
                    .Left = 0.44 * AvailWidth
                    .Top = 0.02 * AvailHeight
                    .Height = 0.4 * AvailHeight
                    .Width = 0.54 * AvailWidth
                    .WelvevioColor = mWindowColor
                    .NewText(sPlainQuestion)
                    .Visible = True
                End With

                'Set the default answer field
                Dim txtAnswer As TextBox = Me.Controls("TextBox1")
                With txtAnswer
                    .Font = fntAnswer
                    .Left = 0.5 * AvailWidth
                    .Top = 0.5 * AvailHeight
                    .Height = 0.08 * AvailHeight
                    .Width = 0.44 * AvailWidth
                    .Tag = sExpectedAnswer
                    .Visible = True
                End With
                AddHandler txtAnswer.KeyDown, AddressOf SubmitNumber

                Me.Controls("welvevioExcerptBox").Visible = False
                'Set the choice buttons invisible
                Dim k As Integer
                For k = 0 To 4
                    Me.Controls("Button" & k).Visible = False
                    Me.Controls("Answer" & k).Visible = False
                Next
                Exit Select

            ' One non-blank answer is picked at random, and a new one on every Build. Its first
            ' character marks it true ("T" or "t") or false, and the rest is the statement shown.
            ' "TThe sky is blue" shows "The sky is blue" with True as the right button.
            Case QuestionType.MultipleTrueFalse
                Dim r As New Random

                Dim Choices As New Collection
                Choices.Add(mQuesItem.Answer1)
                Choices.Add(mQuesItem.Answer2)
                Choices.Add(mQuesItem.Answer3)
                Choices.Add(mQuesItem.Answer4)
                Choices.Add(mQuesItem.Answer5)

                Dim i As Integer = 1
                Do While i <= Choices.Count
                    If Choices.Item(i).trim.length = 0 Then
                        Choices.Remove(i)
                    Else
                        i += 1
                    End If
                Loop

                'The first letter of the chosen statement tells whether it is true or false
                Dim sStatement As String = Choices.Item(r.Next(1, Choices.Count + 1))
                Dim sFirst As String = sStatement.Substring(0, 1)
                sStatement = sStatement.Substring(1)
                Dim TrueFalse As String = sFirst.ToUpper
                If TrueFalse = "T" Then
                    TrueFalse = "True"
                Else
                    TrueFalse = "False"
                End If

                Dim bxWelvevio As WelvevioBox = Me.Controls("welvevioQuestion")
                With bxWelvevio
                    .Font = fntAnswer
                    .Left = 0.44 * AvailWidth
                    .Top = 0.02 * AvailHeight
                    .Height = 0.4 * AvailHeight
                    .Width = 0.54 * AvailWidth
                    .WelvevioColor = mWindowColor
                    .NewText(sStatement)
                    .Visible = True
                End With

                Dim Bn0 As System.Windows.Forms.Button = Me.Controls("Button0")
                With Bn0
                    .Font = fntAnswer
                    .Left = 0.55 * AvailWidth
                    .Top = 0.5 * AvailHeight
                    .Height = 0.08 * AvailHeight
                    .Width = 0.12 * AvailWidth
                    .Text = "True"
                    .FlatStyle = FlatStyle.System
                    .Tag = New MultTag("True", TrueFalse, TrueFalse = "True", 0)
                    .Visible = True
                End With
                RemoveHandler Bn0.Click, AddressOf ButtonHandler
                AddHandler Bn0.Click, AddressOf ButtonHandler

                Dim Bn1 As System.Windows.Forms.Button = Me.Controls("Button1")
                With Bn1
                    .Font = fntAnswer
                    .Left = 0.75 * AvailWidth
                    .Top = 0.5 * AvailHeight
                    .Height = 0.08 * AvailHeight
                    .Width = 0.12 * AvailWidth
                    .FlatStyle = FlatStyle.System
                    .Text = "False"
                    .Tag = New MultTag("False", TrueFalse, TrueFalse = "False", 0)
                    .Visible = True
                End With
                RemoveHandler Bn1.Click, AddressOf ButtonHandler
                AddHandler Bn1.Click, AddressOf ButtonHandler

                Dim k As Integer
                For k = 2 To 4
                    Me.Controls("Button" & k).Visible = False
                    Me.Controls("Answer" & k).Visible = False
                Next
                Me.Controls("Answer0").Visible = False
                Me.Controls("Answer1").Visible = False

                Me.Controls("welvevioExcerptBox").Visible = False
                Me.Controls("TextBox1").Visible = False

            ' Each answer has the form "variable\answer". One is chosen at random on each Build.
            ' Its variable part replaces "<var>" in the question, and its answer part is the
            ' correct one among the displayed answer parts.
            Case QuestionType.VariableMultipleChoice
                Dim Choices As Collection
                Choices = New Collection
                Choices.Add(mQuesItem.Answer1)
                Choices.Add(mQuesItem.Answer2)
                Choices.Add(mQuesItem.Answer3)
                Choices.Add(mQuesItem.Answer4)
                Choices.Add(mQuesItem.Answer5)

                Dim i As Integer = 1
                Do While i <= Choices.Count
                    If Choices.Item(i).trim.length = 0 Then
                        Choices.Remove(i)
                    Else
                        i += 1
                    End If
                Loop

                Dim r As New Random
                Dim j As Integer
                For j = 1 To 30
                    ' r.Next(1, Count) yields 1 to Count - 1, so each move takes any item but the
                    ' last one and appends it.
                    Dim u As Integer = r.Next(1, Choices.Count)
                    Dim sHold As String = Choices.Item(u)
                    Choices.Remove(u)
                    Choices.Add(sHold)
                Next
                Dim ChosenAnswer As Integer = r.Next(1, Choices.Count + 1)
                ' InStr is 1-based: for "x\7" it returns 2, so Substring(0, 1) gives "x" and
                ' Substring(2) gives "7".
                Dim Variable As String = Choices.Item(ChosenAnswer).substring(0, InStr(Choices.Item(ChosenAnswer), "\") - 1)
                Dim sQuestion As String = Replace(mQuesItem.Question, "<var>", Variable)
                Dim sCorrect As String = Choices.Item(ChosenAnswer).substring(InStr(Choices.Item(ChosenAnswer), "\"))


                Dim bxWelvevio As WelvevioBox = Me.Controls("welvevioQuestion")
                With bxWelvevio
                    .Font = fntAnswer
                    .Left = 0.02 * AvailWidth
                    .Top = 0.44 * AvailHeight
                    .Height = 0.54 * AvailHeight
                    .Width = 0.4 * AvailWidth
                    .WelvevioColor = mWindowColor
                    .NewText(sQuestion)
                    .Visible = True
                End With

                ' Uses the same box spacing as the plain multiple-choice layout.
                Dim YOffset As Single = (1 - (Choices.Count + 1) * 0.02) / Choices.Count
                Dim ButtonOffset As Single = (1 - (Choices.Count + 1) * 0.06) / Choices.Count

                For j = 1 To Choices.Count
                    Dim MC As MultTag = Nothing
                    Dim sTag As String = Choices.Item(j).substring(InStr(Choices.Item(j), "\"))
                    ' Correctness is a text match with sCorrect, so two choices with the same
                    ' answer part both count as correct. StartLocation is 0 for these tags.
                    MC = New MultTag(sTag, sCorrect, sTag = sCorrect, 0)
                    ' Choice j uses Answer(j-1) and Button(j-1). The buttons keep a fixed 15%
                    ' height and are centred on their box.
                    Dim bxWelvevio2 As WelvevioBox = Me.Controls("Answer" & j - 1)
                    With bxWelvevio2
                        .Font = fntAnswer
                        .Left = 0.58 * AvailWidth
                        .Top = (0.02 * j + YOffset * (j - 1)) * AvailHeight
                        .Height = CSng(YOffset * AvailHeight)
                        .Width = 0.4 * AvailWidth
                        .WelvevioColor = mWindowColor
                        .NewText(sTag)
                        .Tag = MC
                        .Visible = True
                    End With

                    Dim bn As System.Windows.Forms.Button = Me.Controls("Button" & j - 1)
                    With bn
                        .Font = fntButton
                        .Left = 0.44 * AvailWidth
                        .Height = 0.15 * AvailHeight
                        .Top = bxWelvevio2.Top + (bxWelvevio2.Height - bn.Height) / 2
                        .Width = 0.12 * AvailWidth
                        .FlatStyle = FlatStyle.System
                        .Text = Chr(65 + j - 1)
                        .Tag = MC
                        .Visible = True
                    End With
                Next
                ' The buttons and boxes past the last choice are hidden, as for type 1.
                For j = Choices.Count To 4
                    Me.Controls("Button" & j).Visible = False
                    Me.Controls("Answer" & j).Visible = False
                Next

                Me.Controls("welvevioExcerptBox").Visible = False
                Me.Controls("TextBox1").Visible = False

            ' Chooses the answer the same way as type 7, but the learner types the answer part,
            ' and MultiFillIn compares it with the Tag.
            Case QuestionType.VariableFillIn
                Dim Choices As New Collection
                Choices.Add(mQuesItem.Answer1)
                Choices.Add(mQuesItem.Answer2)
                Choices.Add(mQuesItem.Answer3)
                Choices.Add(mQuesItem.Answer4)
                Choices.Add(mQuesItem.Answer5)
                Dim i As Integer = 1
                Do While i <= Choices.Count
                    If Choices.Item(i).trim.length = 0 Then
                        Choices.Remove(i)
                    Else
                        i += 1
                    End If
                Loop


                Dim r As New Random
                Dim j As Integer
                For j = 1 To 30
                    Dim u As Integer = r.Next(1, Choices.Count)
                    Dim sHold As String = Choices.Item(u)
                    Choices.Remove(u)
                    Choices.Add(sHold)
                Next
                Dim ChosenAnswer As Integer = r.Next(1, Choices.Count + 1)
                Dim Variable As String = Choices.Item(ChosenAnswer).substring(0, InStr(Choices.Item(ChosenAnswer), "\") - 1)
                Dim sQuestion As String = Replace(mQuesItem.Question, "<var>", Variable)
                Dim sCorrect As String = Choices.Item(ChosenAnswer).substring(InStr(Choices.Item(ChosenAnswer), "\"))

                Dim bxWelvevio As WelvevioBox = Me.Controls("welvevioQuestion")
                With bxWelvevio
                    .Font = fntAnswer
                    .Left = 0.44 * AvailWidth
                    .Top = 0.02 * AvailHeight
                    .Height = 0.4 * AvailHeight
                    .Width = 0.54 * AvailWidth
                    .WelvevioColor = mWindowColor
                    .NewText(sQuestion)
                    .Visible = True
                End With

                Dim txtAnswer As TextBox = Me.Controls("TextBox1")
                With txtAnswer
                    .Font = fntAnswer
                    .Left = 0.5 * AvailWidth
                    .Top = 0.5 * AvailHeight
                    .Height = 0.08 * AvailHeight
                    .Width = 0.44 * AvailWidth
                    .Tag = sCorrect
                    .Visible = True
                End With

                AddHandler txtAnswer.KeyDown, AddressOf MultiFillIn

                For j = 0 To 4
                    Me.Controls("Button" & j).Visible = False
                    Me.Controls("Answer" & j).Visible = False
                Next

                Me.Controls("welvevioExcerptBox").Visible = False

            ' Chooses the answer the same way as type 7, but SubmitNumber evaluates the answer
            ' part, so it may be an expression such as "2*3".
            Case QuestionType.VariableNumeric
                Dim Choices As New Collection
                Choices.Add(mQuesItem.Answer1)
                Choices.Add(mQuesItem.Answer2)
                Choices.Add(mQuesItem.Answer3)
                Choices.Add(mQuesItem.Answer4)
                Choices.Add(mQuesItem.Answer5)
                Dim i As Integer = 1
                Do While i <= Choices.Count
                    If Choices.Item(i).trim.length = 0 Then
                        Choices.Remove(i)
                    Else
                        i += 1
                    End If
                Loop


                Dim r As New Random
                Dim j As Integer
                For j = 1 To 30
                    Dim u As Integer = r.Next(1, Choices.Count)
                    Dim sHold As String = Choices.Item(u)
                    Choices.Remove(u)
                    Choices.Add(sHold)
                Next
                Dim ChosenAnswer As Integer = r.Next(1, Choices.Count + 1)
                Dim Variable As String = Choices.Item(ChosenAnswer).substring(0, InStr(Choices.Item(ChosenAnswer), "\") - 1)
                Dim sQuestion As String = Replace(mQuesItem.Question, "<var>", Variable)
                Dim sCorrect As String = Choices.Item(ChosenAnswer).substring(InStr(Choices.Item(ChosenAnswer), "\"))

                Dim bxWelvevio As WelvevioBox = Me.Controls("welvevioQuestion")
                With bxWelvevio
                    .Font = fntAnswer
                    .Left = 0.44 * AvailWidth
                    .Top = 0.02 * AvailHeight
                    .Height = 0.4 * AvailHeight
                    .Width = 0.54 * AvailWidth
                    .WelvevioColor = mWindowColor
                    .NewText(sQuestion)
                    .Visible = True
                End With

                Dim txtAnswer As TextBox = Me.Controls("TextBox1")
                With txtAnswer
                    .Font = fntAnswer
                    .Left = 0.5 * AvailWidth
                    .Top = 0.5 * AvailHeight
                    .Height = 0.08 * AvailHeight
                    .Width = 0.44 * AvailWidth
                    .Tag = sCorrect
                    .Visible = True
                End With

                AddHandler txtAnswer.KeyDown, AddressOf SubmitNumber

                For j = 0 To 4
                    Me.Controls("Button" & j).Visible = False
                    Me.Controls("Answer" & j).Visible = False
                Next

                Me.Controls("welvevioExcerptBox").Visible = False

            Case QuestionType.LitExcerpt

        End Select
    End Sub

    Private Sub ResizeQuestion()

    End Sub

    ''' <summary>
    ''' Creates each named control only when the form lacks it, so it can run on every Build.
    ''' Handlers attached here are therefore attached once, when the control is made.
    ''' </summary>
    Private Sub CreateControls()
        If Me.Controls.ContainsKey("myPicture") = False Then
            Dim myPicture As New PictureBox
            myPicture.Name = "myPicture"
            Me.Controls.Add(myPicture)
            AddHandler myPicture.Click, AddressOf Zoom
        End If
        If Me.Controls.ContainsKey("History") = False Then
            Dim History As New System.Windows.Forms.Panel
            History.Name = "History"
            Me.Controls.Add(History)
        End If
        If Me.Controls.ContainsKey("welvevioQuestion") = False Then
            Dim bxWelvevio As New WelvevioBox
            bxWelvevio.Name = "welvevioQuestion"
            Me.Controls.Add(bxWelvevio)
        End If

        If Me.Controls.ContainsKey("outline") = False Then
            Dim tvOutline As New TreeView
            tvOutline.Name = "outline"
            tvOutline.ShowRootLines = False
            tvOutline.ShowPlusMinus = False
            Me.Controls.Add(tvOutline)
        End If

        If Me.Controls.ContainsKey("welvevioExcerptBox") = False Then
            Dim bxWelvevioExcerpt As New WelvevioBox
            bxWelvevioExcerpt.Name = "welvevioExcerptBox"
            Me.Controls.Add(bxWelvevioExcerpt)
        End If

        If Me.Controls.ContainsKey("TextBox1") = False Then
            Dim txtSpelling As New TextBox
            txtSpelling.Name = "TextBox1"
            Me.Controls.Add(txtSpelling)
        Else
            ' Every Build, including one from Resize, clears the typed answer. RemoveHandler does
            ' nothing for a handler that is not attached, so all three can be removed without
            ' knowing which one the last build added.
            Dim txtNumber As TextBox = Me.Controls("TextBox1")
            txtNumber.Text = String.Empty
            'Detach the answer handlers of an earlier build so that they are attached only once
            RemoveHandler txtNumber.KeyDown, AddressOf SubmitFillIn
            RemoveHandler txtNumber.KeyDown, AddressOf MultiFillIn
            RemoveHandler txtNumber.KeyDown, AddressOf SubmitNumber
        End If


        'Create the answer choices
        For i As Integer = 0 To 4
            If Me.Controls.ContainsKey("Answer" & i) = False Then
                Dim bxAnswer As New WelvevioBox
                bxAnswer.Name = "Answer" & i
                Me.Controls.Add(bxAnswer)
                ' Clicking an answer box submits exactly like its button, since both carry the
                ' same MultTag.
                AddHandler bxAnswer.WelvevioClick, AddressOf ButtonHandler
            End If
            If Me.Controls.ContainsKey("Button" & i) = False Then
                Dim bn As New System.Windows.Forms.Button
                bn.Name = "Button" & i
                Me.Controls.Add(bn)
                AddHandler bn.Click, AddressOf ButtonHandler
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reads the sender's MultTag and reports it. Only the first click after ShowQuestion is
    ''' reported; later clicks just leave FirstHandler false. The true/false buttons go through here
    ''' with their own tags.
    ''' </summary>
    Private Sub ButtonHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        If FirstHandler Then
            Dim localTag As MultTag = sender.tag
            RaiseEvent AnswerSubmitted(Me.mQuesItem.QuestionID, localTag.IsCorrect, localTag.Answer, localTag.Correct, localTag.StartLocation)

        End If
        FirstHandler = False
    End Sub
    ''' <summary>
    ''' KeyNum is a 1-based index into AnswersCol, so 1 reports the choice labelled A. Like
    ''' ButtonHandler, it reports once per ShowQuestion. It relies on AnswersCol holding the current
    ''' question's multiple-choice tags, which Build fills only in the branch for types 1 and 19.
    ''' </summary>
    Public Sub HandleKeyPress(ByVal KeyNum As Integer)
        If FirstHandler Then
            Dim localTag As MultTag = mAnswersCol.Item(KeyNum)
            RaiseEvent AnswerSubmitted(Me.mQuesItem.QuestionID, localTag.IsCorrect, localTag.Answer, localTag.Correct, localTag.StartLocation)

        End If
        FirstHandler = False
    End Sub
    ''' <summary>
    ''' On Enter, SpellScore judges the typed text against the array of answers at the SpellTight
    ''' level, and the first answer is reported as the correct one. The text-box handlers do not
    ''' consult FirstHandler, so each Enter raises the event.
    ''' </summary>
    Private Sub SubmitFillIn(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            Dim arrSpelling As String() = sender.tag
            Dim spScore As New SpellScore(sender.text, arrSpelling, SpellScore.SpellingLevels.SpellTight)

            RaiseEvent AnswerSubmitted(Me.mQuesItem.QuestionID, spScore.IsCorrect, sender.text, arrSpelling(0), 0)
        End If
    End Sub
    ''' <summary>
    ''' Works like SubmitFillIn, but the Tag is the single answer part chosen by the variable
    ''' fill-in branch, and that string is reported as correct.
    ''' </summary>
    Private Sub MultiFillIn(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            Dim sCorrect As String = sender.tag
            Dim spScore As New SpellScore(sender.text, sCorrect, SpellScore.SpellingLevels.SpellTight)

            RaiseEvent AnswerSubmitted(Me.mQuesItem.QuestionID, spScore.IsCorrect, sender.text, sender.tag, 0)
        End If
    End Sub
    ''' <summary>
    ''' The Tag holds the expected answer, which may be arithmetic ("5+1"), so it is worked out
    ''' before the typed number is compared with it. It is reported as the correct answer.
    ''' </summary>
    Private Sub SubmitNumber(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            ' AndAlso stops at a non-numeric entry, so Compute is not reached and the answer
            ' counts as wrong. Typing "six" gives false, while "6" against "5+1" gives true.
            Dim IsCorrect As Boolean = IsNumeric(sender.text) AndAlso _
                CDbl(sender.text) = CDbl(New DataTable().Compute(sender.tag, ""))

            RaiseEvent AnswerSubmitted(Me.mQuesItem.QuestionID, IsCorrect, sender.text, sender.tag, 0)
        End If
    End Sub
    ''' <summary>
    ''' Clicking the picture toggles it between filling the whole form, brought to the front, and no
    ''' docking, sent behind the other controls.
    ''' </summary>
    Private Sub Zoom(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim picBox As PictureBox = sender
        If picBox.Dock = DockStyle.Fill Then
            picBox.Dock = DockStyle.None
            picBox.SendToBack()
        Else
            picBox.Dock = DockStyle.Fill
            picBox.BringToFront()
        End If
    End Sub
    ''' <summary>
    ''' Draws one circle per recorded attempt down the history panel: a filled circle for R and an
    ''' outlined one for W.
    ''' </summary>
    Private Sub ShowHistory(ByVal Scores As Integer)
        Dim HistoryPanel As Panel = Me.Controls("History")
        Dim g As Graphics
        ' Draws straight onto the panel's surface during Build, after clearing it to light grey.
        g = HistoryPanel.CreateGraphics
        g.Clear(Color.LightGray)
        Dim SideLength As Integer = HistoryPanel.ClientRectangle.Width
        ' Scores is read as base-4 digits from the lowest up. A digit of 3 means R and 0 to 2 mean
        ' W. Prepending puts the highest digit first, and the loop stops at 0, so leading zero
        ' digits draw nothing. Scores 14 gives digits 2 then 3, so "RW".
        Dim r As Integer = Scores Mod 4
        Dim sValue As String = String.Empty
        Do Until Scores = 0
            If r > 2 Then
                sValue = "R" & sValue
            Else
                sValue = "W" & sValue
            End If
            Scores = Scores \ 4
            r = Scores Mod 4
        Loop
        Dim i As Integer
        For i = 0 To sValue.Length - 1
            ' Each circle is as wide as the panel, and circle i starts i widths down. For "RW",
            ' the filled circle is at the top and the outline directly below it.
            Dim TopOffset As Integer = i * SideLength
            If sValue.Substring(i, 1) = "R" Then
                g.FillEllipse(Brushes.Black, 0, TopOffset, SideLength, SideLength)
            Else
                Dim p As New Pen(Color.Black, 2)
                g.DrawEllipse(p, 0, TopOffset, SideLength, SideLength)
                p.Dispose()
            End If
        Next
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Fills the outline tree with one chain of nodes: the subject at the root, then one node per
    ''' level of Key1, each nested in the previous node. Each node is headed by OutlineHeadings and
    ''' named by the topic found in Outlines. BeginUpdate and EndUpdate keep the tree from
    ''' repainting while it is rebuilt.
    ''' </summary>
    Private Sub FormatOutline()
        Dim tvOutline As TreeView = Me.Controls("outline")
        Dim Colorarr As Color() = {Color.Navy, Color.Red, Color.Blue, Color.Green, _
                                   Color.Brown, Color.DarkRed, Color.DarkGreen}
        tvOutline.BeginUpdate()
        ClearTree(tvOutline)
        'Set up the outline
        If mQuesItem.Key1.Length = 0 And mQuesItem.TypeID = QuestionType.CriticalReading Then
            mQuesItem.Key1 = "01/"
        End If
        If mQuesItem.Key1.Length > 0 Then
            ' Key1 ends with "/", which is dropped before splitting: "00/01/02/" gives "00", "01"
            ' and "02".
            Dim OutlineArr() As String = Split(mQuesItem.Key1.Substring(0, mQuesItem.Key1.Length - 1), "/")

            Dim NewOutline(OutlineArr.GetUpperBound(0)) As String
            Dim sKey As String = String.Empty

            ' With no outline entries, the tree stays empty after the clearing above.
            If Not mOutline Is Nothing AndAlso mOutline.Count > 0 Then

                Dim i As Integer
                For i = 0 To OutlineArr.GetUpperBound(0)
                    ' Prefixes are looked up level by level: "00/", then "00/01/", then
                    ' "00/01/02/". A missing prefix leaves that level's topic empty, so only its
                    ' heading shows.
                    sKey = sKey & OutlineArr(i) & "/"
                    If mOutline.Contains(sKey) Then
                        NewOutline(i) = mOutline.Item(sKey).Topic
                    End If
                Next
                Dim check As Integer = OutlineArr.GetUpperBound(0)
                If NewOutline.GetUpperBound(0) < check Then
                    check = NewOutline.GetUpperBound(0)
                End If
                Dim Tn As TreeNode
                ' The root is the subject's long name, in navy and 9-point bold.
                Tn = tvOutline.Nodes.Add(mSubject.SubjectLong)
                Tn.ForeColor = Colorarr(0)
                Tn.NodeFont = New Font("Arial", 9, FontStyle.Bold)
                For i = 0 To check
                    ' Each new node is added under the previous one, so the path reads from top to
                    ' bottom. Its colour is one step further along Colorarr, and only the first
                    ' level is bold.
                    Tn = Tn.Nodes.Add(OutlineHeadings(i, OutlineArr(i)) & ". " & NewOutline(i))
                    Tn.ToolTipText = Tn.Text
                    Tn.ForeColor = Colorarr(i + 1)
                    If i = 0 Then
                        Tn.NodeFont = New Font("Arial", 8, FontStyle.Bold)
                    Else
                        Tn.NodeFont = New Font("Arial", 8, FontStyle.Regular)
                    End If
                Next
            End If
        End If

        tvOutline.ExpandAll()
        tvOutline.EndUpdate()
    End Sub
    ''' <summary>
    ''' Children are cleared depth first before the roots are removed.
    ''' </summary>
    Private Sub ClearTree(ByVal T As TreeView)
        For Each N As TreeNode In T.Nodes
            ClearNode(N)
        Next
        T.Nodes.Clear()
    End Sub
    Private Sub ClearNode(ByVal N As TreeNode)
        For Each N2 As TreeNode In N.Nodes
            ClearNode(N2)
        Next
        N.Nodes.Clear()
    End Sub
    ''' <summary>
    ''' Value is the zero-based number from a key segment, converted from text such as "01". Level
    ''' picks the heading style: Roman, capital letter, number, small letter, small Roman, number,
    ''' small letter. For "00/01/02/" the headings are "I", "B" and "3". Levels past 6 get an empty
    ''' heading.
    ''' </summary>
    Private Function OutlineHeadings(ByVal Level As Integer, ByVal Value As Integer)
        Dim aRomans() As String = {"I", "II", "III", "IV", "V", "VI", "VII", _
                            "VIII", "IX", "X", "XI", "XII", "XIII"}
        Dim sValue As String = String.Empty
        Select Case Level
            Case 0
                sValue = aRomans(Value)
            Case 1
                sValue = Chr(65 + Value)
            Case 2
                sValue = (Value + 1).ToString
            Case 3
                sValue = Chr(97 + Value)
            Case 4
                sValue = aRomans(Value).ToLower
            Case 5
                sValue = (Value + 1).ToString
            Case 6
                sValue = Chr(97 + Value)
        End Select
        Return sValue
    End Function
    ''' <summary>
    ''' Every resize rebuilds the whole layout; Build returns at once while no question is set.
    ''' </summary>
    Private Sub QuestionForm_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Call Build()
    End Sub
End Class
