' Stand-in for the outside UI library Telerik.Web.UI (not served by any registry here): the data
' grid. It asks for rows through NeedDataSource, sorts and pages them itself, and keeps each
' row's data keys in view state, so that a postback rebuilds the rows without asking again.
Imports System.ComponentModel

Namespace Telerik.Web.UI
    Public Enum GridPagerMode
        NextPrev
    End Enum

    Public Enum GridKnownFunction
        Contains
    End Enum

    Public Class GridPagerStyle
        Public Property Mode As GridPagerMode
    End Class

    Public Class GridGroupingSettings
        Public Property CaseSensitive As Boolean
    End Class

    Public Class GridSelecting
        Public Property AllowRowSelect As Boolean
    End Class

    Public Class GridResizing
        Public Property AllowResizeToFit As Boolean
        Public Property AllowColumnResize As Boolean
        Public Property AllowRowResize As Boolean
        Public Property ResizeGridOnColumnResize As Boolean
        Public Property ClipCellContentOnResize As Boolean
        Public Property EnableRealTimeResize As Boolean
    End Class

    Public Class GridClientSettings
        Public Enum GridColumnsReorderMethod
            Reorder
        End Enum

        Public Property AllowColumnsReorder As Boolean
        Public Property ReorderColumnsOnClient As Boolean
        Public Property ColumnsReorderMethod As GridColumnsReorderMethod
        Public Property EnableRowHoverStyle As Boolean
        Public ReadOnly Property Selecting As New GridSelecting()
        Public ReadOnly Property Resizing As New GridResizing()
    End Class

    Public Class GridFilterMenu
        Public Property Skin As String
        Public Property EnableTheming As Boolean
        Public ReadOnly Property CollapseAnimation As New AnimationSettings()
    End Class

    Public MustInherit Class GridColumn
        Public Property UniqueName As String
        Public Property HeaderText As String
        Public Property DataField As String
        Public Property SortExpression As String = ""
        Public Property DataType As Type
        Public Property Visible As Boolean = True
        ''' <summary>
        ''' The stub stores these filter settings but never reads them, so no filter row is rendered
        ''' and rows are never filtered, unlike the library, whose grid filters by column.
        ''' </summary>
        Public Property AllowFiltering As Boolean
        Public Property AutoPostBackOnFilter As Boolean
        Public Property CurrentFilterFunction As GridKnownFunction
        Public ReadOnly Property HeaderStyle As New TableItemStyle()
        Public ReadOnly Property ItemStyle As New TableItemStyle()

        ''' <summary>The field's value as DataType, so that numbers and dates sort as such.</summary>
        Friend Function TypedValue(dataItem As Object) As Object
            Dim value As Object = DataBinder.Eval(dataItem, DataField)
            If IsDBNull(value) OrElse value Is Nothing OrElse DataType Is Nothing Then Return If(IsDBNull(value), Nothing, value)
            Return Convert.ChangeType(value, DataType)
        End Function

        ''' <summary>Fills a row's cell; dataItem is Nothing when the row comes back from view state.</summary>
        Friend MustOverride Sub InitializeCell(cell As TableCell, dataItem As Object)
    End Class

    Public Class GridTemplateColumn
        Inherits GridColumn

        Public Property ItemTemplate As ITemplate

        Friend Overrides Sub InitializeCell(cell As TableCell, dataItem As Object)
            ItemTemplate.InstantiateIn(cell)
        End Sub
    End Class

    Public Class GridDateTimeColumn
        Inherits GridColumn

        Public Property FilterControlWidth As Unit

        Friend Overrides Sub InitializeCell(cell As TableCell, dataItem As Object)
            If dataItem IsNot Nothing Then cell.Text = String.Format("{0:d}", TypedValue(dataItem))
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)
    End Class

    Public Class GridSortExpressionCollection
        Private ReadOnly Grid As RadGrid

        Friend Sub New(grid As RadGrid)
            Me.Grid = grid
        End Sub

        ''' <summary>"Field ASC" or "Field DESC", or empty when the grid is not sorted.</summary>
        Public Function GetSortString() As String
            Return Grid.SortString
        End Function

        ''' <summary>
        ''' Here the single sort string is replaced. In the library, the collection adds the
        ''' expression to those it already holds.
        ''' </summary>
        Public Sub AddSortExpression(expression As String)
            Grid.SortString = expression
        End Sub
    End Class

    Public Class GridTableView
        Public Sub New(grid As RadGrid)
            SortExpressions = New GridSortExpressionCollection(grid)
        End Sub

        Public Property DataKeyNames As String() = New String() {}
        Public Property ClientDataKeyNames As String()
        Public ReadOnly Property PagerStyle As New GridPagerStyle()
        Public ReadOnly Property Columns As New GridColumnCollection()
        Public ReadOnly Property SortExpressions As GridSortExpressionCollection
    End Class

    ''' <summary>A grid row: the naming and binding container of its cells' templates.</summary>
    Public Class GridItem
        Inherits TableRow
        Implements INamingContainer, IDataItemContainer

        Friend Sub New(dataItem As Object, index As Integer)
            Me.DataItem = dataItem
            DataItemIndex = index
        End Sub

        Public ReadOnly Property DataItem As Object Implements IDataItemContainer.DataItem
        Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex

        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return DataItemIndex
            End Get
        End Property
    End Class

    Public Class GridDataItem
        Inherits GridItem

        Private ReadOnly KeyNames As String()
        Private ReadOnly KeyValues As Object()

        Friend Sub New(dataItem As Object, index As Integer, keyNames As String(), keyValues As Object())
            MyBase.New(dataItem, index)
            Me.KeyNames = keyNames
            Me.KeyValues = keyValues
        End Sub

        Public Function GetDataKeyValue(keyName As String) As Object
            Return KeyValues(Array.IndexOf(KeyNames, keyName))
        End Function
    End Class

    Public Class GridNeedDataSourceEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub GridNeedDataSourceEventHandler(sender As Object, e As GridNeedDataSourceEventArgs)

    Public Class RadGrid
        Inherits RadWebControl
        Implements INamingContainer, IPostBackEventHandler

        Private BindPending As Boolean

        Public Sub New()
            MasterTableView = New GridTableView(Me)
        End Sub

        Public Event NeedDataSource As GridNeedDataSourceEventHandler

        Public Property DataSource As Object
        Public Property AllowSorting As Boolean
        ''' <summary>
        ''' The stub ignores this flag and never builds columns from the data, so only declared
        ''' columns appear. In the library, automatic generation is on by default and creates a
        ''' column for each field.
        ''' </summary>
        Public Property AutoGenerateColumns As Boolean
        Public Property ShowStatusBar As Boolean
        Public Property EnableLinqExpressions As Boolean
        Public ReadOnly Property MasterTableView As GridTableView
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings()
        ''' <summary>
        ''' The stub stores the column reordering, resizing, row selection and hover settings but
        ''' never sends them to the client, so none of these behaviours happen in the browser,
        ''' unlike the library.
        ''' </summary>
        Public ReadOnly Property ClientSettings As New GridClientSettings()
        Public ReadOnly Property FilterMenu As New GridFilterMenu()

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

        Public Property CurrentPageIndex As Integer
            Get
                Return CInt(If(ViewState("CurrentPageIndex"), 0))
            End Get
            Set(value As Integer)
                ViewState("CurrentPageIndex") = value
            End Set
        End Property

        Friend Property SortString As String
            Get
                Return CStr(If(ViewState("SortString"), ""))
            End Get
            Set(value As String)
                ViewState("SortString") = value
            End Set
        End Property

        ''' <summary>Rows are asked for again when the page renders.</summary>
        Public Sub Rebind()
            ' The stub only marks the grid so that it binds at PreRender. In the library, Rebind
            ' raises NeedDataSource and binds at once, so code after the call already sees the new
            ' rows.
            BindPending = True
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Not Page.IsPostBack Then Rebind()
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            If BindPending Then DataBind()
            MyBase.OnPreRender(e)
        End Sub

        Public Overrides Sub DataBind()
            BindPending = False
            RaiseEvent NeedDataSource(Me, New GridNeedDataSourceEventArgs())
            Dim source As Object = DataSource
            If TypeOf source Is IListSource Then source = DirectCast(source, IListSource).GetList()
            Dim items As IEnumerable(Of Object) = DirectCast(source, IEnumerable).Cast(Of Object)().ToList()
            Dim sort As String() = SortString.Split(" "c)
            Dim sortColumn As GridColumn = MasterTableView.Columns.FirstOrDefault(Function(c) c.SortExpression <> "" AndAlso c.SortExpression = sort(0))
            If sortColumn IsNot Nothing Then
                items = If(sort.Last() = "DESC", items.OrderByDescending(AddressOf sortColumn.TypedValue), items.OrderBy(AddressOf sortColumn.TypedValue)).ToList()
            End If
            ViewState("ItemCount") = items.Count()
            If AllowPaging Then
                CurrentPageIndex = Math.Max(0, Math.Min(CurrentPageIndex, PageCount - 1))
                items = items.Skip(CurrentPageIndex * PageSize).Take(PageSize)
            End If
            Controls.Clear()
            ClearChildViewState()
            Dim keys As New List(Of Object())
            For Each dataItem As Object In items
                Dim values As Object() = MasterTableView.DataKeyNames.Select(Function(name) DataBinder.Eval(dataItem, name)).ToArray()
                keys.Add(values)
                CreateRow(dataItem, values).DataBind()
            Next
            ViewState("Keys") = keys.ToArray()
            ChildControlsCreated = True
        End Sub

        Protected Overrides Sub CreateChildControls()
            For Each values As Object() In If(TryCast(ViewState("Keys"), Object()), New Object() {})
                CreateRow(Nothing, values)
            Next
        End Sub

        Private Function CreateRow(dataItem As Object, keyValues As Object()) As GridDataItem
            Dim row As New GridDataItem(dataItem, Controls.Count, MasterTableView.DataKeyNames, keyValues)
            row.ID = "Row" & Controls.Count
            Controls.Add(row)
            For Each column As GridColumn In MasterTableView.Columns
                Dim cell As New TableCell()
                row.Cells.Add(cell)
                cell.Visible = column.Visible
                cell.ApplyStyle(column.ItemStyle)
                column.InitializeCell(cell, dataItem)
            Next
            Return row
        End Function

        Private ReadOnly Property ItemCount As Integer
            Get
                Return CInt(If(ViewState("ItemCount"), 0))
            End Get
        End Property

        Private ReadOnly Property PageCount As Integer
            Get
                Return Math.Max(1, CInt(Math.Ceiling(ItemCount / PageSize)))
            End Get
        End Property

        ''' <summary>Sort$Field sorts by that field, ascending, then descending; Page$Next and Page$Prev page.</summary>
        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim parts As String() = eventArgument.Split("$"c)
            If parts(0) = "Sort" Then
                ' This stub only switches between ascending and descending. The library by default
                ' adds a third click that clears the sort.
                SortString = parts(1) & If(SortString = parts(1) & " ASC", " DESC", " ASC")
            Else
                CurrentPageIndex += If(parts(1) = "Next", 1, -1)
            End If
            Rebind()
        End Sub

        Private Function PostBackLink(argument As String, text As String) As String
            Return "<a href=""" & HttpUtility.HtmlAttributeEncode(Page.ClientScript.GetPostBackClientHyperlink(Me, argument)) & """>" & text & "</a>"
        End Function

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim visibleColumns As List(Of GridColumn) = MasterTableView.Columns.Where(Function(c) c.Visible).ToList()
            writer.Write("<table class=""rgMasterTable"" style=""width: 100%;""><thead><tr>")
            For Each column As GridColumn In visibleColumns
                Dim header As New TableHeaderCell()
                header.ApplyStyle(column.HeaderStyle)
                header.Text = HttpUtility.HtmlEncode(column.HeaderText)
                If AllowSorting AndAlso column.SortExpression <> "" Then
                    header.Text = PostBackLink("Sort$" & column.SortExpression, header.Text)
                    If SortString.StartsWith(column.SortExpression & " ") Then header.Text &= If(SortString.EndsWith("DESC"), " &#9660;", " &#9650;")
                End If
                header.RenderControl(writer)
            Next
            writer.Write("</tr></thead><tbody>")
            If Controls.Count = 0 Then writer.Write("<tr><td colspan=""" & visibleColumns.Count & """>No records to display.</td></tr>")
            RenderChildren(writer)
            writer.Write("</tbody></table>")
            If AllowPaging AndAlso PageCount > 1 Then
                writer.Write("<div class=""rgPager"">")
                If CurrentPageIndex > 0 Then writer.Write(PostBackLink("Page$Prev", "&lt; Prev") & " ")
                writer.Write("Page " & (CurrentPageIndex + 1) & " of " & PageCount)
                If CurrentPageIndex < PageCount - 1 Then writer.Write(" " & PostBackLink("Page$Next", "Next &gt;"))
                writer.Write("</div>")
            End If
            If ShowStatusBar Then writer.Write("<div class=""rgStatus"">" & ItemCount & " items</div>")
        End Sub
    End Class
End Namespace
