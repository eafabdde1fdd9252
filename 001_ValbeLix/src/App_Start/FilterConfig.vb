Imports System.Web.Mvc

Public Module FilterConfig
    Public Sub RegisterGlobalFilters(filters As GlobalFilterCollection)
        ' Any unhandled exception thrown by an MVC action then goes through this filter.
        filters.Add(New HandleErrorAttribute())
    End Sub
End Module
