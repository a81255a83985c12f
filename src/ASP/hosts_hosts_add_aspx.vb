Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class hosts_hosts_add_aspx
    Inherits Global.hosts_hosts_add
    Implements Global.System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Set once the first instance has filled the two shared fields below. Later instances of the
    ''' page reuse those fields and skip the resource read.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' The page's string resource. WriteUTF8ResourceString copies byte ranges out of it during
    ''' render, as __RenderRadCodeBlock1 does with offsets 0 and 1102.
    ''' </summary>
    Private Shared __stringResource As Object
    ''' <summary>
    ''' The markup and code-behind paths, wrapped once and shared by every instance of the page.
    ''' </summary>
    Private Shared __fileDependencies As Object
    ''' <summary>
    ''' Each of the three tracing methods is looked up once, when the class is first used. If the
    ''' tracing assembly can't be loaded, they stay Nothing and every __PageInspector_ wrapper below
    ''' does nothing, so the page renders the same either way.
    ''' </summary>
    Private Shared __PageInspector_SetTraceDataMethod As Global.System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")
    Private Shared __PageInspector_BeginRenderTracingMethod As Global.System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
    Private Shared __PageInspector_EndRenderTracingMethod As Global.System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

    <DebuggerNonUserCode()>
    Public Sub New()
        ' Set first so that "~/" URLs and path-based lookups on this instance resolve against the
        ' add page's own location.
        Me.AppRelativeVirtualPath = "~/hosts/hosts/add.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' A VB array bound of 1 gives two slots, 0 and 1, one for each listed file.
            Dim dependencies(1) As String
            dependencies(0) = "~/hosts/hosts/add.aspx"
            dependencies(1) = "~/hosts/hosts/add.aspx.vb"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' This runs on every instance, outside the one-time block. ScriptTimeout counts seconds,
        ' so 30000000 allows about 347 days per request.
        Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' With False, ASP.NET does not bind handlers such as Page_Load by their names, so page events
    ''' reach only handlers that are wired explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        ' The array is the tracing helper's argument list. When no helper is loaded, this call has
        ' no effect.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 191, 68, True})
        Return literal
    End Function

    Private Shared Function __PageInspector_LoadHelper(helperName As String) As Global.System.Reflection.MethodInfo
        ' The two False arguments make GetType return Nothing instead of throwing when the
        ' assembly or type is missing, and make it match the name case-sensitively.
        Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            ' GetMethod gives Nothing when no public method has this name, and the wrappers treat
            ' that the same as a missing helper.
            Return helperType.GetMethod(helperName)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Callers pass one Object array, which VB hands over as the ParamArray itself. Invoke
    ''' therefore gets its elements as the helper's parameters rather than a nested array.
    ''' </summary>
    Private Sub __PageInspector_SetTraceData(ParamArray parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            ' The first Invoke argument is Nothing because the helper methods are called as Shared
            ' (static) methods.
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Each Begin call is paired with an End call around one write in __RenderRadCodeBlock1, and
    ''' End takes only the writer.
    ''' </summary>
    Private Sub __PageInspector_BeginRenderTracing(parameters As Object())
        If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
            __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    Private Sub __PageInspector_EndRenderTracing(parameters As Object())
        If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
            __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim link As New HtmlLink()
        ' The "~/" prefix is resolved against the application root when the link renders, unlike
        ' the script paths written by __BuildControl__control4.
        link.Href = "~/App_Themes/stylesheet-8000.css"
        ' HtmlLink has a typed property only for Href, so rel and type are added as plain
        ' attributes through IAttributeAccessor.
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 295, 81, False})
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As LiteralControl
        ' These src paths start at the site root and are written as they stand, with no "~/"
        ' resolution.
        Dim literal As New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8136.min.js""></script>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 376, 171, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlTitle
        ' Renders an empty title unless page code sets its text before render, for example through
        ' Page.Title.
        Dim title As New HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 547, 15, False})
        Return title
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim headLiteral As New Literal()
        ' Storing the control in litHead lets other page code set what it writes into the head.
        ' The ID assigned next names it for FindControl and view state.
        litHead = headLiteral
        headLiteral.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {headLiteral, Nothing, 564, 43, False})
        Return headLiteral
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Global.Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        ' Instead of rendering children, the code block calls __RenderRadCodeBlock1 with the
        ' writer, so its script is written at render time using the ClientIDs current then.
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 613, 2610, False})
        Return codeBlock
    End Function

    ''' <summary>
    ''' The pieces form one script block and must stay in this order. The first resource range ends
    ''' inside a call that the HostTypes ClientID completes, and the literal after it opens with the
    ''' closing quote and parenthesis. HostTypes and RemoteConnectionType must exist by render time,
    ''' or reading their ClientID throws.
    ''' </summary>
    Private Sub __RenderRadCodeBlock1(__w As HtmlTextWriter, parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/hosts/add.aspx", 669, 1102, True})
        ' Copies 1102 bytes from offset 0 of the shared resource. The later call resumes at offset
        ' 1102 for 1062 more bytes, so together the two ranges cover bytes 0 to 2163 without
        ' overlap.
        Me.WriteUTF8ResourceString(__w, 0, 1102, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/hosts/add.aspx", 1771, 24, False})
        __w.Write(HostTypes.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/hosts/add.aspx", 1795, 98, True})
        ' combo.get_selectedItem().get_value() is the client call that RadComboBox's startup
        ' script sets up. A selected value of 'Windows' takes the first branch.
        __w.Write("""); " & vbCrLf & vbCrLf & "            if (combo.get_selectedItem().get_value() == 'Windows') {" & vbCrLf & "                $('#")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/hosts/add.aspx", 1893, 34, False})
        __w.Write(RemoteConnectionType.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/hosts/add.aspx", 1927, 177, True})
        ' For Windows, the script checks the RDP option inside RemoteConnectionType and puts 3389
        ' into the element whose id is literally RemoteConnectionPortNumber. That id is fixed text
        ' rather than a ClientID, so it matches only an element rendered with exactly that id.
        __w.Write("').find(""input[value='RDP']"").attr(""checked"", ""checked"");" & vbCrLf & "                $('#RemoteConnectionPortNumber').val('3389');" & vbCrLf & "            }" & vbCrLf & "            else {" & vbCrLf & "                $('#")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/hosts/add.aspx", 2104, 34, False})
        __w.Write(RemoteConnectionType.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/hosts/add.aspx", 2138, 1062, True})
        Me.WriteUTF8ResourceString(__w, 1102, 1062, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        ' The "head" argument is the tag name that the HtmlHead renders.
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim link As HtmlLink = __BuildControl__control3()
        Dim scripts As LiteralControl
        Dim title As HtmlTitle
        Dim headLiteral As Literal
        Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock
        ' AddParsedSubObject appends children in call order, which is also render order:
        ' stylesheet link, scripts, title, litHead, then the code block.
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(link)
        scripts = __BuildControl__control4()
        parser.AddParsedSubObject(scripts)
        title = __BuildControl__control5()
        parser.AddParsedSubObject(title)
        headLiteral = __BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        codeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 259, 2973, False})
        Return head
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3232, 14, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3278, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim scriptManager As New Global.Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        ' AsyncPostBackTimeout counts seconds, so 3600 is one hour. RadScriptManager inherits
        ' ScriptManager, so this sets ASP.NET's own property.
        scriptManager.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 3284, 119, False})
        Return scriptManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3403, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "Tag"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(__ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control12()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "CheckHostButton"
        __BuildControl__control11(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "MainPanel"
        ' With Inline, the wrapper placed around MainPanel during an AJAX update renders inline (a
        ' span) rather than as a block.
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(__ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control15()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "OperatingSystems"
        __BuildControl__control14(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(__ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        ' Two settings are built: a postback from CheckHostButton refreshes Tag, and one from
        ' OperatingSystems refreshes MainPanel. Each is built leaf-first: the updated control is
        ' made and added to the setting's UpdatedControls, then the setting goes into the
        ' manager's AjaxSettings. RadAjaxManager in the stubs only stores these settings.
        Dim checkHostSetting As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control10()
        __ctrl.Add(checkHostSetting)
        Dim operatingSystemsSetting As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control13()
        __ctrl.Add(operatingSystemsSetting)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim ajaxManager As New Global.Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = ajaxManager
        ' The page's stylesheet theme is applied before any property is set, so the values set
        ' after this line override the skin's values.
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        ' This is set as a raw attribute, not a typed property, and RadAjaxManager keeps it in its
        ' attribute dictionary. It repeats the one-hour value given to the script manager.
        DirectCast(ajaxManager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control9(ajaxManager.AjaxSettings)
        Me.__PageInspector_SetTraceData(New Object() {ajaxManager, Nothing, 3409, 690, False})
        Return ajaxManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4099, 74, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4273, 189, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim titleImage As New Image()
        Image2 = titleImage
        titleImage.ApplyStyleSheetSkin(Me)
        titleImage.ID = "Image2"
        titleImage.ImageUrl = "~/images/black-hosts-16.png"
        titleImage.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {titleImage, Nothing, 4462, 101, False})
        Return titleImage
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Add New Host</div> " & vbCrLf & "    <div class=""line"" style=""width: 150px;""></div>  " & vbCrLf & vbCrLf & "    To add a new Host, please fill in the details below." & vbCrLf & "    <br /><br />" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 4563, 163, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        ' The order in which tabs are added decides their indexes: Host Details is 0 and Notes is
        ' 1.
        tab.Text = "Host Details"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 4934, 53, False})
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Notes"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 5001, 46, False})
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(__ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim detailsTab As Global.Telerik.Web.UI.RadTab = __BuildControl__control20()
        __ctrl.Add(detailsTab)
        Dim notesTab As Global.Telerik.Web.UI.RadTab = __BuildControl__control21()
        __ctrl.Add(notesTab)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim tabStrip As New Global.Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = tabStrip
        tabStrip.ApplyStyleSheetSkin(Me)
        tabStrip.ID = "RadTabStrip1"
        tabStrip.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ' The tab strip is fixed at 792 pixels wide.
        tabStrip.Width = New Unit(792.0, UnitType.Pixel)
        ' Index 0 selects Host Details, the first tab that __BuildControl__control19 adds.
        tabStrip.SelectedIndex = 0
        ' The strip is linked to the multipage by an ID string, so tab clicks switch views only if
        ' a control has exactly the ID RadMultiPage1.
        tabStrip.MultiPageID = "RadMultiPage1"
        tabStrip.Skin = "Metro"
        ' Switching tabs runs no validators, so empty required fields don't block moving between
        ' tabs.
        tabStrip.CausesValidation = False
        __BuildControl__control19(tabStrip.Tabs)
        Me.__PageInspector_SetTraceData(New Object() {tabStrip, Nothing, 4726, 366, False})
        Return tabStrip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 5092, 8, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "     <!-- Beginning of Host Details Tab -->" & vbCrLf & vbCrLf & "         ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 5207, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As LiteralControl
        ' Opens the General Host Properties fieldset and its first label cell, which Label5 fills
        ' next.
        Dim literal As New LiteralControl(vbCrLf & "            <div style=""padding: 15px;"">" & vbCrLf & "                Please specify details for the Host as appropriate.<br /><br />" & vbCrLf & "                     " & vbCrLf & "               <table>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td>" & vbCrLf & "                    <table>" & vbCrLf & "                    <tr><td>" & vbCrLf & "                        <fieldset class=""fieldset1"" style=""width: 735px; margin-left: -5px;"">" & vbCrLf & "                        <legend>General Host Properties</legend>" & vbCrLf & "                             <div style=""padding-top: 10px; padding-left: 5px;"">" & vbCrLf & "                                <table>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""height: 25px; width: 150px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 5322, 706, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Label
        Dim hostNameLabel As New Label()
        Label5 = hostNameLabel
        hostNameLabel.ApplyStyleSheetSkin(Me)
        hostNameLabel.ID = "Label5"
        ' The asterisk marking Host Name as required is written by the literal that follows this
        ' label.
        hostNameLabel.Text = "Host Name:"
        Me.__PageInspector_SetTraceData(New Object() {hostNameLabel, Nothing, 6028, 68, False})
        Return hostNameLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As LiteralControl
        Dim literal As New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 6096, 172, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHostName() As TextBox
        Dim hostNameBox As New TextBox()
        HostName = hostNameBox
        hostNameBox.ApplyStyleSheetSkin(Me)
        hostNameBox.ID = "HostName"
        hostNameBox.Width = New Unit(550.0, UnitType.Pixel)
        ' MaxLength renders as the maxlength attribute, which only the browser enforces; server
        ' code sees whatever is posted.
        hostNameBox.MaxLength = 200
        ' Changing the text causes no postback; the onkeydown handler set below is what reacts to
        ' the field.
        hostNameBox.AutoPostBack = False
        ' Key codes 13 and 9 are Enter and Tab, so confirming or leaving the field calls
        ' clickCheckHostButton, which the page's script must define.
        DirectCast(hostNameBox, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13 || event.keyCode == 9) { clickCheckHostButton(); }")
        Me.__PageInspector_SetTraceData(New Object() {hostNameBox, Nothing, 6268, 194, False})
        Return hostNameBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As LiteralControl
        ' Ends the Host Name cell with its FQDN hint and opens the next row's label cell for
        ' TitleLabel.
        Dim literal As New LiteralControl("<br />" & vbCrLf & "                                            Fully Qualified Domain Name (FQDN) provides greater flexibility and performance, or NetBIOS name can be used if needed." & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""height: 25px; width: 150px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 6462, 406, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTitleLabel() As Label
        Dim titleText As New Label()
        TitleLabel = titleText
        titleText.ApplyStyleSheetSkin(Me)
        titleText.ID = "TitleLabel"
        titleText.Text = "Title:"
        Me.__PageInspector_SetTraceData(New Object() {titleText, Nothing, 6868, 68, False})
        Return titleText
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As LiteralControl
        ' Closes the Title label cell and opens the cell for the Title value.
        Dim literal As New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 6936, 136, True})
        Return literal
    End Function
End Class
End Namespace
