Partial Class addressbook_importsuccess
    Inherits System.Web.UI.Page

End Class
