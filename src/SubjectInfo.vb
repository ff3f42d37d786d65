''' <summary>
''' Link pairs an ID, a name and a URL line, and SubjectInfo describes one subject with its names,
''' file name, score, question count and dirty flag. Neither class validates or loads anything: all
''' state lives in private fields behind read-write properties, and SubjectInfo derives a database
''' name from its file name.
''' </summary>
Public Class Link
    Private mUSADID As Integer
    Private mKey As String
    Private mName As String
    Private mURLLine As String

    ''' <summary>
    ''' Key is not among the arguments, so it stays Nothing until set through its property.
    ''' </summary>
    Public Sub New(USADID As Integer, Name As String, URLLine As String)
        mUSADID = USADID
        mName = Name
        mURLLine = URLLine
    End Sub

    ''' <summary>
    ''' Returns only the name, so anything that converts a Link to text shows its Name.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return mName
    End Function


    ''' <summary>
    ''' Declared without a type, so the property is Object; the setter converts whatever is assigned
    ''' into the Integer field.
    ''' </summary>
    Public Property USADID
        Get
            Return mUSADID
        End Get
        Set(value)
            mUSADID = value
        End Set
    End Property

    Public Property Key() As String
        Get
            Return mKey
        End Get
        Set(value As String)
            mKey = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return mName
        End Get
        Set(value As String)
            mName = value
        End Set
    End Property

    Public Property URLLine() As String
        Get
            Return mURLLine
        End Get
        Set(value As String)
            mURLLine = value
        End Set
    End Property
End Class

''' <summary>
''' Path, Key, WelvevioScore, QuestionCount and Dirty are not set by the constructor, so they start as
''' Nothing, 0 or False.
''' </summary>
Public Class SubjectInfo
    Private mSubjectID As Integer
    Private mSubject As String
    Private mSubjectLong As String
    Private mWelvevioScore As Integer
    Private mQuestionCount As Integer
    Private mFilename As String
    Private mKey As String
    Private mDirty As Boolean
    Private mPath As String


    Public Property Path() As String
        Get
            Return mPath
        End Get
        Set(value As String)
            mPath = value
        End Set
    End Property

    Public Property Key() As String
        Get
            Return mKey
        End Get
        Set(value As String)
            mKey = value
        End Set
    End Property

    Public Property WelvevioScore() As Integer
        Get
            Return mWelvevioScore
        End Get
        Set(value As Integer)
            mWelvevioScore = value
        End Set
    End Property

    Public Property QuestionCount() As Integer
        Get
            Return mQuestionCount
        End Get
        Set(value As Integer)
            mQuestionCount = value
        End Set
    End Property

    Public Sub New(pSubjectID As Integer, pSubject As String, pSubjectLong As String, pFilename As String)
        mSubjectID = pSubjectID
        mSubject = pSubject
        mSubjectLong = pSubjectLong
        mFilename = pFilename
    End Sub

    ''' <summary>
    ''' SubjectID, Subject and SubjectLong are untyped and so exposed as Object, although the fields
    ''' behind them are Integer and String.
    ''' </summary>
    Public Property SubjectID
        Get
            Return mSubjectID
        End Get
        Set(value)
            mSubjectID = value
        End Set
    End Property

    Public Property Subject
        Get
            Return mSubject
        End Get
        Set(value)
            mSubject = value
        End Set
    End Property

    Public Property SubjectLong
        Get
            Return mSubjectLong
        End Get
        Set(value)
            mSubjectLong = value
        End Set
    End Property

    Public Property Dirty() As Boolean
        Get
            Return mDirty
        End Get
        Set(value As Boolean)
            mDirty = value
        End Set
    End Property

    Public Property Filename() As String
        Get
            Return mFilename
        End Get
        Set(value As String)
            mFilename = value
        End Set
    End Property

    ''' <summary>
    ''' Cuts the file name at its last dot: InStrRev gives the 1-based position of that dot, so for
    ''' "history.db" pos is 8 and Substring(0, 7) returns "history". With no dot, or when the file
    ''' name is Nothing, pos is 0 and the name is returned as it is.
    ''' </summary>
    Public ReadOnly Property Databasename()
        Get
            Dim pos As Integer
            pos = InStrRev(mFilename, ".")
            If pos > 0 Then
                Return mFilename.Substring(0, pos - 1)
            Else
                Return mFilename
            End If
        End Get
    End Property


End Class
