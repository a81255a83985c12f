Imports System.Configuration
Imports System.Web
Imports Mono.Data.Sqlite

Namespace Passwordstate
    Public Class Common

        ' There is no sign-in in this application: a request goes on when ASP.NET holds a session for it.
        Public Shared Sub QuerySessionStatus(pagePath As String)
            ' The Add Host page implements IRequiresSessionState, so its requests get a session. A
            ' handler without that interface gets Nothing here and the check throws, with pagePath
            ' used only in the message.
            If HttpContext.Current.Session Is Nothing Then
                Throw New HttpException("There is no session for the page " & pagePath)
            End If
        End Sub

        ''' <summary>
        ''' The class names here (title, line, requiredField, fieldset1) are the ones the Add Host
        ''' page's markup uses.
        ''' </summary>
        Public Shared Function ReturnCSSStyling() As String
            Return "<style type=""text/css"">" & vbCrLf &
                "    body { font-family: Arial, sans-serif; font-size: 13px; }" & vbCrLf &
                "    .title { font-size: 18px; font-weight: bold; }" & vbCrLf &
                "    .line { border-bottom: 2px solid #1e73be; margin-bottom: 10px; }" & vbCrLf &
                "    .requiredField { color: #c00; }" & vbCrLf &
                "    .fieldset1 { border: 1px solid #ccc; }" & vbCrLf &
                "    .multiPage { border: 1px solid #ccc; }" & vbCrLf &
                "    .stLink2 { padding: 4px 12px; background: #1e73be; color: #fff; text-decoration: none; }" & vbCrLf &
                "</style>"
        End Function

        ' Runs one SQL statement with its values bound, in order, to its ? parameters.
        Friend Shared Function Query(sql As String, ParamArray values As Object()) As DataTable
            ' ConnectionStrings gives Nothing for a missing "HostsDatabase" entry, and reading
            ' ConnectionString from it then throws.
            Using connection As New SqliteConnection(ConfigurationManager.ConnectionStrings("HostsDatabase").ConnectionString),
                  command As New SqliteCommand(sql, connection)
                For Each value In values
                    ' The parameters have no names, so SQLite binds them by position: the nth
                    ' value goes to the nth ?, and each caller's argument order must match its
                    ' statement.
                    command.Parameters.Add(New SqliteParameter With {.Value = value})
                Next
                connection.Open()
                Dim table As New DataTable
                ' Load reads every row before the Using block disposes the command and connection,
                ' so the table stays usable after return. For an INSERT it comes back empty.
                table.Load(command.ExecuteReader())
                Return table
            End Using
        End Function

    End Class
End Namespace
