Partial Class error_maxuserscsvimport
    Inherits System.Web.UI.Page

End Class
