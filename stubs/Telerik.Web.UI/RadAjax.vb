' Stand-in for the commercial Telerik.Web.UI control library, which no package registry serves:
' only the members that the page calls. The script manager is the framework's own, so that
' ScriptManager.RegisterStartupScript reaches the answer; the Ajax panel posts back in full.
Namespace Telerik.Web.UI

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    Public Class RadAjaxManager
        Inherits WebControl
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

End Namespace
