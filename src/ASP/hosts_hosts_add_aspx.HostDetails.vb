Namespace ASP
    Partial Public Class hosts_hosts_add_aspx
        Inherits Global.hosts_hosts_add

        ''' <summary>
        ''' Creates the optional display-title textbox, stores it in the page's Title member and
        ''' sets its width, length limit and postback behaviour before handing the same instance
        ''' back to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlTitle() As Global.System.Web.UI.WebControls.TextBox
            Dim ctrl As Global.System.Web.UI.WebControls.TextBox
            ' Each call makes a fresh TextBox, so calling this twice would leave Title pointing at
            ' the second instance only.
            ctrl = New Global.System.Web.UI.WebControls.TextBox

            ' The member is assigned before any property is set, so page code that reads Title
            ' works with this exact object. After postback data is loaded, its Text holds what the
            ' user entered.
            Me.Title = ctrl

            ' The stylesheet skin is applied first so that the explicit settings below override
            ' any width or length the theme supplies. Moving this call after them would let the
            ' skin win instead.
            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "Title"
            ' Text boxes on this form are 550 pixels wide, while the combo boxes further down are
            ' 555 pixels.
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(550.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' The limit is rendered as the input's maxlength attribute, so the browser stops
            ' typing at 200 characters. The server-side Text property is not trimmed by this
            ' setting.
            ctrl.MaxLength = 200
            ' Editing the title never submits the page by itself. Its value reaches the server
            ' with whatever postback another control starts.
            ctrl.AutoPostBack = False
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7072, 104, False})

            ' The returned object is the one stored in Title, so a change made through either
            ' reference affects a single control.
            Return ctrl
        End Function

        ''' <summary>
        ''' Emits static markup that finishes the title's value cell with a hint about the
        ''' navigation tree, closes that row, and opens a 150-pixel, top-aligned label cell for the
        ''' next row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control28() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            ' __ctrl is a second variable for the same LiteralControl. Setting Text through it
            ' changes the object that is later returned as ctrl.
            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                            If the Title field has a value, this will be displayed in the Hosts Navigation Tree instead." &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    </tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    <tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px; width: 150px; vertical-align: top;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7176, 373, True})

            ' The cell opened at the end of this markup stays open for the label that follows, and
            ' the next literal supplies its closing tag. Reordering these builders would break the
            ' table nesting.
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the Tag row and stores it in Label10. The ID and member name stay
        ''' Label10 whatever caption text is shown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLabel10() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label
            ctrl = New Global.System.Web.UI.WebControls.Label

            Me.Label10 = ctrl

            ' The skin goes on before the caption is assigned, so an explicit Text always replaces
            ' anything the theme provides.
            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "Label10"
            ' The colon is part of the caption string itself and is not added by any markup around
            ' it.
            ctrl.Text = "Tag:"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7549, 63, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the Tag caption cell and opens the top-aligned value cell that receives the Tag
        ''' textbox. The pair of literals around the label keeps each row at exactly two cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control29() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px; vertical-align: top;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7612, 136, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Tag textbox and publishes it through the Tag member in the same order as the
        ''' title box: assign the member, apply the skin, then set properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlTag() As Global.System.Web.UI.WebControls.TextBox
            Dim ctrl As Global.System.Web.UI.WebControls.TextBox
            ctrl = New Global.System.Web.UI.WebControls.TextBox

            ' From this point, page code reading Tag sees this instance, including any posted
            ' text.
            Me.Tag = ctrl

            ' Applied before the explicit width and limit, so those two values hold even if the
            ' theme defines others.
            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "Tag"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(550.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Allows 1000 characters, five times the title limit of 200, which suits the free-form
            ' tag text. According to the hint rendered beside this box, the tag also appears in
            ' host search results.
            ctrl.MaxLength = 1000
            ' As with the title, entering a tag does not trigger a postback.
            ctrl.AutoPostBack = False
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7748, 103, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the Tag hint, closes the Tag row, and opens the caption cell for the site row. That
        ''' cell is 200 pixels wide and not top-aligned, unlike the 150-pixel caption cells used for
        ''' most later rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control30() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            ' Same aliasing as in the other literals: both variables point at one object.
            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                            Can be any descriptive Tag you want, which is also included in Host search results." &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    </tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    <tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    <td style=""height: 25px; width: 200px;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7851, 339, True})

            ' The opened cell is left for the Site Location caption, and the next literal closes
            ' it.
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the site selector and stores it in Label12. Unlike most other
        ''' captions here, its text has no trailing colon.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLabel12() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label
            ctrl = New Global.System.Web.UI.WebControls.Label

            Me.Label12 = ctrl

            ' Skin application comes first, as in every control builder on this page.
            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "Label12"
            ctrl.Text = "Site Location"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8190, 72, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the site caption cell and opens the value cell for the combo box. The trailing
        ''' spaces only indent the rendered page source and do not affect layout.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control31() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px;"">" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                             "
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8262, 162, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Configures the searchable drop-down for choosing a site. It is stored in Sites so page
        ''' code can fill its items and read the choice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlSites() As Global.Telerik.Web.UI.RadComboBox
            Dim ctrl As Global.Telerik.Web.UI.RadComboBox
            ctrl = New Global.Telerik.Web.UI.RadComboBox

            ' Assigned before configuration, so anything that reads Sites later works with this
            ' single control.
            Me.Sites = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "Sites"
            ' "Metro" picks one of the control library's built-in visual skins. This is separate
            ' from the ASP.NET stylesheet skin applied just above.
            ctrl.Skin = "Metro"
            ' The box is 555 pixels, five wider than the text boxes above it.
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(555.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Caps the open list at 300 pixels, so a long site list scrolls inside the drop-down
            ' instead of stretching down the page.
            ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Matches the 555-pixel box width, so the open list lines up exactly under the input.
            ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(555.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Keeps each item on one line instead of wrapping long site names across several lines
            ' inside the 555-pixel list.
            ctrl.NoWrap = True
            ' Typing narrows the list to items whose text contains the typed characters anywhere.
            ' For example, typing "ab" keeps an item named "Lab 2" and hides one named "Office".
            ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
            ' Typed text serves only as a filter. The value the page reads is always one of the
            ' listed items, never free text.
            ctrl.AllowCustomText = False
            ' With this off, the first matching item is not highlighted or auto-completed while
            ' the user types.
            ctrl.MarkFirstMatch = False
            ' These three strings are JavaScript function names, not code. Each must match a
            ' function available in the browser when the event fires. The same three names are
            ' reused on HostTypes and OperatingSystems, so one set of client functions serves all
            ' three boxes.
            ctrl.OnClientFocus = "OnClientFocus"
            ctrl.OnClientItemsRequested = "onItemsRequested"
            ' Renaming any of these client functions without updating these strings makes the
            ' control fail to find its handler.
            ctrl.OnClientDropDownClosing = "onDropDownClosing"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8424, 486, False})

            ' Unlike the two selectors that follow, this box has no AutoPostBack, so choosing a
            ' site does not contact the server.
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the site value cell and row, then opens a 150-pixel caption cell for the host
        ''' type row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control32() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    </tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    <tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px; width: 150px;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8910, 214, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the "Host Type:" caption in Label1. The required-field marker after it comes from
        ''' the next literal, not from this label.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label
            ctrl = New Global.System.Web.UI.WebControls.Label

            Me.Label1 = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "Label1"
            ' Only the caption text is set here. Width and style come from the skin, if any.
            ctrl.Text = "Host Type:"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9124, 68, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' The span with class requiredField draws an asterisk next to the caption. It is markup
        ''' only and does not enforce a value. The literal then closes the caption cell and opens
        ''' the value cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control33() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = "<span class=""requiredField"">*</span>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9192, 151, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the host type selector with the same sizing and client handlers as Sites. It also
        ''' posts back on change and runs an extra client function when the selection changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlHostTypes() As Global.Telerik.Web.UI.RadComboBox
            Dim ctrl As Global.Telerik.Web.UI.RadComboBox
            ctrl = New Global.Telerik.Web.UI.RadComboBox

            ' Page code reads the chosen host type through HostTypes, so this assignment must stay
            ' before any use of that member.
            Me.HostTypes = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "HostTypes"
            ' Uses the same built-in Metro look as the site selector, so the boxes match visually.
            ctrl.Skin = "Metro"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(555.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Choosing a host type submits the page right away, letting server code react before
            ' the rest of the form is complete.
            ctrl.AutoPostBack = True
            ' That postback skips all validators. Without this, a half-filled form could block the
            ' postback with validation errors on other required fields.
            ctrl.CausesValidation = False
            ' Same containment filter as the site box: typed text keeps only items that include it
            ' somewhere in their text.
            ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
            ctrl.AllowCustomText = False
            ctrl.MarkFirstMatch = False
            ctrl.OnClientFocus = "OnClientFocus"
            ctrl.OnClientItemsRequested = "onItemsRequested"
            ctrl.OnClientDropDownClosing = "onDropDownClosing"
            ' hostTypeChanged is an extra browser-side function that runs when the selection
            ' changes. The operating system box below has no such hook.
            ctrl.OnClientSelectedIndexChanged = "hostTypeChanged"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9343, 373, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the host type cell and row, and opens the 150-pixel caption cell for the
        ''' operating system row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control34() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    </tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    <tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px; width: 150px;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9716, 214, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the "Operating System:" caption in Label3. The asterisk that follows marks this
        ''' row as required.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label
            ctrl = New Global.System.Web.UI.WebControls.Label

            Me.Label3 = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "Label3"
            ctrl.Text = "Operating System:"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9930, 75, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the same visual-only required marker used for host type, then moves from the
        ''' caption cell to the value cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control35() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = "<span class=""requiredField"">*</span>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10005, 151, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the operating system selector. Its settings match HostTypes except that it has no
        ''' client selection-change handler, and like HostTypes it sets no list height cap or
        ''' drop-down width.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlOperatingSystems() As Global.Telerik.Web.UI.RadComboBox
            Dim ctrl As Global.Telerik.Web.UI.RadComboBox
            ctrl = New Global.Telerik.Web.UI.RadComboBox

            ' Stored in OperatingSystems, which is the member page code uses to read the chosen
            ' item.
            Me.OperatingSystems = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "OperatingSystems"
            ctrl.Skin = "Metro"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(555.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Posts back on each selection change, and validation is off for that postback so
            ' incomplete fields elsewhere do not block it.
            ctrl.AutoPostBack = True
            ctrl.CausesValidation = False
            ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
            ' Only listed operating systems can be chosen. Filter text is never submitted as a
            ' value.
            ctrl.AllowCustomText = False
            ctrl.MarkFirstMatch = False
            ' Shares the focus, items-requested and drop-down-closing client handlers with the
            ' other two combo boxes.
            ctrl.OnClientFocus = "OnClientFocus"
            ctrl.OnClientItemsRequested = "onItemsRequested"
            ctrl.OnClientDropDownClosing = "onDropDownClosing"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10156, 333, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the operating system row and opens a top-aligned caption cell for the internal
        ''' address row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control36() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    </tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    <tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px; width: 150px; vertical-align: top;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10489, 235, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the "Internal IP:" caption in Label13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLabel13() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label
            ctrl = New Global.System.Web.UI.WebControls.Label

            Me.Label13 = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "Label13"
            ctrl.Text = "Internal IP:"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10724, 71, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the caption cell and opens a top-aligned value cell, so the textbox lines up with
        ''' the top of its caption.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control37() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px; vertical-align: top;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10795, 136, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the internal address textbox and publishes it as InternalIP. The order is member
        ''' first, then skin, then explicit properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlInternalIP() As Global.System.Web.UI.WebControls.TextBox
            Dim ctrl As Global.System.Web.UI.WebControls.TextBox
            ctrl = New Global.System.Web.UI.WebControls.TextBox

            Me.InternalIP = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "InternalIP"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(550.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Limits input to 50 characters in the browser. Nothing here checks the address
            ' format, so any text within the limit is accepted by this box.
            ctrl.MaxLength = 50
            ' Changing the address does not post back by itself.
            ctrl.AutoPostBack = False
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10931, 108, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' This literal starts with the closing cell tag and no leading line break, so the value
        ''' cell ends right after the textbox markup. It then opens the next top-aligned caption
        ''' cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control38() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = "</td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    </tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    <tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px; width: 150px; vertical-align: top;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11039, 193, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the "External IP:" caption in Label14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLabel14() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label
            ctrl = New Global.System.Web.UI.WebControls.Label

            Me.Label14 = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "Label14"
            ctrl.Text = "External IP:"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11232, 71, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Same pattern as the internal address row: close the caption cell, then open a
        ''' top-aligned value cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control39() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px; vertical-align: top;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11303, 136, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the external address textbox and stores it in ExternalIP, with the same width,
        ''' limit and no postback as InternalIP.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlExternalIP() As Global.System.Web.UI.WebControls.TextBox
            Dim ctrl As Global.System.Web.UI.WebControls.TextBox
            ctrl = New Global.System.Web.UI.WebControls.TextBox

            Me.ExternalIP = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "ExternalIP"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(550.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' The same 50-character browser-side limit as the internal address. No format rule is
            ' applied here.
            ctrl.MaxLength = 50
            ctrl.AutoPostBack = False
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11439, 108, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the external address row and opens the caption cell for the hardware address row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control40() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = "</td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    </tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    <tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px; width: 150px; vertical-align: top;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11547, 193, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the "MAC Address:" caption in Label15.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLabel15() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label
            ctrl = New Global.System.Web.UI.WebControls.Label

            Me.Label15 = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "Label15"
            ctrl.Text = "MAC Address:"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11740, 71, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Opens the top-aligned value cell that receives the MACAddress textbox.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control41() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px; vertical-align: top;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11811, 136, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the hardware address textbox and stores it in MACAddress. It is configured like
        ''' the two address boxes above it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlMACAddress() As Global.System.Web.UI.WebControls.TextBox
            Dim ctrl As Global.System.Web.UI.WebControls.TextBox
            ctrl = New Global.System.Web.UI.WebControls.TextBox

            Me.MACAddress = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "MACAddress"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(550.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Also limited to 50 characters in the browser, with no format check here.
            ctrl.MaxLength = 50
            ctrl.AutoPostBack = False
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11947, 108, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the hardware address row and opens a 150-pixel caption cell without vertical
        ''' alignment for the Virtual Machine row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control42() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = "</td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    </tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    <tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px; width: 150px;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12055, 172, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the "Virtual Machine:" caption in Label16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLabel16() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label
            ctrl = New Global.System.Web.UI.WebControls.Label

            Me.Label16 = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "Label16"
            ctrl.Text = "Virtual Machine:"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12227, 75, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the visual required marker for the Virtual Machine row, closes the caption cell and
        ''' opens the value cell for the radio list.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control43() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = "<span class=""requiredField"">*</span>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px;"">" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                            "
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12302, 197, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' The Yes option. Its value is the text form of the Boolean True, so reading the list's
        ''' selected value gives "True" when Yes is chosen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control45() As Global.System.Web.UI.WebControls.ListItem
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem
            ctrl = New Global.System.Web.UI.WebControls.ListItem

            'Begin Properties Initialization
            ctrl.Value = "True"
            ' Marked as selected, so Yes is the initial choice when the page is first rendered.
            ctrl.Selected = True
            ctrl.Text = "Yes"
            'End Properties Initialization

            Return ctrl
        End Function

        ''' <summary>
        ''' The No option, with value "False". It is not preselected, so on first render it is off
        ''' and Yes is on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control46() As Global.System.Web.UI.WebControls.ListItem
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem
            ctrl = New Global.System.Web.UI.WebControls.ListItem

            'Begin Properties Initialization
            ctrl.Value = "False"
            ' Only the caption differs from the value. Code should compare against "False", not
            ' "No".
            ctrl.Text = "No"
            'End Properties Initialization

            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the supplied item collection with Yes and then No. Because of that order, Yes has
        ''' index 0 and No has index 1, and with horizontal layout Yes appears on the left.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control44(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

            Dim listItem As Global.System.Web.UI.WebControls.ListItem

            ' Each item is built fresh and added right away. Adding the same ListItem object twice
            ' would put one object in the list under two positions.
            listItem = Me.__BuildControl__control45()
            __ctrl.Add(listItem)

            listItem = Me.__BuildControl__control46()
            __ctrl.Add(listItem)

        End Sub

        ''' <summary>
        ''' Builds the Yes/No radio list for the virtual machine flag and stores it in
        ''' VirtualMachine. Its items are added only after its properties are set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlVirtualMachine() As Global.System.Web.UI.WebControls.RadioButtonList
            Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
            ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

            ' Assigned before configuration and item loading, so VirtualMachine always refers to
            ' the fully populated list.
            Me.VirtualMachine = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "VirtualMachine"
            ' Places the two options side by side on one line instead of stacking them.
            ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' Switching between Yes and No posts back without running validators, the same as the
            ' two selectors above.
            ctrl.CausesValidation = False
            ' Each change of the flag immediately submits the page.
            ctrl.AutoPostBack = True
            'End Properties Initialization

            Me.__BuildControl__control44(ctrl.Items)

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12499, 404, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the Virtual Machine row and opens the 150-pixel caption cell for the virtual
        ''' machine type row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control47() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    </tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                    <tr>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px; width: 150px;"">"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12903, 214, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the "Virtual Machine Type:" caption in Label17.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLabel17() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label
            ctrl = New Global.System.Web.UI.WebControls.Label

            Me.Label17 = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            'Begin Properties Initialization
            ctrl.ID = "Label17"
            ctrl.Text = "Virtual Machine Type:"
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13117, 80, False})

            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the type caption cell and opens its value cell. The trailing spaces only indent
        ''' the page source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control48() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = ctrl

            'Begin Properties Initialization
            __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        </td>" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                        <td style=""height: 25px;"">" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "                                            "
            'End Properties Initialization

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13197, 161, True})

            Return ctrl
        End Function

        ''' <summary>
        ''' Type option whose Value is the same string as its Text, so the selected value and the
        ''' shown caption match exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control50() As Global.System.Web.UI.WebControls.ListItem
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem
            ctrl = New Global.System.Web.UI.WebControls.ListItem

            'Begin Properties Initialization
            ctrl.Value = "Amazon"
            ctrl.Text = "Amazon"
            'End Properties Initialization

            Return ctrl
        End Function

        ''' <summary>
        ''' Another type option where value and caption are identical. Code can compare against the
        ''' visible text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control51() As Global.System.Web.UI.WebControls.ListItem
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem
            ctrl = New Global.System.Web.UI.WebControls.ListItem

            'Begin Properties Initialization
            ctrl.Value = "Azure"
            ctrl.Text = "Azure"
            'End Properties Initialization

            Return ctrl
        End Function

        ''' <summary>
        ''' Value and caption match here as well. Neither contains a space or hyphen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control52() As Global.System.Web.UI.WebControls.ListItem
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem
            ctrl = New Global.System.Web.UI.WebControls.ListItem

            'Begin Properties Initialization
            ctrl.Value = "HyperV"
            ctrl.Text = "HyperV"
            'End Properties Initialization

            Return ctrl
        End Function

        ''' <summary>
        ''' Last of the four type options. Like the others, it sets no Selected flag, unlike the Yes
        ''' item in the radio list.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control53() As Global.System.Web.UI.WebControls.ListItem
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem
            ctrl = New Global.System.Web.UI.WebControls.ListItem

            'Begin Properties Initialization
            ctrl.Value = "VirtualBox"
            ctrl.Text = "VirtualBox"
            'End Properties Initialization

            Return ctrl
        End Function

    End Class
End Namespace
