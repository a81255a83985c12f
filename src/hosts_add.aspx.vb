' Code-behind for a page that adds a host record. On first load it fills the site, host type and
' operating system combo boxes, sets connection defaults from the HostType query string, and picks
' a heartbeat time through the shared host helpers. The operating system list depends on the
' selected host type, and the heartbeat depends on the selected operating system, so these steps
' must run in that order. Both save buttons check for a duplicate host, then check the Oracle
' fields, then call AddHost, and finally register client script that refreshes the hosts tree.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Partial Class hosts_hosts_add
    Inherits System.Web.UI.Page

#Region " Page Load & Misc Functions "
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        ' Everything below runs only on the first request, so postbacks keep whatever the user has
        ' changed in the controls.
        If Page.IsPostBack = False Then
            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = System.Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()

            ' populate site locations
            QuerySites()
            QueryHostTypes()

            ' An empty or "Windows" HostType gives RDP on port 3389. Any other value, for example
            ' "Linux", is selected as the host type and gives SSH on port 22.
            If Request.QueryString("HostType") = "" Then
                HostTypes.SelectedValue = "Windows"
                RemoteConnectionType.SelectedValue = "RDP"
                RemoteConnectionPortNumber.Text = "3389"
            ElseIf Request.QueryString("HostType") = "Windows" Then
                HostTypes.SelectedValue = "Windows"
                RemoteConnectionType.SelectedValue = "RDP"
                RemoteConnectionPortNumber.Text = "3389"
            Else
                HostTypes.SelectedValue = Request.QueryString("HostType")
                RemoteConnectionType.SelectedValue = "SSH"
                RemoteConnectionPortNumber.Text = "22"
            End If

            ' QueryOperatingSystems filters on HostTypes.SelectedValue, so it must run after the
            ' host type is chosen above.
            VirtualMachineType.SelectedValue = Session("VirtualMachineType")
            QueryOperatingSystems()

            ' Generate random heartbeat to avoid all clients polling the servers at the same time
            GenerateRandomHeartbeat()

            ' set focus to first textbox on page
            HostName.Focus()

        End If  ' if not postback

    End Sub

    ''' <summary>
    ''' Loads the site list in the order returned, passing a one-element array that holds an empty
    ''' string. It then inserts an "Internal" entry with value "0" at index 0 and selects it, so
    ''' that entry is the default ahead of every site.
    ''' </summary>
    Sub QuerySites()

        Dim SiteLocationsDT As DataTable
        Dim Fields(0) As String
        Fields(0) = ""

        SiteLocationsDT = Passwordstate.SiteLocation.QuerySiteLocations(Fields)

        Dim counter As Integer = 0
        For Each Row As DataRow In SiteLocationsDT.Rows
            Dim Item As New RadComboBoxItem
            Item.Text = Row("SiteLocation").ToString
            Item.Value = Row("SiteID")
            Sites.Items.Insert(counter, Item)
            counter = counter + 1
        Next

        Dim DefaultItem As RadComboBoxItem = New RadComboBoxItem
        DefaultItem.Text = "Internal"
        DefaultItem.Value = "0"
        DefaultItem.Selected = True
        Sites.Items.Insert(0, DefaultItem)
        Sites.DataBind()

        SiteLocationsDT.Dispose()

    End Sub

    ''' <summary>
    ''' The helper's result is split on ':' and used as hour then minute. Each part is left-padded
    ''' to two digits, so "7:5" selects "07" and "05", matching the dropdown values. The result
    ''' depends on the currently selected operating system.
    ''' </summary>
    Sub GenerateRandomHeartbeat()

        ' This Sub is to generate a "random" heartbeat time for each host, so not all clients heartbeat at the same time and cause connection issues
        Dim HeartbeatTime As String = ""
        Dim Hour As String = ""
        Dim Minute As String = ""

        HeartbeatTime = Passwordstate.Host.GenerateRandomHeartbeatTime(OperatingSystems.SelectedValue)

        Dim times As String() = HeartbeatTime.Split(New Char() {":"c})

        Hour = times(0)
        Minute = times(1)

        HeartbeatHour.SelectedValue = Hour.ToString.PadLeft(2, "0"c)
        HeartbeatMinute.SelectedValue = Minute.ToString.PadLeft(2, "0"c)

    End Sub

#End Region

