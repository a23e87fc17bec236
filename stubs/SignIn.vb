' STAND-IN for the larger program's sign-in page, which is not part of this project. It checks no
' password: given UserCode, HoCode, UserName and IndentOutletName in the query string it puts them in
' the session and sends the browser to the report; without UserCode it signs nobody in and shows a
' form to fill them. web.config maps it to SignIn.aspx, the SignInUrl setting.
Public Class SignIn
    Implements IHttpHandler, System.Web.SessionState.IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        If String.IsNullOrEmpty(context.Request.QueryString("UserCode")) Then
            context.Response.Write("<form>UserCode <input name='UserCode'/> HoCode <input name='HoCode'/> UserName <input name='UserName'/>" &
                " IndentOutletName <input name='IndentOutletName'/> <input type='submit' value='Sign in'/></form>")
            Return
        End If
        For Each key As String In New String() {"UserCode", "HoCode", "UserName", "IndentOutletName"}
            context.Session(key) = context.Request.QueryString(key)
        Next
        context.Response.Redirect("ItemStockReport.aspx", False)
    End Sub

End Class
