Imports Npgsql

Namespace Passwordstate

    Public Class Password

        ' The passwords of the list that match every filter: an empty account type or privileged account, and a
        ' date of Nothing, match any value.
        Public Shared Function QueryPasswords_BulkResetUpdate(ByVal PasswordListID As String, ByVal SearchText As String, ByVal AccountTypeID As String, ByVal BeginDate As Object, ByVal EndDate As Object, ByVal PasswordResetEnabled As Boolean, ByVal PrivilegedAccountID As String) As DataTable
            ' Each optional filter below adds its SQL fragment and its parameter together, so
            ' every placeholder in the final text has exactly one value.
            Dim Parameters As New List(Of NpgsqlParameter)
            ' Matching is a case-insensitive substring test on title, user name and description.
            ' Null user names and descriptions are coalesced to an empty string so they yield
            ' false instead of null. Account types use a LEFT JOIN, so passwords without one still
            ' appear with null type columns.
            Dim SQL As String = "SELECT p.passwordid AS ""PasswordID"", p.passwordlistid AS ""PasswordListID"", pl.passwordlist AS ""PasswordList"", p.title AS ""Title"", " &
                                "p.username AS ""UserName"", p.description AS ""Description"", a.accounttype AS ""AccountType"", a.imagefilename AS ""ImageFileName"", p.expirydate AS ""ExpiryDate"" " &
                                "FROM passwords p JOIN passwordlists pl ON pl.passwordlistid = p.passwordlistid LEFT JOIN accounttypes a ON a.accounttypeid = p.accounttypeid " &
                                "WHERE p.passwordlistid = @listid AND p.passwordresetenabled = @resetenabled " &
                                "AND (strpos(lower(p.title), lower(@text)) > 0 OR strpos(lower(coalesce(p.username, '')), lower(@text)) > 0 OR strpos(lower(coalesce(p.description, '')), lower(@text)) > 0)"
            ' The list ID arrives as text. CInt converts it, so "12" becomes 12, and non-numeric
            ' text throws before any query runs.
            Parameters.Add(New NpgsqlParameter("listid", CInt(PasswordListID)))
            Parameters.Add(New NpgsqlParameter("resetenabled", PasswordResetEnabled))
            ' Nothing is replaced by an empty string so the strpos tests never see null. An empty
            ' search string is found at position 1 of any string, which means it filters nothing.
            Parameters.Add(New NpgsqlParameter("text", If(SearchText, "")))

            If AccountTypeID <> "" Then
                SQL &= " AND p.accounttypeid = @accounttypeid"
                Parameters.Add(New NpgsqlParameter("accounttypeid", CInt(AccountTypeID)))
            End If
            ' Both date bounds are inclusive and must be eight-digit year-month-day strings, or
            ' ParseExact throws. Once a bound is given, rows with a null expiry date drop out.
            If BeginDate IsNot Nothing Then
                SQL &= " AND p.expirydate >= @begindate"
                Parameters.Add(New NpgsqlParameter("begindate", Date.ParseExact(BeginDate, "yyyyMMdd", CultureInfo.InvariantCulture)))
            End If
            If EndDate IsNot Nothing Then
                SQL &= " AND p.expirydate <= @enddate"
                Parameters.Add(New NpgsqlParameter("enddate", Date.ParseExact(EndDate, "yyyyMMdd", CultureInfo.InvariantCulture)))
            End If
            If PrivilegedAccountID <> "" Then
                SQL &= " AND p.privilegedaccountid = @privilegedaccountid"
                Parameters.Add(New NpgsqlParameter("privilegedaccountid", CInt(PrivilegedAccountID)))
            End If

            ' The ORDER BY is added only after every optional AND clause has been appended, so the
            ' clauses stay inside the WHERE.
            Return Common.QueryTable(SQL & " ORDER BY p.title", Parameters.ToArray())
        End Function

        ' The managed-account and heartbeat flags are always written; each other value only where it is given
        ' and its group's change flag is set.
        Public Shared Sub UpdatePasswordResetSettings(ByVal PasswordID As Integer, ByVal AccountTypeID As String, ByVal ExpiryDate As Object, ByVal PasswordResetEnabled As Boolean,
                                                      ByVal ChangeResetScript As Boolean, ByVal ScriptID As String, ByVal PrivilegedAccountID As String,
                                                      ByVal ChangeResetSchedule As Boolean, ByVal EnablePasswordResetSchedule As Boolean, ByVal ResetScheduleHour As String, ByVal ResetScheduleMinute As String, ByVal AddDaysToExpiryDate As String,
                                                      ByVal ChangeHeartbeat As Boolean, ByVal ValidationScriptID As String, ByVal HeartbeatHour As String, ByVal HeartbeatMinute As String,
                                                      ByVal HeartbeatEnabled As Boolean)
            Dim Parameters As New List(Of NpgsqlParameter)
            ' Starting with the two columns that are always set lets every optional fragment below
            ' begin with a comma.
            Dim SQL As String = "UPDATE passwords SET passwordresetenabled = @resetenabled, heartbeatenabled = @heartbeatenabled"
            ' The ID parameter is added first even though it is used only in the final WHERE
            ' clause. Parameters bind by name, so the order of the list does not matter.
            Parameters.Add(New NpgsqlParameter("passwordid", PasswordID))
            Parameters.Add(New NpgsqlParameter("resetenabled", PasswordResetEnabled))
            Parameters.Add(New NpgsqlParameter("heartbeatenabled", HeartbeatEnabled))

            ' An empty account type leaves the stored value as it is. No argument here can set the
            ' column to null.
            If AccountTypeID <> "" Then
                SQL &= ", accounttypeid = @accounttypeid"
                Parameters.Add(New NpgsqlParameter("accounttypeid", CInt(AccountTypeID)))
            End If
            If ExpiryDate IsNot Nothing Then
                SQL &= ", expirydate = @expirydate"
                ' Unlike the search method, the expiry date is converted with CDate rather than
                ' parsed as yyyyMMdd. Its time part is dropped, so only the day is stored.
                Parameters.Add(New NpgsqlParameter("expirydate", CDate(ExpiryDate).Date))
            End If
            ' With the flag off, the script and the privileged account stay unchanged even if
            ' values are supplied. With the flag on, an empty value for either one is still
            ' skipped.
            If ChangeResetScript Then
                If ScriptID <> "" Then
                    SQL &= ", scriptid = @scriptid"
                    Parameters.Add(New NpgsqlParameter("scriptid", CInt(ScriptID)))
                End If
                If PrivilegedAccountID <> "" Then
                    SQL &= ", privilegedaccountid = @privilegedaccountid"
                    Parameters.Add(New NpgsqlParameter("privilegedaccountid", CInt(PrivilegedAccountID)))
                End If
            End If
            ' All four schedule columns are written together. Each string must parse as an
            ' integer: an empty hour makes CInt throw, and nothing range-checks the hour or
            ' minute.
            If ChangeResetSchedule Then
                SQL &= ", enablepasswordresetschedule = @enableschedule, resetschedulehour = @resethour, resetscheduleminute = @resetminute, adddaystoexpirydate = @adddays"
                Parameters.Add(New NpgsqlParameter("enableschedule", EnablePasswordResetSchedule))
                Parameters.Add(New NpgsqlParameter("resethour", CInt(ResetScheduleHour)))
                Parameters.Add(New NpgsqlParameter("resetminute", CInt(ResetScheduleMinute)))
                Parameters.Add(New NpgsqlParameter("adddays", CInt(AddDaysToExpiryDate)))
            End If
            ' The three heartbeat values are written as a group and converted the same way as the
            ' schedule values. An empty value among them throws before the update runs.
            If ChangeHeartbeat Then
                SQL &= ", validationscriptid = @validationscriptid, heartbeathour = @heartbeathour, heartbeatminute = @heartbeatminute"
                Parameters.Add(New NpgsqlParameter("validationscriptid", CInt(ValidationScriptID)))
                Parameters.Add(New NpgsqlParameter("heartbeathour", CInt(HeartbeatHour)))
                Parameters.Add(New NpgsqlParameter("heartbeatminute", CInt(HeartbeatMinute)))
            End If

            ' One row is targeted by its ID. An ID that matches no row updates nothing and raises
            ' no error.
            Common.ExecuteSql(SQL & " WHERE passwordid = @passwordid", Parameters.ToArray())
        End Sub

    End Class

End Namespace
