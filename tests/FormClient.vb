Imports System.Net.Http
Imports System.Net
Imports System.Text.RegularExpressions

' Opens the page and posts its form back as a browser does: every enabled field with its value,
' the hidden fields, the postback target, and the session cookie.
Public Class FormClient
    ''' <summary>
    ''' Redirects are not followed, so tests can read 302 responses. The handler keeps this client's
    ''' cookies between requests.
    ''' </summary>
    Private ReadOnly client As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False})
    ''' <summary>
    ''' The URI of the last request; the next PostBack resolves the form's action against it.
    ''' </summary>
    Private address As Uri
    Public Property Response As HttpResponseMessage
    Public Property Html As String = ""

    Public Sub New(baseAddress As Uri)
        client.BaseAddress = baseAddress
        ' Mono renders the validators' browser script for a browser that it knows.
        client.DefaultRequestHeaders.UserAgent.ParseAdd("Mozilla/5.0 (X11; Linux x86_64) AppleWebKit/537.36 (KHTML, like Gecko) Chrome/120.0 Safari/537.36")
    End Sub

    Public Function Open(path As String) As FormClient
        address = New Uri(client.BaseAddress, path)
        Return Receive(client.GetAsync(address).Result)
    End Function

    ' changes: pairs of field name and value; a value of Nothing leaves the field out.
    Public Function PostBack(target As String, ParamArray changes As String()) As FormClient
        ' Starts from everything the current page would submit, so only the given changes differ
        ' from a browser's post.
        Dim fields = FormFields()
        ' Set after FormFields, so it replaces the page's hidden __EVENTTARGET value.
        fields("__EVENTTARGET") = target
        fields("__EVENTARGUMENT") = ""
        ' Pairs are read two at a time, so an odd count throws on the last index.
        For index = 0 To changes.Length - 1 Step 2
            fields(changes(index)) = changes(index + 1)
        Next
        ' The action is HTML-decoded, for example &amp; back to &, then resolved against the
        ' previous address.
        address = New Uri(address, WebUtility.HtmlDecode(Regex.Match(Html, "<form [^>]*action=""([^""]*)""").Groups(1).Value))
        Return Receive(client.PostAsync(address, New FormUrlEncodedContent(fields.Where(Function(field) field.Value IsNot Nothing))).Result)
    End Function

    Private Function Receive(message As HttpResponseMessage) As FormClient
        Response = message
        Html = message.Content.ReadAsStringAsync().Result
        Return Me
    End Function

    ''' <summary>
    ''' Only name="value" attributes are matched, so a bare attribute is not seen. A repeated
    ''' attribute name makes ToDictionary throw.
    ''' </summary>
    Private Shared Function Attributes(tag As String) As Dictionary(Of String, String)
        Return Regex.Matches(tag, "([\w-]+)=""([^""]*)""").ToDictionary(Function(m) m.Groups(1).Value, Function(m) WebUtility.HtmlDecode(m.Groups(2).Value))
    End Function

    Public Function FormFields() As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input [^>]*>")
            Dim attribute = Attributes(input.Value)
            If attribute.ContainsKey("disabled") Then Continue For
            ' Radios and checkboxes count only when checked. A later input of the same name
            ' overwrites an earlier one, so a radio group keeps its checked value.
            If {"radio", "checkbox"}.Contains(attribute("type")) AndAlso Not attribute.ContainsKey("checked") Then Continue For
            ' Every input must have type and name attributes, or the lookup throws; a missing
            ' value posts "".
            fields(attribute("name")) = If(attribute.GetValueOrDefault("value"), "")
        Next
        For Each list As Match In Regex.Matches(Html, "<select ([^>]*)>(.*?)</select>", RegexOptions.Singleline)
            fields(Attributes(list.Groups(1).Value)("name")) = SelectedValue(list.Groups(2).Value)
        Next
        ' One leading line break is dropped, as a browser drops it from a textarea.
        For Each area As Match In Regex.Matches(Html, "<textarea ([^>]*)>\r?\n?(.*?)</textarea>", RegexOptions.Singleline)
            fields(Attributes(area.Groups(1).Value)("name")) = WebUtility.HtmlDecode(area.Groups(2).Value)
        Next
        Return fields
    End Function

    Private Shared Function SelectedValue(options As String) As String
        Dim selected = Regex.Match(options, "<option value=""([^""]*)"" selected")
        ' With no option marked selected, the first option's value is used, as a browser would
        ' post it.
        Return WebUtility.HtmlDecode(If(selected.Success, selected, Regex.Match(options, "<option value=""([^""]*)""")).Groups(1).Value)
    End Function

    ' The values of a <select>'s options, in order.
    Public Function Options(name As String) As List(Of String)
        ' The select is found only when name is its first attribute.
        Dim list = Regex.Match(Html, "<select name=""" & name & """.*?</select>", RegexOptions.Singleline).Value
        Return Regex.Matches(list, "<option value=""([^""]*)""").Select(Function(m) WebUtility.HtmlDecode(m.Groups(1).Value)).ToList()
    End Function

    ''' <summary>
    ''' Returns Nothing when the page would not post a field of that name.
    ''' </summary>
    Public Function Field(name As String) As String
        Return FormFields().GetValueOrDefault(name)
    End Function

    ' The attributes of the input with this id.
    Public Function Input(id As String) As Dictionary(Of String, String)
        ' With no such input, the match is empty and an empty dictionary is returned.
        Return Attributes(Regex.Match(Html, "<input [^>]*id=""" & id & """[^>]*>").Value)
    End Function
End Class
