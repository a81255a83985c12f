Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class hosts_hosts_add_aspx
    Inherits Global.hosts_hosts_add

    ''' <summary>
    ''' Builds the Cancel link and stores it in the page's CancelButton field so the code-behind can
    ''' reach it. MainPanel adds it as its twelfth child, after the save-and-add link and its spacer
    ''' literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim button As LinkButton = New LinkButton()
        CancelButton = button
        ' The skin is applied before the ID and the other properties are set, so the explicit
        ' values below override anything the theme supplies for a LinkButton.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CancelButton"
        button.CssClass = "stLink2"
        button.Text = "Cancel"
        ' Without this, clicking Cancel would run the page validators, and a blank Host Name would
        ' stop the user from leaving the form.
        button.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 30806, 124, False})
        Return button
    End Function

    ''' <summary>
    ''' Closing markup for the cell, row, table and two divs of the layout inside MainPanel. It is
    ''' the panel's last child, so it has to stay after the Cancel link or the HTML nesting breaks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "         </tr>" & vbCrLf & "        </table>" & vbCrLf & "        </div>" & vbCrLf & "            </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30930, 99, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the ajax panel that fills its container at 100% width and height. Its children are
    ''' attached in markup order, and that order is also the render order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As RadAjaxPanel
        Dim panel As RadAjaxPanel = New RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        panel.Width = New Unit(100.0R, UnitType.Percentage)
        panel.Height = New Unit(100.0R, UnitType.Percentage)
        panel.CssClass = "mainPanel"
        ' AddParsedSubObject is the hook the page parser uses to attach children, so each control
        ' accepts literal text and server controls the way it would when parsed from markup.
        Dim parser As IParserAccessor = panel
        ' Literal builders and control builders alternate so that the raw HTML between the server
        ' tags is kept. Reordering these calls reorders the rendered page.
        parser.AddParsedSubObject(__BuildControl__control17())
        parser.AddParsedSubObject(__BuildControlImage2())
        parser.AddParsedSubObject(__BuildControl__control18())
        parser.AddParsedSubObject(__BuildControlRadTabStrip1())
        parser.AddParsedSubObject(__BuildControl__control22())
        parser.AddParsedSubObject(__BuildControlRadMultiPage1())
        parser.AddParsedSubObject(__BuildControl__control175())
        parser.AddParsedSubObject(__BuildControlSaveButton())
        parser.AddParsedSubObject(__BuildControl__control176())
        parser.AddParsedSubObject(__BuildControlSaveAddButton())
        parser.AddParsedSubObject(__BuildControl__control177())
        parser.AddParsedSubObject(__BuildControlCancelButton())
        parser.AddParsedSubObject(__BuildControl__control178())
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 4173, 26879, False})
        Return panel
    End Function

    ''' <summary>
    ''' Closes the div that wraps MainPanel. It must be added right after the panel in form1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31052, 28, True})
        Return literal
    End Function

    ''' <summary>
    ''' The link is hidden with an inline style rather than Visible=False. It is therefore still
    ''' rendered into the page and can post back when triggered from script, even though the user
    ''' never sees its "Logon" text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckHostButton() As LinkButton
        Dim button As LinkButton = New LinkButton()
        CheckHostButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CheckHostButton"
        button.Text = "Logon"
        ' Its postback skips validation, so it can fire while the required fields are still empty.
        button.CausesValidation = False
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 31080, 115, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31195, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' With Display set to None, nothing renders inline. The error message reaches the user only
    ''' through ValidationSummary1. ControlToValidate must name a control ID in the same naming
    ''' container, or ASP.NET throws when the validator is checked.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator1"
        validator.ControlToValidate = "HostName"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Host Name is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 31205, 190, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31395, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' This validator is paired with RegularExpressionValidator2 because a regular-expression
    ''' validator treats an empty value as valid. This one is what rejects a blank port.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator2 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator2"
        validator.ControlToValidate = "RemoteConnectionPortNumber"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Remote Connection Port Number is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 31405, 228, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31633, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' The pattern must match the whole value. "3389" passes, while "-1" and "33a" fail, because
    ''' the minus sign and the letter are not digits. An empty value is left to
    ''' RequiredFieldValidator2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator2() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator2 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator2"
        validator.ControlToValidate = "RemoteConnectionPortNumber"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the Remote Connection Port Number field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 31643, 303, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31946, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Uses the same whole-value digits check as the remote port, applied to DatabasePortNumber. An
    ''' empty value passes this validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator1() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator1"
        validator.ControlToValidate = "DatabasePortNumber"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the Database Port Number field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 31956, 286, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32242, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' ShowMessageBox is on and ShowSummary is off, so the errors from the four Display=None
    ''' validators on this form appear only as a client-side alert box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim summary As ValidationSummary = New ValidationSummary()
        ValidationSummary1 = summary
        summary.ApplyStyleSheetSkin(Me)
        summary.ID = "ValidationSummary1"
        summary.Height = New Unit(67.0R, UnitType.Pixel)
        summary.ShowMessageBox = True
        summary.ShowSummary = False
        Me.__PageInspector_SetTraceData(New Object() {summary, Nothing, 32252, 120, False})
        Return summary
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32372, 16, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the form. RadScriptManager1 is added ahead of the ajax manager and MainPanel, which
    ''' depend on it. The hidden check link, the validators and the summary come after the panel and
    ''' sit outside its ajax updates.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As HtmlForm = New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(__BuildControl__control7())
        parser.AddParsedSubObject(__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(__BuildControl__control8())
        parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(__BuildControl__control16())
        parser.AddParsedSubObject(__BuildControlMainPanel())
        parser.AddParsedSubObject(__BuildControl__control179())
        parser.AddParsedSubObject(__BuildControlCheckHostButton())
        parser.AddParsedSubObject(__BuildControl__control180())
        parser.AddParsedSubObject(__BuildControlRequiredFieldValidator1())
        parser.AddParsedSubObject(__BuildControl__control181())
        parser.AddParsedSubObject(__BuildControlRequiredFieldValidator2())
        parser.AddParsedSubObject(__BuildControl__control182())
        parser.AddParsedSubObject(__BuildControlRegularExpressionValidator2())
        parser.AddParsedSubObject(__BuildControl__control183())
        parser.AddParsedSubObject(__BuildControlRegularExpressionValidator1())
        parser.AddParsedSubObject(__BuildControl__control184())
        parser.AddParsedSubObject(__BuildControlValidationSummary1())
        parser.AddParsedSubObject(__BuildControl__control185())
        Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 3246, 29149, False})
        Return form
    End Function

    ''' <summary>
    ''' Closes body and html. As the last top-level child, it has to remain the final call in
    ''' __BuildControlTree.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32395, 22, True})
        Return literal
    End Function

    ''' <summary>
    ''' View state is encrypted whether or not any control asks for it. InitializeCulture runs
    ''' before any control is built, so culture-sensitive values are set up under the request's
    ''' culture.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As hosts_hosts_add_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim parser As IParserAccessor = __ctrl
        ' The top-level order is: leading literal, head, spacer, form, trailing literal. This
        ' mirrors the document structure from the doctype to the closing html tag.
        parser.AddParsedSubObject(__BuildControl__control2())
        parser.AddParsedSubObject(__BuildControlHead1())
        parser.AddParsedSubObject(__BuildControl__control6())
        parser.AddParsedSubObject(__BuildControlform1())
        parser.AddParsedSubObject(__BuildControl__control186())
    End Sub

    ''' <summary>
    ''' The base initialization runs first, then the string resource pointer is registered and the
    ''' control tree is built. After that the file dependencies are recorded, and request validation
    ''' is armed last.
    ''' </summary>
    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ' Marks the form, query string and cookie collections for validation. Potentially
        ' dangerous input then raises an exception when those collections are read later in the
        ' request.
        Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Returns a fixed constant. It must stay stable for the compiled page type.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -532205454
    End Function

    ''' <summary>
    ''' Adds nothing; the request passes straight to the base page handler.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
