''' <summary>
''' Application exception that carries only a caller-supplied message.
''' </summary>
Public Class PathNotFoundException
    Inherits ApplicationException
    Public Sub New(message As String)
        MyBase.New(message)
    End Sub


End Class
