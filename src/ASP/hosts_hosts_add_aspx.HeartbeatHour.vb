Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class hosts_hosts_add_aspx
    Inherits Global.hosts_hosts_add

    ''' <summary>
    ''' Builds one dropdown entry whose displayed Text and submitted Value are the same string "22".
    ''' Every call creates a new RadComboBoxItem, so two calls give two separate objects. The
    ''' DebuggerNonUserCode attribute makes the debugger step over this method when Just My Code is
    ''' on, so breakpoints are better placed in the caller.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control91() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The page's style sheet skin is applied before Text and Value are set, so the explicit
        ' assignments below override any value the skin gives the same properties; doing the skin
        ' call last would let it overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "22"
        __ctrl.Value = "22"
        ' The finished item goes to the page's trace hook together with constant arguments that
        ' are passed through as they stand. The item is returned only after this call finishes.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19208, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern as the builder above, but for "23". The list-filling routine below adds this
    ''' item last, so "23" is the final HeartbeatHour choice.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control92() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "23"
        __ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19298, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the item collection it is handed by calling twenty-four item builders in turn and
    ''' adding each result at once. The order of the Add calls is the order the entries appear. If a
    ''' pair is moved or a call is inserted, each entry's index changes, which affects any code that
    ''' selects an entry by index rather than by value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control68(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Each builder runs just before its own Add. If any builder throws, the collection keeps
        ' only the items added up to that point, and the remaining calls never run.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control69()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control70()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control71()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control72()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control73()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control74()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control75()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control76()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control77()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control78()
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control79()
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control80()
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control81()
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control82()
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control83()
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control84()
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control85()
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control86()
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control87()
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control88()
        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control89()
        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control90()
        __ctrl.Add(__ctrl22)
        ' The twenty-third and twenty-fourth Adds, at zero-based indexes 22 and 23, take the items
        ' from the two builders at the top of the class, whose values are "22" and "23".
        Dim __ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control91()
        __ctrl.Add(__ctrl23)
        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control92()
        __ctrl.Add(__ctrl24)
    End Sub

    ''' <summary>
    ''' Creates the HeartbeatHour combo box and stores it in the page field of that name. It then
    ''' sets the box's skin, sizes and dropdown class, and fills its items through control68 before
    ''' returning it. The result holds every item the list-filling routine adds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHeartbeatHour() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        ' The field is set before any property or item is configured. Code reached during this
        ' construction that reads Me.HeartbeatHour therefore already sees this instance, not
        ' Nothing.
        Me.HeartbeatHour = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' In ASP.NET the ID becomes part of the control's UniqueID, which keys the posted form
        ' value and FindControl lookups. Renaming it breaks any code or markup that finds the box
        ' by the string "HeartbeatHour".
        __ctrl.ID = "HeartbeatHour"
        ' The Telerik skin name is assigned after ApplyStyleSheetSkin, so this explicit "Metro"
        ' wins over any skin value from the page theme.
        __ctrl.Skin = "Metro"
        ' The closed box is 45 pixels wide, while the opened list is 280 pixels wide (about 6.2
        ' times wider) and has a maximum height of 200 pixels. Widening the box does not widen the
        ' list; each width is set separately.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Only this class name ties the opened list to its styling. Any stylesheet rules keyed to
        ' "multipleRowsColumns" stop applying if either side is renamed.
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        ' Items are added after sizes and skin are set but before the trace call, so the control
        ' passed to the trace hook already holds all twenty-four entries.
        Me.__BuildControl__control68(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16983, 2465, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a fixed piece of markup: a line break and indentation, then the word "Hour" with a
    ''' non-breaking space on each side. A new LiteralControl is created on every call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control93() As Global.System.Web.UI.LiteralControl
        ' LiteralControl writes its text verbatim without HTML encoding, so the &nbsp; entities
        ' reach the browser unchanged and render as non-breaking spaces. In normal HTML flow, the
        ' CRLF and run of indentation spaces collapse to a single space.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                &nbsp;Hour&nbsp;" & vbCrLf & "                                        ")
        ' Unlike the item builders, this trace call passes True as its last argument; the literal
        ' is returned unchanged after the call.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19448, 92, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Starts a second run of item builders, from "00" here through "34" in control129, thirty-five
    ''' in all. Each value is zero-padded to two digits, and Text is identical to Value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control95() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"
        ' The value stays the string "00". Code that converts it to a number gets 0, and "05" from
        ' control100 converts to 5. The leading zero exists only in the shown and posted text, not
        ' in any numeric result.
        __ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19803, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control96() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "01"
        __ctrl.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19901, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control97() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "02"
        __ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19999, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control98() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "03"
        __ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20097, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control99() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "04"
        __ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20195, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Position in any list is set by the order a caller adds these items, not by the numbers in
    ''' the method names.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control100() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20293, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control101() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "06"
        __ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20391, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control102() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "07"
        __ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20489, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control103() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "08"
        __ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20587, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control104() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "09"
        __ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20685, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "10" is the first value in this run without a leading padding zero. From here on, every Text
    ''' and Value is two plain digits, so string and numeric order agree.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control105() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20783, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control106() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "11"
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20881, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control107() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "12"
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20979, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control108() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "13"
        __ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21077, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control109() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21175, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' String comparison of these values matches numeric order only because every value has exactly
    ''' two digits. Adding a one-digit or three-digit value breaks that; for example, "5" sorts
    ''' after "34".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control110() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21273, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "16"
        __ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21371, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "17"
        __ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21469, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "18"
        __ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21567, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "19"
        __ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21665, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21763, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "21"
        __ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21861, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "22" repeats the value built by control91 at the top of the class, but it is a separate
    ''' object from a separate method. Changing the text in one builder does not change the other.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "22"
        __ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21959, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "23" likewise repeats control92's value. From the next builder onward, the values ("24" to
    ''' "34") are larger than "23", the last HeartbeatHour entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "23"
        __ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22057, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "24" is the first value in this run above "23", the top entry of the HeartbeatHour list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "24"
        __ctrl.Value = "24"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22155, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "25"
        __ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22253, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "26"
        __ctrl.Value = "26"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22351, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "27"
        __ctrl.Value = "27"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22449, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "28"
        __ctrl.Value = "28"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22547, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "29"
        __ctrl.Value = "29"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22645, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "30" follows the same pattern. The skin is applied first, then Text and Value, then the
    ''' trace call, and the item is returned afterwards.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "30"
        __ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22743, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "31"
        __ctrl.Value = "31"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22841, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "32"
        __ctrl.Value = "32"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22939, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "33"
        __ctrl.Value = "33"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23037, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Last builder of the run, "34". With "00" as the first, the run covers 34 − 0 + 1 = 35
    ''' values. A new value added after this one needs its own builder method following the same
    ''' pattern.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "34"
        __ctrl.Value = "34"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23135, 48, False})
        Return __ctrl
    End Function
End Class
End Namespace
