' Binds the navigation menu's data each time the user control loads, postbacks included.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Class Controls_Menu
    Inherits System.Web.UI.UserControl

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        navigationMenu.DataBind()
    End Sub
End Class
