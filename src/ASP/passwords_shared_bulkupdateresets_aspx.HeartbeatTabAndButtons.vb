Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    ''' <summary>
    ''' Builds the 54th item of the minute combo box. Text is what the list shows and Value is what
    ''' the server reads back, and both are "53". The page's stylesheet theme is applied first, so
    ''' the Text and Value set afterwards take precedence over any skin values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control287() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "53"
        __ctrl.Value = "53"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50648, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern for the 55th item, with "54" as both Text and Value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control288() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "54"
        __ctrl.Value = "54"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50766, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern for the 56th item, with "55" as both Text and Value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control289() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "55"
        __ctrl.Value = "55"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50884, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern for the 57th item, with "56" as both Text and Value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control290() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "56"
        __ctrl.Value = "56"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51002, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern for the 58th item, with "57" as both Text and Value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control291() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "57"
        __ctrl.Value = "57"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51120, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern for the 59th item, with "58" as both Text and Value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control292() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "58"
        __ctrl.Value = "58"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51238, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the 60th and last item, with "59" as both Text and Value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control293() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "59"
        __ctrl.Value = "59"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51356, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the minute combo box's collection with 60 items, one builder per item, in display
    ''' order. The position of each add fixes the item's index. For example, control287 is the 54th
    ''' add, so it lands at index 53 and carries the value "53". Likewise control293 lands at index
    ''' 59 with value "59", so for these items SelectedIndex and value agree. Inserting, removing or
    ''' reordering adds would break that match.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control233(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Each builder returns a fresh item, so no item instance is shared between combo boxes.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control234()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control235()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control236()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control237()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control238()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control239()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control240()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control241()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control242()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control243()
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control244()
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control245()
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control246()
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control247()
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control248()
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control249()
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control250()
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control251()
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control252()
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control253()
        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control254()
        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control255()
        __ctrl.Add(__ctrl22)
        Dim __ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control256()
        __ctrl.Add(__ctrl23)
        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control257()
        __ctrl.Add(__ctrl24)
        Dim __ctrl25 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control258()
        __ctrl.Add(__ctrl25)
        Dim __ctrl26 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control259()
        __ctrl.Add(__ctrl26)
        Dim __ctrl27 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control260()
        __ctrl.Add(__ctrl27)
        Dim __ctrl28 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control261()
        __ctrl.Add(__ctrl28)
        Dim __ctrl29 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control262()
        __ctrl.Add(__ctrl29)
        Dim __ctrl30 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control263()
        __ctrl.Add(__ctrl30)
        Dim __ctrl31 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control264()
        __ctrl.Add(__ctrl31)
        Dim __ctrl32 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control265()
        __ctrl.Add(__ctrl32)
        Dim __ctrl33 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control266()
        __ctrl.Add(__ctrl33)
        Dim __ctrl34 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control267()
        __ctrl.Add(__ctrl34)
        Dim __ctrl35 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control268()
        __ctrl.Add(__ctrl35)
        Dim __ctrl36 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control269()
        __ctrl.Add(__ctrl36)
        Dim __ctrl37 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control270()
        __ctrl.Add(__ctrl37)
        Dim __ctrl38 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control271()
        __ctrl.Add(__ctrl38)
        Dim __ctrl39 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control272()
        __ctrl.Add(__ctrl39)
        Dim __ctrl40 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control273()
        __ctrl.Add(__ctrl40)
        Dim __ctrl41 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control274()
        __ctrl.Add(__ctrl41)
        Dim __ctrl42 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control275()
        __ctrl.Add(__ctrl42)
        Dim __ctrl43 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control276()
        __ctrl.Add(__ctrl43)
        Dim __ctrl44 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control277()
        __ctrl.Add(__ctrl44)
        Dim __ctrl45 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control278()
        __ctrl.Add(__ctrl45)
        Dim __ctrl46 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control279()
        __ctrl.Add(__ctrl46)
        Dim __ctrl47 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control280()
        __ctrl.Add(__ctrl47)
        Dim __ctrl48 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control281()
        __ctrl.Add(__ctrl48)
        Dim __ctrl49 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control282()
        __ctrl.Add(__ctrl49)
        Dim __ctrl50 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control283()
        __ctrl.Add(__ctrl50)
        Dim __ctrl51 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control284()
        __ctrl.Add(__ctrl51)
        Dim __ctrl52 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control285()
        __ctrl.Add(__ctrl52)
        Dim __ctrl53 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control286()
        __ctrl.Add(__ctrl53)
        Dim __ctrl54 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control287()
        __ctrl.Add(__ctrl54)
        Dim __ctrl55 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control288()
        __ctrl.Add(__ctrl55)
        Dim __ctrl56 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control289()
        __ctrl.Add(__ctrl56)
        Dim __ctrl57 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control290()
        __ctrl.Add(__ctrl57)
        Dim __ctrl58 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control291()
        __ctrl.Add(__ctrl58)
        Dim __ctrl59 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control292()
        __ctrl.Add(__ctrl59)
        Dim __ctrl60 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control293()
        __ctrl.Add(__ctrl60)
    End Sub

    ''' <summary>
    ''' Builds the minute picker. The field is assigned first so code-behind works with this
    ''' instance. Sizing and style are set next, and the items are filled in last.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlVal_MinuteRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.Val_MinuteRadComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Val_MinuteRadComboBox"
        __ctrl.Skin = "Metro"
        ' The box is 45 pixels wide while its drop-down list is 280 pixels wide. The drop-down CSS
        ' class names the style used to lay out the sixty entries.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(45, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        ' Passes the combo box's own Items collection, so the items are added straight into this
        ' control rather than into a copy.
        __BuildControl__control233(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44101, 7461, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control294() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Supplies the "Minute" label after the minute picker and closes the div that holds the
        ' time pickers.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    &nbsp;Minute" & vbCrLf & "                                                </div>" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51562, 168, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Groups the validation script combo box and the hour and minute pickers under one server-side
    ''' div, interleaved with literal markup. Because the div is a server control, setting its
    ''' Visible hides or shows all three pickers together.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlValidationScriptDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ValidationScriptDiv = __ctrl
        __ctrl.ID = "ValidationScriptDiv"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control203()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        ' The script selector comes first, then the hour picker, then the minute picker. This
        ' order matches the surrounding literal labels, and swapping calls would put labels beside
        ' the wrong control.
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlValidationScripts()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control206()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlVal_HourRadComboBox()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control232()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlVal_MinuteRadComboBox()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control294()
        __parser.AddParsedSubObject(__ctrl7)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39926, 11810, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control295() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                       </div>" & vbCrLf & "                                    </fieldset>" & vbCrLf & vbCrLf & "                                    <br /><br />" & vbCrLf & "                                </div>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51736, 218, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the password validation page view: a checkbox followed by the div of script and time
    ''' pickers. It is the last of the multi-page's page views.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordValidationTab() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.PasswordValidationTab = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordValidationTab"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control201()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        ' The checkbox is added before the ValidationScriptDiv, so it renders above the pickers it
        ' sits beside.
        Dim __ctrl2 As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlChangeCheckBox4()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control202()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlValidationScriptDiv()
        __parser.AddParsedSubObject(__ctrl4)
        ' Closes the inner div and the fieldset, adds spacing, and closes the tab's outer div. The
        ' matching opening tags come from literals added earlier, so this has to stay after the
        ' ValidationScriptDiv.
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control295()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38963, 13013, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control296() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' The HTML comment sits inside a LiteralControl, so it is sent to the browser unchanged as
        ' part of the page markup.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- End of Heartbeat Options Tab -->" & vbCrLf & "                                                       " & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51976, 152, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the multi-page. Its page views are added in this order: SearchPage, RadPageView1,
    ''' PasswordResetOptionsTab and PasswordValidationTab, with literal markup between them.
    ''' SelectedIndex 0 makes SearchPage the view shown when the page first renders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
        __ctrl = New Global.Telerik.Web.UI.RadMultiPage
        Me.RadMultiPage1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMultiPage1"
        __ctrl.SelectedIndex = 0
        ' Fixed at 1195 pixels, three pixels narrower than the 1198-pixel button row built later
        ' in the main panel.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(1195, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssClass = "multiPage"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control26()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlSearchPage()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control73()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlRadPageView1()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control95()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordResetOptionsTab()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control200()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordValidationTab()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control296()
        __parser.AddParsedSubObject(__ctrl9)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5741, 46410, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the button row, a 1198-pixel div that right-aligns Save and Close.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control297() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div style=""width: 1198px; text-align: right; float: left; padding-top: 10px;"">" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52151, 135, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control298() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52376, 4, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Save link. CausesValidation is on, so clicking it runs the page's validators
    ''' before any click handler sees the postback. Failures are reported through
    ''' ValidationSummary1. The link's visible text is the "Save" literal added as its child.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.SaveButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SaveButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = True
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control298()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52286, 111, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control299() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52397, 30, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control300() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Close")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52519, 5, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Close link with validation off, so closing still posts back when fields on the
    ''' other tabs hold invalid input. Its text comes from the "Close" literal child.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCloseButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.CloseButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CloseButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = False
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control300()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52427, 114, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the button-row div and the two divs that enclose the tabbed content, then adds
    ''' spacing before the panel ends.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control301() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                </div>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52541, 136, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the AJAX panel that wraps the image, the tab strip, the multi-page and the Save and
    ''' Close links, sized to 100 percent of its container in both directions. Postbacks from
    ''' controls inside the panel, including the two links, go through the panel's AJAX handling.
    ''' Controls added to the form after it, such as the validation summary, are outside it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        Me.MainPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control18()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage2()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control19()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStrip1()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control25()
        __parser.AddParsedSubObject(__ctrl5)
        ' The multi-page is added after the tab strip and before the button row, so the tabs
        ' render above the page views and the links render below them.
        Dim __ctrl6 As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPage1()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control297()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlSaveButton()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control299()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlCloseButton()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control301()
        __parser.AddParsedSubObject(__ctrl11)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4021, 48679, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes a div after the main panel and adds whitespace before the validation summary.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control302() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("            " & vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52700, 40, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the validation summary outside the main panel. ShowSummary is off and ShowMessageBox
    ''' is on, so validation errors appear only in a browser message box, not as inline text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary
        Dim __ctrl As Global.System.Web.UI.WebControls.ValidationSummary
        __ctrl = New Global.System.Web.UI.WebControls.ValidationSummary
        Me.ValidationSummary1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ValidationSummary1"
        __ctrl.Height = New System.Web.UI.WebControls.Unit(67, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ShowMessageBox = True
        __ctrl.ShowSummary = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52740, 120, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control303() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52860, 28, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a text box that is never rendered, because Visible is False, so the browser neither
    ''' sees nor posts its value. Its Text starts empty and carries over between postbacks only
    ''' through view state, which this page always encrypts.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPrivilegedAccountID() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.PrivilegedAccountID = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PrivilegedAccountID"
        __ctrl.Visible = False
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52888, 91, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace between the two hidden text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control304() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52979, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Built the same way as PrivilegedAccountID: invisible, starting empty, and kept across
    ''' postbacks only in encrypted view state. It is the form's last server control before the
    ''' closing markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUserHasPermissionsToPrivilegedAccountCredential() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.UserHasPermissionsToPrivilegedAccountCredential = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UserHasPermissionsToPrivilegedAccountCredential"
        __ctrl.Visible = False
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52989, 119, False})
        Return __ctrl
    End Function

End Class
End Namespace
