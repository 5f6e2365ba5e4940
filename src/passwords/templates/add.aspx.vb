' The page's code-behind: the class the compiled page inherits, with the controls it declares.
Partial Public Class passwords_templates_add
    Inherits System.Web.UI.Page

    Protected WithEvents CustomizeFieldsPage As Global.Telerik.Web.UI.RadPageView
End Class
