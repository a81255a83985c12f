Namespace Passwordstate
    Public Class OperatingSystem

        ' The page asks for every operating system, with empty criteria, and keeps those of the
        ' selected host type itself.
        Public Shared Function QueryOperatingSystems(SearchString As String, Criteria As String) As DataTable
            Return Common.Query("SELECT OperatingSystem, HostType FROM OperatingSystems ORDER BY OperatingSystem")
        End Function

    End Class
End Namespace
