Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="46" Value="46" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "46"
        __ctrl.Value = "46"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36325, 48, False})

        __BuildControl__control183 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control184 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="47" Value="47" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "47"
        __ctrl.Value = "47"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36443, 48, False})

        __BuildControl__control184 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control185 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="48" Value="48" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "48"
        __ctrl.Value = "48"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36561, 48, False})

        __BuildControl__control185 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="49" Value="49" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "49"
        __ctrl.Value = "49"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36679, 48, False})

        __BuildControl__control186 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="50" Value="50" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "50"
        __ctrl.Value = "50"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36797, 48, False})

        __BuildControl__control187 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="51" Value="51" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "51"
        __ctrl.Value = "51"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36915, 48, False})

        __BuildControl__control188 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="52" Value="52" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "52"
        __ctrl.Value = "52"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37033, 48, False})

        __BuildControl__control189 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control190() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="53" Value="53" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "53"
        __ctrl.Value = "53"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37151, 48, False})

        __BuildControl__control190 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="54" Value="54" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "54"
        __ctrl.Value = "54"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37269, 48, False})

        __BuildControl__control191 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="55" Value="55" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "55"
        __ctrl.Value = "55"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37387, 48, False})

        __BuildControl__control192 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="56" Value="56" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "56"
        __ctrl.Value = "56"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37505, 48, False})

        __BuildControl__control193 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control194() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="57" Value="57" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "57"
        __ctrl.Value = "57"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37623, 48, False})

        __BuildControl__control194 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control195() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="58" Value="58" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "58"
        __ctrl.Value = "58"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37741, 48, False})

        __BuildControl__control195 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control196() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="59" Value="59" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "59"
        __ctrl.Value = "59"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37859, 48, False})

        __BuildControl__control196 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control136(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim comboBoxItem As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="00" Value="00" />
        comboBoxItem = Me.__BuildControl__control137()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="01" Value="01" />
        comboBoxItem = Me.__BuildControl__control138()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="02" Value="02" />
        comboBoxItem = Me.__BuildControl__control139()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="03" Value="03" />
        comboBoxItem = Me.__BuildControl__control140()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="04" Value="04" />
        comboBoxItem = Me.__BuildControl__control141()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="05" Value="05" />
        comboBoxItem = Me.__BuildControl__control142()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="06" Value="06" />
        comboBoxItem = Me.__BuildControl__control143()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="07" Value="07" />
        comboBoxItem = Me.__BuildControl__control144()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="08" Value="08" />
        comboBoxItem = Me.__BuildControl__control145()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="09" Value="09" />
        comboBoxItem = Me.__BuildControl__control146()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="10" Value="10" />
        comboBoxItem = Me.__BuildControl__control147()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="11" Value="11" />
        comboBoxItem = Me.__BuildControl__control148()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="12" Value="12" />
        comboBoxItem = Me.__BuildControl__control149()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="13" Value="13" />
        comboBoxItem = Me.__BuildControl__control150()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="14" Value="14" />
        comboBoxItem = Me.__BuildControl__control151()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="15" Value="15" />
        comboBoxItem = Me.__BuildControl__control152()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="16" Value="16" />
        comboBoxItem = Me.__BuildControl__control153()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="17" Value="17" />
        comboBoxItem = Me.__BuildControl__control154()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="18" Value="18" />
        comboBoxItem = Me.__BuildControl__control155()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="19" Value="19" />
        comboBoxItem = Me.__BuildControl__control156()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="20" Value="20" />
        comboBoxItem = Me.__BuildControl__control157()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="21" Value="21" />
        comboBoxItem = Me.__BuildControl__control158()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="22" Value="22" />
        comboBoxItem = Me.__BuildControl__control159()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="23" Value="23" />
        comboBoxItem = Me.__BuildControl__control160()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="24" Value="24" />
        comboBoxItem = Me.__BuildControl__control161()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="25" Value="25" />
        comboBoxItem = Me.__BuildControl__control162()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="26" Value="26" />
        comboBoxItem = Me.__BuildControl__control163()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="27" Value="27" />
        comboBoxItem = Me.__BuildControl__control164()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="28" Value="28" />
        comboBoxItem = Me.__BuildControl__control165()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="29" Value="29" />
        comboBoxItem = Me.__BuildControl__control166()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="30" Value="30" />
        comboBoxItem = Me.__BuildControl__control167()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="31" Value="31" />
        comboBoxItem = Me.__BuildControl__control168()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="32" Value="32" />
        comboBoxItem = Me.__BuildControl__control169()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="33" Value="33" />
        comboBoxItem = Me.__BuildControl__control170()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="34" Value="34" />
        comboBoxItem = Me.__BuildControl__control171()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="35" Value="35" />
        comboBoxItem = Me.__BuildControl__control172()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="36" Value="36" />
        comboBoxItem = Me.__BuildControl__control173()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="37" Value="37" />
        comboBoxItem = Me.__BuildControl__control174()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="38" Value="38" />
        comboBoxItem = Me.__BuildControl__control175()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="39" Value="39" />
        comboBoxItem = Me.__BuildControl__control176()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="40" Value="40" />
        comboBoxItem = Me.__BuildControl__control177()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="41" Value="41" />
        comboBoxItem = Me.__BuildControl__control178()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="42" Value="42" />
        comboBoxItem = Me.__BuildControl__control179()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="43" Value="43" />
        comboBoxItem = Me.__BuildControl__control180()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="44" Value="44" />
        comboBoxItem = Me.__BuildControl__control181()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="45" Value="45" />
        comboBoxItem = Me.__BuildControl__control182()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="46" Value="46" />
        comboBoxItem = Me.__BuildControl__control183()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="47" Value="47" />
        comboBoxItem = Me.__BuildControl__control184()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="48" Value="48" />
        comboBoxItem = Me.__BuildControl__control185()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="49" Value="49" />
        comboBoxItem = Me.__BuildControl__control186()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="50" Value="50" />
        comboBoxItem = Me.__BuildControl__control187()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="51" Value="51" />
        comboBoxItem = Me.__BuildControl__control188()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="52" Value="52" />
        comboBoxItem = Me.__BuildControl__control189()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="53" Value="53" />
        comboBoxItem = Me.__BuildControl__control190()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="54" Value="54" />
        comboBoxItem = Me.__BuildControl__control191()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="55" Value="55" />
        comboBoxItem = Me.__BuildControl__control192()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="56" Value="56" />
        comboBoxItem = Me.__BuildControl__control193()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="57" Value="57" />
        comboBoxItem = Me.__BuildControl__control194()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="58" Value="58" />
        comboBoxItem = Me.__BuildControl__control195()
        __ctrl.Add(comboBoxItem)

        '<Telerik:RadComboBoxItem runat="server" Text="59" Value="59" />
        comboBoxItem = Me.__BuildControl__control196()
        __ctrl.Add(comboBoxItem)


    End Sub

    '''<summary>
    '''AG_MinuteRadComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAG_MinuteRadComboBox() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        '<Telerik:RadComboBox runat="server" ID="AG_MinuteRadComboBox" Skin="Metro" Width="45px" DropDownWidth="280px" DropDownCssClass="multipleRowsColumns">
        '    <Items>
        '        <Telerik:RadComboBoxItem runat="server" Text="00" Value="00" /> ... <Telerik:RadComboBoxItem runat="server" Text="59" Value="59" />
        '    </Items>
        '</Telerik:RadComboBox>
        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.AG_MinuteRadComboBox = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AG_MinuteRadComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownCssClass = "multipleRowsColumns"

        Me.__BuildControl__control136(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30605, 7460, False})

        __BuildControlAG_MinuteRadComboBox = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control197() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        '&nbsp;Minute, and add
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & "                                                    &nbsp;Minute, and add" & vbCrLf & "                                                    "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38065, 129, True})

        __BuildControl__control197 = __ctrl

    End Function

    '''<summary>
    '''AddDaysToExpiryDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAddDaysToExpiryDate() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        '<asp:TextBox runat="server" ID="AddDaysToExpiryDate" Width="30px" MaxLength="255" Text="90" />
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.AddDaysToExpiryDate = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AddDaysToExpiryDate"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 255
        __ctrl.Text = "90"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38194, 106, False})

        __BuildControlAddDaysToExpiryDate = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control198() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        'Days to the Expiry Date
        '</div>
        '</div>
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & "                                                    Days to the Expiry Date" & vbCrLf & "                                                " & _
            "</div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                            "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38300, 231, True})

        __BuildControl__control198 = __ctrl

    End Function

    '''<summary>
    '''Div1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDiv1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        '<div runat="server" ID="Div1" style="padding-top: 5px;">
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.Div1 = __ctrl
        __ctrl.ID = "Div1"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control108)
        __parser.AddParsedSubObject(Me.__BuildControlEnablePasswordResetSchedule)
        __parser.AddParsedSubObject(Me.__BuildControl__control109)
        __parser.AddParsedSubObject(Me.__BuildControlAG_HourRadComboBox)
        __parser.AddParsedSubObject(Me.__BuildControl__control135)
        __parser.AddParsedSubObject(Me.__BuildControlAG_MinuteRadComboBox)
        __parser.AddParsedSubObject(Me.__BuildControl__control197)
        __parser.AddParsedSubObject(Me.__BuildControlAddDaysToExpiryDate)
        __parser.AddParsedSubObject(Me.__BuildControl__control198)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26960, 11577, False})

        __BuildControlDiv1 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control199 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control199() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        '</div>
        '                                    </fieldset>
        '                                    <br />                         
        '                                </div>
        '                            
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & _
            vbCrLf & "                                        </div>" & vbCrLf & "                                    </fieldset>" & vbCrLf & "                                    <br />                         " & vbCrLf & "                                </div" & _
            ">" & vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38537, 236, True})

        __BuildControl__control199 = __ctrl

    End Function

    '''<summary>
    '''PasswordResetOptionsTab control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordResetOptionsTab() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        '<telerik:RadPageView runat="server" ID="PasswordResetOptionsTab">
        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.PasswordResetOptionsTab = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordResetOptionsTab"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control96)
        __parser.AddParsedSubObject(Me.__BuildControlChangeCheckBox1)
        __parser.AddParsedSubObject(Me.__BuildControl__control97)
        __parser.AddParsedSubObject(Me.__BuildControlLabel4)
        __parser.AddParsedSubObject(Me.__BuildControl__control98)
        __parser.AddParsedSubObject(Me.__BuildControlScripts)
        __parser.AddParsedSubObject(Me.__BuildControl__control102)
        __parser.AddParsedSubObject(Me.__BuildControlLabel15)
        __parser.AddParsedSubObject(Me.__BuildControl__control103)
        __parser.AddParsedSubObject(Me.__BuildControlPrivilegedAccounts)
        __parser.AddParsedSubObject(Me.__BuildControl__control106)
        __parser.AddParsedSubObject(Me.__BuildControlChangeCheckBox2)
        __parser.AddParsedSubObject(Me.__BuildControl__control107)
        __parser.AddParsedSubObject(Me.__BuildControlDiv1)
        __parser.AddParsedSubObject(Me.__BuildControl__control199)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22943, 15852, False})

        __BuildControlPasswordResetOptionsTab = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control200 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control200() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        '<!-- End of Reset Options Tab -->
        '
        '                            <!-- Beginning of Heartbeat Options Tab -->
        '                            
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & "                            <!-- End of Reset Options Tab -->" & vbCrLf & vbCrLf & "                            <!-- Beginning of Heartbeat Options Tab -->" & vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38795, 168, True})

        __BuildControl__control200 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control201 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control201() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        '<div id="PasswordValidationDiv" style="padding: 10px;">
        '
        '                                    Select which Account Heartbeat Options below you would like to change for the selected password records. 
        '                                    <br /><br />
        '                                     <fieldset style="width: 645px;">
        '                                        <legend>
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & _
            vbCrLf & "                                <div id=""PasswordValidationDiv"" style=""padding: 10px;"">" & vbCrLf & vbCrLf & "                                    Select which Account Heartbeat Options below you would" & _
            " like to change for the selected password records. " & vbCrLf & "                                    <br /><br />" & vbCrLf & "                                     <field" & _
            "set style=""width: 645px;"">" & vbCrLf & "                                        <legend>"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39026, 405, True})

        __BuildControl__control201 = __ctrl

    End Function

    '''<summary>
    '''ChangeCheckBox4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlChangeCheckBox4() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        '<asp:CheckBox ID="ChangeCheckBox4" runat="server" AutoPostBack="true" />
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.ChangeCheckBox4 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ChangeCheckBox4"
        __ctrl.AutoPostBack = True

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39431, 72, False})

        __BuildControlChangeCheckBox4 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control202 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control202() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' <span style="color: red;">Change Heartbeat Validation Options</span></legend>
        '<div style="padding: 5px;">
        'Select the <strong>Password Validation Script</strong> to use for the Heartbeat verification, ...<br /><br />
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = " <span style=""color: red;"">Change Heartbeat Validation Options</span></legend>" & vbCrLf & "                                        <div style=""padding: 5px;"">" & vbCrLf & "                                            Select the <strong>Password Validation Script</s" & _
            "trong> to use for the Heartbeat verification, and what schedule you would like to us" & _
            "e to validate the password is correct:<br /><br />" & vbCrLf & vbCrLf & "                                            "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39503, 423, True})

        __BuildControl__control202 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control203 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control203() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & "                                                "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39971, 50, True})

        __BuildControl__control203 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control205() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="- Select Validation Script -" Font-Italic="true" Value="0" />
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "- Select Validation Script -"
        __ctrl.Font.Italic = True
        __ctrl.Value = "0"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40424, 92, False})

        __BuildControl__control205 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control204 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control204(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim comboBoxItem As Global.Telerik.Web.UI.RadComboBoxItem

        '<Telerik:RadComboBoxItem runat="server" Text="- Select Validation Script -" Font-Italic="true" Value="0" />
        comboBoxItem = Me.__BuildControl__control205()
        __ctrl.Add(comboBoxItem)


    End Sub

    '''<summary>
    '''ValidationScripts control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlValidationScripts() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        '<telerik:RadComboBox runat="server" ID="ValidationScripts" Enabled="false" Skin="Metro" Width="414px" AutoPostBack="true" MaxHeight="220" NoWrap="true" Filter="Contains" CausesValidation="false" EmptyMessage="- Select Validation Script -" AllowCustomText="false" MarkFirstMatch="false">
        '    <Items>
        '        <Telerik:RadComboBoxItem runat="server" Text="- Select Validation Script -" Font-Italic="true" Value="0" />
        '    </Items>
        '</telerik:RadComboBox>
        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.ValidationScripts = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ValidationScripts"
        __ctrl.Enabled = False
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(414.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NoWrap = True
        __ctrl.CausesValidation = False
        __ctrl.EmptyMessage = "- Select Validation Script -"
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False

        Me.__BuildControl__control204(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40021, 629, False})

        __BuildControlValidationScripts = __ctrl

    End Function

End Class
End Namespace
