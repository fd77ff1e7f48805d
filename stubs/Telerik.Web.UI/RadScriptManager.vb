' Stand-in for Telerik.Web.UI's RadScriptManager: holds its setting and renders nothing.
Namespace Telerik.Web.UI
    Public Class RadScriptManager
        Inherits Control

        Public Property AsyncPostBackTimeout As Integer
    End Class
End Namespace
