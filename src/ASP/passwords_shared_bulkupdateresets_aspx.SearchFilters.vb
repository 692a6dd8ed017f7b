Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    '''<summary>
    '''Control __BuildControl__control32.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control32() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the prompt item for the account type combo. __BuildControl__control31 calls it
        ' and adds the result, and each call returns a new, separate item.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The skin is applied first, so the italic font and the two strings set below take
        ' precedence over any theme values for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' This is the same string as ImageComboBox2's EmptyMessage, so the box shows the same
        ' words whether this item is selected or no text is entered.
        __ctrl.Text = "- Select Account Type -"
        ' Italic is set on this item's own Font, so it sets the prompt apart without changing the
        ' combo's font.
        __ctrl.Font.Italic = True
        ' Unlike the minute items, Value differs from Text here: the visible label is the prompt
        ' and the value is an empty string. Reading the selected text and the selected value
        ' therefore gives different results for this item.
        __ctrl.Value = ""
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 8095, 86, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control31.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control31(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Fills the collection it is given with the prompt item. It is called with the Items of a
        ' newly built ImageComboBox2, so the prompt is that list's first entry.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control32
        ' Add appends, so if this ran on a list that already had entries, the prompt would land
        ' after them rather than at the top.
        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''Control __BuildControlImageComboBox2.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImageComboBox2() As Global.Telerik.Web.UI.RadComboBox
        ' Builds the Metro-skinned account type combo. It posts back when the choice changes and,
        ' in this method, receives only the prompt item.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' The page field is assigned before any property is set, so code that reaches
        ' ImageComboBox2 through the field sees the same object configured below.
        Me.ImageComboBox2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ImageComboBox2"
        __ctrl.Skin = "Metro"
        ' The closed box is 200px wide and the opened list 300px, so longer entries have more room
        ' in the list while the box stays narrow. MaxHeight caps the list at 220px.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(200, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        ' Choosing an item posts the page back at once. With CausesValidation off, that postback
        ' skips the page validators, so invalid input elsewhere does not block a change of account
        ' type.
        __ctrl.AutoPostBack = True
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        __ctrl.EmptyMessage = "- Select Account Type -"
        ' Typed text keeps only the items that contain it anywhere; typing "min" keeps an item
        ' named "Admin". MarkFirstMatch off means the first hit is not selected automatically
        ' while typing.
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        ' These are names of client-side JavaScript functions that the page script has to define;
        ' the combo calls them in the browser on focus, after items are requested and while the
        ' drop-down is closing.
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"
        ' Adds the prompt item to this combo's own Items; no other item is added in this method.
        Me.__BuildControl__control31(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 7586, 737, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control33.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control33() As Global.System.Web.UI.LiteralControl
        ' Renders last inside AccountTypeDiv2. The line breaks and spaces around the tag are part
        ' of the literal and are written out exactly as they are.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                 </div>" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 8323, 103, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlAccountTypeDiv2.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAccountTypeDiv2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the 30px-high div for the account type row. Its children are two literals, an
        ' image, ImageComboBox2 and the closing literal, in that order.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.AccountTypeDiv2 = __ctrl
        __ctrl.ID = "AccountTypeDiv2"
        __ctrl.Attributes("style") = "height: 30px;"
        ' The first literal is built in its declaration, before the parser accessor exists. The
        ' rest are each built just before being added, so every child is created in the order it
        ' renders.
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control29
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        ' AddParsedSubObject is the same path the page parser uses. The order of these calls is
        ' the order in which the div renders its children, so moving a call moves that child in
        ' the markup.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlNodeImage2
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control30
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlImageComboBox2
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control33
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 7136, 1296, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control34.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control34() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the account type cell, adds a 15px spacer cell and opens a cell under the "Expiry
        ' Date From" heading.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        " & vbCrLf & "                                        <td valign=""top"" style=""width: 15px;""></td>" & vbCrLf & vbCrLf & vbCrLf & "                                        <td valign=""middle"">" & vbCrLf & "                                            <div style=""padding-bottom: 3px;font-weight: bold;"">Expiry Date From</div>" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 8432, 406, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control35.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control35(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        ' Gives the start picker's inner date input its own ID, distinct from EndDateInput.
        __ctrl.ID = "BeginDateInput"
    End Sub

    '''<summary>
    '''Control __BuildControlBeginDatePicker.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBeginDatePicker() As Global.Telerik.Web.UI.RadDatePicker
        ' Builds the 110px Metro picker for the start of the expiry range. As with the combo, the
        ' page field is set before the picker is configured.
        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker
        __ctrl = New Global.Telerik.Web.UI.RadDatePicker
        Me.BeginDatePicker = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BeginDatePicker"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(110, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        ' Passes the picker's existing DateInput to a separate method that sets only its ID, after
        ' the picker's own properties are set.
        Me.__BuildControl__control35(__ctrl.DateInput)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 8838, 265, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control36.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control36() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Same layout as the From block: it closes the cell, adds a 15px spacer cell and opens a
        ' cell under the "Expiry Date To" heading.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & vbCrLf & "                                        <td valign=""top"" style=""width: 15px;""></td>" & vbCrLf & vbCrLf & "                                        <td valign=""middle"">" & vbCrLf & "                                            <div style=""padding-bottom: 3px; font-weight: bold;"">Expiry Date To</div>" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 9103, 363, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control37.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control37(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        ' The end picker's input ID, kept distinct from BeginDateInput.
        __ctrl.ID = "EndDateInput"
    End Sub

    '''<summary>
    '''Control __BuildControlEndDatePicker.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlEndDatePicker() As Global.Telerik.Web.UI.RadDatePicker
        ' Mirrors BeginDatePicker in width and skin, differing only in IDs and the page field. A
        ' layout change to one picker has to be repeated on the other to keep them matched.
        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker
        __ctrl = New Global.Telerik.Web.UI.RadDatePicker
        Me.EndDatePicker = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EndDatePicker"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(110, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        Me.__BuildControl__control37(__ctrl.DateInput)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 9466, 260, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control38.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control38() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' The spacer before the privileged account cell is 5px, narrower than the 15px spacers
        ' around the date pickers.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & vbCrLf & "                                       " & vbCrLf & "                                        <td valign=""top"" style=""width: 5px;""></td>" & vbCrLf & "                                        <td style=""vertical-align: top;""><strong>Privileged Account</strong><br />" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 9726, 340, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlPrivilegedAccountSearch.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPrivilegedAccountSearch() As Global.Telerik.Web.UI.RadComboBox
        ' Builds the privileged account combo: 285px wide, with a 415px list capped at 300px high,
        ' and NoWrap so that entries stay on one line. Unlike ImageComboBox2, this method sets no
        ' AutoPostBack, filter, client handlers or items.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.PrivilegedAccountSearch = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PrivilegedAccountSearch"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(285, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(415, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NoWrap = True
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 10066, 212, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control39.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control39() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <br />" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 10278, 195, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control40.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control40() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Link text for the Search button, added as the button's child content rather than through
        ' its Text property.
        __ctrl = New Global.System.Web.UI.LiteralControl("Search")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 10577, 6, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlSearchButton.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSearchButton() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the Search link button. The page field is assigned before configuration, and its
        ' visible text comes from the child literal added below.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.SearchButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SearchButton"
        __ctrl.CssClass = "stLink2"
        ' showLoadingImage() runs in the browser before the postback and must exist in the page
        ' script. The Clear button has no such script.
        __ctrl.OnClientClick = "showLoadingImage();"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control40
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 10473, 127, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control41.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control41() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td valign=""top"" style=""width: 5px;""></td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <br />" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 10600, 275, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control42.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control42() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Clear")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 10942, 5, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlClearButton.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlClearButton() As Global.System.Web.UI.WebControls.LinkButton
        ' Built the same way as Search, with the same stLink2 class and a child literal for its
        ' text, but with no client-side click script.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.ClearButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ClearButton"
        __ctrl.CssClass = "stLink2"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control42
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 10875, 89, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control43.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control43() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the filter table and opens a second table whose bottom-aligned cell holds the
        ' checkbox built next.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    </table>" & vbCrLf & vbCrLf & "                                        <table>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td valign=""bottom"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 10964, 299, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlSearchPasswordResetEnabled.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSearchPasswordResetEnabled() As Global.System.Web.UI.WebControls.CheckBox
        ' Builds the checkbox labelled by the following literal, "Managed Account (Enabled for
        ' Resets)".
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.SearchPasswordResetEnabled = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SearchPasswordResetEnabled"
        ' Ticking or clearing the box posts back at once. Checked True only sets the starting
        ' state; on a postback the posted state is loaded after this builder has run and replaces
        ' it.
        __ctrl.AutoPostBack = True
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 11263, 97, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control44.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control44() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Label text for the checkbox, followed by the closing tags for its table, the filter div
        ' and the fieldset, then two line breaks.
        __ctrl = New Global.System.Web.UI.LiteralControl("Managed Account (Enabled for Resets)</td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        </table>" & vbCrLf & vbCrLf & "                                    </div>" & vbCrLf & "                                </fieldset>" & vbCrLf & vbCrLf & "                                    <br /><br />" & vbCrLf & "                                      ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 11360, 321, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control49.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control49() As Global.System.Web.UI.DataBoundLiteralControl
        ' Built once for each row's PasswordID cell. The (1, 1) sizes give one static string and
        ' one bound string, and they render as the whitespace followed by the id.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        ' TemplateControl is set to the page, so the binding code resolves Eval against the page.
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                        ")
        ' The handler fills the bound slot each time the row is data-bound; without it the cell
        ' would render only the whitespace.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control49
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 12518, 81, False)
        Return __ctrl
    End Function

    Public Sub __DataBind__control49(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        ' CType throws InvalidCastException if the binding container is not a Telerik GridItem, so
        ' this literal only works inside the grid's templates.
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' Page.Eval reads PasswordID from the item currently being bound, and Convert.ToString
        ' with the current culture turns an integer 1234 into "1234". This value is written
        ' without HTML encoding, unlike Title and UserName.
        target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("PasswordID"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control48.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control48(ByVal __ctrl As Global.System.Web.UI.Control)
        ' Template build method: each time the grid instantiates the ItemTemplate for a row, this
        ' builds a fresh literal and adds it to that row's container.
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control49
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''Control __BuildControl__control50.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control50(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
    End Sub

    '''<summary>
    '''Control __BuildControl__control47.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control47() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Builds the PasswordID column. Its template shows the integer id, and Visible False keeps
        ' the column out of the rendered grid.
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' The second builder argument is Nothing, so the template has no extract step; data flows
        ' only from the row into the cell, never back.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control48), Nothing)
        __ctrl.DataField = "PasswordID"
        __ctrl.UniqueName = "PasswordID"
        __ctrl.SortExpression = "PasswordID"
        __ctrl.HeaderText = "PasswordID"
        __ctrl.DataType = GetType(Integer)
        __ctrl.Visible = False
        ' Passes the column's ItemStyle to a method whose body is empty, so the style is left
        ' unchanged.
        Me.__BuildControl__control50(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control53.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control53() As Global.System.Web.UI.DataBoundLiteralControl
        ' Two static strings around one bound slot, so the Title renders between two runs of
        ' whitespace.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control53
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 13081, 96, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' As in the PasswordID handler, the cast to GridItem throws if the literal is bound outside a
    ''' grid row.
    ''' </summary>
    Public Sub __DataBind__control53(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' Title is HTML-encoded before output, so a title of "A&B" renders as "A&amp;B" and any
        ' markup in a title is shown as text.
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control52.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control52(ByVal __ctrl As Global.System.Web.UI.Control)
        ' Same per-row template pattern as the PasswordID column, here building the Title literal.
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control53
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''Control __BuildControl__control51.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control51() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Builds the Title column. Its filter keeps rows whose title contains the typed text, and
        ' AutoPostBackOnFilter posts back as soon as the filter is changed.
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control52), Nothing)
        __ctrl.DataField = "Title"
        __ctrl.UniqueName = "Title"
        __ctrl.SortExpression = "Title"
        __ctrl.HeaderText = "Title"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control56.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control56
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 13690, 217, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the UserName literal for each row; the cast to GridItem throws outside a grid row.
    ''' </summary>
    Public Sub __DataBind__control56(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' IIf is an ordinary function, so both branches are evaluated before it chooses, and
        ' UserName is read twice: once from Container.DataItem and once through Page.Eval. An
        ' empty name gives "&nbsp;", so the cell still renders a non-breaking space, while "jdoe"
        ' renders as "jdoe". A DBNull field converts to an empty string and takes the "&nbsp;"
        ' branch, but a field that comes back as Nothing makes .ToString() throw
        ' NullReferenceException.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control55.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control55(ByVal __ctrl As Global.System.Web.UI.Control)
        ' Same per-row template pattern again, building the UserName literal.
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control56
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''Control __BuildControl__control54.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.GridTemplateColumn
        ' The UserName column's header reads "User Name", while its data, sort and unique name all
        ' use the field name. Header and cells are left-aligned, and the filter matches on
        ' contains with an immediate postback.
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control55), Nothing)
        __ctrl.UniqueName = "UserName"
        __ctrl.DataField = "UserName"
        __ctrl.SortExpression = "UserName"
        __ctrl.HeaderText = "User Name"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control59.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59() As Global.System.Web.UI.WebControls.Image
        ' Builds a fresh account type icon for each row. No ImageUrl is set here, so the URL and
        ' the tooltip come entirely from the DataBinding handler.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AccountTypeImage"
        ' A zero-pixel border keeps any frame off the icon, and the inline style lines it up with
        ' the top of the text.
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control59
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 14524, 580, False)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control59(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image
        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        ' Throws InvalidCastException if the image is bound outside a Telerik grid row.
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' An empty ImageFileName falls back to ~/images/spacer.gif; otherwise the encoded name is
        ' appended to ~/images/LookupImages/, so "key.png" gives "~/images/LookupImages/key.png".
        ' Because IIf evaluates both branches, the field is read and encoded twice even when the
        ' spacer is chosen.
        target.ImageUrl = System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" & System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' Sets the tooltip to the HTML-encoded AccountType, once per row, alongside the image URL.
        target.Attributes("title") = System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''Control __BuildControl__control60.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control60() As Global.System.Web.UI.DataBoundLiteralControl
        ' Two static slots and one bound slot, but only the second static string is set, so the
        ' output is the bound string first, then a space and a line break.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(1, " " & vbCrLf & "                                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control60
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 15263, 264, False)
        Return __ctrl
    End Function

End Class
End Namespace
