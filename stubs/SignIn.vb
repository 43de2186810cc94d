' Stand-in for the larger program's sign-in, which is not part of these pages: SignIn.axd?UserName=...
' signs that user in to the ASP.NET session, as Helper.IsValidSession checks, with no password.
Imports System.Web
Imports System.Web.SessionState

Namespace Fennoren.Stubs

    Public Class SignIn
        Implements IHttpHandler, IRequiresSessionState

        Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
            Get
                Return True
            End Get
        End Property

        Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
            Dim userName As String = context.Request("UserName")
            If String.IsNullOrEmpty(userName) Then
                context.Response.StatusCode = 400
                context.Response.Write("Give a UserName.")
                Return
            End If
            context.Session("UserName") = userName
            context.Response.Write("Signed in as " & HttpUtility.HtmlEncode(userName) & ".")
        End Sub
    End Class

End Namespace
