' Stand-in for the commercial Telerik.Web.UI control library, which no package registry serves:
' only the members that the page calls. The combo box is a drop-down list whose SelectedValue
' comes back from the posted form.

Namespace Telerik.Web.UI

    Public Enum RadComboBoxFilter
        Contains
    End Enum

    Public Class RadComboBoxItem
        Inherits Control

        Public Property Text As String
        Public Property Value As String
    End Class

    Public Class RadComboBoxItemCollection
        Inherits Collection(Of RadComboBoxItem)
    End Class

    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Property Skin As String
        ''' <summary>
        ''' AutoPostBack, Filter, MarkFirstMatch and AllowCustomText are only stored and never
        ''' rendered here, so this select never posts back on a change, unlike Telerik's combo box.
        ''' </summary>
        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean
        Public Property AllowCustomText As Boolean
        Public Property MarkFirstMatch As Boolean
        Public Property Filter As RadComboBoxFilter
        Public ReadOnly Property Items As New RadComboBoxItemCollection

        Public Property SelectedValue As String
            Get
                Return CStr(ViewState("SelectedValue"))
            End Get
            Set(value As String)
                ViewState("SelectedValue") = value
            End Set
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Select
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For Each item As RadComboBoxItem In Items
                writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                If item.Value = SelectedValue Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            SelectedValue = postCollection(postDataKey)
            ' Always False, so no change event follows a postback in this stub.
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

End Namespace
