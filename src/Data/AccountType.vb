Namespace Passwordstate

    Public Class AccountType

        ''' <summary>
        ''' SQLWhere is placed between the table name and the ORDER BY, so it must be empty or a
        ''' whole WHERE clause. Rows come back sorted by account type name.
        ''' </summary>
        Public Shared Function QueryAccountTypes(ByVal SQLWhere As String, ByVal IncludeAll As Boolean) As DataTable
            Return Common.QueryTable("SELECT accounttypeid AS ""AccountTypeID"", accounttype AS ""AccountType"", imagefilename AS ""ImageFileName"" FROM accounttypes " & SQLWhere & " ORDER BY accounttype")
        End Function

    End Class

End Namespace