#Region " Events "

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click

        Response.Redirect("/hosts/viewhosts.aspx")

    End Sub

    ''' <summary>
    ''' Fills HostTypes and pre-selects the row whose name equals the HostType query string. If the
    ''' table has no rows, it records the page and method in session and redirects to the not-found
    ''' page. Passing False to Redirect does not end the response, so the Dispose call after it
    ''' still runs.
    ''' </summary>
    Sub QueryHostTypes()

        Dim counter As Integer = 0
        Dim dtHostTypes As New DataTable

        Dim Fields(0) As String
        Fields(0) = ""

        dtHostTypes = Passwordstate.HostType.QueryHostTypes(Fields)

        If dtHostTypes.Rows.Count = 0 Then
            Context.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each Row As DataRow In dtHostTypes.Rows
                Dim Item As New RadComboBoxItem
                Item.Text = Row("HostType").ToString
                Item.Value = Row("HostType").ToString
                If Request.QueryString("HostType") = Row("HostType").ToString Then
                    Item.Selected = True
                End If

                HostTypes.Items.Insert(counter, Item)
                counter = counter + 1
            Next
        End If

        dtHostTypes.Dispose()

    End Sub

    ''' <summary>
    ''' Lists only the operating systems whose HostType column matches the selected host type. An
    ''' item matching the OperatingSystem query string is marked Selected before the filter is
    ''' applied, so it only shows as selected if it passes the filter. An empty table takes the same
    ''' not-found redirect as QueryHostTypes.
    ''' </summary>
    Sub QueryOperatingSystems()

        Dim counter As Integer = 0
        Dim dtOperatingSystems As New DataTable

        dtOperatingSystems = Passwordstate.OperatingSystem.QueryOperatingSystems("", "")

        If dtOperatingSystems.Rows.Count = 0 Then
            Context.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each Row As DataRow In dtOperatingSystems.Rows
                Dim Item As New RadComboBoxItem
                Item.Text = Row("OperatingSystem").ToString
                Item.Value = Row("OperatingSystem").ToString
                If Request.QueryString("OperatingSystem") = Row("OperatingSystem").ToString Then
                    Item.Selected = True
                End If

                ' Insert uses a running counter, so items keep the table's order among the rows
                ' that pass the filter.
                If HostTypes.SelectedValue = Row("HostType").ToString Then
                    OperatingSystems.Items.Insert(counter, Item)
                    counter = counter + 1
                End If
            Next
        End If

        dtOperatingSystems.Dispose()

    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click

        ' A non-empty result means a matching host already exists for this name, port, site and
        ' instance. The matching name is put in session before the client-side HostExistsAlert is
        ' registered, and nothing is saved.
        Dim fullHostName As String = Passwordstate.Host.QueryHostExists(HostName.Text, RemoteConnectionPortNumber.Text, Sites.SelectedValue, SQLInstanceName.Text)
        Dim script As String

        If fullHostName <> "" Then
            Session("FullHostName") = fullHostName
            script = "HostExistsAlert();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", script.ToString(), True)
            Exit Sub
        End If

        ' Oracle needs both a service name (held in SQLInstanceName) and a database port. If
        ' either is blank, saving stops with an alert.
        If DatabaseServerType.Items.FindByValue("Oracle").Selected And (SQLInstanceName.Text = "" Or DatabasePortNumber.Text = "") Then
            script = "alert('You must specify a Service Name and Port Number for Oracle database servers.');"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", script.ToString(), True)
            Exit Sub
        End If

        Dim DatabaseServerTypes As String = ""
        ' Booleans concatenated with strings become "True" or "False". Three checked states in
        ' list order become, for example, "True:False:False", so the order of the first three list
        ' items matters.
        DatabaseServerTypes = DatabaseServerType.Items(0).Selected & ":" & DatabaseServerType.Items(1).Selected & ":" & DatabaseServerType.Items(2).Selected

        Passwordstate.Host.AddHost(HostName.Text,
                                   HostTypes.SelectedValue,
                                   OperatingSystems.SelectedValue, DatabaseServerTypes,
                                   SQLInstanceName.Text,
                                   DatabasePortNumber.Text,
                                   RemoteConnectionType.SelectedValue,
                                   RemoteConnectionPortNumber.Text,
                                   RemoteConnectionParameters.Text,
                                   Tag.Text,
                                   HeartbeatHour.SelectedValue,
                                   HeartbeatMinute.SelectedValue,
                                   Sites.SelectedValue,
                                   InternalIP.Text,
                                   ExternalIP.Text,
                                   MACAddress.Text,
                                   CBool(VirtualMachine.SelectedValue),
                                   VirtualMachineType.SelectedValue,
                                   Notes.Text,
                                   Title.Text)

        ' After a plain save the tree refresh is called with empty arguments.
        Dim script2 As String = "RefreshHostsTree('', '');"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "JavaScriptCode", script2.ToString(), True)

    End Sub

    ''' <summary>
    ''' Same checks and save as SaveButton_Click. The only difference is the refresh call at the
    ''' end.
    ''' </summary>
    Protected Sub SaveAddButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveAddButton.Click

        Dim fullHostName As String = Passwordstate.Host.QueryHostExists(HostName.Text, RemoteConnectionPortNumber.Text, Sites.SelectedValue, SQLInstanceName.Text)
        Dim script As String

        If fullHostName <> "" Then
            Session("FullHostName") = fullHostName
            script = "HostExistsAlert();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", script.ToString(), True)
            Exit Sub
        End If

        If DatabaseServerType.Items.FindByValue("Oracle").Selected And (SQLInstanceName.Text = "" Or DatabasePortNumber.Text = "") Then
            script = "alert('You must specify a Service Name and Port Number for Oracle database servers.');"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", script.ToString(), True)
            Exit Sub
        End If

        Dim DatabaseServerTypes As String = ""
        DatabaseServerTypes = DatabaseServerType.Items(0).Selected & ":" & DatabaseServerType.Items(1).Selected & ":" & DatabaseServerType.Items(2).Selected

        Passwordstate.Host.AddHost(HostName.Text,
                               HostTypes.SelectedValue,
                               OperatingSystems.SelectedValue, DatabaseServerTypes,
                               SQLInstanceName.Text,
                               DatabasePortNumber.Text,
                               RemoteConnectionType.SelectedValue,
                               RemoteConnectionPortNumber.Text,
                               RemoteConnectionParameters.Text,
                               Tag.Text,
                               HeartbeatHour.SelectedValue,
                               HeartbeatMinute.SelectedValue,
                               Sites.SelectedValue,
                               InternalIP.Text,
                               ExternalIP.Text,
                               MACAddress.Text,
                               CBool(VirtualMachine.SelectedValue),
                               VirtualMachineType.SelectedValue,
                               Notes.Text,
                               Title.Text)

        ' Passes the URL-encoded host type and operating system to the tree refresh, instead of
        ' the empty strings that SaveButton uses.
        Dim script2 As String = "RefreshHostsTree('" & Context.Server.UrlEncode(HostTypes.SelectedValue) & "', '" & Context.Server.UrlEncode(OperatingSystems.SelectedValue) & "');"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "JavaScriptCode", script2.ToString(), True)

    End Sub

    ''' <summary>
    ''' These are separate If blocks, not ElseIf. A value that matches none of them leaves the port
    ''' and the Telnet warning unchanged. The final block still re-enables the port box.
    ''' </summary>
    Protected Sub RemoteConnectionType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RemoteConnectionType.SelectedIndexChanged

        If RemoteConnectionType.SelectedValue = "RDP" Then
            RemoteConnectionPortNumber.Text = "3389"
            TelnetAlert.Visible = False
        End If

        If RemoteConnectionType.SelectedValue = "SSH" Then
            RemoteConnectionPortNumber.Text = "22"
            TelnetAlert.Visible = False
        End If

        If RemoteConnectionType.SelectedValue = "Telnet" Then
            RemoteConnectionPortNumber.Text = "23"
            TelnetAlert.Visible = True
        End If

        If RemoteConnectionType.SelectedValue = "VNC" Then
            RemoteConnectionPortNumber.Text = "5901"
            TelnetAlert.Visible = False
        End If

        ' Teamviewer sets the port to 0 and locks the box. Every other choice unlocks it.
        If RemoteConnectionType.SelectedValue = "Teamviewer" Then
            RemoteConnectionPortNumber.Text = "0"
            TelnetAlert.Visible = False
            RemoteConnectionPortNumber.Enabled = False
        Else
            RemoteConnectionPortNumber.Enabled = True
        End If

    End Sub


    Protected Sub HostTypes_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles HostTypes.SelectedIndexChanged

        ' The list must be cleared first. QueryOperatingSystems inserts from index 0, so the old
        ' items would otherwise remain after the new ones.
        OperatingSystems.Items.Clear()
        QueryOperatingSystems()

    End Sub

    ''' <summary>
    ''' Runs the same duplicate check as the save buttons without saving. If no match is found,
    ''' focus moves to the Tag box.
    ''' </summary>
    Private Sub CheckHostButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckHostButton.Click

        Dim fullHostName As String = Passwordstate.Host.QueryHostExists(HostName.Text, RemoteConnectionPortNumber.Text, Sites.SelectedValue, SQLInstanceName.Text)
        Dim script As String

        If fullHostName <> "" Then
            Session("FullHostName") = fullHostName
            script = "HostExistsAlert();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", script.ToString(), True)
        Else
            Tag.Focus()
        End If

    End Sub

    ''' <summary>
    ''' A new operating system can give a different heartbeat time, so the time is regenerated.
    ''' </summary>
    Private Sub OperatingSystems_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles OperatingSystems.SelectedIndexChanged

        GenerateRandomHeartbeat()

    End Sub

    Private Sub VirtualMachine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VirtualMachine.SelectedIndexChanged

        ' Compares against the string "True". The save paths convert the same value with CBool, so
        ' the list values must be Boolean text.
        If VirtualMachine.SelectedValue = "True" Then
            VirtualMachineType.Enabled = True
        Else
            VirtualMachineType.Enabled = False
        End If

    End Sub

#End Region

End Class
