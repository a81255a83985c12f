' Stand-in for the commercial Telerik UI for ASP.NET AJAX library, which can't be had here:
' the script manager is ASP.NET's own, the AJAX manager keeps its settings and renders nothing
' (every postback is a full one), the panel is a div and the code block renders what the page
' writes into it.
Namespace Telerik.Web.UI

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits Collection(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection
    End Class

    Public Class AjaxSettingsCollection
        Inherits Collection(Of AjaxSetting)
    End Class

    Public Class RadAjaxManager
        Inherits Control
        Implements IAttributeAccessor

        Private ReadOnly attributes As New Dictionary(Of String, String)

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection

        Public Function GetAttribute(key As String) As String Implements IAttributeAccessor.GetAttribute
            Dim value As String = Nothing
            attributes.TryGetValue(key, value)
            Return value
        End Function

        Public Sub SetAttribute(key As String, value As String) Implements IAttributeAccessor.SetAttribute
            attributes(key) = value
        End Sub
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

End Namespace
