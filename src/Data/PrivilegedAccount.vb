Imports Npgsql

Namespace Passwordstate

    Public Class PrivilegedAccount

        ' Every privileged account, with "True" in UserHasPermissions where the user holds rights to it; the row
        ' with ID 0 stands for none, which every user may choose.
        Public Shared Function QueryUserAccessToPrivilegedAccounts(ByVal UserID As String, ByVal Option1 As Boolean, ByVal Option2 As Boolean) As DataTable
            Return Common.QueryTable("SELECT pa.privilegedaccountid AS ""PrivilegedAccountID"", pa.description AS ""Description"", pa.username AS ""UserName"", pa.siteid AS ""SiteID"", " &
                                     "CASE WHEN pa.privilegedaccountid = 0 OR EXISTS (SELECT 1 FROM privilegedaccountpermissions pp WHERE pp.privilegedaccountid = pa.privilegedaccountid AND pp.userid = @userid) " &
                                     "THEN 'True' ELSE 'False' END AS ""UserHasPermissions"" FROM privilegedaccounts pa ORDER BY pa.privilegedaccountid",
                                     New NpgsqlParameter("userid", UserID))
        End Function

    End Class

End Namespace
