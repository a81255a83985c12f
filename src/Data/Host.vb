Imports System.Web

Namespace Passwordstate
    Public Class Host

        ''' <summary>
        ''' One Random is shared by all requests. System.Random's instance methods must not run on
        ''' several threads at once, which is why the SyncLock below is needed.
        ''' </summary>
        Private Shared ReadOnly Generator As New Random()

        ' "hour:minute", drawn at random for each host so that not all heartbeats run at once.
        Public Shared Function GenerateRandomHeartbeatTime(OperatingSystem As String) As String
            SyncLock Generator
                ' Next's upper bound is exclusive, so hours run 0–23 and minutes 0–59. Nothing is
                ' zero-padded, so hour 7 and minute 5 give "7:5".
                Return Generator.Next(0, 24) & ":" & Generator.Next(0, 60)
            End SyncLock
        End Function

        ' The stored name of a host with the same name (in any letter case), remote connection port,
        ' site and instance name, or "" when there is none.
        Public Shared Function QueryHostExists(HostName As String, RemoteConnectionPortNumber As String, SiteID As String, SQLInstanceName As String) As String
            ' COLLATE NOCASE applies only to the HostName comparison, and SQLite's NOCASE folds
            ' only ASCII letters. For example, "WEB01" finds a stored "web01" when the port, site
            ' and instance match exactly.
            Dim hosts As DataTable = Common.Query("SELECT HostName FROM Hosts WHERE HostName = ? COLLATE NOCASE AND RemoteConnectionPortNumber = ? AND SiteID = ? AND SQLInstanceName = ?",
                                                  HostName, RemoteConnectionPortNumber, SiteID, SQLInstanceName)
            ' The first matching row's name comes back as stored, e.g. "web01". With no rows, the
            ' result is "".
            Return If(hosts.Rows.Count = 0, "", hosts.Rows(0)("HostName").ToString())
        End Function

        Public Shared Sub AddHost(HostName As String, HostType As String, OperatingSystem As String, DatabaseServerTypes As String,
                                  SQLInstanceName As String, DatabasePortNumber As String, RemoteConnectionType As String,
                                  RemoteConnectionPortNumber As String, RemoteConnectionParameters As String, Tag As String,
                                  HeartbeatHour As String, HeartbeatMinute As String, SiteID As String, InternalIP As String,
                                  ExternalIP As String, MACAddress As String, VirtualMachine As Boolean, VirtualMachineType As String,
                                  Notes As String, Title As String)
            ' The twenty ? placeholders bind by position, so the column list and the argument list
            ' must stay in the same order. The table that Query returns is empty and is discarded.
            Common.Query("INSERT INTO Hosts (HostName, HostType, OperatingSystem, DatabaseServerTypes, SQLInstanceName, DatabasePortNumber, " &
                         "RemoteConnectionType, RemoteConnectionPortNumber, RemoteConnectionParameters, Tag, HeartbeatHour, HeartbeatMinute, " &
                         "SiteID, InternalIP, ExternalIP, MACAddress, VirtualMachine, VirtualMachineType, Notes, Title) " &
                         "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                         HostName, HostType, OperatingSystem, DatabaseServerTypes, SQLInstanceName, DatabasePortNumber,
                         RemoteConnectionType, RemoteConnectionPortNumber, RemoteConnectionParameters, Tag, HeartbeatHour, HeartbeatMinute,
                         SiteID, InternalIP, ExternalIP, MACAddress, VirtualMachine, VirtualMachineType, Notes, Title)

            ' The next Add Host form restores the chosen virtual machine type from here.
            HttpContext.Current.Session("VirtualMachineType") = VirtualMachineType
        End Sub

    End Class
End Namespace
