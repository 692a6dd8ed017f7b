Namespace Passwordstate

    Public Class Script

        ' The password reset scripts.
        Public Shared Function QueryScripts(ByVal SQLWhere As String, ByVal Option1 As Boolean, ByVal Option2 As Boolean, ByVal Option3 As Boolean) As DataTable
            ' SQLWhere is placed between the table name and ORDER BY, so it must be empty or a
            ' complete WHERE clause over resetscripts columns.
            Return Common.QueryTable("SELECT scriptid AS ""ScriptID"", scriptname AS ""ScriptName"", scriptdescription AS ""ScriptDescription"" FROM resetscripts " & SQLWhere & " ORDER BY scriptname")
        End Function

        ' The validation (heartbeat) scripts.
        Public Shared Function QueryValidationScripts(ByVal SQLWhere As String, ByVal Option1 As Boolean, ByVal Option2 As Boolean, ByVal Option3 As Boolean) As DataTable
            ' Same column names and ordering as QueryScripts, so callers can handle both results
            ' alike; here SQLWhere filters validationscripts instead.
            Return Common.QueryTable("SELECT scriptid AS ""ScriptID"", scriptname AS ""ScriptName"", scriptdescription AS ""ScriptDescription"" FROM validationscripts " & SQLWhere & " ORDER BY scriptname")
        End Function

    End Class

End Namespace
