' Lets a user whose access to the session's password list is all "A" rows find passwords in that
' list and write one set of reset, expiry and heartbeat settings to every match at once. The first
' request checks that access, fills the combo boxes and sets which controls are enabled. Later
' postbacks are driven by the checkboxes and by the Search, Clear, Close and Save buttons.
' Searching and saving read the same filter controls and session values. Save re-runs the search
' query to choose the rows it changes, then writes each update and its audit entry inside one
' transaction.
Imports System.Security.Cryptography
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Globalization
Imports Telerik.Web.UI
Imports Passwordstate

Public Class passwords_shared_bulkupdateresets
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents SearchFields As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents NodeImage2 As Global.System.Web.UI.WebControls.Image
    ''' <summary>
    ''' Filter box for the search query. ImageComboBox gets the same account type items, and its
    ''' value is the one written to each matched password on save.
    ''' </summary>
    Protected WithEvents ImageComboBox2 As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents AccountTypeDiv2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents BeginDatePicker As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents EndDatePicker As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents PrivilegedAccountSearch As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SearchButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ClearButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SearchPasswordResetEnabled As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents SearchPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents Label14 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents NodeImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ImageComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents AccountTypeDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label18 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Raddatepicker1 As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents ExpiryDateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PasswordResetEnabled As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PasswordResetDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents HeartbeatEnabled As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents AccountHeartbeatDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadPageView1 As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents ChangeCheckBox1 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Label4 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Scripts As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Label15 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PrivilegedAccounts As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents ChangeCheckBox2 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents EnablePasswordResetSchedule As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents AG_HourRadComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents AG_MinuteRadComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents AddDaysToExpiryDate As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Div1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PasswordResetOptionsTab As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents ChangeCheckBox4 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ValidationScripts As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Val_HourRadComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Val_MinuteRadComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents ValidationScriptDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PasswordValidationTab As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents CloseButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    ''' <summary>
    ''' Its Text, as it stands when QueryPrivilegedAccounts runs, picks which privileged account is
    ''' preselected and whether a non-permitted account is still listed.
    ''' </summary>
    Protected WithEvents PrivilegedAccountID As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Set to the UserHasPermissions value of the preselected account. The text "False" makes
    ''' QueryPrivilegedAccounts disable the PrivilegedAccounts box.
    ''' </summary>
    Protected WithEvents UserHasPermissionsToPrivilegedAccountCredential As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' All setup runs on the first request only; postbacks keep the combo box items and enabled
        ' states through view state.
        If Page.IsPostBack = False Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = System.Environment.NewLine & Common.ReturnCSSStyling()

            ' if the users is navigating from the Administration|Passwords screen, bypass the following credential checking.
            If Session("NavigatedFromAdministration") = "True" Then
                ' bypass this section
            Else
                ' Access rows are fetched for the list in Session PasswordListID. The page needs
                ' at least one row, and each row checked must carry Permissions "A".
                Dim dt As New DataTable()
                Dim PasswordListParameter(0) As String
                PasswordListParameter(0) = Session("PasswordListID")
                dt = PasswordList.QueryPasswordListAccess(PasswordListParameter)

                If dt.Rows.Count = 0 Then
                    HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString()
                    ' Passing False does not end the response at once, so the rest of Page_Load,
                    ' including the combo box queries, still runs before the client follows the
                    ' redirect.
                    Response.Redirect("/error/recordnotfound.aspx", False)
                Else
                    For Each dr As DataRow In dt.Rows
                        If dr("Permissions") <> "A" Then
                            ' This redirect has no False argument, so it ends the response
                            ' immediately. The first row whose Permissions is not "A" stops the
                            ' page, and later rows are never checked.
                            Response.Redirect("/error/insufficientpermissions.aspx")
                        End If
                    Next
                End If
                dt.Dispose()
            End If

            ' Both account type boxes are filled from the same query: ImageComboBox2 filters the
            ' search and ImageComboBox supplies the saved value.
            QueryAccountTypes()
            QueryAccountTypes2()
            QueryScripts()
            QueryPrivilegedAccounts()
            QueryValidationScripts()
            ' Brings the dependent controls into line with each change checkbox's initial state,
            ' using the same code the CheckedChanged handlers run on postback.
            ToogleChangeCheckBox1()
            ToogleChangeCheckBox2()
            ToogleChangeCheckBox4()

            ' disable action buttons if a passive node in Auditing module
            If Session("PassiveNode") = True Then
                ' Clearing OnClientClick and swapping the CSS class also stop the button on the
                ' client side, not only on the server.
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
            End If
        End If

    End Sub

    Protected Sub QueryAccountTypes()
        Dim SQLWhere As String = ""
        Dim dt As New DataTable
        Dim Counter As Integer = 1
        Dim IsDefault As Boolean = False

        Try
            ' The empty where clause and True are passed unchanged. Each row becomes an item with
            ' the type name as text, its ID as value and an image path under
            ' /images/LookupImages/.
            dt = AccountType.QueryAccountTypes(SQLWhere, True)

            Dim item As RadComboBoxItem
            For Each dr As System.Data.DataRow In dt.Rows
                item = New RadComboBoxItem()
                item.Text = dr("AccountType")
                item.Value = dr("AccountTypeID")
                item.ImageUrl = "/images/LookupImages/" + dr("ImageFileName").ToString()
                ' Inserting from index 1 relies on the box already holding an item at index 0,
                ' which stays first. Rows then follow it in query order.
                ImageComboBox.Items.Insert(Counter, item)
                Counter += 1
            Next

        Catch ex As Exception
            ' Errors go to session and the debug log and are not rethrown, so the page still loads
            ' with whatever items were added before the failure.
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
            Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString & ", StackTrace = " & ex.StackTrace.ToString, "Error")

        Finally
            dt.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Same rules as QueryAccountTypes, applied to the search filter box ImageComboBox2.
    ''' </summary>
    Protected Sub QueryAccountTypes2()
        Dim SQLWhere As String = ""
        Dim dt As New DataTable
        Dim Counter As Integer = 1
        Dim IsDefault As Boolean = False

        Try
            dt = AccountType.QueryAccountTypes(SQLWhere, True)

            Dim item As RadComboBoxItem
            For Each dr As System.Data.DataRow In dt.Rows
                item = New RadComboBoxItem()
                item.Text = dr("AccountType")
                item.Value = dr("AccountTypeID")
                item.ImageUrl = "/images/LookupImages/" + dr("ImageFileName").ToString()
                ImageComboBox2.Items.Insert(Counter, item)
                Counter += 1
            Next

        Catch ex As Exception
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
            Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString & ", StackTrace = " & ex.StackTrace.ToString, "Error")

        Finally
            dt.Dispose()
        End Try

    End Sub

    Public Sub QueryScripts()
        ' The flags are passed through unchanged. Each returned script becomes an item showing its
        ' name, with its description as the tooltip.
        Dim dt As DataTable = Passwordstate.Script.QueryScripts("", True, False, True)
        Dim counter As Integer = 0

        Dim item As RadComboBoxItem
        For Each dr As System.Data.DataRow In dt.Rows
            item = New RadComboBoxItem()
            item.Text = dr("ScriptName").ToString()
            item.Value = dr("ScriptID")
            item.ToolTip = dr("ScriptDescription").ToString()
            Scripts.Items.Insert(counter, item)
            counter = counter + 1
        Next

        ' Items were appended in query order and are then sorted by text, so the final order does
        ' not depend on the query. With no rows the box is left as it was.
        If counter > 0 Then
            Scripts.DataBind()
            Scripts.Sort = RadComboBoxSort.Ascending
            Scripts.SortItems()
        End If
    End Sub

    Public Sub QueryPrivilegedAccounts()
        ' Read before the loop so that the account chosen on an earlier render can be found among
        ' the rows again.
        Dim PreviouslySelectedPrivilegedAccountID As String = PrivilegedAccountID.Text

        Dim dt As DataTable = PrivilegedAccount.QueryUserAccessToPrivilegedAccounts(Session("UserID"), False, True)
        Dim counter As Integer = 0

        ' The search filter lists the same accounts, after an empty choice that filters on none of them.
        PrivilegedAccountSearch.Items.Add(New RadComboBoxItem("", ""))
        For Each dr As System.Data.DataRow In dt.Rows
            ' Only accounts of the session's site, plus the row whose ID is "0", reach either box.
            If dr("SiteID").ToString() = Session("SiteID") Or dr("PrivilegedAccountID").ToString() = "0" Then
                Dim item As New RadComboBoxItem()
                item.Text = dr("Description").ToString()
                item.Value = dr("PrivilegedAccountID")
                item.ToolTip = "UserName = " & dr("UserName").ToString()
                ' The search box gets a separate item holding only text and value, so selecting
                ' item or giving it a tooltip below leaves the search entry unchanged.
                PrivilegedAccountSearch.Items.Add(New RadComboBoxItem(item.Text, item.Value))

                ' ensure that the previously selected privileged account defaults.
                If dr("PrivilegedAccountID").ToString() = PreviouslySelectedPrivilegedAccountID Then
                    ' If no row matches, this text keeps whatever it held before the method ran.
                    UserHasPermissionsToPrivilegedAccountCredential.Text = dr("UserHasPermissions")
                    item.Selected = True
                End If

                ' Example: with PrivilegedAccountID.Text "7", account 7 with UserHasPermissions
                ' False is still added and selected, but the text box becomes "False" and the box
                ' is disabled below. Account 9 with False is left out.
                If dr("UserHasPermissions").ToString() = "True" Then
                    PrivilegedAccounts.Items.Insert(counter, item)
                    counter = counter + 1
                Else
                    ' add a disabled item
                    If dr("PrivilegedAccountID").ToString() = PreviouslySelectedPrivilegedAccountID Then
                        item.Selected = True
                        PrivilegedAccounts.Items.Insert(counter, item)
                        counter = counter + 1
                    End If

                End If
            End If
        Next

        If counter > 0 Then
            PrivilegedAccounts.DataBind()
            PrivilegedAccounts.Sort = RadComboBoxSort.Ascending
            PrivilegedAccounts.SortItems()
        End If

        If UserHasPermissionsToPrivilegedAccountCredential.Text = "False" Then
            PrivilegedAccounts.Enabled = False
        End If
    End Sub

    Public Sub QueryValidationScripts()
        ' Same pattern as QueryScripts, filling ValidationScripts from the validation script
        ' query.
        Dim dt As DataTable = Passwordstate.Script.QueryValidationScripts("", True, False, True)
        Dim counter As Integer = 0

        Dim item As RadComboBoxItem
        For Each dr As System.Data.DataRow In dt.Rows
            item = New RadComboBoxItem()
            item.Text = dr("ScriptName").ToString()
            item.Value = dr("ScriptID")
            item.ToolTip = dr("ScriptDescription").ToString()
            ValidationScripts.Items.Insert(counter, item)
            counter = counter + 1
        Next

        If counter > 0 Then
            ValidationScripts.DataBind()
            ValidationScripts.Sort = RadComboBoxSort.Ascending
            ValidationScripts.SortItems()
        End If
    End Sub

    ''' <summary>
    ''' The grid raises this whenever it needs data again, so the filters are read from the search
    ''' controls on every call rather than cached.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Dim BeginDate As Object = Nothing
        Dim EndDate As Object = Nothing

        ' An empty picker leaves its bound as Nothing. A chosen date is passed as eight digits:
        ' four for the year, then two each for the month and day.
        If BeginDatePicker.IsEmpty = False Then
            BeginDate = BeginDatePicker.SelectedDate.Value.ToString("yyyyMMdd")
        End If
        If EndDatePicker.IsEmpty = False Then
            EndDate = EndDatePicker.SelectedDate.Value.ToString("yyyyMMdd")
        End If

        ' The test looks at rows already rendered. With none, list ID "0" is used; once the grid
        ' holds rows, later requests use Session PasswordListID with the filters as they now
        ' stand.
        If RadGrid1.MasterTableView.Items.Count.ToString() = "0" Then
            ' always initially query for no passwords that are displayed on ths screen.
            RadGrid1.DataSource = Passwordstate.Password.QueryPasswords_BulkResetUpdate("0", SearchFields.Text, ImageComboBox2.SelectedValue, BeginDate, EndDate, SearchPasswordResetEnabled.Checked, PrivilegedAccountSearch.SelectedValue)
        Else
            RadGrid1.DataSource = Passwordstate.Password.QueryPasswords_BulkResetUpdate(Session("PasswordListID"), SearchFields.Text, ImageComboBox2.SelectedValue, BeginDate, EndDate, SearchPasswordResetEnabled.Checked, PrivilegedAccountSearch.SelectedValue)
        End If
    End Sub

    ''' <summary>
    ''' Page_Load calls this after QueryPrivilegedAccounts, so the checkbox state settles
    ''' PrivilegedAccounts.Enabled in the end, even when that method had disabled it.
    ''' </summary>
    Public Sub ToogleChangeCheckBox1()
        If ChangeCheckBox1.Checked Then
            PrivilegedAccounts.Enabled = True
            Scripts.Enabled = True
        Else
            PrivilegedAccounts.Enabled = False
            Scripts.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The schedule checkbox, the hour and minute boxes and the add-days field follow
    ''' ChangeCheckBox2 together.
    ''' </summary>
    Public Sub ToogleChangeCheckBox2()
        If ChangeCheckBox2.Checked Then
            EnablePasswordResetSchedule.Enabled = True
            AG_HourRadComboBox.Enabled = True
            AG_MinuteRadComboBox.Enabled = True
            AddDaysToExpiryDate.Enabled = True
        Else
            EnablePasswordResetSchedule.Enabled = False
            AG_HourRadComboBox.Enabled = False
            AG_MinuteRadComboBox.Enabled = False
            AddDaysToExpiryDate.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The validation script and its hour and minute boxes follow ChangeCheckBox4 together.
    ''' </summary>
    Public Sub ToogleChangeCheckBox4()
        If ChangeCheckBox4.Checked Then
            ValidationScripts.Enabled = True
            Val_HourRadComboBox.Enabled = True
            Val_MinuteRadComboBox.Enabled = True
        Else
            ValidationScripts.Enabled = False
            Val_HourRadComboBox.Enabled = False
            Val_MinuteRadComboBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The three CheckedChanged handlers reuse the toggles, so postbacks and the first load set
    ''' enabled states the same way.
    ''' </summary>
    Protected Sub ChangeCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles ChangeCheckBox1.CheckedChanged
        ToogleChangeCheckBox1()
    End Sub

    Protected Sub ChangeCheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles ChangeCheckBox2.CheckedChanged
        ToogleChangeCheckBox2()
    End Sub

    Protected Sub ChangeCheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles ChangeCheckBox4.CheckedChanged
        ToogleChangeCheckBox4()
    End Sub

    Protected Sub SearchButton_Click(sender As Object, e As EventArgs) Handles SearchButton.Click
        ' this is necessary to specify the correct date format
        Dim columnExpiryDate As GridBoundColumn = CType(RadGrid1.Columns.FindByUniqueName("ExpiryDate"), GridBoundColumn)
        Dim ci As CultureInfo = New CultureInfo(Session("CultureInfo").ToString(), False)
        Dim format As DateTimeFormatInfo = ci.DateTimeFormat
        ' Session CultureInfo is the default, and a non-empty UserCultureInfo takes its place. For
        ' example, "en-US" has ShortDatePattern "M/d/yyyy", so the column format becomes
        ' "{0:M/d/yyyy}".
        If Session("UserCultureInfo").ToString() <> "" Then
            ci = New CultureInfo(Session("UserCultureInfo").ToString(), False)
            format = ci.DateTimeFormat
        End If
        columnExpiryDate.DataFormatString = "{0:" & format.ShortDatePattern & "}"

        Dim BeginDate As Object = Nothing
        Dim EndDate As Object = Nothing

        If BeginDatePicker.IsEmpty = False Then
            BeginDate = BeginDatePicker.SelectedDate.Value.ToString("yyyyMMdd")
        End If
        If EndDatePicker.IsEmpty = False Then
            EndDate = EndDatePicker.SelectedDate.Value.ToString("yyyyMMdd")
        End If

        ' Queries the session's list with the current filters. Rebind then redraws the grid with
        ' the new rows.
        RadGrid1.DataSource = Passwordstate.Password.QueryPasswords_BulkResetUpdate(Session("PasswordListID"), SearchFields.Text, ImageComboBox2.SelectedValue, BeginDate, EndDate, SearchPasswordResetEnabled.Checked, PrivilegedAccountSearch.SelectedValue)

        RadGrid1.Rebind()

        Dim strJavascript As String = "hideLoadingImage();"

        ' Calls the client function hideLoadingImage once the response is processed. The key
        ' myJavaScript is the same one SaveButton_Click uses for its messages.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavaScript", strJavascript.ToString(), True)
    End Sub

    Protected Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        ClearSearchResults()
    End Sub

    ''' <summary>
    ''' Resets text, type, dates and the reset checkbox to their defaults. The privileged account
    ''' filter keeps its selection and is still passed to the query.
    ''' </summary>
    Public Sub ClearSearchResults()
        SearchFields.Text = ""
        ImageComboBox2.SelectedValue = ""
        BeginDatePicker.Clear()
        EndDatePicker.Clear()
        SearchPasswordResetEnabled.Checked = True

        ' The pickers were just cleared, so both bounds stay Nothing and the list ID "0" query
        ' runs without date limits.
        Dim BeginDate As Object = Nothing
        Dim EndDate As Object = Nothing

        If BeginDatePicker.IsEmpty = False Then
            BeginDate = BeginDatePicker.SelectedDate.Value.ToString("yyyyMMdd")
        End If
        If EndDatePicker.IsEmpty = False Then
            EndDate = EndDatePicker.SelectedDate.Value.ToString("yyyyMMdd")
        End If

        RadGrid1.DataSource = Passwordstate.Password.QueryPasswords_BulkResetUpdate("0", SearchFields.Text, ImageComboBox2.SelectedValue, BeginDate, EndDate, SearchPasswordResetEnabled.Checked, PrivilegedAccountSearch.SelectedValue)
        RadGrid1.Rebind()
    End Sub

    Protected Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        ' Returns to the password view, passing the session list ID, transformed by
        ' Crypto.XOREncryption, as the SortSeed query value.
        Dim SortExpressionParameter As String = Passwordstate.Crypto.XOREncryption("9119", Session("PasswordListID"))
        Response.Redirect("/passwords/shared/viewpasswords.aspx?SortSeed=" & SortExpressionParameter)
    End Sub

    ''' <summary>
    ''' Enables or disables ChangeCheckBox1, ChangeCheckBox2 and the tab titled exactly "Reset
    ''' Options". FindTabByText returns Nothing if that text differs, and the Enabled assignment
    ''' then fails.
    ''' </summary>
    Protected Sub PasswordResetEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles PasswordResetEnabled.CheckedChanged
        If PasswordResetEnabled.Checked Then
            ChangeCheckBox1.Enabled = True
            ChangeCheckBox2.Enabled = True
            RadTabStrip1.FindTabByText("Reset Options").Enabled = True
        Else
            ChangeCheckBox1.Enabled = False
            ChangeCheckBox2.Enabled = False
            RadTabStrip1.FindTabByText("Reset Options").Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for ChangeCheckBox4 and the tab titled exactly "Heartbeat Options".
    ''' </summary>
    Private Sub HeartbeatEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles HeartbeatEnabled.CheckedChanged
        If HeartbeatEnabled.Checked Then
            ChangeCheckBox4.Enabled = True
            RadTabStrip1.FindTabByText("Heartbeat Options").Enabled = True
        Else
            ChangeCheckBox4.Enabled = False
            RadTabStrip1.FindTabByText("Heartbeat Options").Enabled = False
        End If
    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        ' update the resetsettings for each password
        Dim dt As New DataTable

        ' Each password is updated and then audited in turn, all in one transaction; an exception
        ' stops the loop and rolls back every change and audit made so far, and the user is told
        ' that nothing was saved.
        Try
            Dim BeginDate As Object = Nothing
            Dim EndDate As Object = Nothing

            ' Rebuilds the filter values exactly as the search does, so the rows updated are those
            ' the filter controls select at the moment Save is clicked.
            If BeginDatePicker.IsEmpty = False Then
                BeginDate = BeginDatePicker.SelectedDate.Value.ToString("yyyyMMdd")
            End If
            If EndDatePicker.IsEmpty = False Then
                EndDate = EndDatePicker.SelectedDate.Value.ToString("yyyyMMdd")
            End If

            dt = Passwordstate.Password.QueryPasswords_BulkResetUpdate(Session("PasswordListID"), SearchFields.Text, ImageComboBox2.SelectedValue, BeginDate, EndDate, SearchPasswordResetEnabled.Checked, PrivilegedAccountSearch.SelectedValue)

            Using Scope As New System.Transactions.TransactionScope()
                For Each dr As DataRow In dt.Rows
                    ' Every row receives the same values read from the controls at save time: the
                    ' account type, expiry date, both enable checkboxes, the three change flags
                    ' and their script, account and schedule choices.
                    Passwordstate.Password.UpdatePasswordResetSettings(dr("PasswordID"), ImageComboBox.SelectedValue, Raddatepicker1.DbSelectedDate, PasswordResetEnabled.Checked, ChangeCheckBox1.Checked, Scripts.SelectedValue, PrivilegedAccounts.SelectedValue, ChangeCheckBox2.Checked, EnablePasswordResetSchedule.Checked, AG_HourRadComboBox.SelectedValue, AG_MinuteRadComboBox.SelectedValue, AddDaysToExpiryDate.Text, ChangeCheckBox4.Checked, ValidationScripts.SelectedValue, Val_HourRadComboBox.SelectedValue, Val_MinuteRadComboBox.SelectedValue, HeartbeatEnabled.Checked)

                    ' add auditing
                    Dim AuditDescription As String = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") updated one or more Password Reset Options for the Password '" & dr("Title").ToString() & "' (" & dr("PasswordList").ToString() & "). "
                    ' Example: Title "Web", an empty UserName and Description "Prod" give "(Title
                    ' = Web, Description = Prod).", appended after the sentence naming the user
                    ' and the password list.
                    Dim SubDescription As String = "(Title = " & dr("Title").ToString()

                    If dr("UserName").ToString() <> "" Then
                        SubDescription += ", UserName = " & dr("UserName").ToString()
                    End If

                    If dr("Description").ToString() <> "" Then
                        SubDescription += ", Description = " & dr("Description").ToString()
                    End If
                    AuditDescription += SubDescription & ")."

                    ' Each audit entry is filed under the row's own list ID and password ID, not
                    ' the session's list.
                    Passwordstate.Audit.AddAuditing("Password Updated", AuditDescription, dr("PasswordListID"), dr("PasswordID"))
                Next
                ' Complete runs only after every row has succeeded. Leaving the Using block
                ' without it rolls back all changes and audit entries.
                Scope.Complete()
            End Using

            ' and finally update the screen and display a populate message
            Dim strJavascript As String = "displayPopupMessage('Password Reset Options have been successfully updated.');"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavaScript", strJavascript.ToString(), True)

        Catch ex As Exception
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
            Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString & ", StackTrace = " & ex.StackTrace.ToString, "Error")
            ' The error is logged and kept in session, not rethrown. This popup is registered
            ' instead of the success one, under the same key.
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavaScript", "displayPopupMessage('Password Reset Options could not be updated, and no password was changed.');", True)

        Finally
            dt.Dispose()
        End Try

    End Sub

End Class
