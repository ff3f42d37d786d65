''' <summary>
''' Wraps one Collection of questions, which callers replace or share through the Questions
''' property.
''' </summary>
Public Class QuestionSet
    Private mQuestions As Collection

    Public Property Questions() As Collection
        Get
            Return mQuestions
        End Get
        Set(ByVal Value As Collection)
            mQuestions = Value
        End Set
    End Property

End Class
