' Stand-in for the Telerik UI for ASP.NET AJAX grid (a commercial library no registry here serves): an HTML
' table with a header per visible column and a row per item, sort links in the header and page links below,
' all full postbacks. The rows of the page shown are kept, rendered, in view state, so a postback that does
' not rebind shows them again; paging and sorting ask the page for data through NeedDataSource.

Namespace Telerik.Web.UI

    Public Enum GridKnownFunction
        NoFilter
        Contains
        EqualTo
    End Enum

    Public Enum GridPagerMode
        NextPrev
        NumericPages
        NextPrevAndNumeric
        Advanced
    End Enum

    Public Enum AnimationType
        None
        Linear
        OutQuint
    End Enum

    Public Class AnimationSettings
        Public Property Type As AnimationType
        Public Property Duration As Integer
    End Class

    Public Class GridFilterMenu
        Public Property Skin As String
        Public Property EnableTheming As Boolean
        Public ReadOnly Property CollapseAnimation As New AnimationSettings()
    End Class

    Public Class GridGroupingSettings
        Public Property CaseSensitive As Boolean
    End Class

    Public Class GridSelecting
        Public Property AllowRowSelect As Boolean
    End Class

    Public Class GridResizing
        Public Property AllowColumnResize As Boolean
        Public Property AllowResizeToFit As Boolean
        Public Property AllowRowResize As Boolean
        Public Property ResizeGridOnColumnResize As Boolean
        Public Property ClipCellContentOnResize As Boolean
        Public Property EnableRealTimeResize As Boolean
    End Class

    Public Class GridClientSettings
        Public Enum GridColumnsReorderMethod
            Swap
            Reorder
        End Enum

        Public Property AllowColumnsReorder As Boolean
        Public Property ReorderColumnsOnClient As Boolean
        Public Property ColumnsReorderMethod As GridColumnsReorderMethod
        Public Property EnableRowHoverStyle As Boolean
        Public ReadOnly Property Selecting As New GridSelecting()
        Public ReadOnly Property Resizing As New GridResizing()
    End Class

    Public Class GridPagerStyle
        Public Property Mode As GridPagerMode
    End Class

    Public Class GridNeedDataSourceEventArgs
        Inherits EventArgs
    End Class

    Public MustInherit Class GridColumn
        Public Property HeaderText As String = ""
        Public Property UniqueName As String
        Public Property DataField As String
        Public Property SortExpression As String
        Public Property DataType As Type
        Public Property Visible As Boolean = True
        Public Property AutoPostBackOnFilter As Boolean
        Public Property CurrentFilterFunction As GridKnownFunction
        Public Property AllowFiltering As Boolean = True
        Public Property Reorderable As Boolean = True
        Public Property FilterControlWidth As Unit
        Public ReadOnly Property HeaderStyle As New TableItemStyle()
        Public ReadOnly Property ItemStyle As New TableItemStyle()

        Friend MustOverride Sub InitializeCell(cell As TableCell, dataItem As Object)
    End Class

    Public Class GridTemplateColumn
        Inherits GridColumn

        Public Property ItemTemplate As ITemplate

        Friend Overrides Sub InitializeCell(cell As TableCell, dataItem As Object)
            If ItemTemplate IsNot Nothing Then ItemTemplate.InstantiateIn(cell)
        End Sub
    End Class

    Public Class GridBoundColumn
        Inherits GridColumn

        Public Property DataFormatString As String = "{0}"

        Friend Overrides Sub InitializeCell(cell As TableCell, dataItem As Object)
            Dim value As Object = DataBinder.Eval(dataItem, DataField)
            cell.Text = If(Convert.IsDBNull(value), "&nbsp;", HttpUtility.HtmlEncode(String.Format(DataFormatString, value)))
        End Sub
    End Class

    Public Class GridDateTimeColumn
        Inherits GridBoundColumn
    End Class

    Public Class GridColumnCollection
        Inherits ObjectModel.Collection(Of GridColumn)

        Public Function FindByUniqueName(name As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) c.UniqueName = name)
        End Function
    End Class

    ''' <summary>A row: the naming container that templates bind through, and its rendered cells.</summary>
    Public Class GridItem
        Inherits TableRow
        Implements INamingContainer, IDataItemContainer

        Friend Html As String

        Public Property DataItem As Object Implements IDataItemContainer.DataItem
        Public Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex

        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return DataItemIndex
            End Get
        End Property
    End Class

    Public Class GridItemCollection
        Inherits ObjectModel.Collection(Of GridItem)
    End Class

    Public Class GridTableView
        ''' <summary>
        ''' DataKeyNames and ClientDataKeyNames are only held; no key values are kept per item,
        ''' unlike Telerik's GridTableView.
        ''' </summary>
        Public Property DataKeyNames As String()
        Public Property ClientDataKeyNames As String()
        Public ReadOnly Property PagerStyle As New GridPagerStyle()
        Public ReadOnly Property Columns As New GridColumnCollection()
        Public ReadOnly Property Items As New GridItemCollection()
    End Class

    Public Class RadGrid
        Inherits WebControl
        Implements IPostBackEventHandler

        Private _dataSource As Object
        Private _dataSourceSet As Boolean
        Private _bound As Boolean

        ''' <summary>
        ''' NeedDataSource is the only event here; no ItemDataBound, ItemCreated or ItemCommand is
        ''' raised, unlike Telerik's RadGrid.
        ''' </summary>
        Public Event NeedDataSource(source As Object, e As GridNeedDataSourceEventArgs)

        Public Property Skin As String
        Public Property AllowPaging As Boolean
        Public Property AllowSorting As Boolean
        ''' <summary>
        ''' This defaults to True, but no columns are ever generated from the data here, unlike
        ''' Telerik's RadGrid; only declared columns render.
        ''' </summary>
        Public Property AutoGenerateColumns As Boolean = True
        Public Property PageSize As Integer = 10
        Public Property ShowStatusBar As Boolean
        Public Property EnableLinqExpressions As Boolean
        ''' <summary>
        ''' Filtering, grouping, client settings and the filter menu are held but ignored, so no
        ''' filter row renders as it would in Telerik's grid.
        ''' </summary>
        Public Property AllowFilteringByColumn As Boolean
        Public ReadOnly Property MasterTableView As New GridTableView()
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings()
        Public ReadOnly Property ClientSettings As New GridClientSettings()
        Public ReadOnly Property FilterMenu As New GridFilterMenu()

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return MasterTableView.Columns
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                _dataSourceSet = True
            End Set
        End Property

        Private Property CurrentPageIndex As Integer
            Get
                Return If(ViewState("CurrentPageIndex"), 0)
            End Get
            Set(value As Integer)
                ViewState("CurrentPageIndex") = value
            End Set
        End Property

        Private Property SortExpression As String
            Get
                Return If(CStr(ViewState("SortExpression")), "")
            End Get
            Set(value As String)
                ViewState("SortExpression") = value
            End Set
        End Property

        Private Property SortDescending As Boolean
            Get
                Return If(ViewState("SortDescending"), False)
            End Get
            Set(value As Boolean)
                ViewState("SortDescending") = value
            End Set
        End Property

        Private Property TotalCount As Integer
            Get
                Return If(ViewState("TotalCount"), 0)
            End Get
            Set(value As Integer)
                ViewState("TotalCount") = value
            End Set
        End Property

        Public Sub Rebind()
            ' Unlike Telerik, where Rebind always raises NeedDataSource, a DataSource set earlier
            ' in the request is used as it is and the event is skipped.
            If Not _dataSourceSet Then RaiseEvent NeedDataSource(Me, New GridNeedDataSourceEventArgs())
            BindRows()
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Not Page.IsPostBack AndAlso Not _bound Then Rebind()
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim parts As String() = eventArgument.Split("$"c)
            If parts(0) = "Page" Then
                CurrentPageIndex = CInt(parts(1))
            ElseIf parts(0) = "Sort" AndAlso AllowSorting Then
                ' Clicking a header toggles only between ascending and descending; Telerik's grid
                ' by default also returns to unsorted on a third click.
                SortDescending = (parts(1) = SortExpression AndAlso Not SortDescending)
                SortExpression = parts(1)
            Else
                Return
            End If
            _dataSourceSet = False
            Rebind()
        End Sub

        Private Function VisibleColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible).ToList()
        End Function

        Private Sub BindRows()
            _bound = True
            ' Only a DataTable works here; Telerik's grid also binds other enumerable sources,
            ' which this cast rejects.
            Dim view As New DataView(CType(_dataSource, DataTable))
            If SortExpression <> "" Then view.Sort = SortExpression & If(SortDescending, " DESC", " ASC")
            TotalCount = view.Count
            Dim first As Integer = 0
            Dim count As Integer = view.Count
            If AllowPaging Then
                CurrentPageIndex = Math.Max(0, Math.Min(CurrentPageIndex, (view.Count - 1) \ PageSize))
                first = CurrentPageIndex * PageSize
                count = Math.Min(PageSize, view.Count - first)
            End If

            Dim columns As List(Of GridColumn) = VisibleColumns()
            MasterTableView.Items.Clear()
            For index As Integer = first To first + count - 1
                Dim item As New GridItem()
                item.DataItem = view(index)
                item.DataItemIndex = index
                Controls.Add(item)
                For Each column As GridColumn In columns
                    Dim cell As New TableCell()
                    cell.ApplyStyle(column.ItemStyle)
                    item.Cells.Add(cell)
                    column.InitializeCell(cell, item.DataItem)
                Next
                item.DataBind()
                Using text As New IO.StringWriter()
                    Using writer As New HtmlTextWriter(text)
                        item.RenderControl(writer)
                    End Using
                    item.Html = text.ToString()
                End Using
                Controls.Remove(item)
                MasterTableView.Items.Add(item)
            Next
            ' Rows survive postbacks only as HTML strings, so controls inside templates are not
            ' recreated, raise no events and cannot be found through Items, unlike Telerik's grid,
            ' whose items are live controls.
            ViewState("Rows") = MasterTableView.Items.Select(Function(i) i.Html).ToArray()
            ViewState("Formats") = MasterTableView.Columns.Select(Function(c) If(TryCast(c, GridBoundColumn)?.DataFormatString, "")).ToArray()
        End Sub

        Protected Overrides Sub LoadViewState(savedState As Object)
            MyBase.LoadViewState(savedState)
            Dim rows As String() = CType(ViewState("Rows"), String())
            If rows IsNot Nothing Then
                For Each html As String In rows
                    Dim item As New GridItem()
                    item.Html = html
                    MasterTableView.Items.Add(item)
                Next
            End If
            Dim formats As String() = CType(ViewState("Formats"), String())
            If formats IsNot Nothing Then
                For index As Integer = 0 To Math.Min(formats.Length, Columns.Count) - 1
                    Dim bound As GridBoundColumn = TryCast(Columns(index), GridBoundColumn)
                    If bound IsNot Nothing Then bound.DataFormatString = formats(index)
                Next
            End If
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim columns As List(Of GridColumn) = VisibleColumns()
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgMasterTable")
            writer.RenderBeginTag(HtmlTextWriterTag.Table)
            writer.RenderBeginTag(HtmlTextWriterTag.Thead)
            writer.RenderBeginTag(HtmlTextWriterTag.Tr)
            For Each column As GridColumn In columns
                column.HeaderStyle.AddAttributesToRender(writer)
                writer.RenderBeginTag(HtmlTextWriterTag.Th)
                If AllowSorting AndAlso column.SortExpression <> "" Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(Me, "Sort$" & column.SortExpression))
                    writer.RenderBeginTag(HtmlTextWriterTag.A)
                    writer.WriteEncodedText(column.HeaderText)
                    writer.RenderEndTag()
                    If column.SortExpression = SortExpression Then writer.Write(If(SortDescending, " &#9660;", " &#9650;"))
                Else
                    writer.WriteEncodedText(column.HeaderText)
                End If
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
            writer.RenderEndTag()
            writer.RenderBeginTag(HtmlTextWriterTag.Tbody)
            For Each item As GridItem In MasterTableView.Items
                writer.Write(item.Html)
            Next
            writer.RenderEndTag()
            If AllowPaging AndAlso TotalCount > PageSize Then
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgPager")
                writer.RenderBeginTag(HtmlTextWriterTag.Tfoot)
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.AddAttribute(HtmlTextWriterAttribute.Colspan, columns.Count.ToString())
                writer.RenderBeginTag(HtmlTextWriterTag.Td)
                ' PagerStyle.Mode is ignored; numbered page links are always rendered, whatever
                ' mode is set.
                For index As Integer = 0 To (TotalCount - 1) \ PageSize
                    If index = CurrentPageIndex Then
                        writer.RenderBeginTag(HtmlTextWriterTag.Span)
                    Else
                        writer.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(Me, "Page$" & index))
                        writer.RenderBeginTag(HtmlTextWriterTag.A)
                    End If
                    writer.Write(index + 1)
                    writer.RenderEndTag()
                    writer.Write(" ")
                Next
                writer.RenderEndTag()
                writer.RenderEndTag()
                writer.RenderEndTag()
            End If
            writer.RenderEndTag()
        End Sub
    End Class

End Namespace
