' Stand-in for the commercial Telerik UI for ASP.NET AJAX library, which can't be had here:
' the tab strip renders a link per tab to the page view of the same index, and the multi-page
' and its page views are plain containers that render all their content.
Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Class RadTab
        Inherits Control

        Public Property Text As String = ""
    End Class

    Public Class RadTabCollection
        Inherits Collection(Of RadTab)
    End Class

    Public Class RadTabStrip
        Inherits WebControl

        Public ReadOnly Property Tabs As New RadTabCollection
        Public Property Orientation As TabStripOrientation
        Public Property SelectedIndex As Integer
        Public Property MultiPageID As String = ""
        Public Property Skin As String
        Public Property CausesValidation As Boolean

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim pageViews = NamingContainer.FindControl(MultiPageID).Controls.OfType(Of RadPageView)().ToList()
            For index = 0 To Tabs.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "#" & pageViews(index).ClientID)
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(index).Text)
                writer.RenderEndTag()
                writer.Write(" ")
            Next
        End Sub
    End Class

    Public Class RadMultiPage
        Inherits WebControl

        Public Property SelectedIndex As Integer

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property
    End Class

    Public Class RadPageView
        Inherits WebControl

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        ' Mono's multi-line TextBox starts its text on a new line, which the writer indents: the
        ' tabs would become part of the Notes text. The content of a page view is written unindented.
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim indent = writer.Indent
            writer.Indent = 0
            MyBase.RenderContents(writer)
            writer.Indent = indent
        End Sub
    End Class

End Namespace
