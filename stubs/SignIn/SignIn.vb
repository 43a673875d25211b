' Stand-in for the portal's sign-in, which is not rebuilt here. Like sign-in and the security
' groups list before they send the browser to the page, it puts the signed-in user, the chosen
' group and the passive-node flag into the session, taking them from its query string:
' /signin.axd?UserID=jsmith&SecurityGroupID=1&PassiveNode=False
Public Class SignIn
    Implements IHttpHandler, SessionState.IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        context.Session("UserID") = context.Request.QueryString("UserID")
        context.Session("SecurityGroupID") = context.Request.QueryString("SecurityGroupID")
        context.Session("PassiveNode") = context.Request.QueryString("PassiveNode") = "True"
        context.Response.Redirect("/admin/passwordresetportal/securitygroups/editadsg.aspx")
    End Sub

End Class
