' Stand-in for the commercial Telerik UI for ASP.NET AJAX library, which can't be had here:
' the combo box as the Add Host page uses it, rendered as a plain <select>.
Namespace Telerik.Web.UI

    Public Enum RadComboBoxFilter
        Contains
    End Enum

    Public Class RadComboBoxItem
        Inherits Control

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property Selected As Boolean
    End Class

    Public Class RadComboBoxItemCollection
        Inherits Collection(Of RadComboBoxItem)
    End Class

    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Event SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)

        Public ReadOnly Property Items As New RadComboBoxItemCollection
        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean = True
        Public Property OnClientSelectedIndexChanged As String = ""

        ' Kept as set; the stand-in has no skins, filtering, focus or drop-down behaviour.
        Public Property Skin As String
        Public Property MaxHeight As Unit
        Public Property DropDownWidth As Unit
        Public Property NoWrap As Boolean
        Public Property Filter As RadComboBoxFilter
        Public Property AllowCustomText As Boolean
        Public Property MarkFirstMatch As Boolean
        Public Property DropDownCssClass As String
        Public Property OnClientFocus As String
        Public Property OnClientItemsRequested As String
        Public Property OnClientDropDownClosing As String

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
        End Sub

        Private ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Return If(Items.FirstOrDefault(Function(item) item.Selected), Items.FirstOrDefault())
            End Get
        End Property

        Public Property SelectedValue As String
            Get
                Return If(SelectedItem?.Value, "")
            End Get
            Set(value As String)
                For Each item In Items
                    item.Selected = (item.Value = value)
                Next
            End Set
        End Property

        Protected Overrides Function SaveViewState() As Object
            Dim saved As New ArrayList
            For Each item In Items
                saved.Add(New Triplet(item.Text, item.Value, item.Selected))
            Next
            Return New Pair(MyBase.SaveViewState(), saved)
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state = DirectCast(savedState, Pair)
            MyBase.LoadViewState(state.First)
            Items.Clear()
            For Each saved As Triplet In DirectCast(state.Second, ArrayList)
                Items.Add(New RadComboBoxItem With {.Text = CStr(saved.First), .Value = CStr(saved.Second), .Selected = CBool(saved.Third)})
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(postDataKey)
            If posted Is Nothing OrElse posted = SelectedValue Then Return False
            SelectedValue = posted
            Return True
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs)
        End Sub

        ' In the browser, $find(ClientID).get_selectedItem().get_value() reads the chosen option.
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            ' This client object offers only get_selectedItem().get_value(). Telerik's client
            ' RadComboBox also has get_text, findItemByValue and other methods, which fail here.
            ScriptManager.RegisterStartupScript(Me, GetType(RadComboBox), ClientID,
                "Sys.Application.add_init(function () { $create(Sys.Component, { id: '" & ClientID & "' }).get_selectedItem = function () {" &
                " var value = $get('" & ClientID & "').value; return { get_value: function () { return value; } }; }; });", True)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            Dim onChange = ""
            ' The handler gets null as its second argument, where Telerik passes event args with
            ' get_item(), so a handler that reads them fails here.
            If OnClientSelectedIndexChanged <> "" Then onChange = OnClientSelectedIndexChanged & "($find('" & ClientID & "'), null);"
            If AutoPostBack Then onChange &= Page.ClientScript.GetPostBackEventReference(New PostBackOptions(Me) With {.PerformValidation = CausesValidation})
            If onChange <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Onchange, onChange)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim selected = SelectedItem
            For Each item In Items
                writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                If item Is selected Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
            Next
        End Sub
    End Class

End Namespace
