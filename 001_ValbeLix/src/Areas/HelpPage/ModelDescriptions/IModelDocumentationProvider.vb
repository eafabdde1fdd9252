Imports System.Reflection

Namespace Areas.HelpPage.ModelDescriptions
    ''' <summary>
    ''' This supplies documentation text for a single member or for a whole type.
    ''' </summary>
    Public Interface IModelDocumentationProvider
        Function GetDocumentation(member As MemberInfo) As String
        Function GetDocumentation(type As Type) As String
    End Interface
End Namespace
