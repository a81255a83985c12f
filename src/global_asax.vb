Namespace ASP
    ' The application class that the page's ApplicationInstance names; App_global.asax.compiled
    ' registers it with the host.
    Public Class global_asax
        Inherits System.Web.HttpApplication
    End Class
End Namespace
