' Stand-in for the Telerik UI for ASP.NET AJAX tab strip and multipage (a commercial library no registry
' here serves): tabs are postback links that show the page view at the same index; the page views not
' shown are hidden, not left out, so their inputs still post.

Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
        HorizontalBottom
        VerticalLeft
        VerticalRight
    End Enum

    Public Class RadTab
        Inherits ControlItem
    End Class

    Public Class RadTabCollection
        Inherits ObjectModel.Collection(Of RadTab)
    End Class

    Public Class RadTabStrip
        Inherits WebControl
        Implements IPostBackEventHandler

        Public ReadOnly Property Tabs As New RadTabCollection()
        ''' <summary>
        ''' Orientation, Skin and CausesValidation are only stored here: this strip always renders a
        ''' plain list and posts back without validating, whereas Telerik's lays out and styles by
        ''' orientation and skin, and validates the page on a tab postback when CausesValidation is
        ''' true.
        ''' </summary>
        Public Property Orientation As TabStripOrientation
        Public Property MultiPageID As String
        Public Property Skin As String
        Public Property CausesValidation As Boolean

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex"), 0)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public Function FindTabByText(text As String) As RadTab
            Return Tabs.FirstOrDefault(Function(t) t.Text = text)
        End Function

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim index As Integer = CInt(eventArgument)
            If index < 0 OrElse index >= Tabs.Count OrElse Not Tabs(index).Enabled Then Return
            SelectedIndex = index
            Dim pages As RadMultiPage = TryCast(NamingContainer.FindControl(MultiPageID), RadMultiPage)
            If pages IsNot Nothing Then pages.SelectedIndex = index
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For index As Integer = 0 To Tabs.Count - 1
                If index = SelectedIndex Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtsSelected")
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                If Tabs(index).Enabled Then
                    ' Every enabled tab is a postback link here, whereas Telerik's tab strip
                    ' switches tabs and page views on the client and posts back only when
                    ' AutoPostBack is set.
                    writer.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(Me, index.ToString()))
                    writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtsLink")
                    writer.RenderBeginTag(HtmlTextWriterTag.A)
                Else
                    writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtsLink rtsDisabled")
                    writer.RenderBeginTag(HtmlTextWriterTag.Span)
                End If
                writer.WriteEncodedText(Tabs(index).Text)
                writer.RenderEndTag()
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub

        ' Each tab's Enabled is set by the page's events and must outlive the request.
        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), Tabs.Select(Function(t) t.Enabled).ToArray())
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state As Pair = CType(savedState, Pair)
            MyBase.LoadViewState(state.First)
            Dim enabled As Boolean() = CType(state.Second, Boolean())
            For index As Integer = 0 To Math.Min(enabled.Length, Tabs.Count) - 1
                Tabs(index).Enabled = enabled(index)
            Next
        End Sub
    End Class

    Public Class RadMultiPage
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex"), 0)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Friend ReadOnly Property PageViews As List(Of RadPageView)
            Get
                Return Controls.OfType(Of RadPageView)().ToList()
            End Get
        End Property
    End Class

    Public Class RadPageView
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            Dim pages As RadMultiPage = TryCast(Parent, RadMultiPage)
            If pages IsNot Nothing AndAlso pages.PageViews.IndexOf(Me) <> pages.SelectedIndex Then
                writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
            End If
            MyBase.AddAttributesToRender(writer)
        End Sub
    End Class

End Namespace
