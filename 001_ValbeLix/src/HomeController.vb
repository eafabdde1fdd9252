Imports System.Web.Mvc

Public Class HomeController
    Inherits System.Web.Mvc.Controller

    Function Index() As ActionResult
        ' The view reads its page title from this entry.
        ViewData("Title") = "Home Page"

        ' With no name given, MVC renders the view named after the action, Index.
        Return View()
    End Function

End Class
