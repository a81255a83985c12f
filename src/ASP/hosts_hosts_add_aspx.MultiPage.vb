Namespace ASP
    Partial Public Class hosts_hosts_add_aspx
        Inherits Global.hosts_hosts_add

        ''' <summary>
        ''' Builds the layout text that ends the remote connection type cell and row, then opens a
        ''' new row with a 125-pixel, top-aligned cell. HostDetailsPage adds it just before Label7,
        ''' so the Port Number caption lands in that cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control163() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ' A LiteralControl writes its text exactly as given, with no encoding. The tags here
            ' are left open on purpose and only balance with the literals that follow in the same
            ' parent. Moving or dropping any one of these literals breaks the table structure of
            ' the whole tab.
            ctrl = New System.Web.UI.LiteralControl("       " & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""height: 25px; width: 125px; vertical-align: top;"">")

            ' Every builder in this class hands its control to the same tracing hook just before
            ' returning it. The last argument is True for each LiteralControl builder and False
            ' for each other control.
            Me.__PageInspector_SetTraceData(ctrl, Nothing, 27736, 226, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Creates the caption for the remote connection port box. HostDetailsPage places it in the
        ''' cell opened by the preceding literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlLabel7() As System.Web.UI.WebControls.Label
            Dim ctrl As System.Web.UI.WebControls.Label

            ctrl = New System.Web.UI.WebControls.Label

            ' The new Label is stored in the page member before it is configured, so page code can
            ' reach the same object through Label7 once building is done.
            Me.Label7 = ctrl

            ' The skin is applied before ID and Text are set. Any value the theme's skin gives
            ' these properties is therefore overwritten by the explicit settings below.
            Label7.ApplyStyleSheetSkin(Me)

            ctrl.ID = "Label7"

            ctrl.Text = "Port Number"

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 27962, 69, False)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the text that follows the Port Number caption. It is a red-class asterisk that
        ''' marks the field as required in the browser, then the markup that closes the caption cell
        ''' and opens the 25-pixel cell for the input.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control164() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ' The asterisk is only markup. Nothing in this builder enforces that a value is
            ' entered.
            ctrl = New System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""height: 25px;"">" & vbCrLf & "                                        ")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 28031, 185, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Creates the remote connection port input and keeps it in the page member
        ''' RemoteConnectionPortNumber so page code can read what the user typed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRemoteConnectionPortNumber() As System.Web.UI.WebControls.TextBox
            Dim ctrl As System.Web.UI.WebControls.TextBox

            ctrl = New System.Web.UI.WebControls.TextBox

            Me.RemoteConnectionPortNumber = ctrl

            ' As with the labels, the skin goes first so the width, length limit and postback
            ' setting below take precedence over it.
            RemoteConnectionPortNumber.ApplyStyleSheetSkin(Me)

            ctrl.ID = "RemoteConnectionPortNumber"

            ' A pixel Unit of 575.0 renders as a width of 575px on the input element.
            ctrl.Width = New System.Web.UI.WebControls.Unit(575.0R, System.Web.UI.WebControls.UnitType.Pixel)

            ' MaxLength becomes a maxlength attribute, so the browser stops typing at 100
            ' characters. The TextBox itself does not trim a longer posted value, and it accepts
            ' any text, not only digits.
            ctrl.MaxLength = 100

            ' Changing this box does not post the form. Its text reaches the server only when
            ' another control, such as the Save links, submits the page.
            ctrl.AutoPostBack = False

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 28216, 125, False)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the text after the port input: a line break, then closing tags for the cell, the
        ''' row and the whole table. The TelnetAlert div that follows is therefore rendered outside
        ''' that table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control165() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ctrl = New System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                            ")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 28341, 156, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the first child of TelnetAlert, a single line break. It puts vertical space
        ''' between the closed table and the warning icon.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control166() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ctrl = New System.Web.UI.LiteralControl("<br />")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 28578, 6, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Creates the warning icon inside TelnetAlert and keeps it in Image5.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlImage5() As System.Web.UI.WebControls.Image
            Dim ctrl As System.Web.UI.WebControls.Image

            ctrl = New System.Web.UI.WebControls.Image

            Me.Image5 = ctrl

            Image5.ApplyStyleSheetSkin(Me)

            ctrl.ID = "Image5"

            ' The leading "~/" is resolved against the application root when the image renders.
            ' The icon therefore loads correctly from pages at any folder depth.
            ctrl.ImageUrl = "~/images/red-info-16.png"

            ' Baseline alignment lines the bottom of the 16-pixel icon up with the baseline of the
            ' warning text that follows it.
            ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 28584, 98, False)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the warning text that follows the icon. It is the last of the three children of
        ''' TelnetAlert.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control167() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ' The two non-breaking-space entities are passed through unencoded, so the browser
            ' shows two fixed spaces between the icon and the sentence.
            ctrl = New System.Web.UI.LiteralControl("&nbsp;&nbsp;As Telnet traffic is unencrypted, it is recommended you avoid using Telnet for connectivity if possible.")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 28682, 116, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Telnet warning block: a div holding a line break, the icon and the sentence,
        ''' kept in TelnetAlert. The div is created hidden.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlTelnetAlert() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

            ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

            Me.TelnetAlert = ctrl

            ctrl.ID = "TelnetAlert"

            ' With Visible set to False, neither the div nor any of its three children is
            ' rendered. The children still exist in the control tree, so page code only has to set
            ' TelnetAlert.Visible to True to show the whole warning at once.
            ctrl.Visible = False

            ' The style is written as a raw attribute through IAttributeAccessor. The rendered div
            ' gets a 35-pixel left indent without a CssClass.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 35px;")

            ' Children are added through IParserAccessor, the same route the page parser uses, so
            ' they join the div's Controls in call order. They render as the break, then the icon,
            ' then the text.
            Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

            Dim ctrl1 As System.Web.UI.LiteralControl

            ctrl1 = Me.__BuildControl__control166

            parser.AddParsedSubObject(ctrl1)

            Dim ctrl2 As System.Web.UI.WebControls.Image

            ctrl2 = Me.__BuildControlImage5

            parser.AddParsedSubObject(ctrl2)

            Dim ctrl3 As System.Web.UI.LiteralControl

            ctrl3 = Me.__BuildControl__control167

            parser.AddParsedSubObject(ctrl3)

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 28497, 307, False)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the spacing between the hidden-or-shown Telnet warning and the Additional
        ''' Parameters caption. It is whitespace plus one line break, so the caption starts on a
        ''' fresh line in either case.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control168() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ctrl = New System.Web.UI.LiteralControl("                        " & vbCrLf & "                                <br />" & vbCrLf & "                                ")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 28804, 98, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Creates the caption for the extra parameters box and keeps it in Label8. Unlike the port
        ''' caption, it is not followed by a required-field asterisk.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlLabel8() As System.Web.UI.WebControls.Label
            Dim ctrl As System.Web.UI.WebControls.Label

            ctrl = New System.Web.UI.WebControls.Label

            Me.Label8 = ctrl

            Label8.ApplyStyleSheetSkin(Me)

            ctrl.ID = "Label8"

            ' The caption is plain text set after the skin is applied, so a skin cannot replace
            ' it.
            ctrl.Text = "Additional Parameters"

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 28902, 79, False)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a single line break after the Additional Parameters caption. The parameters box
        ''' below therefore sits on its own line rather than beside the caption.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control169() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ctrl = New System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                ")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 28981, 40, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Creates the free-text box for extra launcher parameters and keeps it in
        ''' RemoteConnectionParameters for page code to read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRemoteConnectionParameters() As System.Web.UI.WebControls.TextBox
            Dim ctrl As System.Web.UI.WebControls.TextBox

            ctrl = New System.Web.UI.WebControls.TextBox

            Me.RemoteConnectionParameters = ctrl

            RemoteConnectionParameters.ApplyStyleSheetSkin(Me)

            ctrl.ID = "RemoteConnectionParameters"

            ' At 705 pixels this box is wider than the 575-pixel port box, leaving more room for
            ' long command-line text.
            ctrl.Width = New System.Web.UI.WebControls.Unit(705.0R, System.Web.UI.WebControls.UnitType.Pixel)

            ' The browser stops input at 500 characters through the rendered maxlength attribute.
            ' The server-side TextBox does not cut longer posted text.
            ctrl.MaxLength = 500

            ' Typing here never posts the form by itself. The value is sent with the next postback
            ' from another control.
            ctrl.AutoPostBack = False

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 29021, 125, False)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the last child of HostDetailsPage. It is help text listing which values are
        ''' passed to the remote session launcher, followed by the closing tags for the div, the
        ''' fieldset and the nested tables opened earlier in the tab.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control170() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ' Because this literal closes every wrapper that the earlier literals opened, any new
            ' control added to the tab must go before it. Otherwise it would render outside the
            ' tab's layout.
            ctrl = New System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                The parameters below will be passed to the Passwordstate Remote Session Launcher, in an encrypted format. If the client you're using for Remote Sessions requires additional command line parameters to function, you can specify them above.<br /><br />" & vbCrLf & "                                <strong>Parameters Passed</strong> : Host Name, Port Number, UserName and Password" & vbCrLf & "                                <br /><br />" & vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>             " & vbCrLf & "            </div>" & vbCrLf & "        ")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 29146, 725, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Host Details tab and keeps it in HostDetailsPage. The method calls one
        ''' builder per child and appends each result in order, so the sequence of calls below is
        ''' exactly the order of the rendered form.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlHostDetailsPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As Telerik.Web.UI.RadPageView

            ctrl = New Telerik.Web.UI.RadPageView

            Me.HostDetailsPage = ctrl

            HostDetailsPage.ApplyStyleSheetSkin(Me)

            ctrl.ID = "HostDetailsPage"

            ' The tab's children are added through IParserAccessor, as a parsed page would add
            ' them, which appends each one to the page view's Controls.
            Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

            Dim ctrl1 As System.Web.UI.LiteralControl

            ' The children follow a steady pattern: a layout literal, a caption label, another
            ' literal, then the input for that caption. For example, Label5 precedes HostName, and
            ' Label16 precedes VirtualMachine. Each literal closes the cell before it and opens
            ' the next one, so the pattern must be kept when inserting fields.
            ctrl1 = Me.__BuildControl__control24

            parser.AddParsedSubObject(ctrl1)

            Dim ctrl2 As System.Web.UI.WebControls.Label

            ctrl2 = Me.__BuildControlLabel5

            parser.AddParsedSubObject(ctrl2)

            Dim ctrl3 As System.Web.UI.LiteralControl

            ctrl3 = Me.__BuildControl__control25

            parser.AddParsedSubObject(ctrl3)

            Dim ctrl4 As System.Web.UI.WebControls.TextBox

            ctrl4 = Me.__BuildControlHostName

            parser.AddParsedSubObject(ctrl4)

            Dim ctrl5 As System.Web.UI.LiteralControl

            ctrl5 = Me.__BuildControl__control26

            parser.AddParsedSubObject(ctrl5)

            Dim ctrl6 As System.Web.UI.WebControls.Label

            ctrl6 = Me.__BuildControlTitleLabel

            parser.AddParsedSubObject(ctrl6)

            Dim ctrl7 As System.Web.UI.LiteralControl

            ctrl7 = Me.__BuildControl__control27

            parser.AddParsedSubObject(ctrl7)

            Dim ctrl8 As System.Web.UI.WebControls.TextBox

            ctrl8 = Me.__BuildControlTitle

            parser.AddParsedSubObject(ctrl8)

            Dim ctrl9 As System.Web.UI.LiteralControl

            ctrl9 = Me.__BuildControl__control28

            parser.AddParsedSubObject(ctrl9)

            Dim ctrl10 As System.Web.UI.WebControls.Label

            ctrl10 = Me.__BuildControlLabel10

            parser.AddParsedSubObject(ctrl10)

            Dim ctrl11 As System.Web.UI.LiteralControl

            ctrl11 = Me.__BuildControl__control29

            parser.AddParsedSubObject(ctrl11)

            Dim ctrl12 As System.Web.UI.WebControls.TextBox

            ctrl12 = Me.__BuildControlTag

            parser.AddParsedSubObject(ctrl12)

            Dim ctrl13 As System.Web.UI.LiteralControl

            ctrl13 = Me.__BuildControl__control30

            parser.AddParsedSubObject(ctrl13)

            Dim ctrl14 As System.Web.UI.WebControls.Label

            ctrl14 = Me.__BuildControlLabel12

            parser.AddParsedSubObject(ctrl14)

            Dim ctrl15 As System.Web.UI.LiteralControl

            ctrl15 = Me.__BuildControl__control31

            parser.AddParsedSubObject(ctrl15)

            ' Sites, HostTypes and OperatingSystems are RadComboBox controls and are built by
            ' their own builders. They take the input slot of their captions exactly as the text
            ' boxes do.
            Dim ctrl16 As Telerik.Web.UI.RadComboBox

            ctrl16 = Me.__BuildControlSites

            parser.AddParsedSubObject(ctrl16)

            Dim ctrl17 As System.Web.UI.LiteralControl

            ctrl17 = Me.__BuildControl__control32

            parser.AddParsedSubObject(ctrl17)

            Dim ctrl18 As System.Web.UI.WebControls.Label

            ctrl18 = Me.__BuildControlLabel1

            parser.AddParsedSubObject(ctrl18)

            Dim ctrl19 As System.Web.UI.LiteralControl

            ctrl19 = Me.__BuildControl__control33

            parser.AddParsedSubObject(ctrl19)

            Dim ctrl20 As Telerik.Web.UI.RadComboBox

            ctrl20 = Me.__BuildControlHostTypes

            parser.AddParsedSubObject(ctrl20)

            Dim ctrl21 As System.Web.UI.LiteralControl

            ctrl21 = Me.__BuildControl__control34

            parser.AddParsedSubObject(ctrl21)

            Dim ctrl22 As System.Web.UI.WebControls.Label

            ctrl22 = Me.__BuildControlLabel3

            parser.AddParsedSubObject(ctrl22)

            Dim ctrl23 As System.Web.UI.LiteralControl

            ctrl23 = Me.__BuildControl__control35

            parser.AddParsedSubObject(ctrl23)

            Dim ctrl24 As Telerik.Web.UI.RadComboBox

            ctrl24 = Me.__BuildControlOperatingSystems

            parser.AddParsedSubObject(ctrl24)

            Dim ctrl25 As System.Web.UI.LiteralControl

            ctrl25 = Me.__BuildControl__control36

            parser.AddParsedSubObject(ctrl25)

            Dim ctrl26 As System.Web.UI.WebControls.Label

            ctrl26 = Me.__BuildControlLabel13

            parser.AddParsedSubObject(ctrl26)

            Dim ctrl27 As System.Web.UI.LiteralControl

            ctrl27 = Me.__BuildControl__control37

            parser.AddParsedSubObject(ctrl27)

            Dim ctrl28 As System.Web.UI.WebControls.TextBox

            ctrl28 = Me.__BuildControlInternalIP

            parser.AddParsedSubObject(ctrl28)

            Dim ctrl29 As System.Web.UI.LiteralControl

            ctrl29 = Me.__BuildControl__control38

            parser.AddParsedSubObject(ctrl29)

            Dim ctrl30 As System.Web.UI.WebControls.Label

            ctrl30 = Me.__BuildControlLabel14

            parser.AddParsedSubObject(ctrl30)

            Dim ctrl31 As System.Web.UI.LiteralControl

            ctrl31 = Me.__BuildControl__control39

            parser.AddParsedSubObject(ctrl31)

            Dim ctrl32 As System.Web.UI.WebControls.TextBox

            ctrl32 = Me.__BuildControlExternalIP

            parser.AddParsedSubObject(ctrl32)

            Dim ctrl33 As System.Web.UI.LiteralControl

            ctrl33 = Me.__BuildControl__control40

            parser.AddParsedSubObject(ctrl33)

            Dim ctrl34 As System.Web.UI.WebControls.Label

            ctrl34 = Me.__BuildControlLabel15

            parser.AddParsedSubObject(ctrl34)

            Dim ctrl35 As System.Web.UI.LiteralControl

            ctrl35 = Me.__BuildControl__control41

            parser.AddParsedSubObject(ctrl35)

            Dim ctrl36 As System.Web.UI.WebControls.TextBox

            ctrl36 = Me.__BuildControlMACAddress

            parser.AddParsedSubObject(ctrl36)

            Dim ctrl37 As System.Web.UI.LiteralControl

            ctrl37 = Me.__BuildControl__control42

            parser.AddParsedSubObject(ctrl37)

            Dim ctrl38 As System.Web.UI.WebControls.Label

            ctrl38 = Me.__BuildControlLabel16

            parser.AddParsedSubObject(ctrl38)

            Dim ctrl39 As System.Web.UI.LiteralControl

            ctrl39 = Me.__BuildControl__control43

            parser.AddParsedSubObject(ctrl39)

            ' VirtualMachine and VirtualMachineType use RadioButtonList, and DatabaseServerType
            ' uses CheckBoxList. The literal after each one has a higher builder number than the
            ' one before it.
            Dim ctrl40 As System.Web.UI.WebControls.RadioButtonList

            ctrl40 = Me.__BuildControlVirtualMachine

            parser.AddParsedSubObject(ctrl40)

            Dim ctrl41 As System.Web.UI.LiteralControl

            ctrl41 = Me.__BuildControl__control47

            parser.AddParsedSubObject(ctrl41)

            Dim ctrl42 As System.Web.UI.WebControls.Label

            ctrl42 = Me.__BuildControlLabel17

            parser.AddParsedSubObject(ctrl42)

            Dim ctrl43 As System.Web.UI.LiteralControl

            ctrl43 = Me.__BuildControl__control48

            parser.AddParsedSubObject(ctrl43)

            Dim ctrl44 As System.Web.UI.WebControls.RadioButtonList

            ctrl44 = Me.__BuildControlVirtualMachineType

            parser.AddParsedSubObject(ctrl44)

            Dim ctrl45 As System.Web.UI.LiteralControl

            ctrl45 = Me.__BuildControl__control56

            parser.AddParsedSubObject(ctrl45)

            Dim ctrl46 As System.Web.UI.WebControls.Label

            ctrl46 = Me.__BuildControlLabel4

            parser.AddParsedSubObject(ctrl46)

            Dim ctrl47 As System.Web.UI.LiteralControl

            ctrl47 = Me.__BuildControl__control57

            parser.AddParsedSubObject(ctrl47)

            Dim ctrl48 As System.Web.UI.WebControls.CheckBoxList

            ctrl48 = Me.__BuildControlDatabaseServerType

            parser.AddParsedSubObject(ctrl48)

            Dim ctrl49 As System.Web.UI.LiteralControl

            ctrl49 = Me.__BuildControl__control62

            parser.AddParsedSubObject(ctrl49)

            Dim ctrl50 As System.Web.UI.WebControls.Label

            ctrl50 = Me.__BuildControlLabel9

            parser.AddParsedSubObject(ctrl50)

            Dim ctrl51 As System.Web.UI.LiteralControl

            ctrl51 = Me.__BuildControl__control63

            parser.AddParsedSubObject(ctrl51)

            Dim ctrl52 As System.Web.UI.WebControls.TextBox

            ctrl52 = Me.__BuildControlSQLInstanceName

            parser.AddParsedSubObject(ctrl52)

            Dim ctrl53 As System.Web.UI.LiteralControl

            ctrl53 = Me.__BuildControl__control64

            parser.AddParsedSubObject(ctrl53)

            Dim ctrl54 As System.Web.UI.WebControls.Label

            ctrl54 = Me.__BuildControlLabel2

            parser.AddParsedSubObject(ctrl54)

            Dim ctrl55 As System.Web.UI.LiteralControl

            ctrl55 = Me.__BuildControl__control65

            parser.AddParsedSubObject(ctrl55)

            Dim ctrl56 As System.Web.UI.WebControls.TextBox

            ctrl56 = Me.__BuildControlDatabasePortNumber

            parser.AddParsedSubObject(ctrl56)

            Dim ctrl57 As System.Web.UI.LiteralControl

            ctrl57 = Me.__BuildControl__control66

            parser.AddParsedSubObject(ctrl57)

            Dim ctrl58 As System.Web.UI.WebControls.Label

            ctrl58 = Me.__BuildControlLabel11

            parser.AddParsedSubObject(ctrl58)

            Dim ctrl59 As System.Web.UI.LiteralControl

            ctrl59 = Me.__BuildControl__control67

            parser.AddParsedSubObject(ctrl59)

            ' One caption, Label11, is followed by two combo boxes, HeartbeatHour and
            ' HeartbeatMinute, joined by a literal. This row is the only place in the tab where
            ' one caption serves two inputs.
            Dim ctrl60 As Telerik.Web.UI.RadComboBox

            ctrl60 = Me.__BuildControlHeartbeatHour

            parser.AddParsedSubObject(ctrl60)

            Dim ctrl61 As System.Web.UI.LiteralControl

            ctrl61 = Me.__BuildControl__control93

            parser.AddParsedSubObject(ctrl61)

            Dim ctrl62 As Telerik.Web.UI.RadComboBox

            ctrl62 = Me.__BuildControlHeartbeatMinute

            parser.AddParsedSubObject(ctrl62)

            Dim ctrl63 As System.Web.UI.LiteralControl

            ctrl63 = Me.__BuildControl__control155

            parser.AddParsedSubObject(ctrl63)

            Dim ctrl64 As System.Web.UI.WebControls.Label

            ctrl64 = Me.__BuildControlLabel6

            parser.AddParsedSubObject(ctrl64)

            Dim ctrl65 As System.Web.UI.LiteralControl

            ctrl65 = Me.__BuildControl__control156

            parser.AddParsedSubObject(ctrl65)

            ' From here on, the remote connection part of the tab follows: connection type, then
            ' port number, then the Telnet warning, then extra parameters. The warning sits
            ' directly after the port row.
            Dim ctrl66 As System.Web.UI.WebControls.RadioButtonList

            ctrl66 = Me.__BuildControlRemoteConnectionType

            parser.AddParsedSubObject(ctrl66)

            Dim ctrl67 As System.Web.UI.LiteralControl

            ctrl67 = Me.__BuildControl__control163

            parser.AddParsedSubObject(ctrl67)

            Dim ctrl68 As System.Web.UI.WebControls.Label

            ctrl68 = Me.__BuildControlLabel7

            parser.AddParsedSubObject(ctrl68)

            Dim ctrl69 As System.Web.UI.LiteralControl

            ctrl69 = Me.__BuildControl__control164

            parser.AddParsedSubObject(ctrl69)

            Dim ctrl70 As System.Web.UI.WebControls.TextBox

            ctrl70 = Me.__BuildControlRemoteConnectionPortNumber

            parser.AddParsedSubObject(ctrl70)

            Dim ctrl71 As System.Web.UI.LiteralControl

            ctrl71 = Me.__BuildControl__control165

            parser.AddParsedSubObject(ctrl71)

            ' TelnetAlert is added even though it starts hidden. Keeping it in the tree lets page
            ' code show it without rebuilding anything.
            Dim ctrl72 As System.Web.UI.HtmlControls.HtmlGenericControl

            ctrl72 = Me.__BuildControlTelnetAlert

            parser.AddParsedSubObject(ctrl72)

            Dim ctrl73 As System.Web.UI.LiteralControl

            ctrl73 = Me.__BuildControl__control168

            parser.AddParsedSubObject(ctrl73)

            Dim ctrl74 As System.Web.UI.WebControls.Label

            ctrl74 = Me.__BuildControlLabel8

            parser.AddParsedSubObject(ctrl74)

            Dim ctrl75 As System.Web.UI.LiteralControl

            ctrl75 = Me.__BuildControl__control169

            parser.AddParsedSubObject(ctrl75)

            Dim ctrl76 As System.Web.UI.WebControls.TextBox

            ctrl76 = Me.__BuildControlRemoteConnectionParameters

            parser.AddParsedSubObject(ctrl76)

            ' This literal must stay last, since it closes the tab's layout, as described in its
            ' builder.
            Dim ctrl77 As System.Web.UI.LiteralControl

            ctrl77 = Me.__BuildControl__control170

            parser.AddParsedSubObject(ctrl77)

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 5265, 24628, False)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the text between the two page views. It holds HTML comments marking the end of
        ''' the Host Details tab and the start of the Notes tab.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control171() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ' The comments are part of the literal text, so they are sent to the browser and
            ' appear in the page source.
            ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Host Details Tab -->" & vbCrLf & vbCrLf & "        <!-- Beginning of Notes Tab -->" & vbCrLf & "         ")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 29893, 98, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the opening of the Notes tab: a div with 15-pixel padding and a one-line
        ''' instruction, followed by two line breaks before the text area.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control172() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ctrl = New System.Web.UI.LiteralControl(vbCrLf & "            <div style=""padding: 15px;"">" & vbCrLf & "                Please specify any notes for this Host.<br /><br />" & vbCrLf & "                ")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 30042, 129, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Creates the notes input and keeps it in Notes. It is the only multi-line input built in
        ''' this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlNotes() As System.Web.UI.WebControls.TextBox
            Dim ctrl As System.Web.UI.WebControls.TextBox

            ctrl = New System.Web.UI.WebControls.TextBox

            Me.Notes = ctrl

            Notes.ApplyStyleSheetSkin(Me)

            ctrl.ID = "Notes"

            ' Rows has an effect only in multi-line mode. The MultiLine setting below makes the
            ' box render as a textarea that is 20 rows tall.
            ctrl.Rows = 20

            ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine

            ' No MaxLength is set for this box, so its length is bounded only by what the request
            ' accepts.
            ctrl.Width = New System.Web.UI.WebControls.Unit(750.0R, System.Web.UI.WebControls.UnitType.Pixel)

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 30171, 114, False)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the text that closes the padded div opened by the first Notes literal. It is the
        ''' last child of NotesPage.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control173() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            </div>" & vbCrLf & "        ")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 30285, 32, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Notes tab and keeps it in NotesPage. Its three children are the opening
        ''' literal, the Notes box and the closing literal, appended in that order so the div wraps
        ''' the text area.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlNotesPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As Telerik.Web.UI.RadPageView

            ctrl = New Telerik.Web.UI.RadPageView

            Me.NotesPage = ctrl

            NotesPage.ApplyStyleSheetSkin(Me)

            ctrl.ID = "NotesPage"

            ' The same IParserAccessor route is used here as in the Host Details tab, so the order
            ' of the three calls below decides the render order.
            Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

            Dim ctrl1 As System.Web.UI.LiteralControl

            ctrl1 = Me.__BuildControl__control172

            parser.AddParsedSubObject(ctrl1)

            Dim ctrl2 As System.Web.UI.WebControls.TextBox

            ctrl2 = Me.__BuildControlNotes

            parser.AddParsedSubObject(ctrl2)

            Dim ctrl3 As System.Web.UI.LiteralControl

            ctrl3 = Me.__BuildControl__control173

            parser.AddParsedSubObject(ctrl3)

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 29991, 348, False)

            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control174() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        <!-- End of Notes Tab -->" & vbCrLf & vbCrLf & "     ")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 30339, 44, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the tab container and keeps it in RadMultiPage1. It assembles a leading literal,
        ''' the Host Details page view, a separating literal, the Notes page view and a trailing
        ''' literal, in that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim ctrl As Telerik.Web.UI.RadMultiPage

            ctrl = New Telerik.Web.UI.RadMultiPage

            Me.RadMultiPage1 = ctrl

            RadMultiPage1.ApplyStyleSheetSkin(Me)

            ctrl.ID = "RadMultiPage1"

            ' SelectedIndex 0 picks the first page view added below, HostDetailsPage, so that tab
            ' shows when the page first loads. NotesPage is the second page view, index 1.
            ctrl.SelectedIndex = 0

            ' The container is 790 pixels wide. The button table built after it is 794 pixels
            ' wide, so the Save links line up with the right edge of the tabs.
            ctrl.Width = New System.Web.UI.WebControls.Unit(790.0R, System.Web.UI.WebControls.UnitType.Pixel)

            ctrl.CssClass = "multiPage"

            Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

            Dim ctrl1 As System.Web.UI.LiteralControl

            ctrl1 = Me.__BuildControl__control23

            parser.AddParsedSubObject(ctrl1)

            Dim ctrl2 As Telerik.Web.UI.RadPageView

            ' Building HostDetailsPage here also runs every field builder it calls. All host
            ' detail members are therefore set once this line returns.
            ctrl2 = Me.__BuildControlHostDetailsPage

            parser.AddParsedSubObject(ctrl2)

            Dim ctrl3 As System.Web.UI.LiteralControl

            ctrl3 = Me.__BuildControl__control171

            parser.AddParsedSubObject(ctrl3)

            Dim ctrl4 As Telerik.Web.UI.RadPageView

            ' NotesPage is added after the separator literal, so it follows HostDetailsPage among
            ' the container's children.
            ctrl4 = Me.__BuildControlNotesPage

            parser.AddParsedSubObject(ctrl4)

            Dim ctrl5 As System.Web.UI.LiteralControl

            ctrl5 = Me.__BuildControl__control174

            parser.AddParsedSubObject(ctrl5)

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 5100, 25306, False)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the markup after the tab container: a borderless 794-pixel table with 8 pixels of
        ''' top padding and a right-aligned cell. The two links that follow are placed in that cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control175() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ' The cell is left open here, with the Save links and the whitespace literals between
            ' them filling it next.
            ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        " & vbCrLf & "        <table style=""border: 0px; width: 794px; padding-top: 8px;"">" & vbCrLf & "        <tr>" & vbCrLf & "            <td style=""text-align: right;"">" & vbCrLf & "                ")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 30406, 157, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Creates the Save link and keeps it in SaveButton. A LinkButton renders as an anchor that
        ''' posts the form back when clicked.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlSaveButton() As System.Web.UI.WebControls.LinkButton
            Dim ctrl As System.Web.UI.WebControls.LinkButton

            ctrl = New System.Web.UI.WebControls.LinkButton

            Me.SaveButton = ctrl

            SaveButton.ApplyStyleSheetSkin(Me)

            ctrl.ID = "SaveButton"

            ' stLink2 is the same class given to the Save & Add Another link, so both links share
            ' one style.
            ctrl.CssClass = "stLink2"

            ctrl.Text = "Save"

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 30563, 95, False)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a line break and indentation between the two links. In the browser this
        ''' whitespace collapses to one space, which keeps the two links from touching.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control176() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                ")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 30658, 18, True)

            Return ctrl
        End Function

        ''' <summary>
        ''' Creates the second submit link and keeps it in SaveAddButton. It sits beside the Save
        ''' link in the right-aligned cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlSaveAddButton() As System.Web.UI.WebControls.LinkButton
            Dim ctrl As System.Web.UI.WebControls.LinkButton

            ctrl = New System.Web.UI.WebControls.LinkButton

            Me.SaveAddButton = ctrl

            SaveAddButton.ApplyStyleSheetSkin(Me)

            ctrl.ID = "SaveAddButton"

            ctrl.CssClass = "stLink2"

            ' A LinkButton writes its Text as inner markup without encoding. The browser still
            ' shows the lone ampersand followed by a space as a literal "&".
            ctrl.Text = "Save & Add Another"

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 30676, 112, False)

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the whitespace that follows the second link. It is a line break and indentation
        ''' only, so it has no visible effect beyond what the browser collapses.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control177() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl

            ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                ")

            Me.__PageInspector_SetTraceData(ctrl, Nothing, 30788, 18, True)

            Return ctrl
        End Function

    End Class
End Namespace
