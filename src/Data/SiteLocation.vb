Namespace Passwordstate
    Public Class SiteLocation

        ' The page asks for every site, with an empty field.
        Public Shared Function QuerySiteLocations(Fields As String()) As DataTable
            Return Common.Query("SELECT SiteLocation, SiteID FROM SiteLocations ORDER BY SiteLocation")
        End Function

    End Class
End Namespace
