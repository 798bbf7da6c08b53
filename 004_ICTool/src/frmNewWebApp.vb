''' <summary>The new IIS web application dialog that frmIISAppDetails creates (Create New Web App is not yet implemented).</summary>
Public Class frmNewWebApp
    Inherits System.Windows.Forms.Form

End Class
