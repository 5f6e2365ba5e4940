' Stand-in for Telerik's RadComboBox and RadComboBoxItem: a <select> named by the UniqueID that keeps the
' posted choice across a postback; a posted value that is no item's value keeps the earlier choice.
Namespace Telerik.Web.UI
    Public Class RadComboBoxItem
        Public Property Text As String
        Public Property Value As String

        Public Sub New(ByVal text As String, ByVal value As String)
            Me.Text = text
            Me.Value = value
        End Sub
    End Class

    Public Class RadComboBox
        Inherits Control
        Implements IPostBackDataHandler

        Public ReadOnly Property Items As New List(Of RadComboBoxItem)

        ' The chosen item's value, kept in view state; the first item's until one is chosen.
        Public Property SelectedValue As String
            Get
                Dim chosen = CStr(ViewState("SelectedValue"))
                If chosen Is Nothing AndAlso Items.Count > 0 Then Return Items(0).Value
                Return chosen
            End Get
            Set(ByVal value As String)
                ViewState("SelectedValue") = value
            End Set
        End Property

        Public Function LoadPostData(ByVal postDataKey As String, ByVal postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(postDataKey)
            If posted = SelectedValue OrElse Not Items.Exists(Function(item) item.Value = posted) Then Return False
            SelectedValue = posted
            Return True
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.RenderBeginTag(HtmlTextWriterTag.Select)
            For Each item In Items
                If item.Value = SelectedValue Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub
    End Class
End Namespace
