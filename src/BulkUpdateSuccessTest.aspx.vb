''' <summary>
''' Page code-behind whose WithEvents fields bind the markup's controls; a Continue postback sends
''' the browser to the password list.
''' </summary>
Public Class passwords_shared_bulkupdatesuccesstest
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents Image2 As System.Web.UI.WebControls.Image
    Protected WithEvents ContinueButton As LinkButton
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As HtmlForm

    Protected Sub ContinueButton_Click(sender As Object, e As EventArgs) Handles ContinueButton.Click
        ' The ~ resolves against the application root, so the client receives a 302 to
        ' /passwords/default.aspx.
        Response.Redirect("~/passwords/default.aspx")
    End Sub
End Class
