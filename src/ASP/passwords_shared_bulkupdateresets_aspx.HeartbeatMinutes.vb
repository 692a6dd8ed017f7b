Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    '''<summary>
    '''__BuildControl__control245 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control245() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds one combo-box entry whose label and submitted value are both the string "11"; the
        ' local only holds the item until it is returned, and nothing in this method adds it to a
        ' list, so placing it is left to the caller.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' A new item is created on every call, so calling this method twice gives two separate
        ' entries rather than one shared object.
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The page's style sheet skin is applied before Text and Value are set because, in
        ' ASP.NET, a style sheet theme only supplies defaults that explicitly assigned properties
        ' then override; moving this call after the assignments would let the skin overwrite them.
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text is the label the list shows and Value is what the control reports when this entry
        ' is selected; both are strings, so a selected "11" reaches server code as text and has to
        ' be parsed before any arithmetic.
        ctrl.Text = "11"
        ctrl.Value = "11"

        ' The array holds the new item, Nothing, a number that differs from method to method, and
        ' the constants 48 and False; the item is registered here before being returned, so it is
        ' fully configured by this point.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45692, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control246 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control246() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Same pattern as the previous builder with "12"; the method number minus 234 gives the
        ' entry's value, for example 246 - 234 = 12.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' Passing Me means the page's own style sheet theme is the source of the skin, so every
        ' item built here picks up the same look.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12"
        ' Keeping Value equal to Text means the submitted value matches exactly what the user saw;
        ' if they were changed separately, code reading Value would no longer match the label.
        ctrl.Value = "12"

        ' The third element is 118 higher than in the previous builder (45810 - 45692 = 118); the
        ' 48 and False are the same as in every other builder in this class.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45810, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control247 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control247() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "13" entry; the method number and the value rise together, so 247 maps to
        ' 13.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' All values in this class have two digits, from "11" to "52", so sorting them as strings
        ' gives the same order as sorting them as numbers; a one-digit or three-digit value added
        ' to the list would break that.
        ctrl.Text = "13"
        ctrl.Value = "13"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45928, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control248 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control248() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "14" entry; it has the same shape as its neighbours, so a change made to
        ' one builder usually has to be made to all of them to keep the list consistent.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "14"
        ' If two entries ever had the same Value, code that looks an entry up by value could not
        ' tell them apart, so each builder keeps its own distinct number.
        ctrl.Value = "14"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46046, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control249 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control249() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "15" entry; because the method carries DebuggerNonUserCodeAttribute, the
        ' debugger treats it as non-user code and may step over it instead of into it.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"

        ' 46164 equals 45692 plus four steps of 118, which matches this being the fifth builder in
        ' the run.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46164, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control250 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control250() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "16" entry as a separate RadComboBoxItem.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The skin step runs on the bare item before any property is assigned, which is the order
        ' every builder here follows.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "16"
        ctrl.Value = "16"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46282, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control251 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control251() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "17" entry; 251 - 234 = 17 confirms the same offset between method number
        ' and value.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "17"
        ' Value is stored as the string "17", not as an integer, so comparisons such as "greater
        ' than 9" done on the raw string would compare characters rather than numbers.
        ctrl.Value = "17"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46400, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control252 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control252() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "18" entry; its value sits in the middle of the 11 to 52 range built by
        ' this class.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "18"
        ctrl.Value = "18"

        ' Only the third element of the trace array changes here; the others match the
        ' neighbouring builders.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46518, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control253 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control253() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "19" entry and returns it without adding it to any collection.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' ApplyStyleSheetSkin takes the page as its argument so the skin lookup uses the page's
        ' configured style sheet theme.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "19"
        ctrl.Value = "19"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46636, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control254 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control254() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "20" entry; 254 - 234 = 20.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ' Text and Value are assigned the same literal, so changing one without the other would
        ' make the label and the submitted value disagree.
        ctrl.Value = "20"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46754, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control255 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control255() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "21" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "21"
        ctrl.Value = "21"

        ' 46872 = 45692 + 10 × 118, matching the eleventh builder counted from control245.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46872, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control256 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control256() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "22" entry; each call allocates a new item, so callers that cache the
        ' result share that one instance.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The label is set after the skin so that any skin default for this property is replaced
        ' by "22".
        ctrl.Text = "22"
        ctrl.Value = "22"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46990, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control257 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control257() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "23" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "23"
        ' The value mirrors the label exactly; a selection reads back as "23".
        ctrl.Value = "23"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47108, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control258 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control258() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "24" entry; 258 - 234 = 24.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "24"
        ctrl.Value = "24"

        ' The trace array is built fresh on each call, so no state carries over between builders.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47226, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control259 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control259() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "25" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The skin step comes first here, as in every builder in this class, so theme defaults
        ' never win over the explicit text and value.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "25"
        ctrl.Value = "25"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47344, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control260 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control260() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "26" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "26"
        ctrl.Value = "26"

        ' 47462 - 47344 = 118, the same step between consecutive builders as elsewhere in this
        ' class.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47462, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control261 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control261() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "27" entry; 261 - 234 = 27.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "27"
        ' Stored as text, so numeric checks on the selected value need a parse step first.
        ctrl.Value = "27"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47580, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control262 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control262() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "28" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "28"
        ctrl.Value = "28"

        ' The item itself is the first element of the array, so the item registered here is the
        ' same object that is then returned.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47698, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control263 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control263() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "29" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Because every label in this class has two digits, the entries line up evenly when shown
        ' as text.
        ctrl.Text = "29"
        ctrl.Value = "29"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47816, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control264 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control264() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "30" entry; 264 - 234 = 30.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "30"
        ctrl.Value = "30"

        ' 47934 = 45692 + 19 × 118, the twentieth builder in the run.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47934, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control265 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control265() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "31" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The same page reference is used for the skin in every builder, so all entries follow one
        ' theme.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "31"
        ctrl.Value = "31"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48052, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control266 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control266() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "32" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "32"
        ' Value and Text are identical, so lookups by value and by label find the same entry.
        ctrl.Value = "32"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48170, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control267 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control267() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "33" entry; 267 - 234 = 33.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "33"
        ctrl.Value = "33"

        ' The constants 48 and False in this array are the same in all of these builders.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48288, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control268 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control268() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "34" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' Skin first, properties second, as in the neighbouring builders.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "34"
        ctrl.Value = "34"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48406, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control269 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control269() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "35" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "35"
        ' "35" compares correctly against the other two-digit strings in this class whether it is
        ' sorted as text or as a number.
        ctrl.Value = "35"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48524, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control270 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control270() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "36" entry; 270 - 234 = 36.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "36"
        ctrl.Value = "36"

        ' 48642 - 48524 = 118, the usual step between builders.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48642, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control271 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control271() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "37" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "37"
        ' Value and label stay in step, so a selection reports "37".
        ctrl.Value = "37"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48760, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control272 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control272() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "38" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The skin is applied before any assignment, so the explicit "38" is what remains
        ' afterwards.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "38"
        ctrl.Value = "38"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48878, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control273 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control273() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "39" entry; 273 - 234 = 39.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "39"
        ctrl.Value = "39"

        ' 48996 = 45692 + 28 × 118.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48996, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control274 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control274() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "40" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "40"
        ' Stored as a string; the caller has to convert it before treating it as a count.
        ctrl.Value = "40"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49114, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control275 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control275() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "41" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "41"
        ctrl.Value = "41"

        ' Only the third element differs from the neighbouring builders' arrays.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49232, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control276 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control276() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "42" entry; 276 - 234 = 42.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "42"
        ' The same literal in Text and Value keeps what is shown equal to what is submitted.
        ctrl.Value = "42"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49350, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control277 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control277() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "43" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The theme is taken from the page passed in as Me, as in every other builder.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "43"
        ctrl.Value = "43"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49468, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control278 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control278() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "44" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "44"
        ctrl.Value = "44"

        ' 49586 = 45692 + 33 × 118, the thirty-fourth builder.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49586, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control279 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control279() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "45" entry; 279 - 234 = 45.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "45"
        ' Stored as text "45"; numeric handling needs a parse.
        ctrl.Value = "45"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49704, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control280 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control280() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "46" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "46"
        ctrl.Value = "46"

        ' The step from the previous builder is again 118 (49822 - 49704).
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49822, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control281 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control281() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "47" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The skin step precedes the assignments here as well.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "47"
        ctrl.Value = "47"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49940, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control282 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control282() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "48" entry; 282 - 234 = 48.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "48"
        ctrl.Value = "48"

        ' The 48 in the fourth position is a constant shared by every builder, unrelated to this
        ' entry's value of "48".
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50058, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control283 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control283() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "49" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "49"
        ' Value matches the label, so the selection reads back as "49".
        ctrl.Value = "49"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50176, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control284 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control284() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "50" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "50"
        ctrl.Value = "50"

        ' 50294 = 45692 + 39 × 118.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50294, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control285 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control285() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces the "51" entry; 285 - 234 = 51.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "51"
        ' Still two digits, so text order and numeric order agree for this entry as well.
        ctrl.Value = "51"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50412, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control286 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control286() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Produces "52", the highest value built in this class; 286 - 234 = 52, which ends the run
        ' that starts at "11".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' As in every builder above, the skin is applied before Text and Value so that the
        ' explicit "52" overrides any theme default.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "52"
        ctrl.Value = "52"

        ' 50530 = 45692 + 41 × 118, matching the forty-second and last builder counted from
        ' control245.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50530, 48, False})

        ' The finished item goes back to the caller, which decides where it is placed in the list.
        Return ctrl
    End Function

End Class
End Namespace
