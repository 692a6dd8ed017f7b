Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control81() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Two line breaks followed by 44 spaces of indentation. RadPageView1 adds this between
        ' AccountTypeDiv and ExpiryDateDiv, so it only affects the spacing of the rendered markup,
        ' not the layout.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(44))
        ' Every builder hands its finished control to __PageInspector_SetTraceData just before
        ' returning it. The last array element is True for each LiteralControl and False for each
        ' server control, label, div, checkbox, picker or combo item in this class.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20633, 48, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control82() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Opens the 140-pixel left column that holds the row's caption label. It is left unclosed
        ' on purpose: the matching </div> comes at the start of control83. The literal only yields
        ' balanced HTML when ExpiryDateDiv adds control82, Label18 and control83 in that order.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(48) & "<div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20742, 90, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabel18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel18() As Global.System.Web.UI.WebControls.Label

        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label()

        ' The new label is stored in the Label18 field before any property is set, so page code
        ' can reach it through the field. ApplyStyleSheetSkin runs before ID and Text are
        ' assigned, so the Text set below wins over any text a theme skin supplies.
        Me.Label18 = ctrl
        Me.Label18.ApplyStyleSheetSkin(Me)
        Me.Label18.ID = "Label18"

        ' Caption for the expiry-date row. It sits inside the 140-pixel column opened by
        ' control82.
        Me.Label18.Text = "Expiry Date"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20832, 70, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control83() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the caption column from control82 and opens a 440-pixel left-floated column for
        ' the date picker. The picker's own width below is also 440 pixels, so it fills this
        ' column exactly. The closing </div> is supplied by control85.
        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & Space(48) & "<div style=""float: left; width: 440px;"">" & vbCrLf & Space(52))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20902, 150, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control84(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)

        ' This sub does not create a control. It configures the DateInput child that belongs to
        ' the RadDatePicker passed in from __BuildControlRaddatepicker1, and the ID set here is
        ' scoped within that picker.
        __ctrl.ID = "DateInput1"
        ' Adds an onclick attribute to the date input, so clicking the text box runs the
        ' client-side function TogglePopup. That function has to exist in the script rendered with
        ' the page, otherwise the click raises a browser script error.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "TogglePopup()")
    End Sub

    '''<summary>
    '''__BuildControlRaddatepicker1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRaddatepicker1() As Global.Telerik.Web.UI.RadDatePicker

        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker
        ctrl = New Global.Telerik.Web.UI.RadDatePicker()

        Me.Raddatepicker1 = ctrl
        ' The page theme skin is applied before ID, Width and Skin are set, so the values assigned
        ' afterwards override anything the theme sets for these properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Raddatepicker1"
        ' Attribute names are passed as given, so this writes a "Style" attribute with a capital S
        ' alongside whatever the control renders itself. HTML attribute names are
        ' case-insensitive, so browsers read it as style.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")

        ' 440 pixels matches the width of the column div opened in control83. Widening the picker
        ' without widening that div would push it out of the float layout.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Skin = "Metro"

        ' Must come after the picker is constructed, because ctrl.DateInput is the picker's
        ' existing child. The helper only sets its ID and click handler attribute.
        __BuildControl__control84(ctrl.DateInput)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21052, 332, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control85() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the 440-pixel column opened in control83, then indents for the next sibling. It
        ' is the last child of ExpiryDateDiv, so both floated columns end inside that div.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(48) & "</div>" & vbCrLf & Space(44))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21384, 102, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlExpiryDateDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlExpiryDateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' ExpiryDateDiv is an HtmlGenericControl rendering a plain div. Storing it in a field lets
        ' page code reach the whole row, for example to hide it as one unit.
        Me.ExpiryDateDiv = ctrl
        ctrl.ID = "ExpiryDateDiv"
        ' Both columns inside are floated left, and floated children add no height to their parent
        ' in CSS. This fixed 30-pixel height is what reserves vertical space, so the next row
        ' starts below this one rather than beside it.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl

        ' Children are appended in document order: open caption column, caption, switch to picker
        ' column, picker, close picker column. Reordering these calls would misplace the raw
        ' closing tags held in the literals.
        __parser.AddParsedSubObject(__BuildControl__control82())

        __parser.AddParsedSubObject(__BuildControlLabel18())

        __parser.AddParsedSubObject(__BuildControl__control83())

        __parser.AddParsedSubObject(__BuildControlRaddatepicker1())

        __parser.AddParsedSubObject(__BuildControl__control85())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20681, 811, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control86() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Same line-break padding as control81 but with 45 spaces. It separates ExpiryDateDiv from
        ' PasswordResetDiv inside RadPageView1.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(45))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21492, 49, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control87() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Opens the 140-pixel caption column for the password-reset row. Its </div> is the first
        ' text of control88.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(48) & "<div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21605, 90, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabel5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label

        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label()

        ' As with the other labels, the Label5 field is filled before styling so page code can
        ' read or change the caption later.
        Me.Label5 = ctrl
        Me.Label5.ApplyStyleSheetSkin(Me)
        Me.Label5.ID = "Label5"

        Me.Label5.Text = "Managed Account"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21695, 73, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control88() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the caption column and adds only indentation. This row opens no second column
        ' div, so the checkbox and its trailing text flow after the floated caption inside
        ' PasswordResetDiv.
        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & Space(48))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21768, 56, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlPasswordResetEnabled control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordResetEnabled() As Global.System.Web.UI.WebControls.CheckBox

        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()

        ' PasswordResetEnabled is kept in a field so page code can read its Checked state when it
        ' applies the update.
        Me.PasswordResetEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordResetEnabled"
        ' AutoPostBack makes each click on the checkbox submit the form at once, so server code
        ' can react to the change before the user saves.
        ctrl.AutoPostBack = True
        ' Checked = True is only the initial state set while the tree is built. On a postback, the
        ' posted form value and view state replace it once they are loaded, so it does not force
        ' the box back on.
        ctrl.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21824, 92, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control89() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Caption text rendered right after the checkbox input. The trailing line break and 44
        ' spaces end the row's content before PasswordResetDiv closes.
        ctrl = New Global.System.Web.UI.LiteralControl(" Enable Password Resets option for these account(s)" & vbCrLf & Space(44))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21916, 97, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlPasswordResetDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordResetDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.PasswordResetDiv = ctrl
        ctrl.ID = "PasswordResetDiv"
        ' Fixed 22-pixel height, 8 pixels less than the 30-pixel expiry row, since this row holds
        ' a checkbox rather than a date picker. It keeps the floated caption from overlapping the
        ' next row.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 22px;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl

        ' Order is caption column open, caption, caption column close, checkbox, checkbox text.
        ' The checkbox must follow control88 so it renders outside the 140-pixel column.
        __parser.AddParsedSubObject(__BuildControl__control87())

        __parser.AddParsedSubObject(__BuildControlLabel5())

        __parser.AddParsedSubObject(__BuildControl__control88())

        __parser.AddParsedSubObject(__BuildControlPasswordResetEnabled())

        __parser.AddParsedSubObject(__BuildControl__control89())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21541, 478, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control90() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Line breaks and 44 spaces placed between PasswordResetDiv and AccountHeartbeatDiv in
        ' RadPageView1.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(44))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22019, 48, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control91() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Opens the caption column for the heartbeat row. control92 closes it.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(48) & "<div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22134, 90, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label

        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label()

        ' Label1 holds the caption for the heartbeat row and is reachable from page code through
        ' this field.
        Me.Label1 = ctrl
        Me.Label1.ApplyStyleSheetSkin(Me)
        Me.Label1.ID = "Label1"

        Me.Label1.Text = "Account Heartbeat"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22224, 75, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control92() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & Space(48))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22299, 56, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlHeartbeatEnabled control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHeartbeatEnabled() As Global.System.Web.UI.WebControls.CheckBox

        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()

        ' HeartbeatEnabled behaves like PasswordResetEnabled: it posts back on every change, and
        ' it starts checked only until posted state is loaded.
        Me.HeartbeatEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HeartbeatEnabled"
        ctrl.AutoPostBack = True
        ctrl.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22355, 88, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control93() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Text following the heartbeat checkbox, with trailing indentation that ends the row.
        ctrl = New Global.System.Web.UI.LiteralControl(" Enable Account Heartbeat option for these account(s)" & vbCrLf & Space(44))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22443, 99, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlAccountHeartbeatDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAccountHeartbeatDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.AccountHeartbeatDiv = ctrl
        ctrl.ID = "AccountHeartbeatDiv"
        ' Same 22-pixel fixed height as PasswordResetDiv, so the two checkbox rows have equal
        ' spacing.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 22px;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl

        ' Children follow the same five-step order as PasswordResetDiv. Keeping the two rows
        ' parallel makes the raw caption-column open and close tags line up.
        __parser.AddParsedSubObject(__BuildControl__control91())

        __parser.AddParsedSubObject(__BuildControlLabel1())

        __parser.AddParsedSubObject(__BuildControl__control92())

        __parser.AddParsedSubObject(__BuildControlHeartbeatEnabled())

        __parser.AddParsedSubObject(__BuildControl__control93())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22067, 481, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control94() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Holds only closing tags, for an enclosing div, fieldset and outer div, with indentation.
        ' It closes elements opened before the rows, so it must stay the last child added to
        ' RadPageView1.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(40) & "</div>" & vbCrLf & Space(35) & vbCrLf & Space(36) & "</fieldset>" & vbCrLf & Space(32) & "</div>" & vbCrLf & Space(28))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22548, 204, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRadPageView1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadPageView1() As Global.Telerik.Web.UI.RadPageView

        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        ctrl = New Global.Telerik.Web.UI.RadPageView()

        ' The page view is stored in RadPageView1 before its children are built. Each child
        ' builder also assigns its own field, so all of these fields are set once this method
        ' returns.
        Me.RadPageView1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadPageView1"

        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl

        ' Nine children are added in a fixed order: control74, the account-type row, then the
        ' expiry, password-reset and heartbeat rows each preceded by a whitespace literal, and
        ' finally control94 with the closing tags. Every row div is self-contained, but control94
        ' must come last.
        __parser.AddParsedSubObject(__BuildControl__control74())

        __parser.AddParsedSubObject(__BuildControlAccountTypeDiv())

        __parser.AddParsedSubObject(__BuildControl__control81())

        __parser.AddParsedSubObject(__BuildControlExpiryDateDiv())

        __parser.AddParsedSubObject(__BuildControl__control86())

        __parser.AddParsedSubObject(__BuildControlPasswordResetDiv())

        __parser.AddParsedSubObject(__BuildControl__control90())

        __parser.AddParsedSubObject(__BuildControlAccountHeartbeatDiv())

        __parser.AddParsedSubObject(__BuildControl__control94())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18707, 4067, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control95() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Emits two HTML comments into the page that mark where one tab's markup ends and the next
        ' begins. Browsers do not display them, but they show up in the page source.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(28) & "<!-- End of Fields To Change Tab -->" & vbCrLf & vbCrLf & Space(29) & "<!-- Beginning of Reset Options Tab -->" & vbCrLf & Space(29))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22774, 169, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control96() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Opens the PasswordResetOptionsDiv container, writes its instructions, then opens a
        ' 645-pixel fieldset and its legend. The legend is left open so that ChangeCheckBox1,
        ' added next, renders inside it; control97 then closes the legend.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(32) & "<div id=""PasswordResetOptionsDiv"" style=""padding: 10px;"">" & vbCrLf & Space(36) & "Select which Password Reset Options below you would like to change for the selected password records." & vbCrLf & Space(36) & "<br /><br />" & vbCrLf & vbCrLf & Space(36) & "<fieldset style=""width: 645px;"">" & vbCrLf & Space(40) & "<legend>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23008, 402, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlChangeCheckBox1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlChangeCheckBox1() As Global.System.Web.UI.WebControls.CheckBox

        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()

        ' ChangeCheckBox1 is stored in a field so page code can see whether the user has chosen to
        ' change the script and credential settings.
        Me.ChangeCheckBox1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ChangeCheckBox1"
        ' Posts back on every toggle. No Checked value is set, so the box starts unchecked, which
        ' is the CheckBox default.
        ctrl.AutoPostBack = True
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23410, 72, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control97() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the legend after the checkbox's caption text, which is shown in red. It then
        ' opens a padded div with instructions, a table, its first row and the first cell, 150
        ' pixels wide and 25 pixels tall, which receives Label4.
        ctrl = New Global.System.Web.UI.LiteralControl(" <span style=""color: red;"">Change Password Reset Script and Privileged Account Credentials</span></legend>" & vbCrLf & Space(40) & "<div style=""padding: 5px;"">" & vbCrLf & Space(44) & "Please select the appropriate Password Reset Script, and Privileged Account Credential, in order to perform the password reset." & vbCrLf & Space(44) & "<br /><br />" & vbCrLf & Space(45) & "<table>" & vbCrLf & Space(48) & "<tr>" & vbCrLf & Space(52) & "<td style=""height: 25px; width: 150px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23482, 608, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabel4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel4() As Global.System.Web.UI.WebControls.Label

        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label()

        Me.Label4 = ctrl
        Me.Label4.ApplyStyleSheetSkin(Me)
        Me.Label4.ID = "Label4"

        ' Caption for the script selector, placed in the 150-pixel first cell opened by control97.
        Me.Label4.Text = "Password Reset Script"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24090, 79, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control98() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the caption cell and opens the second 25-pixel cell, where the Scripts combo box
        ' is added.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(52) & "</td>" & vbCrLf & Space(52) & "<td style=""height: 25px;"">" & vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24169, 197, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control100() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)

        ' First static entry in the Scripts list. It stands for leaving the script unchanged on
        ' the selected records.
        ctrl.Text = "-- Make No Changes to Selected Password Reset Scripts --"

        ctrl.Font.Italic = True
        ' Its value is the empty string, while the Not Required item uses "0". That difference is
        ' what lets code reading SelectedValue tell the two placeholder choices apart.
        ctrl.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24763, 119, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control101() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "-- Not Required --"

        ctrl.Font.Italic = True
        ' Value "0" marks the Not Required choice. It differs from the no-change item's empty
        ' value, so the two can be distinguished on postback.
        ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24948, 82, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control99(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim item100 As Global.Telerik.Web.UI.RadComboBoxItem
        ' The items are added in order: the no-change item first at index 0, then Not Required at
        ' index 1. This sets the order in which they appear at the top of the list.
        item100 = __BuildControl__control100()
        __ctrl.Add(item100)

        Dim item101 As Global.Telerik.Web.UI.RadComboBoxItem
        item101 = __BuildControl__control101()
        __ctrl.Add(item101)
    End Sub

    '''<summary>
    '''__BuildControlScripts control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlScripts() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox()

        ' Scripts is stored in its field before configuration, so page code can bind data to it
        ' and read the user's selection.
        Me.Scripts = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Scripts"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(415.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack submits the form as soon as a different item is chosen. CausesValidation =
        ' False, set below, means that postback does not run page validators.
        ctrl.AutoPostBack = True
        ' MaxHeight caps the drop-down list at 300 pixels, so a long list scrolls. DropDownWidth
        ' matches the 415-pixel box width, so the list lines up with the input.
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(415.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' NoWrap keeps long item text, such as the 55-character no-change entry, on a single line.
        ctrl.NoWrap = True
        ' The Contains filter narrows the list to items whose text contains the typed characters
        ' anywhere, not just at the start. AllowCustomText = False means the user cannot submit
        ' text that is not one of the items.
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ' Items created by data binding take their display text from a Description field in the
        ' data source. The two static placeholders set Text directly, so this setting does not
        ' affect them.
        ctrl.DataTextField = "Description"

        ' The placeholder items are added to ctrl.Items while the control is being built, so they
        ' exist before any data binding that page code performs later.
        __BuildControl__control99(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24366, 814, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control102() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the script cell and the first row, then opens a second row and its 150-pixel
        ' caption cell for the privileged-account selector.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(52) & "</td>" & vbCrLf & Space(48) & "</tr>" & vbCrLf & Space(49) & "<tr>" & vbCrLf & Space(52) & "<td style=""height: 25px; width: 150px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25180, 263, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabel15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel15() As Global.System.Web.UI.WebControls.Label

        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label()

        Me.Label15 = ctrl
        Me.Label15.ApplyStyleSheetSkin(Me)
        Me.Label15.ID = "Label15"

        ' Caption for the privileged-account row, which mirrors Label4 in the row above.
        Me.Label15.Text = "Privileged Account"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25443, 77, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control103 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control103() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Same markup as control98: closes the caption cell and opens the 25-pixel cell for the
        ' account selector.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(52) & "</td>" & vbCrLf & Space(52) & "<td style=""height: 25px;"">" & vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25520, 197, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control105() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)

        ' The no-change placeholder for the privileged-account list. Unlike the Scripts list, it
        ' has no companion Not Required item here.
        ctrl.Text = "-- Make No Changes to Selected Privileged Account Credentials --"

        ctrl.Font.Italic = True
        ' Empty value, the same convention as the script list's no-change item, so both selectors
        ' can be checked for "no change" in the same way.
        ctrl.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25987, 127, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control104(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        ' Adds the single no-change item to the collection it is given. This item collection
        ' receives only the one static entry.
        Dim item105 As Global.Telerik.Web.UI.RadComboBoxItem
        item105 = __BuildControl__control105()
        __ctrl.Add(item105)
    End Sub

End Class
End Namespace
