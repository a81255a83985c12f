Option Strict On
Option Explicit On

Imports Telerik.Web.UI

Namespace ASP
Partial Public Class hosts_hosts_add_aspx
    Inherits Global.hosts_hosts_add

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "35"
        item.Value = "35"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 23233
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "36"
        item.Value = "36"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 23331
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "37"
        item.Value = "37"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 23429
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "38"
        item.Value = "38"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 23527
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "39"
        item.Value = "39"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 23625
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "40"
        item.Value = "40"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 23723
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "41"
        item.Value = "41"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 23821
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "42"
        item.Value = "42"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 23919
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "43"
        item.Value = "43"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 24017
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "44"
        item.Value = "44"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 24115
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "45"
        item.Value = "45"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 24213
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "46"
        item.Value = "46"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 24311
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "47"
        item.Value = "47"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 24409
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "48"
        item.Value = "48"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 24507
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "49"
        item.Value = "49"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 24605
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "50"
        item.Value = "50"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 24703
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "51"
        item.Value = "51"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 24801
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "52"
        item.Value = "52"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 24899
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "53"
        item.Value = "53"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 24997
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "54"
        item.Value = "54"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 25095
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "55"
        item.Value = "55"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 25193
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "56"
        item.Value = "56"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 25291
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "57"
        item.Value = "57"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 25389
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "58"
        item.Value = "58"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 25487
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "59"
        item.Value = "59"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 25585
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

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
        Dim minute59 As RadComboBoxItem = __BuildControl__control154()
        __ctrl.Add(minute59)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHeartbeatMinute() As RadComboBox
        Dim combo As RadComboBox = New RadComboBox()
        HeartbeatMinute = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "HeartbeatMinute"
        combo.Skin = "Metro"
        combo.Width = New Global.System.Web.UI.WebControls.Unit(45.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.MaxHeight = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.DropDownCssClass = "multipleRowsColumns"
        __BuildControl__control94(combo.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = combo
        traceData(1) = Nothing
        traceData(2) = 19540
        traceData(3) = 6211
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return combo
    End Function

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
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 25751
        traceData(3) = 1041
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Label6 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label6"
        label.Text = "Connection Type"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = label
        traceData(1) = Nothing
        traceData(2) = 26792
        traceData(3) = 73
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(
            "<span class=""requiredField"">*</span>" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""height: 25px;"">" & vbCrLf &
            "                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 26865
        traceData(3) = 185
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "RDP"
        item.Selected = True
        item.Text = "RDP"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "SSH"
        item.Text = "SSH"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "Teamviewer"
        item.Text = "Teamviewer"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "Telnet"
        item.Text = "Telnet"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "VNC"
        item.Text = "VNC"
        Return item
    End Function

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

    <DebuggerNonUserCode()>
    Private Function __BuildControlRemoteConnectionType() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        RemoteConnectionType = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "RemoteConnectionType"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        list.CausesValidation = False
        list.AutoPostBack = True
        __BuildControl__control157(list.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 27050
        traceData(3) = 686
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return list
    End Function
End Class
End Namespace
