' Stand-in for Telerik UI for ASP.NET AJAX (commercial, served by no registry here):
' only the classes this page builds, each on the System.Web control that does its work.
Namespace Telerik.Web.UI
    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class
End Namespace
