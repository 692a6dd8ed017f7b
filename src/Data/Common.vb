Imports Npgsql

Namespace Passwordstate

    Public Class Common

        ' A request with no signed-in user goes to sign-in, which brings the user back to this path.
        Public Shared Sub QuerySessionStatus(ByVal Path As String)
            If HttpContext.Current.Session("UserID") Is Nothing Then
                HttpContext.Current.Response.Redirect("/signin.ashx?ReturnUrl=" & HttpUtility.UrlEncode(Path))
            End If
        End Sub

        ''' <summary>
        ''' Only the first row of systemsettings is read, so an empty table makes Rows(0) throw. The
        ''' stored text is wrapped in a style element, ready to be written into a page.
        ''' </summary>
        Public Shared Function ReturnCSSStyling() As String
            Dim dt As DataTable = QueryTable("SELECT cssstyling FROM systemsettings")
            Return "<style type=""text/css"">" & dt.Rows(0)("cssstyling").ToString() & "</style>"
        End Function

        ''' <summary>
        ''' Writes one debug row stamped by the database clock. It goes through ExecuteSql, so it
        ''' opens and closes its own connection like every other write here.
        ''' </summary>
        Public Shared Sub AddDebugInfoData(ByVal Category As String, ByVal Description As String, ByVal Level As String)
            ExecuteSql("INSERT INTO debuginfo (datetime, category, description, level) VALUES (now(), @category, @description, @level)",
                       New NpgsqlParameter("category", Category), New NpgsqlParameter("description", Description), New NpgsqlParameter("level", Level))
        End Sub

        ''' <summary>
        ''' The connection is returned already open. Ownership passes to the caller, which must
        ''' dispose it; both callers below do this with Using.
        ''' </summary>
        Private Shared Function OpenConnection() As NpgsqlConnection
            Dim connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Database").ConnectionString)
            connection.Open()
            Return connection
        End Function

        ''' <summary>
        ''' Each call opens a fresh connection and fills a new table from it. The ParamArray lets
        ''' callers pass no parameters, and the parameters bind to @ placeholders by name.
        ''' </summary>
        Friend Shared Function QueryTable(ByVal SQL As String, ByVal ParamArray Parameters As NpgsqlParameter()) As DataTable
            Dim dt As New DataTable()
            ' Using disposes the command and the connection even when the fill throws, so a failed
            ' query leaves no connection open.
            Using connection As NpgsqlConnection = OpenConnection(), command As New NpgsqlCommand(SQL, connection)
                command.Parameters.AddRange(Parameters)
                Using adapter As New NpgsqlDataAdapter(command)
                    adapter.Fill(dt)
                End Using
            End Using
            Return dt
        End Function

        ''' <summary>
        ''' Runs a statement that returns no rows. The affected-row count from ExecuteNonQuery is
        ''' discarded, so a statement that changes nothing still returns normally.
        ''' </summary>
        Friend Shared Sub ExecuteSql(ByVal SQL As String, ByVal ParamArray Parameters As NpgsqlParameter())
            Using connection As NpgsqlConnection = OpenConnection(), command As New NpgsqlCommand(SQL, connection)
                command.Parameters.AddRange(Parameters)
                command.ExecuteNonQuery()
            End Using
        End Sub

    End Class

End Namespace
