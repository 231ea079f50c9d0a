Imports System
Imports System.Web

''' <summary>
''' HTTP handler that hands all request work to General and writes back its result; IsReusable
''' returns False, so each request gets a fresh handler.
''' </summary>
Public Class api
    Implements System.Web.IHttpHandler

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim loApp As New General(context)
        Dim lsResult As String = loApp.GetResult()
        ' An empty result is replaced by an empty JSON object, so the client always receives
        ' parseable text.
        If String.IsNullOrEmpty(lsResult) Then lsResult = "{}"
        context.Response.ContentType = "text/plain"
        context.Response.Write(lsResult)
    End Sub

    Public ReadOnly Property IsReusable() As Boolean Implements IHttpHandler.IsReusable
        Get
            Return False
        End Get
    End Property
End Class
