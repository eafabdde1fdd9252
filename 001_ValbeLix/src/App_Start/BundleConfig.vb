Imports System.Web.Optimization

Public Module BundleConfig
    ' The views use no scripts or style sheets, so there is no bundle to register.
    Public Sub RegisterBundles(bundles As BundleCollection)
    End Sub
End Module
