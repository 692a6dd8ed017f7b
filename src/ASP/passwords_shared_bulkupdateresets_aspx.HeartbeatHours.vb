Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    ''' <summary>
    ''' Builds the literal markup that opens the daily validation time section: two line-break tags,
    ''' a bold heading, and the start of a div with 3px top padding. The CRLF pairs and runs of
    ''' spaces are kept verbatim, so the rendered HTML keeps the source indentation.
    ''' DebuggerNonUserCode makes the debugger step over this method.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As LiteralControl
        ' The string ends inside an open div. Removing or reordering this literal therefore
        ' changes how whatever renders after it is nested.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                           " & vbCrLf & "                                                <br /><br />" & vbCrLf & "                                                <strong>Validate Password every day at:</strong>" & vbCrLf & "                                                <div style=""padding-top: 3px;"">" & vbCrLf & "                                                    ")
        ' The same literal instance is registered with the page inspector hook and then returned,
        ' so the object the caller adds to the tree is the one that was traced. The positional
        ' values in the array should be kept as they are.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 40650, 324, True})
        Return literal
    End Function

    ''' <summary>
    ''' Midnight option. Text and Value are both "00", so the posted-back selection is a zero-padded
    ''' string, not a number; parsing "00" as an integer gives 0.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        ' ApplyStyleSheetSkin runs before Text and Value are assigned. Theme defaults land first,
        ' and the explicit assignments below take precedence over them.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41249, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 01. Keeping Text identical to Value means what the user sees is exactly what the server
    ''' reads back.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "01"
        item.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41359, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 02. The leading zero makes every value two characters, so string comparison of the
    ''' values sorts in the same order as the hours.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "02"
        item.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41469, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 03. Like the other hour builders, this creates a fresh item on each call and keeps no
    ''' state between calls.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "03"
        item.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41579, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 04, built the same way as its neighbours. Only the text, the value and the traced
    ''' position change from one builder to the next.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "04"
        item.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41689, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 05. Changing this item's Value alone would make the shown text and the submitted value
    ''' disagree.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41799, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 06, the first morning hour after five in the 24-hour sequence this list follows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "06"
        item.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 41909, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 07. Items are styled against the page itself (Me), so they pick up the page's
    ''' stylesheet theme.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "07"
        item.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42019, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 08. Read as a number, the value "08" gives 8; the leading zero only affects the text
    ''' form.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "08"
        item.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42129, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 09, the last value that needs a leading zero to stay two characters wide.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "09"
        item.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42239, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 10, the first two-digit hour that needs no padding.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42349, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 11, the last hour before noon on the 24-hour scale.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11"
        item.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42459, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 12, noon. Here "12" means midday, because the list runs 00 to 23 rather than 1 to 12.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12"
        item.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42569, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 13, which is 1 PM: subtracting 12 gives the afternoon hour.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13"
        item.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42679, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 14, 2 PM on the 24-hour scale used by this list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14"
        item.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42789, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 15. It ends up at zero-based index 15 of the collection, because the filler adds items
    ''' in ascending order starting from "00".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 42899, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 16, built like the others. Only the literal strings and trace values differ.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43009, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 17, 5 PM. The value is posted as the string "17".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43119, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 18, 6 PM.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43229, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 19, 7 PM. It lands at index 19 of the filled collection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43339, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 20, 8 PM.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43449, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 21, 9 PM.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43559, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 22, 10 PM.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control230() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43669, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Hour 23, 11 PM and the highest value in the list. No "24" item exists, so midnight can only
    ''' be chosen as "00".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control231() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43779, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the given collection with 24 options, "00" through "23", by calling the per-hour
    ''' builders in ascending order. Add appends, so any items already present stay ahead of these,
    ''' and calling this twice on the same collection would leave 48 entries with every hour
    ''' duplicated.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control207(ByVal __ctrl As RadComboBoxItemCollection)
        ' Each item is built and then added immediately. The drop-down shows items in insertion
        ' order, so swapping two of these pairs would swap the two hours in the list.
        Dim item00 As RadComboBoxItem = Me.__BuildControl__control208()
        __ctrl.Add(item00)
        Dim item01 As RadComboBoxItem = Me.__BuildControl__control209()
        __ctrl.Add(item01)
        Dim item02 As RadComboBoxItem = Me.__BuildControl__control210()
        __ctrl.Add(item02)
        Dim item03 As RadComboBoxItem = Me.__BuildControl__control211()
        __ctrl.Add(item03)
        Dim item04 As RadComboBoxItem = Me.__BuildControl__control212()
        __ctrl.Add(item04)
        Dim item05 As RadComboBoxItem = Me.__BuildControl__control213()
        __ctrl.Add(item05)
        Dim item06 As RadComboBoxItem = Me.__BuildControl__control214()
        __ctrl.Add(item06)
        Dim item07 As RadComboBoxItem = Me.__BuildControl__control215()
        __ctrl.Add(item07)
        Dim item08 As RadComboBoxItem = Me.__BuildControl__control216()
        __ctrl.Add(item08)
        Dim item09 As RadComboBoxItem = Me.__BuildControl__control217()
        __ctrl.Add(item09)
        Dim item10 As RadComboBoxItem = Me.__BuildControl__control218()
        __ctrl.Add(item10)
        Dim item11 As RadComboBoxItem = Me.__BuildControl__control219()
        __ctrl.Add(item11)
        Dim item12 As RadComboBoxItem = Me.__BuildControl__control220()
        __ctrl.Add(item12)
        Dim item13 As RadComboBoxItem = Me.__BuildControl__control221()
        __ctrl.Add(item13)
        Dim item14 As RadComboBoxItem = Me.__BuildControl__control222()
        __ctrl.Add(item14)
        Dim item15 As RadComboBoxItem = Me.__BuildControl__control223()
        __ctrl.Add(item15)
        Dim item16 As RadComboBoxItem = Me.__BuildControl__control224()
        __ctrl.Add(item16)
        Dim item17 As RadComboBoxItem = Me.__BuildControl__control225()
        __ctrl.Add(item17)
        Dim item18 As RadComboBoxItem = Me.__BuildControl__control226()
        __ctrl.Add(item18)
        Dim item19 As RadComboBoxItem = Me.__BuildControl__control227()
        __ctrl.Add(item19)
        Dim item20 As RadComboBoxItem = Me.__BuildControl__control228()
        __ctrl.Add(item20)
        Dim item21 As RadComboBoxItem = Me.__BuildControl__control229()
        __ctrl.Add(item21)
        Dim item22 As RadComboBoxItem = Me.__BuildControl__control230()
        __ctrl.Add(item22)
        Dim item23 As RadComboBoxItem = Me.__BuildControl__control231()
        ' The last item added is "23", so the list ends at index 23 and holds exactly 24 entries.
        __ctrl.Add(item23)
    End Sub

    ''' <summary>
    ''' Creates the hour selector, stores it in the page field, styles it, and loads its items. The
    ''' field then refers to this exact instance, so page code that reads Val_HourRadComboBox sees
    ''' the selection made on postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlVal_HourRadComboBox() As RadComboBox
        Dim comboBox As RadComboBox = New RadComboBox()
        ' The field is assigned right after construction, before any property is set, so the field
        ' is never left pointing at a different instance from the one being configured.
        Me.Val_HourRadComboBox = comboBox
        ' Theme defaults go on first. The explicit ID, Skin and size settings that follow override
        ' any matching values the theme supplied.
        comboBox.ApplyStyleSheetSkin(Me)
        ' The ID is set before items are added and before the control is returned. Postback data
        ' for this control is matched to it by ID.
        comboBox.ID = "Val_HourRadComboBox"
        ' The Metro skin is set after ApplyStyleSheetSkin, so a skin name coming from the page
        ' theme does not replace it.
        comboBox.Skin = "Metro"
        ' The box is 45 pixels wide, enough for two-digit text. The opened list is 280 pixels
        ' wide, more than six times the box width, and carries the class multipleRowsColumns for
        ' its layout.
        comboBox.Width = New Unit(45.0R, UnitType.Pixel)
        comboBox.DropDownWidth = New Unit(280.0R, UnitType.Pixel)
        comboBox.DropDownCssClass = "multipleRowsColumns"
        ' The items are loaded straight into this combo box's own Items collection. The filler is
        ' called once per build, so the list starts with exactly the 24 hour entries.
        Me.__BuildControl__control207(comboBox.Items)
        ' The control is traced only after it is fully configured and populated, so the inspector
        ' sees it with its final settings and items.
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 40974, 2995, False})
        Return comboBox
    End Function

    ''' <summary>
    ''' Builds the literal that renders the word Hour with a non-breaking space on each side. The
    ''' spaces keep the label from wrapping away from the surrounding inline content.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control232() As LiteralControl
        ' The trailing CRLF and spaces only affect how the HTML source is indented; browsers
        ' collapse them when rendering.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                    &nbsp;Hour&nbsp;" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 43969, 132, True})
        Return literal
    End Function

    ''' <summary>
    ''' Starts a second series of two-digit items, beginning again at "00". It uses the same pattern
    ''' as the hour items but creates separate item instances.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44394, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "01" in the second series. Text matches Value here too.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control235() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "01"
        item.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44512, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "02", zero-padded to two characters like every other value in the series.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "02"
        item.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44630, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "03". Each call returns a new item, so the same value text can appear in both series
    ''' without the two sharing an object.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "03"
        item.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44748, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "04" in the second series.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control238() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "04"
        item.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44866, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "05". Parsing it as an integer gives 5.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44984, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "06", skinned against the page before its text is set, in the same order as the hour
    ''' items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "06"
        item.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45102, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "07" in the second series.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "07"
        item.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45220, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "08", which reads as the integer 8 once parsed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "08"
        item.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45338, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "09", the last entry in this series that needs a leading zero.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "09"
        item.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45456, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "10". Like the others, this method only builds and traces the item, leaving it to the
    ''' caller to place it in a collection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45574, 48, False})
        Return item
    End Function
End Class
End Namespace
