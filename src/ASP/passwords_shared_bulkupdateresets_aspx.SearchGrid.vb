Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    '''<summary>
    '''Data binding of the Account Type cell.
    '''</summary>
    Public Sub __DataBind__control60(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' Fills the literal's single data-bound slot with the row's AccountType, HTML-encoded so
        ' any markup in the value shows as text. For example, a value "A<B" reaches the cell as
        ' "A&lt;B". When the encoded text is empty, a non-breaking space entity is written
        ' instead, so the table cell still holds content. Convert.ToString formats the result with
        ' the current culture.
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString()) Is Global.System.DBNull.Value Or Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString()) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("AccountType"))), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Template __BuildControl__control58.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __BuildControl__control58(ByVal __ctrl As Global.System.Web.UI.Control)
        ' Fills a new Account Type cell. The image from __BuildControl__control59 is added first
        ' and the literal from __BuildControl__control60 second. The render delegate set at the
        ' end finds them by index, 0 and 1, so this add order must not change.
        Dim __ctrl1 As Global.System.Web.UI.WebControls.Image = Me.__BuildControl__control59
        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = Me.__BuildControl__control60

        __parser.AddParsedSubObject(__ctrl2)

        ' Replaces default child rendering with __Render__control58, which decides on each request
        ' whether the second child is written at all.
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__Render__control58))
    End Sub

    '''<summary>
    '''Render method of the Account Type template.
    '''</summary>
    Private Sub __Render__control58(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        ' Writes the cell in a fixed order: indentation whitespace, the image (child 0), more
        ' whitespace, then the Account Type text (child 1) if the session flag allows it. Each
        ' BeginRenderTracing/EndRenderTracing pair brackets one piece of output for Page Inspector
        ' and carries no page logic.
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/bulkupdateresets.aspx", 14470, 54, True})
        __w.Write(vbCrLf & "                                                    ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        ' The image is rendered whatever the session flag holds.
        parameterContainer.Controls(0).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/bulkupdateresets.aspx", 15104, 54, True})
        __w.Write(vbCrLf & "                                                    ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/bulkupdateresets.aspx", 15158, 47, False})
        ' The text literal is written only when Session("ShowAccountTypeLabel") equals True; when
        ' the flag is not True, the cell carries only the image. The comparison is late bound
        ' because a session value is an Object.
        If Session("ShowAccountTypeLabel") = True Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(1).RenderControl(__w)
            ' Reopens a trace span, so the EndRenderTracing after the If closes exactly one open
            ' span whether or not the branch ran.
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/bulkupdateresets.aspx", 15582, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    '''<summary>
    '''Column __BuildControl__control57.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Builds the Account Type column. Its cells come from the item template, whose
        ' data-binding handler reads AccountType itself. DataField, UniqueName and SortExpression
        ' all name AccountType, so sorting this column orders rows by that field and code can find
        ' the column under that name.
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ' The template builder calls __BuildControl__control58 to create each row's cell controls.
        ' Passing Nothing gives no extract-values method, so no values are read back out of these
        ' cells.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control58), Nothing)
        __ctrl.DataField = "AccountType"
        __ctrl.UniqueName = "AccountType"
        __ctrl.SortExpression = "AccountType"
        __ctrl.HeaderText = "Account Type"
        __ctrl.DataType = GetType(String)
        ' AutoPostBackOnFilter and the Contains function have no visible effect here, because
        ' filtering is switched off for this column and the grid also disables filtering by
        ' column.
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control63.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControl__control63() As Global.System.Web.UI.DataBoundLiteralControl
        ' Builds the Description cell literal with two static strings and one data-bound slot. It
        ' renders static 0, then the bound value, then static 1, so the description sits between
        ' two runs of indentation whitespace.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        ' Sets the owning template control to the page, the class that holds the DataBinding
        ' handler wired below.
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                                        ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                    ")

        ' The handler fills slot 0 each time the row data-binds; without it, the cell would render
        ' only the whitespace.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control63

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16071, 322, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Data binding of the Description cell.
    '''</summary>
    Public Sub __DataBind__control63(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        ' Follows the same pattern as the Account Type handler, but for Description: it casts the
        ' binding container to the grid row and reads the field from that row's DataItem.
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' The value is HTML-encoded, for example "x & y" becomes "x &amp; y". An empty result
        ' becomes a non-breaking space, so a row with no description still renders a filled cell.
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString()) Is Global.System.DBNull.Value Or Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString()) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description"))), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Template __BuildControl__control62.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __BuildControl__control62(ByVal __ctrl As Global.System.Web.UI.Control)
        ' This template holds only the one literal and keeps default rendering, unlike the Account
        ' Type template, which has its own render delegate.
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control63

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''Style __BuildControl__control64.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __BuildControl__control64(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
    End Sub

    '''<summary>
    '''Column __BuildControl__control61.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControl__control61() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Builds the Description column on the same template pattern as Account Type. Unlike that
        ' column, it does not disable filtering itself; only the grid-wide AllowFilteringByColumn
        ' setting keeps its filter off.
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control62), Nothing)
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains

        ' __BuildControl__control64 has an empty body, so this call leaves the item style
        ' unchanged.
        Me.__BuildControl__control64(__ctrl.ItemStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''Column __BuildControl__control65.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControl__control65() As Global.Telerik.Web.UI.GridDateTimeColumn
        ' Builds the Expiry Date column as a date-time column bound directly to ExpiryDate. The
        ' column formats DateTime values itself instead of going through a template.
        Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn

        __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn

        __ctrl.DataField = "ExpiryDate"
        __ctrl.HeaderText = "Expiry Date"
        __ctrl.SortExpression = "ExpiryDate"
        __ctrl.UniqueName = "ExpiryDate"
        __ctrl.DataType = GetType(Global.System.DateTime)
        ' Item and header widths are both 140 px so header and cells line up; the filter input is
        ' set narrower, at 110 px.
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Keeps this column fixed in place even though the client settings let users reorder the
        ' other columns.
        __ctrl.Reorderable = False
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains

        Return __ctrl
    End Function

    '''<summary>
    '''Columns __BuildControl__control46.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __BuildControl__control46(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)
        ' Adds the six columns in display order; the grid shows them in the order added, so moving
        ' a line here moves a column on the page. The first three come from
        ' __BuildControl__control47, 51 and 54.
        Dim __ctrl1 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control47
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control51
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control54
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control57
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control61
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control65
        __ctrl.Add(__ctrl6)
    End Sub

    '''<summary>
    '''Table view __BuildControl__control45.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __BuildControl__control45(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)
        ' Each row keeps these five values as keys on the server and also sends the same five to
        ' the browser. Server code and client script can then read PasswordID, Title, Description,
        ' ExpiryDate and PasswordListID from a row, whether or not each one appears as a column.
        ' The bound data must supply every listed field.
        __ctrl.DataKeyNames = New String() {"PasswordID", "Title", "Description", "ExpiryDate", "PasswordListID"}
        __ctrl.ClientDataKeyNames = New String() {"PasswordID", "Title", "Description", "ExpiryDate", "PasswordListID"}
        ' Uses the advanced pager, which works together with the grid's PageSize of 10.
        __ctrl.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.Advanced

        Me.__BuildControl__control46(__ctrl.Columns)
    End Sub

    '''<summary>
    '''Settings __BuildControl__control66.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __BuildControl__control66(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)
        ' Turns off case sensitivity in the grid's grouping settings, which the grid also uses
        ' when comparing filter values.
        __ctrl.CaseSensitive = False
    End Sub

    '''<summary>
    '''Settings __BuildControl__control68.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __BuildControl__control68(ByVal __ctrl As Global.Telerik.Web.UI.GridSelecting)
        ' Clicking a row does not select it.
        __ctrl.AllowRowSelect = False
    End Sub

    '''<summary>
    '''Settings __BuildControl__control69.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __BuildControl__control69(ByVal __ctrl As Global.Telerik.Web.UI.GridResizing)
        ' Columns can be resized and fitted to their content, but rows cannot be resized. The
        ' grid's overall width stays the same while a column changes, and cell content is not
        ' clipped. With real-time resize off, widths apply only when the drag ends.
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    '''<summary>
    '''Settings __BuildControl__control67.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __BuildControl__control67(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)
        ' Columns may be dragged into a new order. With ReorderColumnsOnClient False, the reorder
        ' is done on the server through a postback. The Reorder method moves the dragged column to
        ' the new spot instead of swapping it with the target.
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = Global.Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True

        Me.__BuildControl__control68(__ctrl.Selecting)

        Me.__BuildControl__control69(__ctrl.Resizing)
    End Sub

    '''<summary>
    '''Settings __BuildControl__control71.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __BuildControl__control71(ByVal __ctrl As Global.Telerik.Web.UI.AnimationSettings)
        ' The filter menu collapses with an OutQuint animation lasting 200 ms.
        __ctrl.Type = Global.Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    '''<summary>
    '''Filter menu __BuildControl__control70.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __BuildControl__control70(ByVal __ctrl As Global.Telerik.Web.UI.GridFilterMenu)
        ' The filter menu carries its own skin setting, set to Metro to match the grid.
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True

        Me.__BuildControl__control71(__ctrl.CollapseAnimation)
    End Sub

    '''<summary>
    '''Control __BuildControlRadGrid1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControlRadGrid1() As Global.Telerik.Web.UI.RadGrid
        ' Builds the main results grid.
        Dim __ctrl As Global.Telerik.Web.UI.RadGrid

        __ctrl = New Global.Telerik.Web.UI.RadGrid

        ' The RadGrid1 field is assigned before any configuration, so the page's code holds the
        ' same instance that is configured here and added to the page.
        Me.RadGrid1 = __ctrl

        ' The stylesheet theme is applied before the properties below, so each property set here
        ' overrides the theme's value.
        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "RadGrid1"
        __ctrl.AllowPaging = True
        __ctrl.AllowSorting = True
        __ctrl.Skin = "Metro"
        __ctrl.AutoGenerateColumns = False
        ' This adds a raw HTML attribute to the rendered element. Column resizing itself is
        ' enabled through the client resizing settings.
        __ctrl.Attributes.Add("AllowColumnResize", "True")
        ' Ten rows per page.
        __ctrl.PageSize = 10
        __ctrl.ShowStatusBar = True
        ' With LINQ expressions off, the grid builds its sort and filter expressions as strings.
        __ctrl.EnableLinqExpressions = False
        __ctrl.AllowFilteringByColumn = False


        ' The master table view gets its keys and columns first, followed by grouping, client and
        ' filter-menu settings. Each builder receives a sub-object the grid owns and changes it in
        ' place.
        Me.__BuildControl__control45(__ctrl.MasterTableView)

        Me.__BuildControl__control66(__ctrl.GroupingSettings)

        Me.__BuildControl__control67(__ctrl.ClientSettings)

        Me.__BuildControl__control70(__ctrl.FilterMenu)

        ' Records trace data for Page Inspector; page logic does not read these numbers.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11681, 6552, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control72.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControl__control72() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The loading image starts hidden through display: none and is plain HTML, not a server
        ' control, so only a client-side style change can show it.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    <img id=""LoadingImage"" src=""/images/loading2.gif"" style=""margin-bottom: -3px; padding-right: 3px; display: none;"" />" & vbCrLf & "                                    <br />" & vbCrLf & "                                </div>" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18233, 268, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlSearchPage.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControlSearchPage() As Global.Telerik.Web.UI.RadPageView
        ' Builds the search tab as a RadPageView. Children added in sequence render in that same
        ' order: static HTML literals alternate with SearchFields, AccountTypeDiv2,
        ' BeginDatePicker, EndDatePicker, PrivilegedAccountSearch, SearchButton, ClearButton,
        ' SearchPasswordResetEnabled, the results grid and the trailing loading-image literal.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        ' Stored in the SearchPage field before children are added, so code holds the instance
        ' that ends up populated.
        Me.SearchPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "SearchPage"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Literal builders go straight to AddParsedSubObject, while named controls pass through a
        ' local first; both routes append to the same child list.
        __parser.AddParsedSubObject(Me.__BuildControl__control27)

        Dim __ctrl1 As Global.System.Web.UI.Control = Me.__BuildControlSearchFields

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(Me.__BuildControl__control28)

        Dim __ctrl2 As Global.System.Web.UI.Control = Me.__BuildControlAccountTypeDiv2

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(Me.__BuildControl__control34)

        Dim __ctrl3 As Global.System.Web.UI.Control = Me.__BuildControlBeginDatePicker

        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(Me.__BuildControl__control36)

        Dim __ctrl4 As Global.System.Web.UI.Control = Me.__BuildControlEndDatePicker

        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(Me.__BuildControl__control38)

        Dim __ctrl5 As Global.System.Web.UI.Control = Me.__BuildControlPrivilegedAccountSearch

        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(Me.__BuildControl__control39)

        Dim __ctrl6 As Global.System.Web.UI.Control = Me.__BuildControlSearchButton

        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(Me.__BuildControl__control41)

        Dim __ctrl7 As Global.System.Web.UI.Control = Me.__BuildControlClearButton

        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(Me.__BuildControl__control43)

        Dim __ctrl8 As Global.System.Web.UI.Control = Me.__BuildControlSearchPasswordResetEnabled

        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(Me.__BuildControl__control44)

        Dim __ctrl9 As Global.System.Web.UI.Control = Me.__BuildControlRadGrid1

        ' The grid goes after every search control and before the loading-image literal, so
        ' results render below the inputs.
        __parser.AddParsedSubObject(__ctrl9)

        __parser.AddParsedSubObject(Me.__BuildControl__control72)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5968, 12555, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control73.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControl__control73() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Writes HTML comments marking the end of the search tab markup and the start of the
        ' fields-to-change markup; they reach the browser but display nothing.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- End of Search/Filter for Passwords Tab -->" & vbCrLf & vbCrLf & "                             <!-- Beginning of Fields To Change Tab -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18523, 184, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control74.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControl__control74() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Starts the fields-to-change area with an instruction sentence and a 595 px fieldset with
        ' a red legend. It also opens an inner padded div and leaves it open for the controls that
        ' follow.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <div style=""padding: 10px;"">" & vbCrLf & vbCrLf & "                                     Select which of the following fields below you would like to change for the selected password records." & vbCrLf & "                                    <br /><br />" & vbCrLf & vbCrLf & "                                    <fieldset style=""width: 595px;"">" & vbCrLf & "                                        <legend><span style=""color: red;"">Fields To Update</span></legend>" & vbCrLf & "                                        <div style=""padding: 5px;"">" & vbCrLf & vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18761, 552, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control75.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControl__control75() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Opens a 140 px left-floated div for the Account Type label; the next literal closes it.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                <div style=""float: left; width: 140px;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19375, 90, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlLabel14.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControlLabel14() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label14 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "Label14"
        __ctrl.Text = "Account Type"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19465, 71, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control76.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControl__control76() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the label column and opens a left-floated div for the image and combo box;
        ' literal __BuildControl__control80 closes that div later.
        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                                                <div style=""float: left;"">" & vbCrLf & "                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19536, 136, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlNodeImage.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControlNodeImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.NodeImage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "NodeImage"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ' Starts hidden, so the image is not rendered until server code sets Visible to True.
        __ctrl.Visible = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19672, 82, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control77.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControl__control77() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19754, 54, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Item __BuildControl__control79.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControl__control79() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Creates the placeholder entry at the top of the list.
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "- Select Account Type -"
        __ctrl.Font.Italic = True
        ' Its Value is empty, so choosing it gives an empty selected value instead of an account
        ' type.
        __ctrl.Value = ""

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20296, 86, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Items __BuildControl__control78.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __BuildControl__control78(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control79

        ' The declared item list holds only this placeholder.
        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''Control __BuildControlImageComboBox.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControlImageComboBox() As Global.Telerik.Web.UI.RadComboBox
        ' Builds the Account Type picker shown in the fields-to-change area.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.ImageComboBox = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "ImageComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(414, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack posts the page back whenever the selection changes. With CausesValidation
        ' False, that postback skips the page validators.
        __ctrl.AutoPostBack = True
        ' The dropdown list grows up to 220 px high and scrolls beyond that.
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        __ctrl.EmptyMessage = "- Select Account Type -"
        ' The Contains filter matches typed text anywhere in an item's text. With AllowCustomText
        ' False, the box cannot keep text that is not an item. MarkFirstMatch False stops it from
        ' highlighting the first match automatically.
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        ' These are names of JavaScript functions the browser calls on focus, after items are
        ' requested, and while the dropdown is closing.
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"

        ' Items are added after the properties, which puts the placeholder first in the list.
        Me.__BuildControl__control78(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19808, 716, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control80.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControl__control80() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                 </div>" & vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20524, 103, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlAccountTypeDiv.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Function __BuildControlAccountTypeDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the Account Type row of the fields-to-change area as a server-side div, so code
        ' can reach the whole row through the AccountTypeDiv field.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.AccountTypeDiv = __ctrl

        __ctrl.ID = "AccountTypeDiv"
        ' The fixed 30 px height matters because both children are floated divs. Floats add no
        ' height to their parent, so without it the row would collapse and the content below would
        ' ride up.
        __ctrl.Attributes.Add("style", "height: 30px;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Children go in this order: the literal opening the label column, Label14, the literal
        ' switching to the second column, NodeImage, whitespace, ImageComboBox, and the closing
        ' literal. The literals hold unbalanced tags, so keep this order or the HTML will not
        ' nest.
        __parser.AddParsedSubObject(Me.__BuildControl__control75)

        Dim __ctrl1 As Global.System.Web.UI.Control = Me.__BuildControlLabel14

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(Me.__BuildControl__control76)

        Dim __ctrl2 As Global.System.Web.UI.Control = Me.__BuildControlNodeImage

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(Me.__BuildControl__control77)

        Dim __ctrl3 As Global.System.Web.UI.Control = Me.__BuildControlImageComboBox

        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(Me.__BuildControl__control80)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19313, 1320, False})
        Return __ctrl
    End Function

End Class
End Namespace
