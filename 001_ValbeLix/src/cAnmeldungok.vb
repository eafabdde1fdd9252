''' <summary>
''' This is the reply to a successful login. It hands the token back to the caller.
''' </summary>
Public Class cAnmeldungok
    Public Sub New(_token As String)
        token = _token
    End Sub
    Property token As String
End Class
