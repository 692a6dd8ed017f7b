Imports Passwordstate

' The rules of the data layer that the search and the save rest on, called directly against the seed.
Public Class DataLayerTests

    Public Sub New()
        ' xUnit builds a new instance for each test, so the seed is reloaded before every test and
        ' one test's updates never reach another.
        Database.LoadSeed()
    End Sub

    Private Shared Function Search(Optional ByVal ListID As String = "1", Optional ByVal Text As String = "", Optional ByVal AccountTypeID As String = "", Optional ByVal BeginDate As Object = Nothing,
                                   Optional ByVal EndDate As Object = Nothing, Optional ByVal ResetEnabled As Boolean = True, Optional ByVal PrivilegedAccountID As String = "") As List(Of String)
        ' Titles come back in the order of the table's rows, so each Assert.Equal below checks
        ' order as well as membership.
        Dim dt As DataTable = Password.QueryPasswords_BulkResetUpdate(ListID, Text, AccountTypeID, BeginDate, EndDate, ResetEnabled, PrivilegedAccountID)
        Return dt.Rows.Cast(Of DataRow)().Select(Function(dr) dr("Title").ToString()).ToList()
    End Function

    ''' <summary>
    ''' The twelve reset-enabled passwords of list 1 in title order: the expected result whenever a
    ''' filter is left empty.
    ''' </summary>
    Private Shared ReadOnly AllResetEnabledInList1 As String() = {"Backup Server", "Build Agent", "Database Server", "Domain Controller", "File Server", "Jump Host", "Monitoring", "Print Server", "Reporting DB", "VPN Gateway", "Web Server 01", "Web Server 02"}

    <Fact>
    Public Sub SearchTextMatchesTitleUserNameOrDescriptionInAnyCase()
        Assert.Equal({"VPN Gateway"}, Search(Text:="GATEWAY"))
        Assert.Equal({"Monitoring"}, Search(Text:="NAGIOS"))
        ' The whole text must match as one piece, ignoring case.
        Assert.Equal({"Jump Host"}, Search(Text:="ssh BASTION"))
        Assert.Equal(AllResetEnabledInList1, Search(Text:=""))
    End Sub

    <Fact>
    Public Sub SearchFiltersOnAccountTypeUnlessNoneIsGiven()
        Assert.Equal({"Database Server", "Reporting DB"}, Search(AccountTypeID:="3"))
        Assert.Equal(AllResetEnabledInList1, Search(AccountTypeID:=""))
    End Sub

    <Fact>
    Public Sub SearchKeepsExpiryDatesWithinTheGivenBounds()
        ' Bounds are passed as yyyyMMdd strings; a begin bound alone keeps dates on or after it.
        Assert.Equal({"Domain Controller", "Jump Host", "Reporting DB", "VPN Gateway"}, Search(BeginDate:="20270701"))
        ' The end bound is inclusive: Web Server 01 expires on 2027-01-15, the bound itself, and
        ' is kept.
        Assert.Equal({"Build Agent", "Web Server 01"}, Search(EndDate:="20270115"))
        Assert.Equal({"Database Server", "Print Server"}, Search(BeginDate:="20270201", EndDate:="20270228"))
        ' No expiry date matches only when neither bound is given.
        Assert.Contains("File Server", Search())
        ' Even a far end bound drops File Server, which has no expiry date.
        Assert.DoesNotContain("File Server", Search(EndDate:="20991231"))
    End Sub

    <Fact>
    Public Sub SearchMatchesTheResetEnabledFlagAsGiven()
        ' False is matched, not ignored: only the two passwords with reset disabled come back.
        Assert.Equal({"Core Switch", "Old Mail Server"}, Search(ResetEnabled:=False))
    End Sub

    <Fact>
    Public Sub SearchFiltersOnPrivilegedAccountUnlessNoneIsGiven()
        Assert.Equal({"Backup Server", "Build Agent", "Jump Host"}, Search(PrivilegedAccountID:="2"))
        ' "0" selects passwords with no privileged account, while "" drops the filter.
        Assert.Equal({"Database Server", "File Server", "Monitoring", "Reporting DB", "VPN Gateway"}, Search(PrivilegedAccountID:="0"))
        Assert.Equal(AllResetEnabledInList1, Search(PrivilegedAccountID:=""))
    End Sub

    <Fact>
    Public Sub SearchStaysWithinTheGivenList()
        ' List 0 yields an empty result rather than the passwords of every list.
        Assert.Empty(Search(ListID:="0"))
        Assert.Equal({"Edge Router", "Web Server 03"}, Search(ListID:="2"))
    End Sub

    Private Shared Function PasswordRow(ByVal PasswordID As Integer) As Object()
        ' Columns come back in this fixed order, and the update tests pick them by position:
        ' Skip(4).Take(2) is scriptid and privilegedaccountid, Skip(6).Take(4) the four schedule
        ' columns, and Skip(10).Take(3) the three heartbeat columns.
        Return Database.Query("SELECT accounttypeid, expirydate, passwordresetenabled, heartbeatenabled, scriptid, privilegedaccountid, enablepasswordresetschedule, resetschedulehour, resetscheduleminute, " &
                              "adddaystoexpirydate, validationscriptid, heartbeathour, heartbeatminute FROM passwords WHERE passwordid = " & PasswordID).Rows(0).ItemArray
    End Function

    <Fact>
    Public Sub UpdateWritesOnlyTheFlagsWhenNothingElseIsGivenOrFlagged()
        ' The fifth, eighth and thirteenth arguments are the change flags for script and
        ' privileged account, schedule, and heartbeat; all are False here, so the values after
        ' each are ignored and only the fourth and last arguments, written into the two enabled
        ' columns, take effect.
        Password.UpdatePasswordResetSettings(1, "", Nothing, False, False, "2", "2", False, True, "05", "30", "45", False, "1", "06", "15", False)
        Assert.Equal(New Object() {1, New Date(2027, 1, 15), False, False, 1, 1, False, 0, 0, 90, 0, 0, 0}, PasswordRow(1))
    End Sub

    <Fact>
    Public Sub UpdateChangesAccountTypeAndExpiryDateWhereGiven()
        Password.UpdatePasswordResetSettings(1, "4", New Date(2028, 5, 6, 13, 0, 0), True, False, "", "", False, False, "00", "00", "90", False, "0", "00", "00", True)
        ' The 13:00 time is dropped: only the date 2028-05-06 is stored.
        Assert.Equal({4, New Date(2028, 5, 6)}, PasswordRow(1).Take(2))
    End Sub

    <Fact>
    Public Sub UpdateChangesTheResetScriptAndPrivilegedAccountUnderTheFirstFlagKeepingEmptyOnes()
        Password.UpdatePasswordResetSettings(1, "", Nothing, True, True, "", "3", False, False, "00", "00", "90", False, "0", "00", "00", True)
        Assert.Equal({1, 3}, PasswordRow(1).Skip(4).Take(2))
        ' An empty ID keeps the stored value while "0" writes zero, so the script becomes 0 and
        ' the privileged account stays 3.
        Password.UpdatePasswordResetSettings(1, "", Nothing, True, True, "0", "", False, False, "00", "00", "90", False, "0", "00", "00", True)
        Assert.Equal({0, 3}, PasswordRow(1).Skip(4).Take(2))
    End Sub

    <Fact>
    Public Sub UpdateChangesTheResetScheduleUnderTheSecondFlag()
        Password.UpdatePasswordResetSettings(1, "", Nothing, True, False, "", "", True, True, "05", "30", "45", False, "0", "00", "00", True)
        ' Hour "05", minute "30" and days "45" are stored as the numbers 5, 30 and 45.
        Assert.Equal({True, 5, 30, 45}, PasswordRow(1).Skip(6).Take(4))
    End Sub

    <Fact>
    Public Sub UpdateChangesTheHeartbeatUnderTheThirdFlag()
        Password.UpdatePasswordResetSettings(1, "", Nothing, True, False, "", "", False, False, "00", "00", "90", True, "2", "06", "15", True)
        Assert.Equal({2, 6, 15}, PasswordRow(1).Skip(10).Take(3))
    End Sub

    <Fact>
    Public Sub XOREncryptionXorsEachCharacterWithTheRepeatingKeyAsHex()
        ' "1" is 0x31, "2" 0x32, ... and "9" 0x39: 31^39=08, 32^31=03, 33^31=02, 34^39=0D, 35^39=0C.
        Assert.Equal("0803020D0C", Crypto.XOREncryption("9119", "12345"))
    End Sub

End Class
