' Stand-in for the commercial Telerik.Web.UI control library, which no package registry serves:
' only the members that the page calls. Clicking a tab shows the matching page view of the
' multi-page that MultiPageID names and hides the others, in the browser.

Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Class RadTab
        Inherits Control

        Public Property Text As String
    End Class

    Public Class RadTabCollection
        Inherits Collection(Of RadTab)
    End Class

    Public Class RadTabStrip
        Inherits WebControl

        Private Const SelectScript As String =
            "function RadTabStrip_Select(tab, multiPageId, index) {" &
            " var views = document.getElementById(multiPageId).children, tabs = tab.parentNode.children;" &
            " for (var i = 0; i < views.length; i++) views[i].style.display = (i == index) ? '' : 'none';" &
            " for (var i = 0; i < tabs.length; i++) tabs[i].style.fontWeight = (i == index) ? 'bold' : 'normal';" &
            " return false; }"

        Public Property Orientation As TabStripOrientation
        ''' <summary>
        ''' The tab chosen in the browser is never sent back, so after a postback the selected tab
        ''' and page view revert to the server-side SelectedIndex; Telerik's tab strip keeps the
        ''' client's choice through its client state.
        ''' </summary>
        Public Property SelectedIndex As Integer
        Public Property MultiPageID As String
        Public Property Skin As String
        Public ReadOnly Property Tabs As New RadTabCollection

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadTabStrip), "Select", SelectScript, True)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim multiPageClientId As String = NamingContainer.FindControl(MultiPageID).ClientID
            For index As Integer = 0 To Tabs.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, String.Format("return RadTabStrip_Select(this, '{0}', {1});", multiPageClientId, index))
                writer.AddStyleAttribute("padding", "4px 12px")
                writer.AddStyleAttribute("font-weight", If(index = SelectedIndex, "bold", "normal"))
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(index).Text)
                writer.RenderEndTag()
            Next
        End Sub
    End Class

    Public Class RadPageView
        Inherits Panel
    End Class

    Public Class RadMultiPage
        Inherits Panel

        Public Property SelectedIndex As Integer

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim index As Integer = 0
            For Each pageView As RadPageView In Controls.OfType(Of RadPageView)()
                If index <> SelectedIndex Then pageView.Style("display") = "none"
                index += 1
            Next
        End Sub
    End Class

End Namespace
