' Stand-in for the Telerik UI for ASP.NET AJAX date picker (a commercial library no registry here serves):
' a browser date input inside a span, with full postbacks and no Telerik client script.

Namespace Telerik.Web.UI

    Public Class RadDateInput
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Property SelectedDate As Date?
            Get
                Return CType(ViewState("SelectedDate"), Date?)
            End Get
            Set(value As Date?)
                ViewState("SelectedDate") = value
            End Set
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Input
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "date")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, If(SelectedDate.HasValue, SelectedDate.Value.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture), ""))
            MyBase.AddAttributesToRender(writer)
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(postDataKey)
            If posted Is Nothing Then Return False
            Dim parsed As Date
            If Date.TryParseExact(posted, "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, parsed) Then
                SelectedDate = parsed
            Else
                SelectedDate = Nothing
            End If
            ' This always returns False and RaisePostDataChangedEvent is empty, so no
            ' SelectedDateChanged event fires, unlike Telerik's date picker; input that does not
            ' parse clears the date.
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    ''' <summary>
    ''' Only the browser's own date input is rendered, with no Telerik calendar popup.
    ''' </summary>
    Public Class RadDatePicker
        Inherits WebControl

        Public ReadOnly Property DateInput As New RadDateInput()
        Public Property Skin As String

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Span)
            Controls.Add(DateInput)
        End Sub

        Public Property SelectedDate As Date?
            Get
                Return DateInput.SelectedDate
            End Get
            Set(value As Date?)
                DateInput.SelectedDate = value
            End Set
        End Property

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return Not SelectedDate.HasValue
            End Get
        End Property

        Public ReadOnly Property DbSelectedDate As Object
            Get
                Return If(IsEmpty, Nothing, CObj(SelectedDate.Value))
            End Get
        End Property

        Public Sub Clear()
            SelectedDate = Nothing
        End Sub
    End Class

End Namespace
