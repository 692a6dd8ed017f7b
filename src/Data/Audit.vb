Imports Npgsql

Namespace Passwordstate

    Public Class Audit

        ''' <summary>
        ''' The user ID is read from the session and converted with ToString, so a request with no
        ''' signed-in user throws before anything is written. The timestamp comes from the database
        ''' clock through now(), not the web server's.
        ''' </summary>
        Public Shared Sub AddAuditing(ByVal Activity As String, ByVal Description As String, ByVal PasswordListID As Integer, ByVal PasswordID As Integer)
            Common.ExecuteSql("INSERT INTO auditing (datetime, userid, activity, description, passwordlistid, passwordid) VALUES (now(), @userid, @activity, @description, @listid, @passwordid)",
                              New NpgsqlParameter("userid", HttpContext.Current.Session("UserID").ToString()), New NpgsqlParameter("activity", Activity),
                              New NpgsqlParameter("description", Description), New NpgsqlParameter("listid", PasswordListID), New NpgsqlParameter("passwordid", PasswordID))
        End Sub

    End Class

End Namespace
