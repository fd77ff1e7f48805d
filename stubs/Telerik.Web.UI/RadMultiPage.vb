' Stand-in for Telerik.Web.UI's RadMultiPage and RadPageView: every page view is rendered in the form,
' all but the one at SelectedIndex hidden.
Namespace Telerik.Web.UI
    Public Class RadMultiPage
        Inherits WebControl

        Public Property SelectedIndex As Integer

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class

    Public Class RadPageView
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            Dim views As List(Of RadPageView) = Parent.Controls.OfType(Of RadPageView)().ToList()
            If views.IndexOf(Me) <> CType(Parent, RadMultiPage).SelectedIndex Then
                writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
            End If
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            ' Mono's multi-line TextBox writes the writer's indent into its text: render the page view's content unindented.
            Dim indent As Integer = writer.Indent
            writer.Indent = 0
            MyBase.RenderContents(writer)
            writer.Indent = indent
        End Sub
    End Class
End Namespace
