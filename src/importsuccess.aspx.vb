Partial Class addressbook_importsuccess
    Inherits System.Web.UI.Page

    Protected Sub ContinueButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContinueButton.Click
        ' Sends the browser to default.aspx relative to this page; the current response ends here.
        Response.Redirect("default.aspx")
    End Sub
End Class
