''' <summary>
''' Carries one question's text, up to five answer options, its answer guide, its outline key and
''' its reference data. It is built either from a data row read through late binding or from
''' explicit values, and only the 18-argument overload also takes FigurePath. LitExcerpt, Key2 and
''' Key3 are set only through their properties after construction. Every member is plain storage
''' with no validation.
''' </summary>
Public Class Question
    Private mQuestionID As Integer
    Private mQuesNumber As Integer
    Private mTypeID As Integer
    Private mQuestion As String
    ''' <summary>
    ''' All five answer slots are copied exactly as given, with no check on how many a question
    ''' actually uses.
    ''' </summary>
    Private mAnswer1 As String
    Private mAnswer2 As String
    Private mAnswer3 As String
    Private mAnswer4 As String
    Private mAnswer5 As String
    Private mAnswerGuide As String
    ''' <summary>
    ''' When built from a row whose AnswerID is null, this holds 0.
    ''' </summary>
    Private mAnsID As Integer
    Private mKey1 As String 'TreeKey
    Private mKey2 As String
    Private mKey3 As String
    ''' <summary>
    ''' The row constructor does not read this field and sets it to 0, so only the explicit
    ''' constructors or the property give it another value.
    ''' </summary>
    Private mUSADID As Integer
    Private mReference As String
    Private mFootnote As String
    Private mTestTypeID As Integer
    ''' <summary>
    ''' From a row this holds the same TreeKey as mKey1. The explicit constructors take it as a
    ''' separate argument.
    ''' </summary>
    Private mTestTreeID As String
    Private mFigurePath As String
    ''' <summary>
    ''' No constructor sets this, so it stays Nothing until the LitExcerpt property is assigned.
    ''' </summary>
    Private mLitExcerpt As LitExcerpt

    ''' <summary>
    ''' qqRow is untyped, so every member is looked up by name at run time, and a row lacking one
    ''' throws then. A null AnswerID or TreeKey falls back to 0 or an empty string, and a null
    ''' Source leaves Reference Nothing. Key2, Key3, TestTypeID, FigurePath and LitExcerpt stay
    ''' unset.
    ''' </summary>
    Public Sub New(ByVal qqRow)
        ' Each member's value is converted implicitly to the field's type, so a value that cannot
        ' convert throws InvalidCastException here.
        mQuestionID = qqRow.QuestionID
        mQuesNumber = qqRow.QuesNumber
        mTypeID = qqRow.TypeID
        mQuestion = qqRow.Question
        mAnswer1 = qqRow.Answer1
        mAnswer2 = qqRow.Answer2
        mAnswer3 = qqRow.Answer3
        mAnswer4 = qqRow.Answer4
        mAnswer5 = qqRow.Answer5
        mAnswerGuide = qqRow.AnswerGuide
        ' The default is written first and then overwritten only for a non-null column, so a null
        ' never reaches the Integer field.
        mAnsID = 0
        If Not qqRow.IsAnswerIDNull Then mAnsID = qqRow.AnswerID
        mKey1 = String.Empty
        If Not qqRow.IsTreeKeyNull Then mKey1 = qqRow.TreeKey
        mUSADID = 0
        ' The row keeps the reference under Source.
        If Not qqRow.IsSourceNull Then mReference = qqRow.Source
        mFootnote = qqRow.Footnote
        mTestTreeID = String.Empty
        ' Reads the same column as Key1, so from a row the two always start out equal.
        If Not qqRow.IsTreeKeyNull Then mTestTreeID = qqRow.TreeKey
    End Sub

    ''' <summary>
    ''' QuesNumber arrives as a string and is converted. FigurePath and LitExcerpt are left unset.
    ''' </summary>
    Public Sub New(ByVal QuestionID As Integer, ByVal QuesNumber As String, ByVal TypeID As Integer, ByVal Question As String, _
                   ByVal Answer1 As String, ByVal Answer2 As String, ByVal Answer3 As String, ByVal Answer4 As String, _
                   ByVal Answer5 As String, ByVal AnswerGuide As String, ByVal AnsID As Integer, ByVal Key1 As String, _
                   ByVal USADID As Integer, ByVal Reference As String, ByVal Footnote As String, _
                   ByVal TestTypeID As Integer, ByVal TestTreeID As String)
        mQuestionID = QuestionID
        ' CInt parses the string, so "12" becomes 12. Non-numeric text throws
        ' InvalidCastException, and a fraction rounds to the nearest even integer, so "2.5" gives
        ' 2.
        mQuesNumber = CInt(QuesNumber)
        mTypeID = TypeID
        mQuestion = Question
        mAnswer1 = Answer1
        mAnswer2 = Answer2
        mAnswer3 = Answer3
        mAnswer4 = Answer4
        mAnswer5 = Answer5
        mAnswerGuide = AnswerGuide
        mAnsID = AnsID
        mKey1 = Key1
        mUSADID = USADID
        mReference = Reference
        mFootnote = Footnote
        mTestTypeID = TestTypeID
        mTestTreeID = TestTreeID
    End Sub

    ''' <summary>
    ''' Has the same body as the 17-argument overload plus FigurePath, so a field added to one
    ''' constructor must also be added to the other.
    ''' </summary>
    Public Sub New(ByVal QuestionID As Integer, ByVal QuesNumber As String, ByVal TypeID As Integer, ByVal Question As String, _
                   ByVal Answer1 As String, ByVal Answer2 As String, ByVal Answer3 As String, ByVal Answer4 As String, _
                   ByVal Answer5 As String, ByVal AnswerGuide As String, ByVal AnsID As Integer, ByVal Key1 As String, _
                   ByVal USADID As Integer, ByVal Reference As String, ByVal Footnote As String, _
                   ByVal TestTypeID As Integer, ByVal TestTreeID As String, ByVal FigurePath As String)
        mQuestionID = QuestionID
        mQuesNumber = CInt(QuesNumber)
        mTypeID = TypeID
        mQuestion = Question
        mAnswer1 = Answer1
        mAnswer2 = Answer2
        mAnswer3 = Answer3
        mAnswer4 = Answer4
        mAnswer5 = Answer5
        mAnswerGuide = AnswerGuide
        mAnsID = AnsID
        mKey1 = Key1
        mUSADID = USADID
        mReference = Reference
        mFootnote = Footnote
        mTestTypeID = TestTypeID
        mTestTreeID = TestTreeID
        mFigurePath = FigurePath
    End Sub

    Public Property LitExcerpt() As LitExcerpt
        Get
            Return mLitExcerpt
        End Get
        Set(ByVal Value As LitExcerpt)
            mLitExcerpt = Value
        End Set
    End Property

    ''' <summary>
    ''' Only the 18-argument constructor sets this; after the other constructors it is Nothing until
    ''' assigned here.
    ''' </summary>
    Public Property FigurePath() As String
        Get
            Return mFigurePath
        End Get
        Set(ByVal Value As String)
            mFigurePath = Value
        End Set
    End Property

    Public Property QuestionID() As Integer
        Get
            Return mQuestionID
        End Get
        Set(ByVal Value As Integer)
            mQuestionID = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as an Integer even though both explicit constructors accept it as a string.
    ''' </summary>
    Public Property QuesNumber() As Integer
        Get
            Return mQuesNumber
        End Get
        Set(ByVal Value As Integer)
            mQuesNumber = Value
        End Set
    End Property

    Public Property TypeID() As Integer
        Get
            Return mTypeID
        End Get
        Set(ByVal Value As Integer)
            mTypeID = Value
        End Set
    End Property

    Public Property Question() As String
        Get
            Return mQuestion
        End Get
        Set(ByVal Value As String)
            mQuestion = Value
        End Set
    End Property

    Public Property Answer1() As String
        Get
            Return mAnswer1
        End Get
        Set(ByVal Value As String)
            mAnswer1 = Value
        End Set
    End Property

    Public Property Answer2() As String
        Get
            Return mAnswer2
        End Get
        Set(ByVal Value As String)
            mAnswer2 = Value
        End Set
    End Property

    Public Property Answer3() As String
        Get
            Return mAnswer3
        End Get
        Set(ByVal Value As String)
            mAnswer3 = Value
        End Set
    End Property

    Public Property Answer4() As String
        Get
            Return mAnswer4
        End Get
        Set(ByVal Value As String)
            mAnswer4 = Value
        End Set
    End Property

    Public Property Answer5() As String
        Get
            Return mAnswer5
        End Get
        Set(ByVal Value As String)
            mAnswer5 = Value
        End Set
    End Property

    Public Property AnswerGuide() As String
        Get
            Return mAnswerGuide
        End Get
        Set(ByVal Value As String)
            mAnswerGuide = Value
        End Set
    End Property

    Public Property AnsID() As Integer
        Get
            Return mAnsID
        End Get
        Set(ByVal Value As Integer)
            mAnsID = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds the outline TreeKey. From a row whose TreeKey is null it is an empty string rather
    ''' than Nothing.
    ''' </summary>
    Public Property Key1() As String
        Get
            Return mKey1
        End Get
        Set(ByVal Value As String)
            mKey1 = Value
        End Set
    End Property

    Public Property Key2() As String
        Get
            Return mKey2
        End Get
        Set(ByVal Value As String)
            mKey2 = Value
        End Set
    End Property

    Public Property Key3() As String
        Get
            Return mKey3
        End Get
        Set(ByVal Value As String)
            mKey3 = Value
        End Set
    End Property

    Public Property USADID() As Integer
        Get
            Return mUSADID
        End Get
        Set(ByVal Value As Integer)
            mUSADID = Value
        End Set
    End Property

    Public Property Reference() As String
        Get
            Return mReference
        End Get
        Set(ByVal Value As String)
            mReference = Value
        End Set
    End Property

    Public Property FootNote() As String
        Get
            Return mFootnote
        End Get
        Set(ByVal Value As String)
            mFootnote = Value
        End Set
    End Property

    ''' <summary>
    ''' Left at 0 when built from a row, because that constructor does not read it.
    ''' </summary>
    Public Property TestTypeID() As Integer
        Get
            Return mTestTypeID
        End Get
        Set(ByVal Value As Integer)
            mTestTypeID = Value
        End Set
    End Property

    Public Property TestTreeID() As String
        Get
            Return mTestTreeID
        End Get
        Set(ByVal Value As String)
            mTestTreeID = Value
        End Set
    End Property
End Class
