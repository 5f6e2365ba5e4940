' Stand-in for Telerik's RadPageView: a plain control that renders its children inside a div with its client id.
Namespace Telerik.Web.UI
    Public Class RadPageView
        Inherits Control

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID)
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            RenderChildren(writer)
            writer.RenderEndTag()
        End Sub
    End Class
End Namespace
