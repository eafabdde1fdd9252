Friend Module Module1
    ''' <summary>
    ''' This flag is shared by all requests. The login call sets it to True.
    ''' </summary>
    Public Anmeldungok As Boolean
    ''' <summary>
    ''' Every successful login receives this same token.
    ''' </summary>
    Public token As String = "testtoken"
End Module
