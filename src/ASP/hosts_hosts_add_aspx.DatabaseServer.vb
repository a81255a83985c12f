Namespace ASP
Partial Public Class hosts_hosts_add_aspx
    Inherits Global.hosts_hosts_add

    ''' <summary>
    ''' Builds the VMware choice for the virtual machine type list. Text is what the browser shows,
    ''' and Value is what a postback reports as the selected value. Both are the same string here,
    ''' so code comparing SelectedValue with "VMware" matches exactly, case included.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control54() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ' A ListItem is not a control, so unlike the labels and literal blocks in this class it
        ' gets no skin and no trace-data call. It joins the page only when a collection such as
        ' the one filled in __BuildControl__control49 adds it.
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "VMware"
        ctrl.Text = "VMware"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Xen choice. As with VMware, Value equals Text, so changing the displayed text
    ''' here also changes the value that selection-handling code sees, unless Value is set to
    ''' something else.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control55() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "Xen"
        ctrl.Text = "Xen"
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the virtual machine type list by adding six items in a fixed order: first the items
    ''' from __BuildControl__control50 to __BuildControl__control53, then VMware, then Xen. VMware
    ''' therefore sits at index 4 and Xen at index 5 of the collection, and any code that selects by
    ''' index depends on this order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control49(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem

        ' Each builder returns a new item, so reusing the one local variable does not make list
        ' entries share an instance.
        __ctrl1 = Me.__BuildControl__control50

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control51

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control52

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control53

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control54

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control55

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Creates the horizontal radio button list for the virtual machine type and stores it in the
    ''' page's VirtualMachineType field so other page code can read it. It is then filled with the
    ''' six choices; a radio button list allows only one selected item at a time.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlVirtualMachineType() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        ' The field is assigned before any property is set, so the page holds the same instance
        ' that the following lines configure.
        Me.VirtualMachineType = ctrl

        ' Skin values from the page's style sheet theme are applied first, so the properties set
        ' on the following lines override any skin setting for the same property.
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "VirtualMachineType"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Any postback raised by this list skips page validation. AutoPostBack is not set here, so
        ' the list's value travels only when something else submits the form.
        ctrl.CausesValidation = False
        ' Items are added after the ID and layout are set. Passing ctrl.Items lets the helper
        ' append straight into the list's own collection.
        Me.__BuildControl__control49(ctrl.Items)
        ' The last argument is False for each web control and combo item in this class and True
        ' for each literal HTML block.
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            13358, _
            782, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Emits static markup that closes the virtual machine type row and opens the label cell of the
    ''' database server type row. The 150-pixel width matches the other label cells, so the form's
    ''' label column lines up.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl( _
            vbCrLf & _
            "                                        </td>" & vbCrLf & _
            "                                    </tr>" & vbCrLf & _
            "                                    <tr>" & vbCrLf & _
            "                                        <td style=""height: 25px; width: 150px;"">")
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            14140, _
            214, _
            True _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Creates the "Database Server Type:" label and keeps it in the Label4 field. The theme skin
    ''' is applied before the ID and text are set, so those explicit values win.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel4() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label4 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Label4"
        ctrl.Text = "Database Server Type:"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            14354, _
            79, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the label cell and opens the input cell of the same row, where the database server
    ''' type checkbox list follows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl( _
            vbCrLf & _
            "                                        </td>" & vbCrLf & _
            "                                        <td style=""height: 25px;"">" & vbCrLf & _
            "                                            ")
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            14433, _
            161, _
            True _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' SQL Server choice. The user sees "SQL Server", but the value posted back is "MSSQL", so code
    ''' reading the selection must compare against "MSSQL", not against the displayed text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "MSSQL"
        ctrl.Text = "SQL Server"
        Return ctrl
    End Function

    ''' <summary>
    ''' MySQL choice, with value "MySQL" and display text "MySQL Server". As with the other database
    ''' choices, the value is the shorter string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control60() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "MySQL"
        ctrl.Text = "MySQL Server"
        Return ctrl
    End Function

    ''' <summary>
    ''' Oracle choice. Its value "Oracle" is what a check for an Oracle selection sees; the help
    ''' text under the instance box refers to an Oracle service name for this case.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "Oracle"
        ctrl.Text = "Oracle Server"
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the three database choices in display order SQL Server, MySQL, Oracle, giving them
    ''' indexes 0, 1 and 2 in the checkbox list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control58(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control59

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control60

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control61

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Creates the database server type list as a CheckBoxList, so a user may tick none, one or
    ''' several of the three databases. SelectedValue reports only the first ticked item, so reading
    ''' every choice means looping over Items and checking each item's Selected flag. For example,
    ''' ticking MySQL and Oracle gives SelectedValue "MySQL" and loses "Oracle".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDatabaseServerType() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBoxList

        ctrl = New Global.System.Web.UI.WebControls.CheckBoxList

        ' Storing the instance in DatabaseServerType is what lets the rest of the page read the
        ' ticked boxes after a postback.
        Me.DatabaseServerType = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "DatabaseServerType"
        ' Horizontal layout puts the three check boxes side by side in one row of the form,
        ' matching the virtual machine type list above.
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.CausesValidation = False
        Me.__BuildControl__control58(ctrl.Items)
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            14594, _
            491, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the database server type row and starts the instance row. The label cell is top-aligned
    ''' because the input cell in this row holds a line of help text below the textbox; without it,
    ''' the label would sit vertically centred beside both lines.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control62() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl( _
            vbCrLf & _
            "                                        </td>" & vbCrLf & _
            "                                    </tr>" & vbCrLf & _
            "                                    <tr>" & vbCrLf & _
            "                                        <td style=""height: 25px; width: 150px; vertical-" & _
            "align: top;"">")
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            15085, _
            235, _
            True _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Creates the "Database Instance:" label held in Label9, skinned before its ID and text are
    ''' set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel9() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label9 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Label9"
        ctrl.Text = "Database Instance:"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            15320, _
            76, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the input cell of the instance row, which holds the SQLInstanceName textbox followed
    ''' by its help text. The markup matches the other input-cell openers in this class, so a style
    ''' change to one should be copied to the rest to keep the rows alike.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl( _
            vbCrLf & _
            "                                        </td>" & vbCrLf & _
            "                                        <td style=""height: 25px;"">" & vbCrLf & _
            "                                            ")
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            15396, _
            161, _
            True _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Creates the free-text instance box and keeps it in SQLInstanceName. The help text after it
    ''' says the box takes an SQL Server instance or an Oracle service name "if required", so an
    ''' empty value is a normal input.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSQLInstanceName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SQLInstanceName = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "SQLInstanceName"
        ' 550.0R is a Double literal and the unit is pixels, so the box renders 550 pixels wide
        ' whatever the width of the surrounding table.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(550.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength becomes the input's maxlength attribute, which the browser enforces. The
        ' server does not cut the posted Text to 100 characters, so code storing the value cannot
        ' rely on that limit.
        ctrl.MaxLength = 100
        ' With AutoPostBack off, typing here causes no round trip; the value arrives only when the
        ' form is submitted.
        ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            15557, _
            114, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Starts with a line break so the help sentence sits under the instance textbox. It then
    ''' closes the row and opens a top-aligned label cell for the port number row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl( _
            "<br />" & vbCrLf & _
            "                                            This is for an SQL Server Instance, or Oracle Serv" & _
            "ice Name if required." & vbCrLf & _
            "                                        </td>" & vbCrLf & _
            "                                    </tr>" & vbCrLf & _
            "                                    <tr>" & vbCrLf & _
            "                                        <td style=""height: 25px; width: 150px; vertical-" & _
            "align: top;"">")
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            15671, _
            358, _
            True _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Creates the "Database Port Number:" label held in Label2, following the same
    ''' skin-then-properties order as the other labels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label2 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Label2"
        ctrl.Text = "Database Port Number:"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            16029, _
            79, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the input cell of the port row for the DatabasePortNumber textbox.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control65() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl( _
            vbCrLf & _
            "                                        </td>" & vbCrLf & _
            "                                        <td style=""height: 25px;"">" & vbCrLf & _
            "                                            ")
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            16108, _
            161, _
            True _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Creates the port textbox in DatabasePortNumber. It is a plain TextBox with no numeric
    ''' restriction, so its Text may be empty or non-numeric. The help text that follows treats
    ''' blank as the usual entry for default ports, so parsing code has to handle "" before
    ''' converting, because Integer.Parse("") throws.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDatabasePortNumber() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.DatabasePortNumber = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "DatabasePortNumber"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(550.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The 100-character maxlength matches the instance box and is far longer than any port
        ' number, which has at most five digits, such as 65535. Like the instance box, only the
        ' browser enforces it.
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            16269, _
            117, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the port help sentence under the textbox, with two line breaks for extra space before
    ''' the next row. It then opens the top-aligned label cell of the host heartbeat row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control66() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl( _
            "<br />" & vbCrLf & _
            "                                            If using default ports, blank values will generall" & _
            "y work here. <br /><br />" & vbCrLf & _
            "                                        </td>" & vbCrLf & _
            "                                    </tr>" & vbCrLf & _
            "                                    <tr>" & vbCrLf & _
            "                                        <td style=""height: 25px; width: 150px; vertical-" & _
            "align: top;"">")
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            16386, _
            362, _
            True _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Creates the "Host Heartbeat:" label held in Label11.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel11() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label11 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Label11"
        ctrl.Text = "Host Heartbeat:"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            16748, _
            74, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the input cell of the heartbeat row, using the same markup as the other input-cell
    ''' openers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control67() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl( _
            vbCrLf & _
            "                                        </td>" & vbCrLf & _
            "                                        <td style=""height: 25px;"">" & vbCrLf & _
            "                                            ")
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            16822, _
            161, _
            True _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the combo item "00". Each combo item in this class holds the same two-digit string as
    ''' Text and Value. The zero padding keeps every value exactly two characters, so string order
    ''' equals numeric order: "09" sorts before "10", whereas an unpadded "9" would sort after it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Unlike ListItem, RadComboBoxItem is a control, which is why it takes a skin and a
        ' trace-data call. It has no ID and is not kept in a page field, so code reaches it only
        ' through the collection it is added to.
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' Text is set before Value here, the reverse of the ListItems above; since both are equal,
        ' the order does not change the result.
        ctrl.Text = "00"
        ctrl.Value = "00"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            17228, _
            48, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Item "01"; converting its Value with Integer.Parse gives 1, since the leading zero adds
    ''' nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control70() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "01"
        ctrl.Value = "01"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            17318, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control71() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "02"
        ctrl.Value = "02"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            17408, _
            48, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Item "03". Value is a string, so comparing it with a number needs an explicit conversion: as
    ''' strings, "03" = "3" is False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control72() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "03"
        ctrl.Value = "03"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            17498, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control73() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "04"
        ctrl.Value = "04"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            17588, _
            48, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Item "05". Value and Text match, so whichever property the reading code uses, it gets the
    ''' same string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control74() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "05"
        ctrl.Value = "05"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            17678, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control75() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "06"
        ctrl.Value = "06"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            17768, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control76() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "07"
        ctrl.Value = "07"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            17858, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control77() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "08"
        ctrl.Value = "08"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            17948, _
            48, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Item "09". Integer.Parse reads it as decimal 9; a leading zero does not switch the parse to
    ''' octal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control78() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "09"
        ctrl.Value = "09"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            18038, _
            48, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Item "10", the first value whose leading digit is not zero. Thanks to the padding on the
    ''' earlier items, it sorts after "09" both as text and as a number.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control79() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "10"
        ctrl.Value = "10"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            18128, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control80() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "11"
        ctrl.Value = "11"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            18218, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control81() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "12"
        ctrl.Value = "12"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            18308, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control82() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "13"
        ctrl.Value = "13"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            18398, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control83() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "14"
        ctrl.Value = "14"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            18488, _
            48, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Item "15", built in the same way as its neighbours: skin first, then Text and Value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control84() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "15"
        ctrl.Value = "15"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            18578, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control85() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "16"
        ctrl.Value = "16"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            18668, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control86() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "17"
        ctrl.Value = "17"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            18758, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control87() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "18"
        ctrl.Value = "18"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            18848, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control88() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "19"
        ctrl.Value = "19"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            18938, _
            48, _
            False _
        )

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control89() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "20"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            19028, _
            48, _
            False _
        )

        Return ctrl
    End Function

    ''' <summary>
    ''' Item "21", the largest value built in this class; parsed as an integer it gives 21, so these
    ''' items together cover 0 through 21.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control90() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "21"
        ctrl.Value = "21"
        Me.__PageInspector_SetTraceData( _
            ctrl, _
            Nothing, _
            19118, _
            48, _
            False _
        )

        Return ctrl
    End Function

End Class
End Namespace
