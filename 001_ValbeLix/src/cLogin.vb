''' <summary>
''' This is the body of the Login POST.
''' </summary>
Public Class cLogin
    Property username As String
    Property password As String
End Class
