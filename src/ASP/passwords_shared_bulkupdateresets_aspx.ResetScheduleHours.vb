Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    ''' <summary>
    ''' Creates the privileged-accounts combo box, stores it in the page's PrivilegedAccounts field,
    ''' sizes it and fills its item list. The DebuggerNonUserCode attribute makes the debugger step
    ''' over this builder by default.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPrivilegedAccounts() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        ' The field is assigned right after construction, before any property is set, so the page
        ' field and the returned control are the same instance from the start. Later page code
        ' that reads PrivilegedAccounts works on this object.
        Me.PrivilegedAccounts = __ctrl
        ' The page's stylesheet skin is applied first so that the explicit values set below win
        ' over any skin values for the same properties. Moving this call after them would let the
        ' skin overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PrivilegedAccounts"
        ' Skin picks the Telerik visual skin by name; it is separate from the ASP.NET stylesheet
        ' skin applied just above.
        __ctrl.Skin = "Metro"
        ' The closed box and its drop-down list are both 415 pixels wide, so the list lines up
        ' under the box. MaxHeight caps the open list at 300 pixels high.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(415, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(415, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' NoWrap keeps each account entry on a single line instead of wrapping it inside the
        ' 415-pixel width.
        __ctrl.NoWrap = True
        ' The items go into this combo box's own Items collection, so they belong to this control.
        ' They are added after the size settings and before the trace call.
        Me.__BuildControl__control104(__ctrl.Items)
        ' Registers the finished control with the page-inspector trace hook. Server controls in
        ' this file pass False as the last array element, while literal markup blocks pass True.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 25717, 547, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns fixed HTML that closes a table cell, row, table, div and fieldset. It then opens a
    ''' new 645-pixel fieldset with a 10-pixel top margin and leaves its legend element open. The
    ''' closing legend tag comes from the literal built by __BuildControl__control107, so anything
    ''' rendered between the two lands inside the legend.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </div>" & vbCrLf & "                                    </fieldset>" & vbCrLf & "                               " & vbCrLf & "                                    <fieldset style=""width: 645px; margin-top: 10px;"">" & vbCrLf & "                                        <legend>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26264, 436, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the ChangeCheckBox2 checkbox and stores it in its page field immediately, the same
    ''' way the other builders do.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlChangeCheckBox2() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ChangeCheckBox2 = __ctrl
        ' The skin is applied before AutoPostBack is set, so the explicit True below cannot be
        ' replaced by a skin value.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ChangeCheckBox2"
        ' AutoPostBack is True, so ticking or clearing this box submits the form at once and the
        ' server can react before the rest of the form is filled in.
        __ctrl.AutoPostBack = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26700, 72, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the open legend with red caption text, then opens a 5-pixel padded div and leaves it
    ''' open for whatever is rendered next.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" <span style=""color: red;"">Change Password Reset Schedule</span></legend>" & vbCrLf & "                                        <div style=""padding: 5px;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26772, 188, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Only a line break and indentation. As a LiteralControl it is written to the response
    ''' verbatim and adds no elements.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27016, 50, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the EnablePasswordResetSchedule checkbox, storing it in its page field before setting
    ''' properties.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlEnablePasswordResetSchedule() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.EnablePasswordResetSchedule = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID is the key under which the posted checked state is matched back to this control
        ' on postback. Renaming it breaks that link, and the same holds for every other ID set in
        ' this file.
        __ctrl.ID = "EnablePasswordResetSchedule"
        ' AutoPostBack is False here, unlike ChangeCheckBox2, so changing this box causes no
        ' request. Its checked state only reaches the server with the next submit made some other
        ' way.
        __ctrl.AutoPostBack = False
        ' The style goes in through IAttributeAccessor, which puts the name and value into the
        ' control's attribute collection as plain strings rather than through a typed style
        ' property.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27066, 106, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Supplies the caption that follows the checkbox, starting with a non-breaking space so the
    ''' text keeps a gap after the floated box. It also opens two nested divs, the inner one padded
    ''' 27 pixels on the left and 3 on top, and leaves both open.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;When this Password expires, Auto-Generate a new one and perform any reset tasks at the time of:" & vbCrLf & "                                            <div>" & vbCrLf & "                                                <div style=""padding-left: 27px; padding-top: 3px;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27172, 307, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Each hour item uses the same two-digit string for Text and Value, so the visible label and
    ''' the submitted value always match. The leading zero keeps every value two characters long,
    ''' from "00" through "23".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"
        __ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27753, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "01"
        __ctrl.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27863, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "02"
        __ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27973, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "03"
        __ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28083, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "04"
        __ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28193, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28303, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "06"
        __ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28413, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The Value is "07", not "7". Code comparing strings must use the padded form, while
        ' Integer.Parse("07") still yields 7.
        __ctrl.Text = "07"
        __ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28523, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "08"
        __ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28633, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "09"
        __ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28743, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' From "10" upward the hours are naturally two digits, so the strings stay the same width
        ' without padding.
        __ctrl.Text = "10"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28853, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "11"
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28963, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "12"
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29073, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "13"
        __ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29183, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29293, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29403, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "16"
        __ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29513, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "17"
        __ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29623, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "18"
        __ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29733, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "19"
        __ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29843, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29953, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "21"
        __ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30063, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "22"
        __ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30173, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "23" is the last hour item, giving 24 entries from "00" to "23". That covers a whole day
        ' on a 24-hour clock, with no AM or PM choice.
        __ctrl.Text = "23"
        __ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30283, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the hour list in ascending order by calling the 24 item builders one after another.
    ''' Because each item is appended, an item's index equals its hour: index 9 holds "09" and index
    ''' 23 holds "23". Reordering these calls would break that match for any code that selects by
    ''' index.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control110(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control111()
        ' Each builder call returns a new item, and Add appends it to the collection passed in,
        ' which the caller supplies as the combo box's Items.
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control112()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control113()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control114()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control115()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control116()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control117()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control118()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control119()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control120()
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control121()
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control122()
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control123()
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control124()
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control125()
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control126()
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control127()
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control128()
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control129()
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control130()
        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control131()
        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control132()
        __ctrl.Add(__ctrl22)
        Dim __ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control133()
        __ctrl.Add(__ctrl23)
        ' This last Add completes the list. Nothing here clears the collection first, so running
        ' this method twice on the same collection would list every hour twice.
        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control134()
        __ctrl.Add(__ctrl24)
    End Sub

    ''' <summary>
    ''' Builds the hour selector: it is stored in the AG_HourRadComboBox field, skinned, sized, and
    ''' given the 24 hour items before it is registered with the trace hook.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAG_HourRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.AG_HourRadComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AG_HourRadComboBox"
        __ctrl.Skin = "Metro"
        ' The closed box is only 45 pixels wide, enough to show a two-digit value. The open list
        ' is 280 pixels wide and carries the multipleRowsColumns CSS class, so stylesheet rules
        ' for that class decide how the 24 items are laid out in the wider list.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        ' The items are filled after the size and CSS settings. None is marked selected here, so
        ' the hour shown first depends on the combo box's own default or on page code that sets a
        ' selection later.
        Me.__BuildControl__control110(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27479, 2994, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes the word Hour between non-breaking spaces, so it stays separated from the
    ''' neighbouring controls even where ordinary whitespace would collapse.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    &nbsp;Hour&nbsp;" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30473, 132, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Starts a second run of two-digit items that begins again at "00", built the same way as the
    ''' hour items. These are new item instances, not the ones appended to the hour list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"
        __ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30897, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value are again identical and zero-padded, so "01" here is submitted exactly
        ' like "01" in the hour list. Code reading both selections has to tell them apart by
        ' control, not by value.
        __ctrl.Text = "01"
        __ctrl.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31015, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "02"
        __ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31133, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Like every item builder, this one only creates, skins, labels and trace-registers the
        ' item and then returns it. It adds the item to no collection; the caller has to do that.
        __ctrl.Text = "03"
        __ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31251, 48, False})
        Return __ctrl
    End Function
End Class
End Namespace
