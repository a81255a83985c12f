' Builds a new ASP.hosts_hosts_add_aspx instance on each call and returns it typed as Object.
Option Strict On
Option Explicit On


Namespace __ASP
Friend Class FastObjectFactory_app_web_add_aspx_6d22204b

    ''' <summary>
    ''' Private constructor stops code outside the class from creating instances.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Shared Function Create_ASP_hosts_hosts_add_aspx() As Object
        Return New Global.ASP.hosts_hosts_add_aspx()
    End Function
End Class
End Namespace
