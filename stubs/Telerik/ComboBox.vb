' Stand-in for the Telerik UI for ASP.NET AJAX combo box (a commercial library no registry here serves):
' a plain HTML select, with full postbacks and no Telerik client script.

Namespace Telerik.Web.UI

    Public Enum RadComboBoxFilter
        None
        Contains
        StartsWith
    End Enum

    Public Enum RadComboBoxSort
        None
        Ascending
        Descending
    End Enum

    Public Class ControlItem
        Inherits WebControl

        Public Property Text As String = ""
    End Class

    Public Class RadComboBoxItem
        Inherits ControlItem

        Public Property Value As String = ""
        Public Property ImageUrl As String = ""
        Public Property Selected As Boolean

        Public Sub New()
        End Sub

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub
    End Class

    Public Class RadComboBoxItemCollection
        Private ReadOnly _items As New List(Of RadComboBoxItem)

        Public Sub Add(item As RadComboBoxItem)
            _items.Add(item)
        End Sub

        Public Sub Insert(index As Integer, item As RadComboBoxItem)
            _items.Insert(index, item)
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As RadComboBoxItem
            Get
                Return _items(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Friend ReadOnly Property List As List(Of RadComboBoxItem)
            Get
                Return _items
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This stub renders a native select. Unlike Telerik's RadComboBox, the filter, custom text,
    ''' empty message, first-match, drop-down size and client event properties are only held and
    ''' change nothing.
    ''' </summary>
    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Public ReadOnly Property Items As New RadComboBoxItemCollection()
        Public Property Skin As String
        Public Property DropDownWidth As Unit
        Public Property DropDownCssClass As String
        Public Property MaxHeight As Unit
        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean
        Public Property EmptyMessage As String
        Public Property Filter As RadComboBoxFilter
        Public Property AllowCustomText As Boolean
        Public Property MarkFirstMatch As Boolean
        Public Property NoWrap As Boolean
        Public Property DataTextField As String
        Public Property OnClientFocus As String
        Public Property OnClientItemsRequested As String
        Public Property OnClientDropDownClosing As String
        Public Property Sort As RadComboBoxSort

        ' With no item marked, the first one is the choice, as a browser shows a select.
        Private ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Dim chosen As RadComboBoxItem = Items.List.FirstOrDefault(Function(i) i.Selected)
                Return If(chosen, Items.List.FirstOrDefault())
            End Get
        End Property

        Public Property SelectedValue As String
            Get
                Dim chosen As RadComboBoxItem = SelectedItem
                Return If(chosen Is Nothing, "", chosen.Value)
            End Get
            Set(value As String)
                For Each i As RadComboBoxItem In Items.List
                    i.Selected = (i.Value = value)
                Next
            End Set
        End Property

        Public Sub SortItems()
            If Sort = RadComboBoxSort.None Then Return
            Dim sorted As List(Of RadComboBoxItem) = Items.List.OrderBy(Function(i) i.Text, StringComparer.OrdinalIgnoreCase).ToList()
            If Sort = RadComboBoxSort.Descending Then sorted.Reverse()
            Items.List.Clear()
            Items.List.AddRange(sorted)
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Select
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If AutoPostBack AndAlso Page IsNot Nothing Then Page.ClientScript.GetPostBackEventReference(Me, "")
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If AutoPostBack Then
                writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(Me, ""))
            End If
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim chosen As RadComboBoxItem = SelectedItem
            For Each i As RadComboBoxItem In Items.List
                writer.AddAttribute(HtmlTextWriterAttribute.Value, i.Value)
                If i Is chosen Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                If i.ToolTip <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Title, i.ToolTip)
                If i.Font.Italic Then writer.AddStyleAttribute(HtmlTextWriterStyle.FontStyle, "italic")
                If i.ImageUrl <> "" Then
                    writer.AddStyleAttribute(HtmlTextWriterStyle.BackgroundImage, ResolveClientUrl(i.ImageUrl))
                    writer.AddStyleAttribute("background-repeat", "no-repeat")
                    writer.AddStyleAttribute(HtmlTextWriterStyle.PaddingLeft, "20px")
                End If
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(i.Text)
                writer.RenderEndTag()
            Next
        End Sub

        ' The items are filled on first load only, so they travel in view state.
        Protected Overrides Function SaveViewState() As Object
            Dim saved As New List(Of Object())
            For Each i As RadComboBoxItem In Items.List
                saved.Add(New Object() {i.Text, i.Value, i.ToolTip, i.ImageUrl, i.Selected, i.Font.Italic})
            Next
            Return New Pair(MyBase.SaveViewState(), saved.ToArray())
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state As Pair = CType(savedState, Pair)
            MyBase.LoadViewState(state.First)
            Items.List.Clear()
            For Each s As Object() In CType(state.Second, Object())
                Dim i As New RadComboBoxItem(CStr(s(0)), CStr(s(1)))
                i.ToolTip = CStr(s(2))
                i.ImageUrl = CStr(s(3))
                i.Selected = CBool(s(4))
                i.Font.Italic = CBool(s(5))
                Items.Add(i)
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(postDataKey)
            If posted Is Nothing OrElse posted = SelectedValue Then Return False
            SelectedValue = posted
            Return True
        End Function

        ''' <summary>
        ''' The body is empty and the class declares no SelectedIndexChanged event, so a changed
        ''' choice raises nothing, unlike Telerik's RadComboBox, which raises SelectedIndexChanged.
        ''' </summary>
        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

End Namespace
