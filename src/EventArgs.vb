''' <summary>
''' Two event-argument classes, each carrying one settable value: a list view display mode here, and
''' a plain string in the class below.
''' </summary>
Public Class ViewEventArgs
    Inherits EventArgs
    Public Sub New(ByVal view As System.Windows.Forms.View)
        mView = view
    End Sub
    Private mView As System.Windows.Forms.View
    Public Property View() As System.Windows.Forms.View
        Get
            Return mView
        End Get
        Set(ByVal value As System.Windows.Forms.View)
            mView = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a single string payload, which a handler can replace after construction through the
''' setter.
''' </summary>
Public Class StringEventArgs
    Inherits EventArgs
    Public Sub New(ByVal Str As String)
        mStr = Str
    End Sub
    Private mStr As String
    Public Property Str() As String
        Get
            Return mStr
        End Get
        Set(ByVal value As String)
            mStr = value
        End Set
    End Property
End Class
