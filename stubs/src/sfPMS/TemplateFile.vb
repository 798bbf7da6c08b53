' Replacement for the site's template downloads (GET Template/<key>.<ext>), part of the sfPMS
' stand-in server: answers the file of that name from the Template folder.
Imports System.IO
Imports System.Web

Public Class TemplateFile
    Implements IHttpHandler

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim name As String = Path.GetFileName(context.Request.Path)
        Dim fn As String = Path.Combine(context.Request.PhysicalApplicationPath, "Template", name)
        If name.Length = 0 OrElse Not File.Exists(fn) Then
            context.Response.StatusCode = 404
            Return
        End If
        context.Response.ContentType = If(name.EndsWith(".htm", StringComparison.OrdinalIgnoreCase) OrElse name.EndsWith(".html", StringComparison.OrdinalIgnoreCase), "text/html", "application/octet-stream")
        context.Response.BinaryWrite(File.ReadAllBytes(fn))
    End Sub

End Class
