' Stand-in for Telerik.Web.UI's RadTabStrip: a row of links, each showing the page view of its own index
' in the multipage named by MultiPageID and hiding the others, in the browser.
Namespace Telerik.Web.UI
    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Class RadTabStrip
        Inherits WebControl

        Public Property Orientation As TabStripOrientation
        ''' <summary>
        ''' Stored but never read in this stub, so no tab is marked as selected, unlike Telerik's
        ''' tab strip, which highlights the tab at SelectedIndex.
        ''' </summary>
        Public Property SelectedIndex As Integer
        Public Property MultiPageID As String
        Public Property Skin As String
        Public Property CausesValidation As Boolean
        Public ReadOnly Property Tabs As New RadTabCollection()

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim multiPage As Control = NamingContainer.FindControl(MultiPageID)
            For index As Integer = 0 To Tabs.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, String.Format(
                    "var v=document.getElementById('{0}').children;for(var i=0;i<v.length;i++)v[i].style.display=i=={1}?'':'none';return false;",
                    multiPage.ClientID, index))
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(index).Text)
                writer.RenderEndTag()
                writer.Write(" ")
            Next
        End Sub
    End Class

    Public Class RadTab
        Inherits Control

        Public Property Text As String
    End Class

    Public Class RadTabCollection
        Inherits List(Of RadTab)
    End Class
End Namespace
