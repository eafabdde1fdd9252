Namespace Areas.HelpPage
    ''' <summary>
    ''' This tells whether a help-page sample shows a request body or a response body.
    ''' </summary>
    Public Enum SampleDirection
        Request = 0
        Response = 1
    End Enum
End Namespace
