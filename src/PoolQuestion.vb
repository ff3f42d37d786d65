''' <summary>
''' Tracks one Question's state within a pool: the answer given, the correct answer, whether it was
''' right, whether to redo it, and its Result record. It only stores values. Nothing here derives
''' IsCorrect or Answered from Answer and Correct, so whoever sets one must keep the others
''' consistent.
''' </summary>
Public Class PoolQuestion
    ''' <summary>
    ''' These fields are Protected, so a derived class can change them without going through the
    ''' properties below.
    ''' </summary>
    Protected mQuestion As Question
    Protected mAnswered As Boolean
    Protected mAnswer As String
    Protected mCorrect As String
    Protected mIsCorrect As Boolean
    Protected mResult As Result
    Protected mRedo As Boolean
    Protected mIndex As String
    ''' <summary>
    ''' A Visual Basic Collection, whose items are indexed from 1 rather than 0.
    ''' </summary>
    Protected mAnswers As Collection

    Public Property Answers() As Collection
        Get
            ' Returns the stored reference, so a caller that adds items changes this object's
            ' collection.
            Return mAnswers
        End Get
        Set(ByVal Value As Collection)
            mAnswers = Value
        End Set
    End Property

    Public Property Redo() As Boolean
        Get
            Return mRedo
        End Get
        Set(ByVal Value As Boolean)
            mRedo = Value
        End Set
    End Property

    Public Property Result() As Result
        Get
            Return mResult
        End Get
        Set(ByVal Value As Result)
            mResult = Value
        End Set
    End Property
    Public Property Question() As Question
        Get
            Return mQuestion
        End Get
        Set(ByVal Value As Question)
            mQuestion = Value
        End Set
    End Property
    Public Property Answered() As Boolean
        Get
            Return mAnswered
        End Get
        Set(ByVal Value As Boolean)
            mAnswered = Value
        End Set
    End Property
    Public Property Answer() As String
        Get
            Return mAnswer
        End Get
        Set(ByVal Value As String)
            mAnswer = Value
        End Set
    End Property
    Public Property Correct() As String
        Get
            Return mCorrect
        End Get
        Set(ByVal Value As String)
            mCorrect = Value
        End Set
    End Property
    Public Property IsCorrect() As Boolean
        Get
            Return mIsCorrect
        End Get
        Set(ByVal Value As Boolean)
            mIsCorrect = Value
        End Set
    End Property
    Public Property Index() As String
        Get
            Return mIndex
        End Get
        Set(ByVal Value As String)
            mIndex = Value
        End Set
    End Property
End Class
