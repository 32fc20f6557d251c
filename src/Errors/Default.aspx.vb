Partial Public Class Errors_Default
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Custom-error redirects pass the failed request's path in aspxerrorpath; an absent key
        ' leaves the label empty.
        Label2.Text = Request.QueryString("aspxerrorpath")
    End Sub
End Class
