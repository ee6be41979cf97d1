' Stand-in for Telerik.Web.UI (a commercial control library that no registry serves): the grid. It asks
' for its rows through NeedDataSource on each request, keeps those its column filters match, sorts them and renders
' one page of them; it pages, sorts (a header link) and filters (a text box per column, Contains) by postback. There
' are no sorting or filter menus; grouping and column resizing or reordering keep their settings and do nothing.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Class RadGrid
        Inherits WebControl
        Implements INamingContainer, IPostBackEventHandler

        Private _bound As Boolean
        Private _pageCount As Integer

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property AllowSorting As Boolean
        Public Property Skin As String
        Public Property AutoGenerateColumns As Boolean
        Public Property AllowFilteringByColumn As Boolean
        Public Property ShowStatusBar As Boolean
        Public Property EnableLinqExpressions As Boolean
        Public Property AllowMultiRowSelection As Boolean
        Public Property DataSource As Object
        Public ReadOnly Property MasterTableView As New GridTableView
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings
        Public ReadOnly Property ClientSettings As New GridClientSettings
        Public ReadOnly Property FilterMenu As New GridFilterMenu

        Public Event NeedDataSource As GridNeedDataSourceEventHandler

        Public Property AllowPaging As Boolean
            Get
                Return CBool(If(ViewState("AllowPaging"), False))
            End Get
            Set(value As Boolean)
                ViewState("AllowPaging") = value
            End Set
        End Property

        Public Property PageSize As Integer
            Get
                Return CInt(If(ViewState("PageSize"), 10))
            End Get
            Set(value As Integer)
                ViewState("PageSize") = value
            End Set
        End Property

        Private Property PageIndex As Integer
            Get
                Return CInt(If(ViewState("PageIndex"), 0))
            End Get
            Set(value As Integer)
                ViewState("PageIndex") = value
            End Set
        End Property

        Private Property SortExpression As String
            Get
                Return CStr(ViewState("SortExpression"))
            End Get
            Set(value As String)
                ViewState("SortExpression") = value
            End Set
        End Property

        Private Property SortDescending As Boolean
            Get
                Return CBool(If(ViewState("SortDescending"), False))
            End Get
            Set(value As Boolean)
                ViewState("SortDescending") = value
            End Set
        End Property

        Private Property Filter(column As GridColumn) As String
            Get
                Return If(CStr(ViewState("Filter$" & column.UniqueName)), "")
            End Get
            Set(value As String)
                ViewState("Filter$" & column.UniqueName) = value
            End Set
        End Property

        ''' <summary>
        ''' Here Rebind only clears DataSource and marks the grid unbound, so NeedDataSource is
        ''' raised later, at PreRender or on a row postback. Telerik's Rebind raises NeedDataSource
        ''' and binds at once.
        ''' </summary>
        Public Sub Rebind()
            DataSource = Nothing
            _bound = False
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            ' The filter boxes' text, posted with the form; a changed filter goes back to the first page.
            For Each column In FilterColumns
                Dim text = Page.Request.Form(FilterBoxName(column))
                If text Is Nothing OrElse text = Filter(column) Then Continue For
                Filter(column) = text
                PageIndex = 0
            Next
            ' A postback from a control in a row (a row's menu) needs the rows back before its event is raised, each
            ' with the data keys it was rendered with, though the data may have changed since.
            If Page.IsPostBack AndAlso If(Page.Request.Form("__EVENTTARGET"), "").StartsWith(UniqueID & IdSeparator) Then
                Dim renderedKeys = CType(ViewState("DataKeys"), ArrayList)
                ' Telerik rebuilds the rows from ViewState. This stub instead raises
                ' NeedDataSource again on a row's postback, then puts back the data keys each row
                ' had when it was rendered.
                BindRows()
                For i = 0 To Math.Min(Controls.Count, renderedKeys.Count) - 1
                    CType(Controls(i), GridDataItem).DataKeyValues = CType(renderedKeys(i), Hashtable)
                Next
            End If
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            If Not _bound Then BindRows()
            MyBase.OnPreRender(e)
            Dim events = ClientSettings.ClientEvents
            Page.ClientScript.RegisterStartupScript(GetType(RadGrid), ClientID, $"TelerikStub.gridLoaded('{ClientID}', '{events.OnRowCreated}', '{events.OnRowSelected}', '{events.OnRowDeselected}');", True)
        End Sub

        Private ReadOnly Property Columns As IEnumerable(Of GridColumn)
            Get
                ' Only Visible counts here, so Display = False still renders the column; Telerik
                ' renders such a column hidden.
                Return MasterTableView.Columns.Where(Function(column) column.Visible)
            End Get
        End Property

        Private ReadOnly Property FilterColumns As IEnumerable(Of GridColumn)
            Get
                Return Columns.Where(Function(column) AllowFilteringByColumn AndAlso column.AllowFiltering AndAlso Not String.IsNullOrEmpty(column.DataField))
            End Get
        End Property

        Private Function FilterBoxName(column As GridColumn) As String
            Return UniqueID & IdSeparator & "Filter" & IdSeparator & column.UniqueName
        End Function

        ' Whether a row's value of each filtered column, as text, contains the filter's text.
        Private Function Matches(row As Object) As Boolean
            ' CaseSensitive is False unless set, so filters ignore case by default, while
            ' Telerik's default is True. Telerik also applies each column's CurrentFilterFunction,
            ' whereas this stub always uses Contains.
            Dim comparison = If(GroupingSettings.CaseSensitive, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            Return FilterColumns.All(Function(column) Convert.ToString(DataBinder.Eval(row, column.DataField)).IndexOf(Filter(column), comparison) >= 0)
        End Function

        ' Compares two values of the sort field; an empty (NULL) value comes first.
        Private Shared Function CompareValues(x As Object, y As Object) As Integer
            If IsDBNull(x) OrElse IsDBNull(y) Then Return (Not IsDBNull(x)).CompareTo(Not IsDBNull(y))
            Return Comparer.Default.Compare(x, y)
        End Function

        Private Sub BindRows()
            If DataSource Is Nothing Then RaiseEvent NeedDataSource(Me, New GridNeedDataSourceEventArgs)
            Dim rows = DataItems.Rows(DataSource).Where(AddressOf Matches).ToList()
            If SortExpression IsNot Nothing Then
                Dim key As Func(Of Object, Object) = Function(row) DataBinder.Eval(row, SortExpression)
                Dim nullsFirst = Comparer(Of Object).Create(AddressOf CompareValues)
                rows = If(SortDescending, rows.OrderByDescending(key, nullsFirst), rows.OrderBy(key, nullsFirst)).ToList()
            End If
            Dim size = If(AllowPaging, PageSize, Math.Max(1, rows.Count))
            PageIndex = Math.Max(0, Math.Min(PageIndex, (rows.Count - 1) \ size))
            _pageCount = Math.Max(1, (rows.Count + size - 1) \ size)
            Controls.Clear()
            For i = PageIndex * size To Math.Min(rows.Count, (PageIndex + 1) * size) - 1
                Dim item As New GridDataItem(rows(i), i) With {.ID = "i" & Controls.Count}
                For Each key In If(MasterTableView.DataKeyNames, {})
                    item.DataKeyValues(key) = DataBinder.Eval(rows(i), key)
                Next
                For Each column In Columns
                    Dim cell As New PlaceHolder
                    column.InitializeCell(cell, item)
                    item.Controls.Add(cell)
                Next
                Controls.Add(item)
                item.DataBind()
            Next
            ViewState("DataKeys") = New ArrayList(Controls.Cast(Of GridDataItem)().Select(Function(item) item.DataKeyValues).ToArray())
            _bound = True
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadGrid RadGrid_" & Skin)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgMasterTable")
            writer.RenderBeginTag(HtmlTextWriterTag.Table)
            writer.RenderBeginTag(HtmlTextWriterTag.Thead)
            writer.RenderBeginTag(HtmlTextWriterTag.Tr)
            For Each column In Columns
                column.HeaderStyle.AddAttributesToRender(writer)
                writer.RenderBeginTag(HtmlTextWriterTag.Th)
                RenderPostBackLink(writer, "Sort$" & column.SortExpression, HttpUtility.HtmlEncode(column.HeaderText), AllowSorting AndAlso Not String.IsNullOrEmpty(column.SortExpression))
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
            If AllowFilteringByColumn Then RenderFilterRow(writer)
            writer.RenderEndTag()
            writer.RenderBeginTag(HtmlTextWriterTag.Tbody)
            For Each item As GridDataItem In Controls
                For Each key In If(MasterTableView.ClientDataKeyNames, {})
                    writer.AddAttribute("data-" & key, Convert.ToString(DataBinder.Eval(item.DataItem, key)))
                Next
                writer.AddAttribute(HtmlTextWriterAttribute.Class, If(item.DataItemIndex Mod 2 = 0, "rgRow", "rgAltRow"))
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                Dim cells = item.Controls.GetEnumerator()
                For Each column In Columns
                    cells.MoveNext()
                    column.ItemStyle.AddAttributesToRender(writer)
                    writer.RenderBeginTag(HtmlTextWriterTag.Td)
                    CType(cells.Current, Control).RenderControl(writer)
                    writer.RenderEndTag()
                Next
                writer.RenderEndTag()
            Next
            If Controls.Count = 0 Then
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgNoRecords")
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.AddAttribute(HtmlTextWriterAttribute.Colspan, Columns.Count().ToString())
                writer.RenderBeginTag(HtmlTextWriterTag.Td)
                writer.Write("No records to display.")
                writer.RenderEndTag()
                writer.RenderEndTag()
            End If
            writer.RenderEndTag()
            writer.RenderEndTag()
            If AllowPaging AndAlso _pageCount > 1 Then RenderPager(writer)
        End Sub

        Private Sub RenderFilterRow(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgFilterRow")
            writer.RenderBeginTag(HtmlTextWriterTag.Tr)
            For Each column In Columns
                writer.RenderBeginTag(HtmlTextWriterTag.Td)
                If FilterColumns.Contains(column) Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Type, "text")
                    writer.AddAttribute(HtmlTextWriterAttribute.Name, FilterBoxName(column))
                    writer.AddAttribute(HtmlTextWriterAttribute.Value, Filter(column))
                    writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(Me, "Filter"))
                    writer.AddStyleAttribute(HtmlTextWriterStyle.Width, "90%")
                    writer.RenderBeginTag(HtmlTextWriterTag.Input)
                    writer.RenderEndTag()
                End If
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub

        ''' <summary>
        ''' PagerStyle.Mode is ignored: there are only Prev and Next links and a page count, while
        ''' Telerik's Advanced mode also offers page numbers and a page size box.
        ''' </summary>
        Private Sub RenderPager(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgPager")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            RenderPostBackLink(writer, "Prev", "&lt; Prev", PageIndex > 0)
            writer.Write($" Page {PageIndex + 1} of {_pageCount} ")
            RenderPostBackLink(writer, "Next", "Next &gt;", PageIndex + 1 < _pageCount)
            writer.RenderEndTag()
        End Sub

        Private Sub RenderPostBackLink(writer As HtmlTextWriter, argument As String, text As String, enabled As Boolean)
            If enabled Then writer.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(Me, argument))
            writer.RenderBeginTag(HtmlTextWriterTag.A)
            writer.Write(text)
            writer.RenderEndTag()
        End Sub

        ''' <summary>
        ''' Sorting, paging and filtering raise no SortCommand or PageIndexChanged events here, as
        ''' they do in Telerik's grid.
        ''' </summary>
        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            If eventArgument.StartsWith("Sort$") Then
                ' The first click on a column sorts ascending, a second click on the same column descending.
                Dim expression = eventArgument.Substring(5)
                ' A third click on the same column goes back to ascending here; Telerik by default
                ' returns to no sort on the third click.
                SortDescending = expression = SortExpression AndAlso Not SortDescending
                SortExpression = expression
            ElseIf eventArgument <> "Filter" Then
                PageIndex += If(eventArgument = "Next", 1, -1)
            End If
            Rebind()
        End Sub
    End Class

    Public Delegate Sub GridNeedDataSourceEventHandler(sender As Object, e As GridNeedDataSourceEventArgs)

    Public Class GridNeedDataSourceEventArgs
        Inherits EventArgs
    End Class

    Public Class GridItem
        Inherits DataItemContainer

        Public Sub New(dataItem As Object, index As Integer)
            MyBase.New(dataItem, index)
        End Sub
    End Class

    Public Class GridDataItem
        Inherits GridItem

        Public Sub New(dataItem As Object, index As Integer)
            MyBase.New(dataItem, index)
        End Sub

        ' The row's values of the table's DataKeyNames.
        Friend Property DataKeyValues As New Hashtable

        Public Function GetDataKeyValue(keyName As String) As Object
            Return DataKeyValues(keyName)
        End Function
    End Class

    Public Class GridTableView
        Public Property DataKeyNames As String()
        Public Property ClientDataKeyNames As String()
        Public ReadOnly Property PagerStyle As New GridPagerStyle
        Public ReadOnly Property Columns As New GridColumnCollection
    End Class

    Public Class GridPagerStyle
        Public Property Mode As GridPagerMode
    End Class

    Public Enum GridPagerMode
        NextPrev
        Advanced
    End Enum

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)
    End Class

    Public MustInherit Class GridColumn
        Public Property UniqueName As String
        Public Property HeaderText As String
        Public Property DataField As String
        Public Property SortExpression As String
        Public Property DataType As Type
        Public Property Visible As Boolean = True
        Public Property Display As Boolean = True
        Public Property Reorderable As Boolean = True
        Public Property AllowFiltering As Boolean = True
        Public Property AutoPostBackOnFilter As Boolean
        Public Property CurrentFilterFunction As GridKnownFunction
        Public ReadOnly Property HeaderStyle As New TableItemStyle
        Public ReadOnly Property ItemStyle As New TableItemStyle

        Friend MustOverride Sub InitializeCell(cell As Control, item As GridDataItem)
    End Class

    Public Class GridTemplateColumn
        Inherits GridColumn

        Public Property ItemTemplate As ITemplate

        Friend Overrides Sub InitializeCell(cell As Control, item As GridDataItem)
            ItemTemplate.InstantiateIn(cell)
        End Sub
    End Class

    Public Class GridDateTimeColumn
        Inherits GridColumn

        Public Property FilterControlWidth As Unit

        Friend Overrides Sub InitializeCell(cell As Control, item As GridDataItem)
            ' There is no DataFormatString; the value shows as Convert.ToString gives it in the
            ' server's culture.
            cell.Controls.Add(New LiteralControl(HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(item.DataItem, DataField)))))
        End Sub
    End Class

    Public Class GridClientSelectColumn
        Inherits GridColumn

        Friend Overrides Sub InitializeCell(cell As Control, item As GridDataItem)
            ' A plain checkbox with no posted state. The grid keeps no record of which rows are
            ' checked, unlike Telerik's selected items.
            cell.Controls.Add(New LiteralControl("<input type=""checkbox"" class=""rgSelect"" />"))
        End Sub
    End Class

    Public Enum GridKnownFunction
        Contains
    End Enum

    Public Class GridGroupingSettings
        Public Property CaseSensitive As Boolean
    End Class

    Public Class GridClientSettings
        Public Property AllowColumnsReorder As Boolean
        Public Property ReorderColumnsOnClient As Boolean
        Public Property ColumnsReorderMethod As GridColumnsReorderMethod
        Public Property EnableRowHoverStyle As Boolean
        Public ReadOnly Property Selecting As New GridSelecting
        Public ReadOnly Property Resizing As New GridResizing
        Public ReadOnly Property ClientEvents As New GridClientEvents

        Public Enum GridColumnsReorderMethod
            Reorder
        End Enum
    End Class

    Public Class GridSelecting
        Public Property AllowRowSelect As Boolean
        Public Property UseClientSelectColumnOnly As Boolean
    End Class

    Public Class GridResizing
        Public Property AllowResizeToFit As Boolean
        Public Property AllowColumnResize As Boolean
        Public Property AllowRowResize As Boolean
        Public Property ResizeGridOnColumnResize As Boolean
        Public Property ClipCellContentOnResize As Boolean
        Public Property EnableRealTimeResize As Boolean
    End Class

    Public Class GridClientEvents
        Public Property OnRowCreated As String
        Public Property OnRowSelected As String
        Public Property OnRowDeselected As String
    End Class

    Public Class GridFilterMenu
        Public Property Skin As String
        Public Property EnableTheming As Boolean
        Public ReadOnly Property CollapseAnimation As New AnimationSettings
    End Class
End Namespace
