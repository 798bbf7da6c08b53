' Replacement for the site's file image handler (sfImg.ashx), part of the sfPMS stand-in server:
' GET ?key=<file key>&type=bin&rv=<revision> answers the stored bytes of that revision (GZ data
' stays compressed) to a caller whose sfSession cookie holds a signed-in session.
Imports System.Web

Public Class sfImg
    Implements IHttpHandler

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim session As HttpCookie = context.Request.Cookies("sfSession")
        If session Is Nothing OrElse Portal.UserFor(session.Value) Is Nothing Then
            context.Response.StatusCode = 403
            Return
        End If
        Dim rev As Integer = 0
        Integer.TryParse(context.Request.QueryString("rv"), rev)
        Dim method As String = String.Empty
        Dim data() As Byte = Catalog.ReadData(context.Request.QueryString("key"), rev, method)
        If data Is Nothing Then
            context.Response.StatusCode = 404
            Return
        End If
        context.Response.ContentType = "application/octet-stream"
        context.Response.AddHeader("XDataMethod", method)
        context.Response.BinaryWrite(data)
    End Sub

End Class
