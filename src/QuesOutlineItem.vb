''' <summary>
''' Holds one outline entry, its outline ID, key, subject ID and topic, as plain read-write values
''' with no checks.
''' </summary>
Public Class QuesOutlineItem

    Private mOutlineID As Integer
    Private mSubjectID As Integer
    Private mKey As String
    Private mTopic As String

    ''' <summary>
    ''' Arguments come in the order ID, key, subject ID, topic, which differs from the field order,
    ''' so callers must pass the key before the subject ID.
    ''' </summary>
    Public Sub New(OutlineID As Integer, Key As String, SubjectID As Integer, Topic As String)
        mOutlineID = OutlineID
        mKey = Key
        mSubjectID = SubjectID
        mTopic = Topic
    End Sub

    Public Property SubjectID As Integer
        Get
            Return mSubjectID
        End Get
        Set(value As Integer)
            mSubjectID = value
        End Set
    End Property

    Public Property OutlineID As Integer
        Get
            Return mOutlineID
        End Get
        Set(value As Integer)
            mOutlineID = value
        End Set
    End Property

    Public Property Key As String
        Get
            Return mKey
        End Get
        Set(value As String)
            mKey = value
        End Set
    End Property

    Public Property Topic As String
        Get
            Return mTopic
        End Get
        Set(value As String)
            mTopic = value
        End Set
    End Property

End Class
