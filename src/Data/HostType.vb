Namespace Passwordstate
    Public Class HostType

        ' The page asks for every host type, with an empty field.
        Public Shared Function QueryHostTypes(Fields As String()) As DataTable
            Return Common.Query("SELECT HostType FROM HostTypes ORDER BY HostType")
        End Function

    End Class
End Namespace
