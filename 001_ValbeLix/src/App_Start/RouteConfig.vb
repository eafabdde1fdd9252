Imports System.Web.Mvc
Imports System.Web.Routing

Public Module RouteConfig
    Public Sub RegisterRoutes(routes As RouteCollection)
        ' Requests for .axd handler resources skip MVC routing.
        routes.IgnoreRoute("{resource}.axd/{*pathInfo}")

        ' An empty path goes to Home/Index, and the id segment may be left out.
        routes.MapRoute(
            name:="Default",
            url:="{controller}/{action}/{id}",
            defaults:=New With {.controller = "Home", .action = "Index", .id = UrlParameter.Optional}
        )
    End Sub
End Module
