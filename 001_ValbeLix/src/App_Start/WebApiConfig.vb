Imports System.Web.Http

Public Module WebApiConfig
    Public Sub Register(config As HttpConfiguration)
        ' The second id lets SetLoadingInformation take GET and PUT api/<controller>/5/2.
        config.Routes.MapHttpRoute(
            name:="DefaultApi",
            routeTemplate:="api/{controller}/{id}/{id2}",
            defaults:=New With {.id = RouteParameter.Optional, .id2 = RouteParameter.Optional}
        )
    End Sub
End Module
