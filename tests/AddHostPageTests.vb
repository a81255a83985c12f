Imports System.Net
Imports Xunit

' One test a job of the Add Host page (see PLAN.md), then the rules those jobs rest on.
Public Class AddHostPageTests
    Implements IClassFixture(Of SiteFixture)

    Private Const FormPath As String = "/hosts/hosts/add.aspx"
    ''' <summary>
    ''' One fixture serves every test in this class, so the server and database are shared. Rows
    ''' stored by one test stay visible to the others, which is why each test uses its own host
    ''' names.
    ''' </summary>
    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
    End Sub

    ''' <summary>
    ''' Each call builds a new FormClient, with its own HttpClient and cookies, so every opened form
    ''' starts a separate session.
    ''' </summary>
    Private Function OpenForm(Optional path As String = FormPath) As FormClient
        Return New FormClient(site.BaseAddress).Open(path)
    End Function

    ''' <summary>
    ''' The tests rely on this lookup being exact, since they expect no row for "Dup02" while
    ''' "dup02" is stored.
    ''' </summary>
    Private Function StoredHosts(hostName As String) As List(Of Object())
        Return site.Query("SELECT * FROM Hosts WHERE HostName = @p0", hostName)
    End Function

    Private Sub StoreHost(hostName As String, port As String, siteID As String, instance As String)
        site.Query("INSERT INTO Hosts (HostName, HostType, OperatingSystem, DatabaseServerTypes, SQLInstanceName, DatabasePortNumber, RemoteConnectionType, " &
                   "RemoteConnectionPortNumber, RemoteConnectionParameters, Tag, HeartbeatHour, HeartbeatMinute, SiteID, InternalIP, ExternalIP, MACAddress, " &
                   "VirtualMachine, VirtualMachineType, Notes, Title) VALUES (@p0, 'Windows', 'Windows Server 2019', 'False:False:False', @p1, '', 'RDP', @p2, " &
                   "'', '', '01', '02', @p3, '', '', '', 0, '', '', '')", hostName, instance, port, siteID)
    End Sub

    ''' <summary>
    ''' RETURNING yields one row holding the new SiteID. It is turned into a string because the
    ''' page's option values are compared as strings.
    ''' </summary>
    Private Function AddSite(name As String) As String
        Return site.Query("INSERT INTO SiteLocations (SiteLocation) VALUES (@p0) RETURNING SiteID", name)(0)(0).ToString()
    End Function

    <Fact>
    Public Sub OpeningTheFormPreselectsWindowsAndListsInternalThenTheSites()
        AddSite("Head Office")
        Dim form = OpenForm()

        ' The expected list is the "0" entry followed by every stored site ordered by name, so the
        ' site added above must appear in alphabetical place.
        Dim sites = site.Query("SELECT SiteID FROM SiteLocations ORDER BY SiteLocation").Select(Function(row) row(0).ToString())
        Assert.Equal({"0"}.Concat(sites), form.Options("Sites"))
        Assert.Equal("0", form.Field("Sites"))
        Assert.Equal("Windows", form.Field("HostTypes"))
        Assert.Equal({"Linux", "Windows"}, form.Options("HostTypes"))
        Assert.Equal({"Windows Server 2016", "Windows Server 2019", "Windows Server 2022"}, form.Options("OperatingSystems"))
        Assert.Equal("RDP", form.Field("RemoteConnectionType"))
        Assert.Equal("3389", form.Field("RemoteConnectionPortNumber"))
        ' The heartbeat is drawn, so only its range is checked: hour 00–23 and minute 00–59.
        Assert.Matches("^([01][0-9]|2[0-3])$", form.Field("HeartbeatHour"))
        Assert.Matches("^[0-5][0-9]$", form.Field("HeartbeatMinute"))
        ' These two lines are needed because SelectedValue falls back to the first option. Field
        ' alone would not prove that the drawn option is actually marked selected.
        Assert.Contains("<option value=""" & form.Field("HeartbeatHour") & """ selected", form.Html)
        Assert.Contains("<option value=""" & form.Field("HeartbeatMinute") & """ selected", form.Html)
        ' Nothing means no field of that name is posted: FormFields drops unchecked radios and
        ' disabled inputs.
        Assert.Null(form.Field("VirtualMachineType"))
        Assert.Contains("<style type=""text/css"">", form.Html.Substring(0, form.Html.IndexOf("</head>")))
    End Sub

    <Fact>
    Public Sub TheHeadHoldsThePageScriptFromItsTextResource()
        ' Keeps only the text before "</head>", so the script checks cannot be satisfied by markup
        ' in the body.
        Dim head = OpenForm().Html.Split("</head>")(0)

        Assert.Contains("function HostExistsAlert()", head)
        Assert.Contains("function RefreshHostsTree(hostType, operatingSystem)", head)
        Assert.Contains("function hostTypeChanged(sender, args) {", head)
        Assert.Contains("var combo = $find(""HostTypes""); ", head)
        Assert.Contains("$('#RemoteConnectionType').find(""input[value='SSH']"").attr(""checked"", ""checked"");", head)
        ' The script block must be the last thing in the head.
        Assert.EndsWith("</script>", head.TrimEnd())
    End Sub

    <Fact>
    Public Sub OpeningTheFormForATypePreselectsItsSystemAndSsh()
        ' %20 arrives as a space, so the operating system matches the option "Ubuntu 24.04".
        Dim form = OpenForm(FormPath & "?HostType=Linux&OperatingSystem=Ubuntu%2024.04")

        Assert.Equal("Linux", form.Field("HostTypes"))
        Assert.Equal({"Debian 12", "Red Hat Enterprise Linux 9", "Ubuntu 24.04"}, form.Options("OperatingSystems"))
        Assert.Equal("Ubuntu 24.04", form.Field("OperatingSystems"))
        Assert.Equal("SSH", form.Field("RemoteConnectionType"))
        Assert.Equal("22", form.Field("RemoteConnectionPortNumber"))
    End Sub

    <Fact>
    Public Sub ChangingTheHostTypeRefillsTheOperatingSystems()
        ' Posting the list as the event target with its new value acts like the list's own
        ' autopostback.
        Dim form = OpenForm().PostBack("HostTypes", "HostTypes", "Linux")

        Assert.Equal("Linux", form.Field("HostTypes"))
        Assert.Equal({"Debian 12", "Red Hat Enterprise Linux 9", "Ubuntu 24.04"}, form.Options("OperatingSystems"))
    End Sub

    <Fact>
    Public Sub ChangingTheOperatingSystemDrawsANewHeartbeat()
        Dim form = OpenForm()
        Dim drawn = False
        For Each operatingSystem In {"Windows Server 2019", "Windows Server 2022", "Windows Server 2016"}
            ' Each postback sends 00:00, so any other value afterwards must be a fresh draw rather
            ' than the posted one kept.
            form.PostBack("OperatingSystems", "OperatingSystems", operatingSystem, "HeartbeatHour", "00", "HeartbeatMinute", "00")
            Assert.Equal(operatingSystem, form.Field("OperatingSystems"))
            ' & binds tighter than <>, so hour and minute are joined first. For example, "07" &
            ' "05" gives "0705", which is not "0000". One draw could land on 00:00 by chance, so a
            ' single new value among three changes is enough.
            drawn = drawn OrElse form.Field("HeartbeatHour") & form.Field("HeartbeatMinute") <> "0000"
        Next
        Assert.True(drawn)
    End Sub

    <Fact>
    Public Sub EachRemoteConnectionTypeSetsItsPortAndOnlyTelnetWarnsAndTeamviewerLocks()
        Dim form = OpenForm()
        ' All steps run on one form, each starting from the previous step's state. Telnet appears
        ' twice to show that its alert goes away and comes back.
        For Each expected In {("Telnet", "23", True), ("VNC", "5901", False), ("Teamviewer", "0", False), ("SSH", "22", False), ("Telnet", "23", True), ("RDP", "3389", False)}
            form.PostBack("RemoteConnectionType", "RemoteConnectionType", expected.Item1)
            ' Reads the rendered attributes directly, because Field skips disabled inputs, and
            ' Teamviewer disables the port.
            Assert.Equal(expected.Item2, form.Input("RemoteConnectionPortNumber")("value"))
            Assert.Equal(expected.Item3, form.Html.Contains("id=""TelnetAlert"""))
            Assert.Equal(expected.Item1 = "Teamviewer", form.Input("RemoteConnectionPortNumber").ContainsKey("disabled"))
        Next
    End Sub

    <Fact>
    Public Sub VirtualMachineNoDisablesTheTypeListAndYesEnablesIt()
        ' VirtualMachine_1 is the radio posting "False" and VirtualMachine_0 the one posting
        ' "True"; VirtualMachineType_0 is the first radio of the type list.
        Dim form = OpenForm().PostBack("VirtualMachine_1", "VirtualMachine", "False")
        Assert.True(form.Input("VirtualMachineType_0").ContainsKey("disabled"))

        form.PostBack("VirtualMachine_0", "VirtualMachine", "True")
        Assert.False(form.Input("VirtualMachineType_0").ContainsKey("disabled"))
    End Sub

    <Fact>
    Public Sub CheckingAStoredHostNameRunsTheAlertAndANewOneMovesOnToTag()
        ' Port 3389, site "0" and an empty instance equal the fresh form's defaults, so only the
        ' host name differs from what the form posts.
        StoreHost("check01.example.com", "3389", "0", "")

        ' The upper-case name still raises the alert, so the name comparison ignores case.
        Dim form = OpenForm().PostBack("CheckHostButton", "HostName", "CHECK01.example.com")
        Assert.Contains("HostExistsAlert();", form.Html)

        form = OpenForm().PostBack("CheckHostButton", "HostName", "check02.example.com")
        Assert.DoesNotContain("HostExistsAlert();", form.Html)
        Assert.Contains("WebForm_AutoFocus('Tag')", form.Html)
    End Sub

    <Fact>
    Public Sub TheDuplicateCheckComparesNamePortSiteAndInstance()
        Dim otherSite = AddSite("Branch Office")
        StoreHost("dup01", "3389", "0", "")

        ' Each case changes one value from the stored row. Only the case-changed name still counts
        ' as a duplicate; another port, site or instance does not.
        For Each check In {({"HostName", "DUP01"}, True), ({"RemoteConnectionPortNumber", "3390"}, False), ({"Sites", otherSite}, False), ({"SQLInstanceName", "SQL1"}, False)}
            ' The pairs from the case come after "dup01", so in the first case they override the
            ' host name.
            Dim form = OpenForm().PostBack("CheckHostButton", {"HostName", "dup01"}.Concat(check.Item1).ToArray())
            Assert.Equal(check.Item2, form.Html.Contains("HostExistsAlert();"))
        Next
    End Sub

    <Fact>
    Public Sub SavingOrSavingAndAddingAStoredHostStoresNothing()
        StoreHost("dup02", "3389", "0", "")

        For Each button In {"SaveButton", "SaveAddButton"}
            Dim form = OpenForm().PostBack(button, "HostName", "Dup02")
            Assert.Contains("HostExistsAlert();", form.Html)
            ' No tree refresh script means neither button went on to save.
            Assert.DoesNotContain("RefreshHostsTree('", form.Html)
        Next
        Assert.Single(StoredHosts("dup02"))
        ' With the exact lookup, no row under the posted spelling proves nothing new was stored.
        Assert.Empty(StoredHosts("Dup02"))
    End Sub

    <Fact>
    Public Sub SaveStoresEveryFieldAndRefreshesTheWholeTree()
        ' Switching to Linux and then SSH first makes the operating system list and connection
        ' port match the values saved next.
        Dim form = OpenForm().PostBack("HostTypes", "HostTypes", "Linux").PostBack("RemoteConnectionType", "RemoteConnectionType", "SSH")
        ' Checkboxes $0 and $2 are posted and $1 is left out, so the stored types read
        ' "True:False:True".
        form.PostBack("SaveButton", "RemoteConnectionPortNumber", "2222", "HostName", "save01.example.com", "Title", "Save One", "Tag", "web", "OperatingSystems", "Debian 12",
                      "InternalIP", "10.0.0.5", "ExternalIP", "203.0.113.5", "MACAddress", "00:11:22:33:44:55", "VirtualMachine", "True",
                      "VirtualMachineType", "Xen", "DatabaseServerType$0", "MSSQL", "DatabaseServerType$2", "Oracle", "SQLInstanceName", "ORCL",
                      "DatabasePortNumber", "1521", "HeartbeatHour", "07", "HeartbeatMinute", "05", "RemoteConnectionParameters", "/admin",
                      "Notes", "first line" & vbCrLf & "second line")

        ' The form was opened without a query string, so both refresh arguments are empty.
        Assert.Contains("RefreshHostsTree('', '');", form.Html)
        Dim host = Assert.Single(StoredHosts("save01.example.com"))
        ' Skip(1) drops the first column; the rest follow the column order of StoreHost's INSERT.
        ' VirtualMachine comes back as the integer 1L.
        Assert.Equal(New Object() {"save01.example.com", "Linux", "Debian 12", "True:False:True", "ORCL", "1521", "SSH", "2222", "/admin", "web", "07", "05",
                                   "0", "10.0.0.5", "203.0.113.5", "00:11:22:33:44:55", 1L, "Xen", "first line" & vbCrLf & "second line", "Save One"}, host.Skip(1))
    End Sub

    <Fact>
    Public Sub OracleNeedsAServiceNameAndAPortBeforeSaving()
        ' The third case keeps Oracle, adds MSSQL and empties the instance, because later pairs in
        ' the concatenated list overwrite earlier ones.
        For Each missing In {({"SQLInstanceName", ""}), ({"DatabasePortNumber", ""}), ({"DatabaseServerType$0", "MSSQL", "SQLInstanceName", ""})}
            Dim form = OpenForm().PostBack("SaveButton", {"HostName", "oracle01", "DatabaseServerType$2", "Oracle", "SQLInstanceName", "ORCL", "DatabasePortNumber", "1521"}.Concat(missing).ToArray())
            Assert.Contains("alert('You must specify a Service Name and Port Number for Oracle database servers.');", form.Html)
            Assert.Empty(StoredHosts("oracle01"))
        Next
        ' Save and Add is checked the same way. SQLInstanceName is not posted here, so the page's
        ' empty value is sent.
        Dim saveAdd = OpenForm().PostBack("SaveAddButton", "HostName", "oracle01", "DatabaseServerType$0", "MSSQL", "DatabaseServerType$2", "Oracle", "DatabasePortNumber", "1521")
        Assert.Contains("alert('You must specify a Service Name and Port Number for Oracle database servers.');", saveAdd.Html)
        Assert.Empty(StoredHosts("oracle01"))

        ' With both service name and port given, the save goes through. Since every earlier
        ' attempt stored nothing, exactly one row results.
        OpenForm().PostBack("SaveButton", "HostName", "oracle01", "DatabaseServerType$2", "Oracle", "SQLInstanceName", "ORCL", "DatabasePortNumber", "1521")
        Assert.Single(StoredHosts("oracle01"))
    End Sub

    <Fact>
    Public Sub SaveAndAddAnotherOpensAFreshFormForTheTypeWithTheVirtualMachineType()
        Dim form = OpenForm(FormPath & "?HostType=Linux&OperatingSystem=Ubuntu%2024.04")
        form.PostBack("SaveAddButton", "HostName", "saveadd01", "VirtualMachineType", "Azure")

        ' The operating system arrives URL-encoded, with "+" for the space.
        Assert.Contains("RefreshHostsTree('Linux', 'Ubuntu+24.04');", form.Html)
        ' Index 18 is VirtualMachineType: HostName is 1 and the columns follow StoreHost's order
        ' up to 18.
        Assert.Equal("Azure", CStr(Assert.Single(StoredHosts("saveadd01"))(18)))
        ' The same client keeps its cookies, so the fresh form comes from the same session and
        ' shows the type just saved.
        form.Open(FormPath & "?HostType=Linux&OperatingSystem=Ubuntu+24.04")
        Assert.Equal("Azure", form.Field("VirtualMachineType"))
        Assert.Equal("Ubuntu 24.04", form.Field("OperatingSystems"))
    End Sub

    <Fact>
    Public Sub CancelRedirectsToTheHostList()
        Dim form = OpenForm().PostBack("CancelButton")

        ' The client does not follow redirects, so the 302 and its Location header reach the test.
        Assert.Equal(HttpStatusCode.Found, form.Response.StatusCode)
        Assert.Equal("/hosts/viewhosts.aspx", form.Response.Headers.Location.OriginalString)
    End Sub

    <Fact>
    Public Sub TheValidatorsCheckTheNameAndBothPortsInTheBrowser()
        Dim html = OpenForm().Html

        ' This array is rendered only for a browser the server recognises, which is why FormClient
        ' sends a user agent.
        Assert.Contains("var Page_Validators =  new Array(document.getElementById ('RequiredFieldValidator1'), document.getElementById ('RequiredFieldValidator2'), " &
                        "document.getElementById ('RegularExpressionValidator2'), document.getElementById ('RegularExpressionValidator1'));", html)
        For Each message In {"Host Name is a required field", "Remote Connection Port Number is a required field",
                             "Please enter a positive integer value for the Remote Connection Port Number field",
                             "Please enter a positive integer value for the Database Port Number field"}
            Assert.Contains(".errormessage = """ & message & """;", html)
        Next
        Assert.Contains("ValidationSummary1.showmessagebox = ""True"";", html)
        ' Shows that the Save button's client-side postback goes through the validators.
        Assert.Contains("WebForm_DoPostback(&quot;SaveButton&quot;,&quot;&quot;,null,false,true,false,true,&quot;&quot;)", html)
    End Sub

    <Fact>
    Public Sub NoHostTypesOrNoOperatingSystemsRedirectToRecordNotFound()
        For Each table In {"HostTypes", "OperatingSystems"}
            ' Rows are copied to Saved before the table is emptied. The Finally block restores
            ' them and drops Saved even when an assertion fails, so the shared database is intact
            ' for other tests.
            site.Query("CREATE TABLE Saved AS SELECT * FROM " & table)
            site.Query("DELETE FROM " & table)
            Try
                Dim form = OpenForm()
                Assert.Equal(HttpStatusCode.Found, form.Response.StatusCode)
                Assert.Equal("/error/recordnotfound.aspx", form.Response.Headers.Location.OriginalString)
            Finally
                site.Query("INSERT INTO " & table & " SELECT * FROM Saved")
                site.Query("DROP TABLE Saved")
            End Try
        Next
    End Sub

    <Fact>
    Public Sub TheNotesTabLeadsToTheNotesFieldWhichKeepsItsTextAcrossPostbacks()
        Dim form = OpenForm()
        ' The tab strip links each tab to the client id of the page view at the same index.
        Assert.Matches("<a href=""#NotesPage"">Notes</a>", form.Html)
        Assert.Matches("<div id=""NotesPage"">\s*<div[^>]*>\s*Please specify any notes for this Host.<br /><br />\s*<textarea [^>]*name=""Notes""", form.Html)
        ' The textarea regex drops one leading line break. With content written unindented, an
        ' untouched Notes field reads as empty.
        Assert.Equal("", form.Field("Notes"))

        ' Notes is posted along with an unrelated postback and must come back unchanged.
        form.PostBack("VirtualMachine_1", "VirtualMachine", "False", "Notes", "a note")
        Assert.Equal("a note", form.Field("Notes"))
    End Sub
End Class
