Imports Telerik.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports System.web

Namespace ASP
Partial Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    ''' <summary>
    ''' Builds the first minute entry in this file. Each method suffix is 137 more than its minute:
    ''' control141 yields "04", control160 yields "23" and control182 yields "45", 42 entries in
    ''' this file. A new minute therefore needs its own method whose suffix keeps that offset. The base
    ''' type is written with Global. because this class sits inside namespace ASP, and the prefix
    ''' makes the name resolve from the root namespace rather than under ASP.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        ' Every call creates a fresh item that is not attached to any list. The caller that adds
        ' it owns it, and two calls give two separate items with the same minute.
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        ' The skin is applied before Text and Value are set, so the literal values assigned next
        ' take precedence over anything the page theme supplies for those properties. Moving this
        ' call below them would let a skin replace the minute.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The minute is kept as a two-digit string with a leading zero, so "04" sorts before "10"
        ' when compared as text and has the same width as every other entry. Parsing it as an
        ' integer gives 4.
        __ctrl.Text = "04"
        ' Value always equals Text in this class, so code that reads either the selected text or
        ' the selected value gets the same string.
        __ctrl.Value = "04"
        ' The third trace value grows by 118 from one item to the next, from 31369 for "04" to
        ' 36207 for "45". The other trace values are the same in every method.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31369, 48, False})
        ' This never returns Nothing, because __ctrl is always assigned a new item. The call fails
        ' only if the constructor or the skin call throws.
        Return __ctrl

    End Function

    ''' <summary>
    ''' DebuggerNonUserCode makes a debugger with Just My Code enabled step over this method.
    ''' Stepping into it needs that option turned off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Minute 05 is 142 − 137. Parsed as an integer it gives 5, and it comes after "04" both as
        ' text and as a number.
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        ' 31487 is 31369 + 118, one step past the "04" item.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31487, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' The same five steps repeat for every minute, and only Text, Value and the third trace value
    ''' change. An edit made to one method has to be made to all of them to keep the entries
    ''' consistent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' 143 − 137 = 6, so this is entry 3 of the 42 built here.
        __ctrl.Text = "06"
        __ctrl.Value = "06"
        ' 31605 is 31369 + 2 × 118 = 31369 + 236, consistent with this being the third entry.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31605, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 07, entry 4 of 42: 144 − 137 = 7, and its trace value 31723 is 31369 + 3 ×
    ''' 118.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "07"
        __ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31723, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 08, entry 5 of 42: 145 − 137 = 8. Its trace value 31841 is 31369 + 4 × 118 =
    ''' 31369 + 472.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "08"
        __ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31841, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 09, the last entry whose Text starts with a zero: 146 − 137 = 9. Its trace
    ''' value 31959 is 31369 + 5 × 118.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "09"
        __ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31959, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 10, entry 7 of 42. Because "09" is also two characters, "09" &lt; "10" holds
    ''' as text, so text order and numeric order agree across this step. Its trace value 32077 is
    ''' 31369 + 6 × 118.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32077, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 11: 148 − 137 = 11. Its trace value 32195 is 31369 + 7 × 118 = 31369 + 826.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "11"
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32195, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 12, entry 9 of 42. Its trace value 32313 is 31369 + 8 × 118 = 31369 + 944.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "12"
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32313, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 13: 150 − 137 = 13. Its trace value 32431 is 31369 + 9 × 118 = 31369 + 1062.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "13"
        __ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32431, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 14, entry 11 of 42. Its trace value 32549 is 31369 + 10 × 118 = 31369 + 1180.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32549, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 15: 152 − 137 = 15. Its trace value 32667 is 31369 + 11 × 118 = 31369 + 1298.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32667, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 16, entry 13 of 42. Its trace value 32785 is 31369 + 12 × 118 = 31369 + 1416.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "16"
        __ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32785, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 17: 154 − 137 = 17. Its trace value 32903 is 31369 + 13 × 118 = 31369 + 1534.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "17"
        __ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32903, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 18, entry 15 of 42. Its trace value 33021 is 31369 + 14 × 118 = 31369 + 1652.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "18"
        __ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33021, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 19: 156 − 137 = 19. Its trace value 33139 is 31369 + 15 × 118 = 31369 + 1770.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "19"
        __ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33139, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 20, the first entry starting with "2": 157 − 137 = 20. Its trace value 33257
    ''' is 31369 + 16 × 118 = 31369 + 1888.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33257, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 21, entry 18 of 42. Its trace value 33375 is 31369 + 17 × 118 = 31369 + 2006.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "21"
        __ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33375, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 22: 159 − 137 = 22. Its trace value 33493 is 31369 + 18 × 118 = 31369 + 2124.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "22"
        __ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33493, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 23, entry 20 of 42: 160 − 137 = 23. Its trace value 33611 is 31369 + 19 × 118
    ''' = 31369 + 2242.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "23"
        __ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33611, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 24, entry 21 of 42, halfway through this file. Its trace value 33729 is 31369
    ''' + 20 × 118 = 31369 + 2360.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "24"
        __ctrl.Value = "24"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33729, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 25: 162 − 137 = 25. Its trace value 33847 is 31369 + 21 × 118 = 31369 + 2478.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "25"
        __ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33847, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 26, entry 23 of 42. Its trace value 33965 is 31369 + 22 × 118 = 31369 + 2596.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "26"
        __ctrl.Value = "26"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33965, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 27: 164 − 137 = 27. Its trace value 34083 is 31369 + 23 × 118 = 31369 + 2714.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "27"
        __ctrl.Value = "27"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34083, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 28, entry 25 of 42. Its trace value 34201 is 31369 + 24 × 118 = 31369 + 2832.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "28"
        __ctrl.Value = "28"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34201, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 29: 166 − 137 = 29. Its trace value 34319 is 31369 + 25 × 118 = 31369 + 2950.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "29"
        __ctrl.Value = "29"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34319, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 30, the first entry starting with "3": 167 − 137 = 30. Its trace value 34437
    ''' is 31369 + 26 × 118 = 31369 + 3068.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "30"
        __ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34437, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 31, entry 28 of 42. Its trace value 34555 is 31369 + 27 × 118 = 31369 + 3186.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "31"
        __ctrl.Value = "31"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34555, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 32: 169 − 137 = 32. Its trace value 34673 is 31369 + 28 × 118 = 31369 + 3304.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "32"
        __ctrl.Value = "32"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34673, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 33, entry 30 of 42. Its trace value 34791 is 31369 + 29 × 118 = 31369 + 3422.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "33"
        __ctrl.Value = "33"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34791, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 34: 171 − 137 = 34. Its trace value 34909 is 31369 + 30 × 118 = 31369 + 3540.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "34"
        __ctrl.Value = "34"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34909, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 35, entry 32 of 42. Its trace value 35027 is 31369 + 31 × 118 = 31369 + 3658.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "35"
        __ctrl.Value = "35"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35027, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 36: 173 − 137 = 36. Its trace value 35145 is 31369 + 32 × 118 = 31369 + 3776.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "36"
        __ctrl.Value = "36"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35145, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 37, entry 34 of 42. Its trace value 35263 is 31369 + 33 × 118 = 31369 + 3894.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "37"
        __ctrl.Value = "37"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35263, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 38: 175 − 137 = 38. Its trace value 35381 is 31369 + 34 × 118 = 31369 + 4012.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "38"
        __ctrl.Value = "38"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35381, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 39, the last entry starting with "3". Its trace value 35499 is 31369 + 35 ×
    ''' 118 = 31369 + 4130.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "39"
        __ctrl.Value = "39"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35499, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 40, the first entry starting with "4": 177 − 137 = 40. Its trace value 35617
    ''' is 31369 + 36 × 118 = 31369 + 4248.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "40"
        __ctrl.Value = "40"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35617, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 41, entry 38 of 42. Its trace value 35735 is 31369 + 37 × 118 = 31369 + 4366.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "41"
        __ctrl.Value = "41"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35735, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 42: 179 − 137 = 42. Its trace value 35853 is 31369 + 38 × 118 = 31369 + 4484.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "42"
        __ctrl.Value = "42"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35853, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 43, entry 40 of 42. Its trace value 35971 is 31369 + 39 × 118 = 31369 + 4602.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "43"
        __ctrl.Value = "43"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35971, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds minute 44, the second-to-last entry here: 181 − 137 = 44. Its trace value 36089 is
    ''' 31369 + 40 × 118 = 31369 + 4720.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "44"
        __ctrl.Value = "44"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36089, 48, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' This is the last entry in this file, at minute 45. Minutes 00 through 03 are built in the
    ''' ResetScheduleHours part and 46 through 59 in the ResetOptionsTab part, which also adds them
    ''' all to the list. Adding one means another method built the same way, with Text and Value
    ''' both set to the two-digit minute.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' 182 − 137 = 45, so this entry keeps the same suffix offset as the first one; the trace
        ' value below is 41 steps of 118 past 31369.
        __ctrl.Text = "45"
        __ctrl.Value = "45"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36207, 48, False})
        Return __ctrl

    End Function


End Class
End Namespace
