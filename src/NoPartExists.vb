''' <summary>
''' An exception type that adds nothing to Exception and passes the message and inner exception to
''' it.
''' </summary>
Public Class NoPartExists
    Inherits Exception
    Public Sub New()
    End Sub

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

    Public Sub New(ByVal message As String, ByVal inner As Exception)
        MyBase.New(message, inner)
    End Sub
End Class
