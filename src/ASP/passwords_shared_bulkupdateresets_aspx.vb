' Builds the control tree and markup for a page that bulk-updates password reset options. It
' covers the document head with stylesheets, scripts, a title and a custom-rendered code block,
' then a script manager and an AJAX manager that refreshes MainPanel after either of two buttons
' posts back. After those come a four-tab strip bound to a multipage, and the opening of the
' search tab with its search text box. Each builder creates one control, stores it in its page
' member if it has one, sets properties, reports the control to an optional tracing helper and
' returns it. Container builders call child builders and add the results in sequence, so call
' order is render order.
Imports System.Reflection
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class passwords_shared_bulkupdateresets_aspx
        Inherits Global.passwords_shared_bulkupdateresets

        ''' <summary>
        ''' Shared across instances, so only the first page instance built in the application domain
        ''' reads the string resource and file dependencies; every later instance reuses those
        ''' shared values.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Resolved once when the class is initialized. It stays Nothing when the tracing assembly
        ''' or method cannot be found, which turns the matching wrapper below into a no-op.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        Private Shared __PageInspector_BeginRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")

        Private Shared __PageInspector_EndRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/bulkupdateresets.aspx"
            If Not __initialized Then
                ' Loads the page's string resource into a shared field; __RenderRadCodeBlock1
                ' later writes slices of it by offset and length.
                __stringResource = Me.ReadStringResource()
                ' With an upper bound of 1 the array holds exactly two entries: the markup path
                ' and its code file path.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/bulkupdateresets.aspx"
                dependencies(1) = "~/passwords/shared/bulkupdateresets.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds, so 30,000,000 gives about 347 days (30,000,000 / 86,400
            ' ≈ 347.2). It is set on every construction, not only the first.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops ASP.NET from binding handlers such as Page_Load by method name.
        ''' Page events then run only where handlers are attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            ' Emits two blank lines, the doctype and the opening html tag with the XHTML
            ' namespace, ahead of the head control.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' The array is passed unchanged to the tracing helper. When the helper was not loaded,
            ' nothing happens and the literal is returned as built.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 222, 68, True})
            Return __ctrl
        End Function

        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As MethodInfo
            ' Passing False for throwOnError makes a missing assembly yield Nothing instead of an
            ' exception. The second False keeps the type name match case-sensitive.
            Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=15.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                ' GetMethod returns Nothing when no public method has this name, which is why
                ' every wrapper checks for Nothing before invoking.
                Return helperType.GetMethod(helperName)
            End If
            Return Nothing
        End Function

        Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                ' The Nothing target means the helper is invoked as a shared method, with the
                ' array elements as its arguments.
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Called in pairs with __PageInspector_EndRenderTracing around each write in the render
        ''' method. Both skip silently when their helper is missing.
        ''' </summary>
        Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            ' The leading "~" is resolved against the application root when the link renders, so
            ' the stylesheet path does not depend on the page's folder.
            __ctrl.Href = "~/App_Themes/stylesheet-8000.css"
            ' HtmlLink exposes Href as its only typed property, so rel and type are set through
            ' the attribute accessor and render as plain attributes.
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 330, 81, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "~/App_Themes/Menu.Metro.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 413, 76, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As LiteralControl
            ' Script tags run in document order, so the jQuery file is loaded before the second
            ' library file listed after it.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.12.4.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8537.min.js""></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 489, 172, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HtmlTitle
            ' No text is given here, so the title renders empty unless its text is set before
            ' rendering.
            Dim __ctrl As HtmlTitle = New HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 661, 15, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim __ctrl As Literal = New Literal()
            ' Storing the instance in litHead lets page code assign its text. It has no text at
            ' build time, so it writes nothing unless code sets it.
            Me.litHead = __ctrl
            __ctrl.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 678, 43, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim __ctrl As RadCodeBlock = New RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            ' The render delegate replaces normal child rendering, so this block's whole output
            ' comes from __RenderRadCodeBlock1.
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 723, 2283, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Writes three pieces in order: resource bytes from offset 0 with length 350, then a skin
        ''' image URL, then bytes from offset 350 with length 1723. The two slices are contiguous
        ''' (0–349 and 350–2072), and the URL is spliced exactly between them.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/bulkupdateresets.aspx", 779, 350, True})
            Me.WriteUTF8ResourceString(__w, 0, 350, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/bulkupdateresets.aspx", 1129, 131, False})
            ' Computed at render time from the current page, so the URL for the embedded Metro
            ' sprite image matches the resource handler in use for this request.
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/bulkupdateresets.aspx", 1260, 1723, True})
            Me.WriteUTF8ResourceString(__w, 350, 1723, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' Creates the head element with tag name "head"; Head1 gives page code access to it.
            Dim __ctrl As HtmlHead = New HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            ' Children are added in the order they render inside head: site stylesheet, menu
            ' stylesheet, script tags, title, litHead, then the code block. Reordering these calls
            ' changes the emitted head markup.
            Dim __ctrl1 As HtmlLink = Me.__BuildControl__control3()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As HtmlLink = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As LiteralControl = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As HtmlTitle = Me.__BuildControl__control6()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As Literal = Me.__BuildControllitHead()
            __parser.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As RadCodeBlock = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(__ctrl6)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 290, 2725, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As LiteralControl
            ' Closes nothing; it opens the body element, and the managers and page containers that
            ' follow are rendered inside it.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3015, 14, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3061, 10, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim __ctrl As RadScriptManager = New RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is in seconds, so partial postbacks on this page may run for up
            ' to 3600 seconds, one hour.
            __ctrl.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3071, 119, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3190, 10, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            ' Names MainPanel as the region refreshed when the owning setting's initiator posts
            ' back.
            __ctrl.ControlID = "MainPanel"
            ' Inline render mode wraps the refreshed region in a span rather than a div, so it
            ' does not force a new block in the layout.
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control13()
            __ctrl.Add(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            ' SearchButton is the initiator: its postback is sent asynchronously and refreshes the
            ' controls listed in UpdatedControls.
            __ctrl.AjaxControlID = "SearchButton"
            Me.__BuildControl__control12(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            ' A separate AjaxUpdatedControl instance targeting the same MainPanel, because each
            ' setting fills its own UpdatedControls collection.
            __ctrl.ControlID = "MainPanel"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control16()
            __ctrl.Add(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            ' ClearButton gets the same treatment as SearchButton, so clearing the search also
            ' refreshes only MainPanel.
            __ctrl.AjaxControlID = "ClearButton"
            Me.__BuildControl__control15(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As AjaxSettingsCollection)
            ' Adds two settings, SearchButton first and ClearButton second; each has one updated
            ' control.
            Dim __ctrl1 As AjaxSetting = Me.__BuildControl__control11()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxSetting = Me.__BuildControl__control14()
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim __ctrl As RadAjaxManager = New RadAjaxManager()
            Me.RadAjaxManager1 = __ctrl
            ' Applying the skin before the explicit assignments lets the values set below win over
            ' any skin value for the same property.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxManager1"
            ' The timeout reaches the manager as the string attribute "3600" through
            ' IAttributeAccessor rather than as a typed property.
            CType(__ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            ' Fills AjaxSettings in place; the collection belongs to the manager, so nothing is
            ' returned.
            Me.__BuildControl__control10(__ctrl.AjaxSettings)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3200, 739, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As LiteralControl
            ' Opens outerPageContainer; the matching closing tag is not emitted by any builder
            ' here.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3939, 82, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As LiteralControl
            ' Opens the inner container, the padding container and the title div. The title image
            ' and heading text are added next.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                    <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "                        <div class=""title"">" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4121, 250, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim __ctrl As WebControls.Image = New WebControls.Image()
            Me.Image2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image2"
            ' The "~" path is resolved from the application root; Baseline alignment lines the
            ' icon up with the heading text.
            __ctrl.ImageUrl = "~/images/black-bulk-update-16.png"
            __ctrl.ImageAlign = WebControls.ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4371, 107, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As LiteralControl
            ' Finishes the title text and closes the title div, then draws a 350px rule and the
            ' instructions above the tab strip.
            Dim __ctrl As LiteralControl = New LiteralControl("&nbsp;Bulk Update Password Reset Options" & vbCrLf & "                        </div>" & vbCrLf & "                        <div class=""line"" style=""width: 350px;""></div>" & vbCrLf & vbCrLf & "                        To change Password Reset Options for one or more password records, please search/filter for the passwords to be changed, and then select options on each of the tabs as appropriate.<br />" & vbCrLf & "                        <br />" & vbCrLf & "                        " & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4478, 442, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As RadTab
            Dim __ctrl As RadTab = New RadTab()
            ' The skin is applied first, so the tab text set on the next line is not replaced by a
            ' skin value.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Search/Filter for Passwords"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5169, 68, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As RadTab
            Dim __ctrl As RadTab = New RadTab()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Fields To Update"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5271, 57, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As RadTab
            Dim __ctrl As RadTab = New RadTab()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset Options"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5362, 54, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As RadTab
            Dim __ctrl As RadTab = New RadTab()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Heartbeat Options"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5450, 58, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As RadTabCollection)
            ' Tabs are added in index order: 0 Search/Filter for Passwords, 1 Fields To Update, 2
            ' Reset Options, 3 Heartbeat Options.
            Dim __ctrl1 As RadTab = Me.__BuildControl__control21()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As RadTab = Me.__BuildControl__control22()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As RadTab = Me.__BuildControl__control23()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As RadTab = Me.__BuildControl__control24()
            __ctrl.Add(__ctrl4)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As RadTabStrip
            Dim __ctrl As RadTabStrip = New RadTabStrip()
            Me.RadTabStrip1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadTabStrip1"
            __ctrl.Orientation = TabStripOrientation.HorizontalTop
            __ctrl.Width = New Unit(1197.0R, UnitType.Pixel)
            ' SelectedIndex 0 opens the page on the Search/Filter tab.
            __ctrl.SelectedIndex = 0
            ' MultiPageID links the strip to RadMultiPage1, so selecting tab n shows that
            ' multipage's view at the same index.
            __ctrl.MultiPageID = "RadMultiPage1"
            __ctrl.Skin = "Metro"
            ' With CausesValidation False, switching tabs does not run the page validators.
            __ctrl.CausesValidation = False
            Me.__BuildControl__control20(__ctrl.Tabs)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4920, 673, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As LiteralControl
            ' This HTML comment is sent to the browser unchanged as part of the literal.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5593, 148, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Beginning of Search/Filter for Passwords Tab -->" & vbCrLf & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5851, 117, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As LiteralControl
            ' Opens the padding div, the Search Criteria fieldset, a table, its first row and
            ' first cell; the search text box is added into that cell.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                <div style=""padding: 10px;"">" & vbCrLf & "                                      Search/Filter for password records you wish to change Password Reset Settings for.<br /><br />" & vbCrLf & "                                    <fieldset >" & vbCrLf & "                                    <legend>Search Criteria</legend>" & vbCrLf & "                                    <div style=""padding-top: 15px; padding-left: 5px;"">" & vbCrLf & vbCrLf & "                                    <table>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            <div style=""padding-bottom: 3px;font-weight: bold;"">Password Record Search </div>" & vbCrLf & "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6020, 725, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSearchFields() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.SearchFields = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SearchFields"
            __ctrl.Width = New Unit(180.0R, UnitType.Pixel)
            ' MaxLength 50 renders as the input's maxlength attribute, so the 50-character limit
            ' is enforced by the browser.
            __ctrl.MaxLength = 50
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6745, 89, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As LiteralControl
            ' Closes the search cell, adds a 10px spacer cell and opens the next 10px-wide cell
            ' for the account type column.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        " & vbCrLf & "                                        <td valign=""top"" style=""width: 10px;""></td>" & vbCrLf & vbCrLf & "                                        <td valign=""top"" style=""width: 10px;"">" & vbCrLf & "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6834, 302, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As LiteralControl
            ' Writes the Account Type label and opens a left-floated div that holds NodeImage2.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                <div style=""padding-bottom: 3px;font-weight: bold;"">Account Type</div>" & vbCrLf & "                                                <div style=""float: left;"">" & vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7199, 250, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNodeImage2() As WebControls.Image
            Dim __ctrl As WebControls.Image = New WebControls.Image()
            Me.NodeImage2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "NodeImage2"
            __ctrl.ImageAlign = WebControls.ImageAlign.AbsMiddle
            ' With Visible False the image produces no markup until code sets it to True. No
            ' ImageUrl is assigned here.
            __ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7449, 83, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As LiteralControl
            ' Trailing whitespace after NodeImage2 inside the floated div.
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7532, 54, True})
            Return __ctrl
        End Function

    End Class

End Namespace
