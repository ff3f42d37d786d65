' Stores four values passed to the constructor: an answer string, a correct string, an IsCorrect
' flag and an integer start location, each readable and writable through a matching property. The
' class links none of these values, so changing Answer or Correct leaves IsCorrect as it was and
' nothing checks StartLocation's range.
Option Strict On
Option Explicit On
Option Infer On

Public Class MultTag

    Private mAnswer As String
    Private mCorrect As String
    Private mIsCorrect As Boolean
    Private mStartLocation As Integer


    Sub New(Answer As String, Correct As String, IsCorrect As Boolean, StartLocation As Integer)
       
        mAnswer = Answer
        mCorrect = Correct
        mIsCorrect = IsCorrect
        mStartLocation = StartLocation


    End Sub

    Property Correct() As String
        Get
            Return mCorrect
        End Get
        Set(value As String)
            mCorrect = value
        End Set
    End Property

    Property Answer() As String
        Get
            Return mAnswer
        End Get
        Set(value As String)
            mAnswer = value
        End Set
    End Property

    Property IsCorrect() As Boolean
        Get
            Return mIsCorrect
        End Get
        Set(value As Boolean)
            mIsCorrect = value
        End Set
    End Property

    Property StartLocation() As Integer
        Get
            Return mStartLocation
        End Get
        Set(value As Integer)
            mStartLocation = value
        End Set
    End Property
End Class
