' Exception type for import failures, carrying a message and an optional inner exception.
Namespace ImportExport
Public Class ImportException
    Inherits Exception


    Public Sub New(ByVal Message As String, Optional ByVal InnerException As Exception = Nothing)
        MyBase.New(Message, InnerException)
    End Sub
End Class
End Namespace
