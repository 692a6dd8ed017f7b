<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' One test for each thing a user does on the page, driving it over HTTP as the start command serves it.
Public Class PageTests

    ''' <summary>
    ''' xUnit makes a new instance per test, so each test starts with its own Browser and cookies,
    ''' signed out.
    ''' </summary>
    Private ReadOnly Browser As New Browser()

    Public Sub New()
        ' The seed is reloaded before each test; the assembly attribute above runs tests one at a
        ' time, so no two tests use the database at once.
        Database.LoadSeed()
    End Sub

    Private Sub OpenPageAs(ByVal UserName As String, Optional ByVal FromAdministration As Boolean = False)
        ' Signs in for list 1 before opening the page, so the session carries the list the page
        ' works on.
        Browser.SignIn(UserName, "1", FromAdministration)
        Browser.Open(Browser.PagePath)
    End Sub

    Private Shared Function Fields(ByVal ParamArray NamesAndValues As String()) As Dictionary(Of String, String)
        Dim Result As New Dictionary(Of String, String)
        ' Arguments alternate name and value, so an odd count throws when i + 1 runs past the end;
        ' a Nothing value makes PostBack drop that field.
        For i As Integer = 0 To NamesAndValues.Length - 1 Step 2
            Result(NamesAndValues(i)) = NamesAndValues(i + 1)
        Next
        Return Result
    End Function

    <Fact>
    Public Sub OpeningThePageListsTheChoicesAndDisablesTheChangeGroups()
        OpenPageAs("jsmith")

        Assert.Equal(HttpStatusCode.OK, Browser.Status)
        Dim AccountTypes As String() = {"- Select Account Type -", "Active Directory", "Cisco", "Linux", "SQL Server"}
        ' Both account type lists hold the same options: the first is used when saving, the second
        ' when searching.
        Assert.Equal(AccountTypes, Browser.OptionTexts("ImageComboBox"))
        Assert.Equal(AccountTypes, Browser.OptionTexts("ImageComboBox2"))
        Assert.Equal({"-- Make No Changes to Selected Password Reset Scripts --", "-- Not Required --", "Reset Linux Password", "Reset SQL Server Password", "Reset Windows Password"}, Browser.OptionTexts("Scripts"))
        Assert.Equal({"- Select Validation Script -", "Heartbeat Linux", "Heartbeat Windows"}, Browser.OptionTexts("ValidationScripts"))
        ' The user's site only, and of those only the accounts the user holds rights to.
        Assert.Equal({"-- Make No Changes to Selected Privileged Account Credentials --", "-- No Privileged Account --", "Domain Reset Account", "Linux Root Account"}, Browser.OptionTexts("PrivilegedAccounts"))
        Assert.Equal({"", "-- No Privileged Account --", "Domain Reset Account", "Linux Root Account", "Restricted Domain Account"}, Browser.OptionTexts("PrivilegedAccountSearch"))
        ' The search list opens on its blank option, unlike the save list, which starts with a
        ' make-no-changes option.
        Assert.Equal("", Browser.SelectedValue("PrivilegedAccountSearch"))
        ' Every control of the three change groups starts disabled;
        ' EachChangeCheckBoxEnablesAndDisablesItsControls shows their boxes unlocking them.
        For Each ID As String In {"Scripts", "PrivilegedAccounts", "EnablePasswordResetSchedule", "AG_HourRadComboBox", "AG_MinuteRadComboBox", "AddDaysToExpiryDate", "ValidationScripts", "Val_HourRadComboBox", "Val_MinuteRadComboBox"}
            Assert.True(Browser.IsDisabled(ID), ID)
        Next
        ' Nothing is searched on open, so the grid has no rows.
        Assert.Empty(Browser.GridRows())
        For Each Tab As String In {"Search/Filter for Passwords", "Fields To Update", "Reset Options", "Heartbeat Options"}
            ' The tab strip renders an enabled tab's text inside an a tag and a disabled one
            ' inside a span, so this finds only enabled tabs.
            Assert.Contains(">" & Tab & "</a>", Browser.Body)
        Next
    End Sub

    <Fact>
    Public Sub OnlyAdministratorsOfTheListOpenThePageUnlessComingFromAdministration()
        ' Not signed in: redirected to sign-in with a return URL.
        Browser.Open(Browser.PagePath)
        Assert.Equal(HttpStatusCode.Found, Browser.Status)
        Assert.StartsWith("/signin.ashx?ReturnUrl=", Browser.Location)

        OpenPageAs("bbrown")
        ' bbrown and mjones are each sent to a different error page, yet bbrown gets in when
        ' coming from administration.
        Assert.Equal(HttpStatusCode.Found, Browser.Status)
        Assert.Equal("/error/recordnotfound.aspx", Browser.Location)

        OpenPageAs("mjones")
        Assert.Equal(HttpStatusCode.Found, Browser.Status)
        Assert.Equal("/error/insufficientpermissions.aspx", Browser.Location)

        OpenPageAs("bbrown", FromAdministration:=True)
        Assert.Equal(HttpStatusCode.OK, Browser.Status)
        Assert.Contains("Bulk Update Password Reset Options", Browser.Body)
    End Sub

    <Fact>
    Public Sub OnAPassiveNodeSaveIsDisabled()
        ' The passive-node setting is changed before the page is opened.
        Database.Execute("UPDATE systemsettings SET passivenode = true")
        OpenPageAs("jsmith")

        Assert.Contains("stLink2_Disabled", Browser.Tag("SaveButton"))
        ' Without an href the save link cannot post back.
        Assert.DoesNotContain("href=", Browser.Tag("SaveButton"))
    End Sub

    <Fact>
    Public Sub SearchListsExactlyTheMatchingPasswordsWithDatesInTheUsersCulture()
        OpenPageAs("jsmith")
        ' Dates are posted in ISO form; the grid shows them in the user's culture instead.
        Browser.PostBack("SearchButton", "", Fields("SearchFields", "server", "ImageComboBox2", "1", "BeginDateInput", "2027-01-01", "EndDateInput", "2027-02-28", "PrivilegedAccountSearch", "1"))

        Dim Rows As List(Of String()) = Browser.GridRows()
        ' Two matches, ordered by title; the fifth cell, index 4, is the expiry date.
        Assert.Equal({"Print Server", "Web Server 01"}, Rows.Select(Function(r) r(0)))
        ' en-US, the user's culture, over the site's en-AU.
        Assert.Equal({"2/28/2027", "1/15/2027"}, Rows.Select(Function(r) r(4)))
        ' The response carries the script call that removes the loading indicator.
        Assert.Contains("hideLoadingImage();", Browser.Body)
    End Sub

    <Fact>
    Public Sub ClearResetsTheFiltersAndEmptiesTheGrid()
        OpenPageAs("jsmith")
        ' Every filter is changed, including unticking SearchPasswordResetEnabled, so Clear has
        ' something to undo in each field.
        Browser.PostBack("SearchButton", "", Fields("SearchFields", "web", "ImageComboBox2", "1", "BeginDateInput", "2027-01-01", "PrivilegedAccountSearch", "1", "SearchPasswordResetEnabled", Nothing))
        Browser.PostBack("ClearButton")

        Assert.Equal("", Browser.ValueOf("SearchFields"))
        Assert.Equal("", Browser.SelectedValue("ImageComboBox2"))
        Assert.Equal("", Browser.ValueOf("BeginDateInput"))
        Assert.Equal("", Browser.ValueOf("EndDateInput"))
        Assert.True(Browser.IsChecked("SearchPasswordResetEnabled"))
        ' After Clear the privileged account filter reads "1", whereas the page opens with its
        ' blank option chosen.
        Assert.Equal("1", Browser.SelectedValue("PrivilegedAccountSearch"))
        Assert.Empty(Browser.GridRows())
    End Sub

    <Fact>
    Public Sub AFilledGridPagesAndSorts()
        OpenPageAs("jsmith")
        Browser.PostBack("SearchButton")
        ' Twelve passwords of list 1 match an empty search and ten are shown, so the grid pages by
        ' ten.
        Assert.Equal(10, Browser.GridRows().Count)

        ' The first sort on Title is ascending; the second, at 491, is descending.
        Browser.PostBack("RadGrid1", "Sort$Title")
        Assert.Equal("Backup Server", Browser.GridTitles().First())
        ' The expiry dates keep the user's culture (en-US) on every rebind, not only the search's.
        Assert.Equal("4/12/2027", Browser.GridRows().First()(4))
        Browser.PostBack("RadGrid1", "Sort$Title")
        Assert.Equal("Web Server 02", Browser.GridTitles().First())
        Browser.PostBack("RadGrid1", "Page$1")
        ' Page$1 is the second page: in descending order the twelve titles end with Build Agent
        ' and Backup Server, the two rows left after the first ten.
        Assert.Equal({"Build Agent", "Backup Server"}, Browser.GridTitles())
        Assert.Equal({"12/31/2026", "4/12/2027"}, Browser.GridRows().Select(Function(r) r(4)))
        ' A postback that does not rebind keeps the page shown.
        Browser.PostBack("ImageComboBox2", "", Fields("ImageComboBox2", "2"))
        Assert.Equal({"Build Agent", "Backup Server"}, Browser.GridTitles())
    End Sub

    <Fact>
    Public Sub EachChangeCheckBoxEnablesAndDisablesItsControls()
        ' Each change box mapped to the controls it unlocks.
        Dim Groups As New Dictionary(Of String, String()) From {
            {"ChangeCheckBox1", {"Scripts", "PrivilegedAccounts"}},
            {"ChangeCheckBox2", {"EnablePasswordResetSchedule", "AG_HourRadComboBox", "AG_MinuteRadComboBox", "AddDaysToExpiryDate"}},
            {"ChangeCheckBox4", {"ValidationScripts", "Val_HourRadComboBox", "Val_MinuteRadComboBox"}}}
        OpenPageAs("jsmith")

        For Each Group As KeyValuePair(Of String, String()) In Groups
            ' Ticking a box is posted as the box being the event target with its field "on";
            ' unticking posts it without the field.
            Browser.PostBack(Group.Key, "", Fields(Group.Key, "on"))
            Assert.All(Group.Value, Sub(ID) Assert.False(Browser.IsDisabled(ID), ID))
            Browser.PostBack(Group.Key, "", Fields(Group.Key, Nothing))
            Assert.All(Group.Value, Sub(ID) Assert.True(Browser.IsDisabled(ID), ID))
        Next
    End Sub

    <Fact>
    Public Sub ManagedAccountAndHeartbeatEnableTheirChangeCheckBoxesAndTabs()
        OpenPageAs("jsmith")

        ' Unticking reset disables the first two change boxes and turns the Reset Options tab into
        ' a span.
        Browser.PostBack("PasswordResetEnabled", "", Fields("PasswordResetEnabled", Nothing))
        Assert.True(Browser.IsDisabled("ChangeCheckBox1"))
        Assert.True(Browser.IsDisabled("ChangeCheckBox2"))
        Assert.DoesNotContain(">Reset Options</a>", Browser.Body)
        ' Index 2 is the Reset Options tab; the tab strip ignores a postback for a disabled tab,
        ' so its page view stays hidden with display:none.
        Browser.PostBack("RadTabStrip1", "2")
        Assert.Contains("<div id=""PasswordResetOptionsTab"" style=""display:none;"">", Browser.Body)

        ' Unticking heartbeat disables the fourth change box and the Heartbeat Options tab in the
        ' same way.
        Browser.PostBack("HeartbeatEnabled", "", Fields("HeartbeatEnabled", Nothing))
        Assert.True(Browser.IsDisabled("ChangeCheckBox4"))
        Assert.DoesNotContain(">Heartbeat Options</a>", Browser.Body)

        ' Two postbacks tick both boxes again, re-enabling their change boxes and tabs.
        Browser.PostBack("PasswordResetEnabled", "", Fields("PasswordResetEnabled", "on"))
        Browser.PostBack("HeartbeatEnabled", "", Fields("HeartbeatEnabled", "on"))
        Assert.False(Browser.IsDisabled("ChangeCheckBox1"))
        Assert.False(Browser.IsDisabled("ChangeCheckBox2"))
        Assert.False(Browser.IsDisabled("ChangeCheckBox4"))
        Assert.Contains(">Reset Options</a>", Browser.Body)
        Assert.Contains(">Heartbeat Options</a>", Browser.Body)
        Browser.PostBack("RadTabStrip1", "2")
        ' Now that the tab is enabled, the postback selects it and its page view renders without
        ' the hiding style.
        Assert.Contains("<div id=""PasswordResetOptionsTab"">", Browser.Body)
    End Sub

    <Fact>
    Public Sub SaveUpdatesEveryMatchingPasswordAndAuditsEach()
        OpenPageAs("jsmith")
        ' The search for "web" matches passwords 1 and 2 in list 1; only the script and privileged
        ' account group is unlocked.
        Browser.PostBack("SearchButton", "", Fields("SearchFields", "web"))
        Browser.PostBack("ChangeCheckBox1", "", Fields("ChangeCheckBox1", "on"))
        ' Account type, expiry date, script and privileged account are set and heartbeat is
        ' unticked; the schedule group stays locked, so its hour stays 0.
        Browser.PostBack("SaveButton", "", Fields("ImageComboBox", "2", "DateInput1", "2028-02-03", "Scripts", "2", "PrivilegedAccounts", "2", "HeartbeatEnabled", Nothing))

        Assert.Contains("displayPopupMessage('Password Reset Options have been successfully updated.');", Browser.Body)
        Dim Passwords As DataTable = Database.Query("SELECT passwordid, accounttypeid, expirydate, scriptid, privilegedaccountid, heartbeatenabled, resetschedulehour FROM passwords WHERE passwordid IN (1, 2, 3, 14) ORDER BY passwordid")
        For Each dr As DataRow In Passwords.Select("passwordid IN (1, 2)")
            Assert.Equal({2, New Date(2028, 2, 3), 2, 2, False, 0}, {dr("accounttypeid"), dr("expirydate"), dr("scriptid"), dr("privilegedaccountid"), dr("heartbeatenabled"), dr("resetschedulehour")})
        Next
        ' Not matched: another title, and the same title in another list.
        Assert.Equal({3, 3}, {Passwords.Rows(2)("accounttypeid"), Passwords.Rows(2)("scriptid")})
        Assert.Equal({1, 1}, {Passwords.Rows(3)("accounttypeid"), Passwords.Rows(3)("scriptid")})

        Dim Audits As DataTable = Database.Query("SELECT userid, activity, passwordlistid, passwordid, description FROM auditing ORDER BY passwordid")
        ' One audit row for each saved password, for 1 and 2 only.
        Assert.Equal({1, 2}, Audits.Rows.Cast(Of DataRow)().Select(Function(dr) CInt(dr("passwordid"))))
        Assert.Equal({"jsmith", "Password Updated", 1}, {Audits.Rows(0)("userid"), Audits.Rows(0)("activity"), Audits.Rows(0)("passwordlistid")})
        ' The description is compared in full, so any change to the audit wording breaks this
        ' test.
        Assert.Equal("John Smith (jsmith) updated one or more Password Reset Options for the Password 'Web Server 01' (Windows Servers). (Title = Web Server 01, UserName = administrator, Description = Production web server).", Audits.Rows(0)("description"))
    End Sub

    <Fact>
    Public Sub ASaveThatFailsStopsAtThatPasswordLogsTheErrorAndSaysSo()
        OpenPageAs("jsmith")
        Browser.PostBack("SearchButton", "", Fields("SearchFields", "web"))
        Browser.PostBack("ChangeCheckBox2", "", Fields("ChangeCheckBox2", "on"))
        ' "soon" is not a number of days, so saving the first matching password fails.
        Browser.PostBack("SaveButton", "", Fields("AddDaysToExpiryDate", "soon"))

        Assert.Contains("displayPopupMessage('Password Reset Options could not be updated, and no password was changed.');", Browser.Body)
        ' No audit rows: the failure came before any password was saved, and the message says none
        ' changed.
        Assert.Equal(0, Database.Query("SELECT * FROM auditing").Rows.Count)
        ' The error is logged to debuginfo under "General Error".
        Assert.Equal("General Error", Database.Query("SELECT category FROM debuginfo").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub CloseReturnsToThePasswordListWithItsIDEncoded()
        OpenPageAs("jsmith")
        Browser.PostBack("CloseButton")

        Assert.Equal(HttpStatusCode.Found, Browser.Status)
        ' The list ID reaches the target page only in encoded form, as SortSeed, and is compared
        ' here as a fixed string.
        Assert.Equal("/passwords/shared/viewpasswords.aspx?SortSeed=08", Browser.Location)
    End Sub

End Class
