' Stand-in for Telerik UI for ASP.NET AJAX: the three controls that the page uses, each on the ASP.NET class that does its work.
Public Class RadScriptManager
    Inherits System.Web.UI.ScriptManager
End Class

Public Class RadAjaxPanel
    Inherits System.Web.UI.WebControls.Panel
End Class

Public Class RadCodeBlock
    Inherits System.Web.UI.Control
End Class
