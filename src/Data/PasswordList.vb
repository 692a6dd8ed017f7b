Imports Npgsql

Namespace Passwordstate

    Public Class PasswordList

        ' The Permissions letter of the signed-in user on each listed password list ("A" administers).
        Public Shared Function QueryPasswordListAccess(ByVal PasswordListIDs As String()) As DataTable
            ' Each id is converted with CInt, so a non-numeric id throws before any query runs;
            ' the integer array is then matched through ANY.
            Dim ListIDs As Integer() = PasswordListIDs.Select(Function(id) CInt(id)).ToArray()
            ' The user comes from the session, not from the caller. A list with no ACL row for
            ' that user gives no row at all, and the join drops ACL rows whose list is missing
            ' from passwordlists.
            Return Common.QueryTable("SELECT acl.passwordlistid AS ""PasswordListID"", acl.permissions AS ""Permissions"" FROM passwordlistacl acl " &
                                     "JOIN passwordlists pl ON pl.passwordlistid = acl.passwordlistid WHERE acl.userid = @userid AND acl.passwordlistid = ANY(@listids)",
                                     New NpgsqlParameter("userid", HttpContext.Current.Session("UserID").ToString()), New NpgsqlParameter("listids", ListIDs))
        End Function

    End Class

End Namespace
