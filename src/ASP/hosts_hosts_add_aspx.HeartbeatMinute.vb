Option Strict On
Option Explicit On

Imports Telerik.Web.UI

Namespace ASP
Partial Public Class hosts_hosts_add_aspx
    Inherits Global.hosts_hosts_add

    ''' <summary>
    ''' Builds the entry for minute 35. control94 stores it in minute35 and adds it as the
    ''' thirty-sixth item, so it sits at index 35 of the HeartbeatMinute list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        ' As with every item here, the skin is applied first, so the Text and Value set next are
        ' not replaced by theme defaults.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "35"
        item.Value = "35"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 23233, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 36. Text and Value are the same string, so the label shown and the value posted back
    ''' agree: choosing it yields the value "36".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "36"
        item.Value = "36"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 23331, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 37, at index 37 once control94 has run. Its Value is the bare string "37", with no
    ''' padding or suffix.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "37"
        item.Value = "37"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 23429, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 38. Each builder creates a new item, so changing this one's text or value affects
    ''' only the entry at index 38.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "38"
        item.Value = "38"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 23527, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 39. To relabel the entry without changing the stored setting, alter Text only and
    ''' keep Value as "39".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "39"
        item.Value = "39"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 23625, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 40. Parsing its Value as an integer gives 40, which matches both its label and its
    ''' position in the list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "40"
        item.Value = "40"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 23723, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 41. It is added as minute41, directly after 40 and before 42, which keeps the list
    ''' ascending.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "41"
        item.Value = "41"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 23821, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 42. Like its neighbours, it is not marked as selected, so it becomes the selection
    ''' only through user input or code-behind.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "42"
        item.Value = "42"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 23919, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 43. If Text and Value ever differ, the combo displays Text while the posted selection
    ''' carries Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "43"
        item.Value = "43"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24017, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 44, at index 44. Its position equals its minute value, which control94 keeps by
    ''' adding items in strict ascending order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "44"
        item.Value = "44"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24115, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 45, the start of the last quarter hour offered by the dropdown.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "45"
        item.Value = "45"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24213, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 46. It follows the same pattern: a new item with a skin, then identical Text and
    ''' Value strings.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "46"
        item.Value = "46"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24311, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 47. Removing this builder's Add call would shift every later entry down one index, so
    ''' 48 would sit at index 47.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "47"
        item.Value = "47"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24409, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 48. It is the forty-ninth entry, so a SelectedIndex of 48 corresponds to the value
    ''' "48".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "48"
        item.Value = "48"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24507, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 49. The value string is exactly two digits, like every minute from 35 to 59 built in
    ''' this file.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "49"
        item.Value = "49"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24605, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 50. The Text shown in the narrow 45-pixel input is just "50", which fits the combo's
    ''' width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "50"
        item.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24703, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 51. This item is added to the collection that HeartbeatMinute passes into control94.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "51"
        item.Value = "51"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24801, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 52, placed by control94 through the local minute52, directly after minute51.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "52"
        item.Value = "52"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24899, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 53. Selecting it posts "53" as the chosen minute of the daily heartbeat time.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "53"
        item.Value = "53"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24997, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 54. Like the others, it is built fresh on every request when the control tree is
    ''' created.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "54"
        item.Value = "54"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25095, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 55, the third-from-last group of five minutes offered in the list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "55"
        item.Value = "55"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25193, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 56. Renumbering the builders is harmless as long as control94 still adds the items in
    ''' ascending minute order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "56"
        item.Value = "56"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25291, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 57, at index 57, added through minute57.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "57"
        item.Value = "57"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25389, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 58. It is the second-to-last entry, sitting just before the final minute.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "58"
        item.Value = "58"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25487, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute 59, the last builder called by control94. It becomes index 59, so the list ends with
    ''' 60 items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "59"
        item.Value = "59"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25585, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the combo's item collection with sixty entries in ascending order, minute00 through
    ''' minute59. Each Add appends, so the call order here fixes every entry's index.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control94(ByVal __ctrl As RadComboBoxItemCollection)
        Dim minute00 As RadComboBoxItem = __BuildControl__control95()
        __ctrl.Add(minute00)
        Dim minute01 As RadComboBoxItem = __BuildControl__control96()
        __ctrl.Add(minute01)
        Dim minute02 As RadComboBoxItem = __BuildControl__control97()
        __ctrl.Add(minute02)
        Dim minute03 As RadComboBoxItem = __BuildControl__control98()
        __ctrl.Add(minute03)
        Dim minute04 As RadComboBoxItem = __BuildControl__control99()
        __ctrl.Add(minute04)
        Dim minute05 As RadComboBoxItem = __BuildControl__control100()
        __ctrl.Add(minute05)
        Dim minute06 As RadComboBoxItem = __BuildControl__control101()
        __ctrl.Add(minute06)
        Dim minute07 As RadComboBoxItem = __BuildControl__control102()
        __ctrl.Add(minute07)
        Dim minute08 As RadComboBoxItem = __BuildControl__control103()
        __ctrl.Add(minute08)
        Dim minute09 As RadComboBoxItem = __BuildControl__control104()
        __ctrl.Add(minute09)
        Dim minute10 As RadComboBoxItem = __BuildControl__control105()
        __ctrl.Add(minute10)
        Dim minute11 As RadComboBoxItem = __BuildControl__control106()
        __ctrl.Add(minute11)
        Dim minute12 As RadComboBoxItem = __BuildControl__control107()
        __ctrl.Add(minute12)
        Dim minute13 As RadComboBoxItem = __BuildControl__control108()
        __ctrl.Add(minute13)
        Dim minute14 As RadComboBoxItem = __BuildControl__control109()
        __ctrl.Add(minute14)
        Dim minute15 As RadComboBoxItem = __BuildControl__control110()
        __ctrl.Add(minute15)
        Dim minute16 As RadComboBoxItem = __BuildControl__control111()
        __ctrl.Add(minute16)
        Dim minute17 As RadComboBoxItem = __BuildControl__control112()
        __ctrl.Add(minute17)
        Dim minute18 As RadComboBoxItem = __BuildControl__control113()
        __ctrl.Add(minute18)
        Dim minute19 As RadComboBoxItem = __BuildControl__control114()
        __ctrl.Add(minute19)
        Dim minute20 As RadComboBoxItem = __BuildControl__control115()
        __ctrl.Add(minute20)
        Dim minute21 As RadComboBoxItem = __BuildControl__control116()
        __ctrl.Add(minute21)
        Dim minute22 As RadComboBoxItem = __BuildControl__control117()
        __ctrl.Add(minute22)
        Dim minute23 As RadComboBoxItem = __BuildControl__control118()
        __ctrl.Add(minute23)
        Dim minute24 As RadComboBoxItem = __BuildControl__control119()
        __ctrl.Add(minute24)
        Dim minute25 As RadComboBoxItem = __BuildControl__control120()
        __ctrl.Add(minute25)
        Dim minute26 As RadComboBoxItem = __BuildControl__control121()
        __ctrl.Add(minute26)
        Dim minute27 As RadComboBoxItem = __BuildControl__control122()
        __ctrl.Add(minute27)
        Dim minute28 As RadComboBoxItem = __BuildControl__control123()
        __ctrl.Add(minute28)
        Dim minute29 As RadComboBoxItem = __BuildControl__control124()
        __ctrl.Add(minute29)
        Dim minute30 As RadComboBoxItem = __BuildControl__control125()
        __ctrl.Add(minute30)
        Dim minute31 As RadComboBoxItem = __BuildControl__control126()
        __ctrl.Add(minute31)
        Dim minute32 As RadComboBoxItem = __BuildControl__control127()
        __ctrl.Add(minute32)
        Dim minute33 As RadComboBoxItem = __BuildControl__control128()
        __ctrl.Add(minute33)
        Dim minute34 As RadComboBoxItem = __BuildControl__control129()
        __ctrl.Add(minute34)
        ' From this call on, the builders in this file supply minutes 35 to 59. For example,
        ' control130 returns "35", which lands at index 35.
        Dim minute35 As RadComboBoxItem = __BuildControl__control130()
        __ctrl.Add(minute35)
        Dim minute36 As RadComboBoxItem = __BuildControl__control131()
        __ctrl.Add(minute36)
        Dim minute37 As RadComboBoxItem = __BuildControl__control132()
        __ctrl.Add(minute37)
        Dim minute38 As RadComboBoxItem = __BuildControl__control133()
        __ctrl.Add(minute38)
        Dim minute39 As RadComboBoxItem = __BuildControl__control134()
        __ctrl.Add(minute39)
        Dim minute40 As RadComboBoxItem = __BuildControl__control135()
        __ctrl.Add(minute40)
        Dim minute41 As RadComboBoxItem = __BuildControl__control136()
        __ctrl.Add(minute41)
        Dim minute42 As RadComboBoxItem = __BuildControl__control137()
        __ctrl.Add(minute42)
        Dim minute43 As RadComboBoxItem = __BuildControl__control138()
        __ctrl.Add(minute43)
        Dim minute44 As RadComboBoxItem = __BuildControl__control139()
        __ctrl.Add(minute44)
        Dim minute45 As RadComboBoxItem = __BuildControl__control140()
        __ctrl.Add(minute45)
        Dim minute46 As RadComboBoxItem = __BuildControl__control141()
        __ctrl.Add(minute46)
        Dim minute47 As RadComboBoxItem = __BuildControl__control142()
        __ctrl.Add(minute47)
        Dim minute48 As RadComboBoxItem = __BuildControl__control143()
        __ctrl.Add(minute48)
        Dim minute49 As RadComboBoxItem = __BuildControl__control144()
        __ctrl.Add(minute49)
        Dim minute50 As RadComboBoxItem = __BuildControl__control145()
        __ctrl.Add(minute50)
        Dim minute51 As RadComboBoxItem = __BuildControl__control146()
        __ctrl.Add(minute51)
        Dim minute52 As RadComboBoxItem = __BuildControl__control147()
        __ctrl.Add(minute52)
        Dim minute53 As RadComboBoxItem = __BuildControl__control148()
        __ctrl.Add(minute53)
        Dim minute54 As RadComboBoxItem = __BuildControl__control149()
        __ctrl.Add(minute54)
        Dim minute55 As RadComboBoxItem = __BuildControl__control150()
        __ctrl.Add(minute55)
        Dim minute56 As RadComboBoxItem = __BuildControl__control151()
        __ctrl.Add(minute56)
        Dim minute57 As RadComboBoxItem = __BuildControl__control152()
        __ctrl.Add(minute57)
        Dim minute58 As RadComboBoxItem = __BuildControl__control153()
        __ctrl.Add(minute58)
        ' After this last Add, the collection holds 60 items, indexed 0 to 59.
        Dim minute59 As RadComboBoxItem = __BuildControl__control154()
        __ctrl.Add(minute59)
    End Sub

    ''' <summary>
    ''' Builds the minute dropdown for the daily heartbeat time. The input is 45 pixels wide, while
    ''' the open list is 280 pixels wide and at most 200 pixels tall, styled by the
    ''' multipleRowsColumns class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHeartbeatMinute() As RadComboBox
        Dim combo As RadComboBox = New RadComboBox()
        ' Stores the combo in the page's HeartbeatMinute field so the code-behind can read and set
        ' the chosen minute.
        HeartbeatMinute = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "HeartbeatMinute"
        ' This is the Telerik visual skin for the combo. It is separate from the ASP.NET theme
        ' skin applied on the line before.
        combo.Skin = "Metro"
        combo.Width = New Global.System.Web.UI.WebControls.Unit(45.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.MaxHeight = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.DropDownCssClass = "multipleRowsColumns"
        ' Items are added after the sizing properties are set, through the combo's own Items
        ' collection, so the list is complete before the trace data is recorded.
        __BuildControl__control94(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 19540, 6211, False})
        Return combo
    End Function

    ''' <summary>
    ''' Closes the heartbeat minute cell, table, div and fieldset. It then opens the Remote
    ''' Connection Properties fieldset and its table, and leaves the first label cell open for
    ''' Label6.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                &nbsp;Minute&nbsp;&nbsp;(time each day a Heartbeat is executed)<br />                                            " & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                    </tr>" & vbCrLf &
            "                                </table>" & vbCrLf &
            "                        " & vbCrLf &
            "                                </div>" & vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                    " & vbCrLf &
            "                        <fieldset class=""fieldset1"" style=""width: 735px; margin-left: -5px;"">" & vbCrLf &
            "                        <legend>Remote Connection Properties</legend>" & vbCrLf &
            "                            <div style=""padding-top: 10px; padding-left: 5px;"">" & vbCrLf &
            "                                By specifying appropiate settings below, this will allow a remote connection to the host directly from within Passwordstate.<br /><br />" & vbCrLf &
            "                                <table>                           " & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""height: 25px; width: 125px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25751, 1041, True})
        Return literal
    End Function

    ''' <summary>
    ''' Label for the connection-type row. The literal that follows appends the required-field
    ''' asterisk.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Label6 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label6"
        label.Text = "Connection Type"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 26792, 73, False})
        Return label
    End Function

    ''' <summary>
    ''' Adds the asterisk marker after the label, closes the label cell and opens the value cell
    ''' that holds RemoteConnectionType.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(
            "<span class=""requiredField"">*</span>" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""height: 25px;"">" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 26865, 185, True})
        Return literal
    End Function

    ''' <summary>
    ''' RDP is the only one of the five options marked Selected, so it is the checked option on
    ''' first render.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "RDP"
        item.Selected = True
        item.Text = "RDP"
        Return item
    End Function

    ''' <summary>
    ''' SSH option. A ListItem is not a Control, so unlike the combo items it gets no skin and no
    ''' trace data.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "SSH"
        item.Text = "SSH"
        Return item
    End Function

    ''' <summary>
    ''' Third option. Its Value and Text match, so the posted selection is the same word as the
    ''' visible label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "Teamviewer"
        item.Text = "Teamviewer"
        Return item
    End Function

    ''' <summary>
    ''' Telnet option, the fourth in the list at index 3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "Telnet"
        item.Text = "Telnet"
        Return item
    End Function

    ''' <summary>
    ''' VNC option, added last at index 4.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "VNC"
        item.Text = "VNC"
        Return item
    End Function

    ''' <summary>
    ''' Adds the five options in a fixed order. With horizontal repeat, this is their left-to-right
    ''' order, and their indices run from 0 to 4.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control157(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim rdpItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control158()
        __ctrl.Add(rdpItem)
        Dim sshItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control159()
        __ctrl.Add(sshItem)
        Dim teamviewerItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control160()
        __ctrl.Add(teamviewerItem)
        Dim telnetItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control161()
        __ctrl.Add(telnetItem)
        Dim vncItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control162()
        __ctrl.Add(vncItem)
    End Sub

    ''' <summary>
    ''' Builds the radio list that picks the remote connection type and stores it in the
    ''' RemoteConnectionType field for the code-behind.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRemoteConnectionType() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        RemoteConnectionType = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "RemoteConnectionType"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Changing the type does not run the page validators, so an empty Host Name or port does
        ' not block the postback.
        list.CausesValidation = False
        ' Each change of selection posts back right away, so the code-behind can react to the
        ' newly chosen type.
        list.AutoPostBack = True
        __BuildControl__control157(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 27050, 686, False})
        Return list
    End Function
End Class
End Namespace
