' Stand-in for the system's sign-in, which is not part of this project: SignIn.axd stores the
' request's UserName, UserRealName and Designation in the session, as the sign-in does, and
' opens the Front Desk home page. It checks no password.
Public Class SignIn
    Implements System.Web.IHttpHandler, System.Web.SessionState.IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements System.Web.IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As System.Web.HttpContext) Implements System.Web.IHttpHandler.ProcessRequest
        For Each name As String In {"UserName", "UserRealName", "Designation"}
            context.Session(name) = If(context.Request(name), "")
        Next
        context.Response.Redirect("FrontDesk/Home.aspx")
    End Sub
End Class
