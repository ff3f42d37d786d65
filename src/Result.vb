''' <summary>
''' Keeps one question's answer history packed into Scores as base-4 digits, with the newest answer
''' in the lowest digit. Every assignment to Scores, including those from the constructor and
''' UpdateScore, reruns TallyFromScores to refresh Tries, Level and InitRight. RightTally is
''' recomputed on each read.
''' </summary>
Public Class Result
    Private mQuestionID As Integer
    Private mLastModified As Date
    Private mLevel As Integer
    Private mTreeKey As String
    Private mScores As Integer
    Private mRight As Integer
    Private mTries As Integer
    Private mInitRight As Boolean

    Public Sub New(ByVal QuestionID As Integer, ByVal LastModified As Date, ByVal TreeKey As String, ByVal StoredScores As Integer)
        mQuestionID = QuestionID
        mLastModified = LastModified
        mTreeKey = TreeKey
        ' Assigns through the property rather than the field, so the tallies are already filled
        ' once the object exists.
        Scores = StoredScores
    End Sub

    Sub UpdateScore(ByVal NewScore As Integer)
        ' Starting from 0, UpdateScore(3) gives 3, and UpdateScore(2) then gives 3*4+2 = 14. Only
        ' NewScore values 0 to 3 keep the digits separate, and a sixteenth digit can overflow
        ' Integer and throw.
        Scores = mScores * 4 + NewScore 'push latest answer into LSD of scores
    End Sub

    Public Property QuestionID() As Integer
        Get
            Return mQuestionID
        End Get
        Set(ByVal Value As Integer)
            mQuestionID = Value
        End Set
    End Property

    Public Property LastModified() As Date
        Get
            Return mLastModified
        End Get
        Set(ByVal Value As Date)
            mLastModified = Value
        End Set
    End Property

    Public ReadOnly Property Level() As Integer
        Get
            Return mLevel
        End Get
    End Property

    Public Property TreeKey() As String
        Get
            Return mTreeKey
        End Get
        Set(ByVal Value As String)
            mTreeKey = Value
        End Set
    End Property

    Public Property Scores() As Integer
        Get
            Return mScores
        End Get
        Set(ByVal newScores As Integer)
            mScores = newScores
            TallyFromScores()
        End Set
    End Property

    ''' <summary>
    ''' Right is stored independently and is never updated from Scores; RightTally derives a count
    ''' from the digits instead.
    ''' </summary>
    Public Property Right() As Integer
        Get
            Return mRight
        End Get
        Set(ByVal Value As Integer)
            mRight = Value
        End Set
    End Property

    Public ReadOnly Property Tries() As Integer
        Get
            Return mTries
        End Get
    End Property

    Public ReadOnly Property InitRight() As Boolean
        Get
            Return mInitRight
        End Get
    End Property

    Sub TallyFromScores()  'build tries, level and initRight from scores
        Dim s As Integer = mScores
        Dim ts As Integer = s Mod 4
        mTries = 0
        ' Walks every digit up to the highest nonzero one, so InitRight ends up True only when the
        ' oldest digit is 3. For 14 this gives Tries 2 and InitRight True.
        While (s <> 0)
            mInitRight = ts > 2
            mTries += 1
            s = s \ 4
            ts = s Mod 4
        End While

        mLevel = 0
        s = mScores
        ts = s Mod 4
        ' Counts the unbroken run of digits that are 2 or 3, starting from the newest. For 14
        ' (digits 2, then 3) Level is 2, and any 0 or 1 ends the run.
        While ((s <> 0) And (ts >= 2))
            mLevel += 1
            s = s \ 4
            ts = s Mod 4
        End While
    End Sub

    Public ReadOnly Property RightTally() As Integer
        Get
            Dim s As Integer = mScores
            Dim ts As Integer = s Mod 4
            Dim r As Integer = 0
            While (s <> 0)
                ' Counts every digit of 2 or 3 anywhere in the history, so 14 gives 2.
                If ts >= 2 Then r += 1
                s = s \ 4
                ts = s Mod 4
            End While
            Return r
        End Get
    End Property
End Class
