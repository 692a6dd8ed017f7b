' Stand-in for the product's sign-in, which is not part of this code. It checks no password: given a user
' name and a password list id (and optionally FromAdministration=True), it fills the session keys that the
' page reads from the user's row and the system settings, then sends the browser on. Without a user name it
' shows a plain form asking for them.
Imports Npgsql

Public Class SignInStandIn
    Implements IHttpHandler, IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim ReturnUrl As String = context.Request("ReturnUrl")
        If ReturnUrl Is Nothing OrElse Not ReturnUrl.StartsWith("/") OrElse ReturnUrl.StartsWith("//") Then
            ReturnUrl = "/passwords/shared/bulkupdateresets.aspx"
        End If

        Dim UserName As String = context.Request("UserName")
        If String.IsNullOrEmpty(UserName) Then
            context.Response.ContentType = "text/html"
            context.Response.Write("<!DOCTYPE html><html><head><title>Sign in</title></head><body><form method=""get"">" &
                "<input type=""hidden"" name=""ReturnUrl"" value=""" & HttpUtility.HtmlAttributeEncode(ReturnUrl) & """ />" &
                "<p>User name <input name=""UserName"" /></p><p>Password list id <input name=""PasswordListID"" /></p>" &
                "<p><label><input type=""checkbox"" name=""FromAdministration"" value=""True"" /> From Administration</label></p>" &
                "<p><button type=""submit"">Sign in</button></p></form></body></html>")
            Return
        End If

        Dim dt As New DataTable()
        Using connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Database").ConnectionString),
              command As New NpgsqlCommand("SELECT u.userid, u.firstname, u.surname, u.siteid, u.userculture, s.siteculture, s.passivenode, s.showaccounttypelabel " &
                                           "FROM users u CROSS JOIN systemsettings s WHERE u.userid = @userid", connection)
            command.Parameters.AddWithValue("userid", UserName)
            connection.Open()
            Using adapter As New NpgsqlDataAdapter(command)
                adapter.Fill(dt)
            End Using
        End Using
        If dt.Rows.Count = 0 Then
            context.Response.StatusCode = 403
            context.Response.Write("Unknown user.")
            Return
        End If

        Dim dr As DataRow = dt.Rows(0)
        Dim Session As HttpSessionState = context.Session
        Session("UserID") = dr("userid").ToString()
        Session("FirstName") = dr("firstname").ToString()
        Session("Surname") = dr("surname").ToString()
        Session("SiteID") = dr("siteid").ToString()
        Session("CultureInfo") = dr("siteculture").ToString()
        Session("UserCultureInfo") = dr("userculture").ToString()
        Session("PassiveNode") = CBool(dr("passivenode"))
        Session("ShowAccountTypeLabel") = CBool(dr("showaccounttypelabel"))
        Session("PasswordListID") = If(context.Request("PasswordListID"), "")
        Session("NavigatedFromAdministration") = If(context.Request("FromAdministration") = "True", "True", "False")
        context.Response.Redirect(ReturnUrl, False)
    End Sub

End Class
