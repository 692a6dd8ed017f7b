Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_bulkupdateresets_aspx
        Inherits Global.passwords_shared_bulkupdateresets

        ''' <summary>
        ''' Shared by every instance of the page; FrameworkInitialize passes this value to
        ''' SetStringResourcePointer.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Shared by every instance of the page; FrameworkInitialize passes this value to
        ''' AddWrappedFileDependencies after the control tree is built.
        ''' </summary>
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' Supplies the trailing whitespace after the second hidden text box, making it the form's
        ''' last child.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control305() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        " & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 53108, 18, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the server form and appends its children in the order they render: the script
        ''' manager first, then the AJAX manager, the main AJAX panel, the validation summary and
        ''' the two hidden text boxes, with literal markup between them. The RadAjaxManager and the
        ''' RadAjaxPanel rely on a script manager on the page, which is why that manager is added
        ''' ahead of them.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            ' Sets the page field before the children are built, so code-behind that reads form1
            ' gets this same instance.
            form1 = form
            form.ID = "form1"
            Dim literal8 As LiteralControl = __BuildControl__control8()
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(literal8)
            Dim scriptManager As RadScriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            Dim literal9 As LiteralControl = __BuildControl__control9()
            parser.AddParsedSubObject(literal9)
            Dim ajaxManager As RadAjaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            Dim literal17 As LiteralControl = __BuildControl__control17()
            parser.AddParsedSubObject(literal17)
            Dim mainAjaxPanel As RadAjaxPanel = __BuildControlMainPanel()
            parser.AddParsedSubObject(mainAjaxPanel)
            Dim literal302 As LiteralControl = __BuildControl__control302()
            parser.AddParsedSubObject(literal302)
            Dim summary As ValidationSummary = __BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            Dim literal303 As LiteralControl = __BuildControl__control303()
            parser.AddParsedSubObject(literal303)
            Dim accountIdBox As TextBox = __BuildControlPrivilegedAccountID()
            parser.AddParsedSubObject(accountIdBox)
            Dim literal304 As LiteralControl = __BuildControl__control304()
            parser.AddParsedSubObject(literal304)
            Dim permissionsBox As TextBox = __BuildControlUserHasPermissionsToPrivilegedAccountCredential()
            parser.AddParsedSubObject(permissionsBox)
            Dim literal305 As LiteralControl = __BuildControl__control305()
            parser.AddParsedSubObject(literal305)
            Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 3029, 50104, False})
            Return form
        End Function

        ''' <summary>
        ''' Closes the body and html elements, so it has to stay the page's last child.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control306() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 53133, 18, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the page's top-level children in render order: leading markup, head, more markup,
        ''' the form, then the closing tags.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControlTree(__ctrl As passwords_shared_bulkupdateresets_aspx)
            ' Encrypts view state on every request, whatever individual controls ask for. This
            ' also covers the values of the two invisible text boxes, which reach the next
            ' postback only through view state.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Runs before any child control is created, so culture settings made by an override
            ' apply while the tree is built.
            InitializeCulture()
            Dim literal2 As LiteralControl = __BuildControl__control2()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal2)
            Dim head As HtmlHead = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            Dim literal7 As LiteralControl = __BuildControl__control7()
            parser.AddParsedSubObject(literal7)
            Dim form As HtmlForm = __BuildControlform1()
            parser.AddParsedSubObject(form)
            Dim literal306 As LiteralControl = __BuildControl__control306()
            parser.AddParsedSubObject(literal306)
        End Sub

        ''' <summary>
        ''' The base call comes first. The string resource pointer is set before the tree is built.
        ''' File dependencies are added after the tree exists.
        ''' </summary>
        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation, so later reads of Form, QueryString or Cookies that
            ' contain potentially dangerous markup raise HttpRequestValidationException.
            Request.ValidateInput()
        End Sub

        ''' <summary>
        ''' Returns a constant, so every instance reports the same value.
        ''' </summary>
        <DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 1438357350
        End Function

        ''' <summary>
        ''' Delegates entirely to the base Page, whose request processing calls FrameworkInitialize
        ''' and so builds the control tree.
        ''' </summary>
        <DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace

Namespace __ASP
    ''' <summary>
    ''' The private constructor means this class is never instantiated; it only exposes the shared
    ''' creation method.
    ''' </summary>
    Friend Class FastObjectFactory_app_web_bulkupdateresets_aspx_408d15b8
        Private Sub New()
        End Sub

        ''' <summary>
        ''' Returns a new page instance typed as Object, so each call yields a separate page object.
        ''' </summary>
        Public Shared Function Create_ASP_passwords_shared_bulkupdateresets_aspx() As Object
            Return New Global.ASP.passwords_shared_bulkupdateresets_aspx()
        End Function
    End Class
End Namespace
