''' <summary>
''' Shows the result of one answered question: test and question info, the question, the response
''' given, an answer guide and the correct answer, plus a random happy or sad picture with a Right
''' or Wrong label. A caller fills the fields through SendResponses or the individual properties,
''' and SendResponses also marks the result and asks for a repaint. The Paint handler is where the
''' stored strings reach the controls and where fonts are rebuilt from current control heights, so
''' stored text appears only after a repaint. Mark picks the picture and the feedback text from
''' mIsCorrect as it stands when Mark runs.
''' </summary>
Public Class AnswerForm

    ''' <summary>
    ''' Paint uses only the family and style of these three fonts and replaces each size with one
    ''' scaled from a control's height, so a size set through the font properties never shows on
    ''' screen.
    ''' </summary>
    Private mLabelFont As Font = New Font("Arial", 12, FontStyle.Italic)
    Private mContentFont As Font = New Font("Arial", 14, FontStyle.Regular)
    Private mHeaderFont As Font = New Font("Arial", 14, FontStyle.Bold)
    ''' <summary>
    ''' Given as WelvevioColor to all four WelvevioBox controls on each paint.
    ''' </summary>
    Private mContentBackColor As Color = Color.White

    ''' <summary>
    ''' These strings are copied into the controls only in the Paint handler, so a change made
    ''' through a property shows after the next repaint.
    ''' </summary>
    Private mTestInfo As String
    Private mQuestionInfo As String
    Private mIsCorrect As Boolean
    Private mCorrectAnswer As String
    Private mResponse As String
    Private mQuestion As String
    Private mAnswerGuide As String

    Private HapCol As Collection = New Collection
    Private SadCol As Collection = New Collection
    ''' <summary>
    ''' Index of the face last chosen by Mark, 0 through 9.
    ''' </summary>
    Private RndFace As Integer = 0
    ''' <summary>
    ''' Happy and Sad each hold ten images, matching the 0 to 9 range Mark draws from, so any drawn
    ''' index is valid in either array.
    ''' </summary>
    Private Happy() As Image = {My.Resources.Happy0, My.Resources.Happy1, My.Resources.Happy2,
                                My.Resources.Happy3, My.Resources.Happy4, My.Resources.Happy5,
                                My.Resources.Happy6, My.Resources.Happy7, My.Resources.Happy8,
                                My.Resources.Happy9}
    Private Sad() As Image = {My.Resources.Sad0, My.Resources.Sad1, My.Resources.Sad2,
                              My.Resources.Sad3, My.Resources.Sad4, My.Resources.Sad5,
                              My.Resources.Sad6, My.Resources.Sad7, My.Resources.Sad8,
                              My.Resources.Sad9}
    '===Properties===
    Public Property HeaderFont() As Font
        Get
            Return mHeaderFont
        End Get
        Set(ByVal value As Font)
            mHeaderFont = value
        End Set
    End Property
    Public Property ContentBackColor As Color
        Get
            Return mContentBackColor
        End Get
        Set(ByVal value As Color)
            mContentBackColor = value
        End Set
    End Property
    Public Property LabelFont As Font
        Get
            Return mLabelFont
        End Get
        Set(ByVal value As Font)
            mLabelFont = value
        End Set
    End Property
    Public Property ContentFont As Font
        Get
            Return mContentFont
        End Get
        Set(ByVal value As Font)
            mContentFont = value
        End Set
    End Property
    '===Methods===

    Public Sub SendResponses(OK As Boolean, Question As String, Correct As String, Response As String, AnswerGuide As String)

        mIsCorrect = OK
        mQuestion = Question
        mCorrectAnswer = Correct
        mResponse = Response
        mAnswerGuide = AnswerGuide
        ' Mark runs before the repaint request, so the face and the Right or Wrong label already
        ' match OK, and Invalidate then makes Paint push the new strings into the boxes.
        Me.Mark()

        Me.Invalidate()
    End Sub

    Public Property AnswerGuide As String
        Get
            Return mAnswerGuide
        End Get
        Set(value As String)
            mAnswerGuide = value
        End Set
    End Property

    Public Property TestInfo As String
        Get
            Return mTestInfo
        End Get
        Set(value As String)
            mTestInfo = value
        End Set
    End Property

    Public Property QuestionInfo As String
        Get
            Return mQuestionInfo
        End Get
        Set(value As String)
            mQuestionInfo = value
        End Set
    End Property

    Public Property Question As String
        Get
            Return mQuestion
        End Get
        Set(value As String)
            mQuestion = value
        End Set
    End Property

    Public Property Response As String
        Get
            Return mResponse
        End Get
        Set(value As String)
            mResponse = value
        End Set
    End Property

    Public Property CorrectAnswer As String
        Get
            Return mCorrectAnswer
        End Get
        Set(value As String)
            mCorrectAnswer = value
        End Set
    End Property

    Public Property IsCorrect As Boolean
        Get
            Return mIsCorrect
        End Get
        Set(value As Boolean)
            mIsCorrect = value
            ' Setting the flag re-marks at once, drawing a new random face even if the value did
            ' not change, but unlike SendResponses it does not request a repaint.
            Me.Mark()
        End Set
    End Property

    Public Sub Mark()
        Dim R As New Random()
        ' The upper bound of Next is exclusive, so the result is 0 to 9.
        RndFace = R.Next(0, 10)
        If mIsCorrect Then
            PictureBoxLogo.Image = Happy(RndFace)
            LabelFeedback.Text = "Right"
        Else
            PictureBoxLogo.Image = Sad(RndFace)
            LabelFeedback.Text = "Wrong"
        End If
        ' Paint later sets Zoom on the same picture box, so Stretch holds only until the next
        ' repaint.
        PictureBoxLogo.SizeMode = PictureBoxSizeMode.StretchImage
    End Sub

    Private Sub AnswerForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Runs on every repaint, so fonts are rebuilt from the controls' current heights and text
    ''' grows or shrinks as the layout is resized.
    ''' </summary>
    Private Sub AnswerForm_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        Dim RH() As Integer = TableLayoutPanel1.GetRowHeights()
        'Fix font sizes according to layout
        Dim HF As Font
        Dim CF As Font
        Dim LF As Font

        Dim MarginSide As Integer = 0.02 * Me.Height
        Dim MarginBetween As Integer = 0.008 * Me.Height
        Dim FHeader As Integer = Me.Height * 0.15
        Dim FLabels As Integer = Me.Height * 0.1

        ' Sizes are in pixels, scaled from each control's height. At design size a 43 px test
        ' label gives a 6.45 px header. A 53 px question box gives 8.48 px content. A 10 px label
        ' gives 8 px. A row squeezed to 0 px still gets 1 px, as a Font needs a size above 0.
        HF = New Font(mHeaderFont.FontFamily, Math.Max(1, 0.15 * LabelTestInfo.Height), mHeaderFont.Style, GraphicsUnit.Pixel)
        ' All four content boxes share one size, taken from the question box's height.
        CF = New Font(mContentFont.FontFamily, Math.Max(1, 0.16 * WelvevioBoxQuestion.Height), mContentFont.Style, GraphicsUnit.Pixel)
        ' The four caption labels share this size, set by the question label's row, while the
        ' feedback label gets its own size from its own height further down.
        LF = New Font(mLabelFont.FontFamily, Math.Max(1, 0.8 * LabelQuestion.Height), mLabelFont.Style, GraphicsUnit.Pixel)

        'Test name and logo
        PictureBoxLogo.SizeMode = PictureBoxSizeMode.Zoom
        LabelTestInfo.Font = HF
        LabelTestInfo.Text = mTestInfo
        ' Caps the label width at 70 percent of the form, e.g. 560 px on an 800 px form, and a
        ' height of 0 leaves the height unlimited so long text can wrap.
        LabelTestInfo.MaximumSize = New Size(Me.Width * 0.7, 0)

        'Question info
        LabelQuestion.Font = LF
        LabelQuestion.Text = mQuestionInfo

        'Question
        WelvevioBoxQuestion.Font = CF
        WelvevioBoxQuestion.NewText(mQuestion)

        'Response
        LabelResponse.Font = LF
        WelvevioBoxResponse.Font = CF
        WelvevioBoxResponse.NewText(mResponse)

        'Answer guide
        LabelAnswerGuide.Font = LF
        WelvevioBoxAnswerGuide.Font = CF
        WelvevioBoxAnswerGuide.NewText(mAnswerGuide)

        'Feedback
        LabelFeedback.Font = New Font(mLabelFont.FontFamily, Math.Max(1, 0.8 * LabelFeedback.Height), mLabelFont.Style, GraphicsUnit.Pixel)

        'Correct answer
        LabelCorAns.Font = LF
        WelvevioBoxCorrectAnswer.Font = CF
        WelvevioBoxCorrectAnswer.NewText(mCorrectAnswer)

        ' The background colour is reapplied on each paint, so a new ContentBackColor shows after
        ' the next repaint.
        WelvevioBoxQuestion.WelvevioColor = mContentBackColor
        WelvevioBoxResponse.WelvevioColor = mContentBackColor
        WelvevioBoxAnswerGuide.WelvevioColor = mContentBackColor
        WelvevioBoxCorrectAnswer.WelvevioColor = mContentBackColor


    End Sub

End Class
