' Stand-in for Telerik.Web.UI's RadComboBox: a drop-down list of its items, showing Text and posting Value;
' the posted value is the selected one after a postback.
Namespace Telerik.Web.UI
    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Property Skin As String
        Public Property DropDownWidth As Unit
        Public Property DropDownCssClass As String
        Public ReadOnly Property Items As New RadComboBoxItemCollection()

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
        End Sub

        Public Property SelectedValue As String
            Get
                Dim selected As RadComboBoxItem = Items.FirstOrDefault(Function(item) item.Selected)
                If selected Is Nothing Then selected = Items.FirstOrDefault()
                Return selected?.Value
            End Get
            Set(value As String)
                For Each item As RadComboBoxItem In Items
                    item.Selected = item.Value = value
                Next
            End Set
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For Each item As RadComboBoxItem In Items
                writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                If item.Selected Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            SelectedValue = postCollection(postDataKey)
            ' Always returns False, so no change event is raised in this stub, unlike Telerik's
            ' combo box, which raises SelectedIndexChanged when the posted selection differs.
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Public Class RadComboBoxItem
        Inherits Control

        Public Property Text As String
        Public Property Value As String
        Public Property Selected As Boolean
    End Class

    Public Class RadComboBoxItemCollection
        Inherits List(Of RadComboBoxItem)
    End Class
End Namespace
