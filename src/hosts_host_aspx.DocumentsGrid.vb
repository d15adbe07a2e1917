Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class hosts_host_aspx
    Inherits Global.hosts_host

    ''' <summary>
    ''' Builds the documents area of the host page: an AJAX panel that holds a Telerik RadGrid of
    ''' documents, an "Add Document" link, and items for a grid-layout combo box. Control flows from
    ''' __BuildControlDocumentsPanel into __BuildControlRadGrid1, then into the master-table
    ''' builder, which adds the columns in a fixed order through one builder per column. Each
    ''' template column gets a template builder that creates its cell controls once per row. Those
    ''' cells' DataBinding handlers read fields of the row being bound through Eval, HTML-encode
    ''' them, and write them into data-bound literal slots or attributes. The builders also store
    ''' the panel, grid and add button in the page fields DocumentsPanel, RadGrid1 and AddButton.
    ''' </summary>
    Public Sub __DataBind__control94(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("DocumentName")), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the link shown in each Document Name cell. Clicking it runs initiateOpenDocument with
    ''' this button's rendered client id. The trailing "return false" cancels the LinkButton's
    ''' postback, so opening a document happens entirely in the browser. Inside a grid row the
    ''' client id is made unique per row, which lets the script tell rows apart.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton1"
        button.CssClass = "GridHyperlink"
        button.OnClientClick = "initiateOpenDocument(this.id); return false;"
        Dim nameLiteral As DataBoundLiteralControl = __BuildControl__control94()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(nameLiteral)
        ' Adds the per-row hiddenValues attribute at bind time, after the row's data item is
        ' available.
        AddHandler button.DataBinding, AddressOf __DataBinding__control93
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 27477, 272, False})
        Return button
    End Function

    ''' <summary>
    ''' Runs once for each grid row's link button while that row binds. Me.Eval reads DocumentID
    ''' from the row's data item and writes it into a custom hiddenValues attribute, followed by the
    ''' separator ¿ and an empty second field. For example, DocumentID 42 gives "42¿". LinkButton
    ''' has no property with that name, so IAttributeAccessor renders it as a raw HTML attribute
    ''' that client script can read from the element.
    ''' </summary>
    Public Sub __DataBinding__control93(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As GridItem
        Dim button As LinkButton = CType(sender, LinkButton)
        container = CType(button.BindingContainer, GridItem)
        CType(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}", Me.Eval("DocumentID"), ""), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Whitespace that follows the link button, the last child of the name cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27749, 108, True})
        Return literal
    End Function

    ''' <summary>
    ''' Item template for the Document Name column, called for every row. It adds, in order, the
    ''' leading text, an image, more text, the link button and the trailing whitespace. The order of
    ''' these AddParsedSubObject calls is the order in which they render in the cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control89(ByVal __ctrl As Control)
        Dim leadLiteral As LiteralControl = __BuildControl__control90()
        Dim icon As System.Web.UI.WebControls.Image
        Dim middleLiteral As LiteralControl
        Dim nameButton As LinkButton
        Dim trailLiteral As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(leadLiteral)
        icon = __BuildControl__control91()
        parser.AddParsedSubObject(icon)
        middleLiteral = __BuildControl__control92()
        parser.AddParsedSubObject(middleLiteral)
        nameButton = __BuildControl__control93()
        parser.AddParsedSubObject(nameButton)
        trailLiteral = __BuildControl__control95()
        parser.AddParsedSubObject(trailLiteral)
    End Sub

    ''' <summary>
    ''' Document Name column. The template controls only display the value; DataField and
    ''' SortExpression let the grid sort and filter on DocumentName. The filter uses Contains, and
    ''' AutoPostBackOnFilter applies it without going through the filter menu.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        ' The template builder calls __BuildControl__control89 for each row. The Nothing argument
        ' supplies no extraction method, so no values are read back from the cells.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control89), Nothing)
        column.DataField = "DocumentName"
        column.UniqueName = "DocumentName"
        column.SortExpression = "DocumentName"
        column.HeaderText = "Document Name"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    ''' <summary>
    ''' A data-bound literal with two static slots and one bound slot, rendered as static 0, bound
    ''' 0, static 1. The static slots are whitespace only, so the bound text is the visible content
    ''' of the Description cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                                    ")
        literal.SetStaticString(1, vbCrLf & "                                                                ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control98
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28389, 255, False})
        Return literal
    End Function

    ''' <summary>
    ''' Fills the Description cell for the row being bound. If the encoded description is empty, it
    ''' writes &amp;nbsp; so the table cell never renders empty. A DBNull value counts as empty
    ''' because its ToString is empty. Otherwise it writes the encoded text, so "A&lt;B" becomes
    ''' "A&amp;lt;B". IIf evaluates both branches, so the second Eval runs even when &amp;nbsp; is
    ''' chosen.
    ''' </summary>
    Public Sub __DataBind__control98(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "DocumentDescription").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("DocumentDescription").ToString())), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Description item template with a single data-bound literal per row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control97(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control98()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Description column, left-aligned in both header and cells. It sorts and filters on
    ''' DocumentDescription with Contains. No DataType is set here, unlike the other text columns.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control97), Nothing)
        column.UniqueName = "DocumentDescription"
        column.DataField = "DocumentDescription"
        column.SortExpression = "DocumentDescription"
        column.HeaderText = "Description"
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    ''' <summary>
    ''' Modified is a bound date column rather than a template, so the grid formats the DateTime
    ''' value itself. Header and cells are fixed at 130 px, and the filter input is 100 px inside
    ''' that width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "Modified"
        column.HeaderText = "Modified"
        column.SortExpression = "Modified"
        column.UniqueName = "Modified"
        column.DataType = GetType(DateTime)
        column.ItemStyle.Width = New Unit(130.0R, UnitType.Pixel)
        column.HeaderStyle.Width = New Unit(130.0R, UnitType.Pixel)
        column.FilterControlWidth = New Unit(100.0R, UnitType.Pixel)
        column.AllowFiltering = True
        Return column
    End Function

    ''' <summary>
    ''' Same layout as the description literal: whitespace, the bound ModifiedBy text, then
    ''' whitespace.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                                    ")
        literal.SetStaticString(1, "                                            " & vbCrLf & "                                                                ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control102
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29572, 331, False})
        Return literal
    End Function

    ''' <summary>
    ''' Fills the Modified By cell for the row being bound. An empty ModifiedBy writes &amp;nbsp;;
    ''' this includes DBNull, whose ToString is empty. Otherwise the encoded value is written; here
    ''' the Eval result is passed to HtmlEncode directly rather than through ToString.
    ''' </summary>
    Public Sub __DataBind__control102(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ModifiedBy").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ModifiedBy").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("ModifiedBy"))), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Modified By item template with one data-bound literal per row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control101(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control102()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Modified By column, typed as String, with a Contains filter that applies automatically.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control101), Nothing)
        column.DataField = "ModifiedBy"
        column.UniqueName = "ModifiedBy"
        column.SortExpression = "ModifiedBy"
        column.HeaderText = "Modified By"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    ''' <summary>
    ''' Whitespace, the bound FileSize text, then whitespace.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control105() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                                    ")
        literal.SetStaticString(1, vbCrLf & "                                                                ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control105
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30505, 233, False})
        Return literal
    End Function

    ''' <summary>
    ''' Writes FileSize as encoded text, for example 2048 becomes "2048". An empty or DBNull size
    ''' writes &amp;nbsp;.
    ''' </summary>
    Public Sub __DataBind__control105(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "FileSize").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("FileSize").ToString())), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' File Size item template with one data-bound literal per row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control104(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control105()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' DataType String makes the Contains filter match file sizes as text. For example, the filter
    ''' "20" matches both 120 and 2048.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control104), Nothing)
        column.DataField = "FileSize"
        column.UniqueName = "FileSize"
        column.SortExpression = "FileSize"
        column.HeaderText = "File Size"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    ''' <summary>
    ''' Fills the master table's columns. The order of the Add calls sets the initial left-to-right
    ''' column order: two leading template columns, then Name, Description, Modified, Modified By
    ''' and File Size. Client-side reordering can change this order later.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control71(ByVal __ctrl As GridColumnCollection)
        Dim firstColumn As GridTemplateColumn = __BuildControl__control72()
        __ctrl.Add(firstColumn)
        Dim secondColumn As GridTemplateColumn = __BuildControl__control84()
        __ctrl.Add(secondColumn)
        Dim nameColumn As GridTemplateColumn = __BuildControl__control88()
        __ctrl.Add(nameColumn)
        Dim descriptionColumn As GridTemplateColumn = __BuildControl__control96()
        __ctrl.Add(descriptionColumn)
        Dim modifiedColumn As GridDateTimeColumn = __BuildControl__control99()
        __ctrl.Add(modifiedColumn)
        Dim modifiedByColumn As GridTemplateColumn = __BuildControl__control100()
        __ctrl.Add(modifiedByColumn)
        Dim fileSizeColumn As GridTemplateColumn = __BuildControl__control103()
        __ctrl.Add(fileSizeColumn)
    End Sub

    ''' <summary>
    ''' DataKeyNames lets server code read DocumentID, DocumentName and HostID from any grid item.
    ''' ClientDataKeyNames exposes the same three keys to client script. The pager shows only
    ''' previous/next buttons rather than page numbers. Columns are built last, after these
    ''' settings.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control70(ByVal __ctrl As GridTableView)
        __ctrl.DataKeyNames = New String() {"DocumentID", "DocumentName", "HostID"}
        __ctrl.ClientDataKeyNames = New String() {"DocumentID", "DocumentName", "HostID"}
        __ctrl.PagerStyle.Mode = GridPagerMode.NextPrev
        __BuildControl__control71(__ctrl.Columns)
    End Sub

    ''' <summary>
    ''' Grouping compares values without regard to case.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control106(ByVal __ctrl As GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    ''' <summary>
    ''' Row selection is off, so clicking a row selects nothing; documents open only through the
    ''' name link.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control108(ByVal __ctrl As GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    ''' <summary>
    ''' Columns can be resized and resized to fit, but rows cannot. Resizing a column does not
    ''' change the grid's width, does not clip cell content, and applies when the drag ends rather
    ''' than live.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control109(ByVal __ctrl As GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    ''' <summary>
    ''' Columns can be dragged to new positions. With ReorderColumnsOnClient False the reorder goes
    ''' through the server. The Reorder method shifts the other columns instead of swapping two of
    ''' them. Rows highlight on hover.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control107(ByVal __ctrl As GridClientSettings)
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        ' Row selection and resizing are set on their sub-objects of ClientSettings.
        __BuildControl__control108(__ctrl.Selecting)
        __BuildControl__control109(__ctrl.Resizing)
    End Sub

    ''' <summary>
    ''' The filter menu collapses with an OutQuint easing over 200 milliseconds.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control111(ByVal __ctrl As AnimationSettings)
        __ctrl.Type = AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    ''' <summary>
    ''' The filter menu uses the same Metro skin as the grid.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control110(ByVal __ctrl As GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        __BuildControl__control111(__ctrl.CollapseAnimation)
    End Sub

    ''' <summary>
    ''' Builds the documents grid and stores it in RadGrid1 before configuring it, so page code can
    ''' reach it. Paging shows 10 rows per page, which matches the "Reset to 10 Records" item.
    ''' AutoGenerateColumns False means only the columns added by __BuildControl__control71 appear.
    ''' EnableLinqExpressions False keeps the grid's filter expressions from being built as LINQ
    ''' expressions.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As RadGrid
        Dim grid As New RadGrid()
        Me.RadGrid1 = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RadGrid1"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.Skin = "Metro"
        grid.AutoGenerateColumns = False
        CType(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        grid.PageSize = 10
        grid.ShowStatusBar = True
        grid.EnableLinqExpressions = False
        ' The master table view is configured first and receives the columns; grouping, client
        ' settings and the filter menu follow.
        __BuildControl__control70(grid.MasterTableView)
        __BuildControl__control106(grid.GroupingSettings)
        __BuildControl__control107(grid.ClientSettings)
        __BuildControl__control110(grid.FilterMenu)
        Me.__PageInspector_SetTraceData(New Object() {grid, Nothing, 22667, 9499, False})
        Return grid
    End Function

    ''' <summary>
    ''' Whitespace rendered after the grid inside the panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    " & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32166, 100, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the RadAjaxPanel around the grid and stores it in DocumentsPanel. Grid postbacks such
    ''' as paging, sorting, filtering and column reordering then refresh only the panel's content.
    ''' Children render in the order added: leading text, the grid, trailing text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDocumentsPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        Me.DocumentsPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "DocumentsPanel"
        Dim leadLiteral As LiteralControl = __BuildControl__control69()
        Dim grid As RadGrid
        Dim trailLiteral As LiteralControl
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(leadLiteral)
        grid = __BuildControlRadGrid1()
        parser.AddParsedSubObject(grid)
        trailLiteral = __BuildControl__control112()
        parser.AddParsedSubObject(trailLiteral)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 22557, 9732, False})
        Return panel
    End Function

    ''' <summary>
    ''' Opens a div with an 8 px top margin and a 10 px bottom margin. Markup added after this
    ''' literal renders inside that div until it is closed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As LiteralControl
        Dim literal As New LiteralControl("     " & vbCrLf & "                                               " & vbCrLf & "                                                <div style=""margin-top: 8px; margin-bottom: 10px;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32289, 209, True})
        Return literal
    End Function

    ''' <summary>
    ''' Visible text of the add link.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As LiteralControl
        Dim literal As New LiteralControl("Add Document")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32635, 12, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the "Add Document" link and stores it in AddButton. CausesValidation False keeps page
    ''' validators from running. The click calls AddNewDocument and returns false, so the LinkButton
    ''' never posts back.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAddButton() As LinkButton
        Dim button As New LinkButton()
        Me.AddButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AddButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.OnClientClick = "AddNewDocument(); return false;"
        Dim textLiteral As LiteralControl = __BuildControl__control114()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(textLiteral)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 32498, 166, False})
        Return button
    End Function

    ''' <summary>
    ''' Whitespace between page elements.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32664, 54, True})
        Return literal
    End Function

    ''' <summary>
    ''' Whitespace between page elements.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32779, 58, True})
        Return literal
    End Function

    ''' <summary>
    ''' Prompt item shown in italics. It sets only Text and has no Value, unlike the action items
    ''' below.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Grid Layout Actions..."
        item.Font.Italic = True
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 33137, 76, False})
        Return item
    End Function

    ''' <summary>
    ''' The "Save" value identifies the save-layout action for whatever reads the combo box's
    ''' selected value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Grid Layout"
        item.Value = "Save"
        item.ImageUrl = "/images/black-save-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 33279, 101, False})
        Return item
    End Function

    ''' <summary>
    ''' The value carries the record count as text, here "10", the grid's default PageSize.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 10 Records"
        item.Value = "10"
        item.ImageUrl = "/images/black-bars-10-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 33446, 105, False})
        Return item
    End Function

    ''' <summary>
    ''' Same pattern as the 10-record item, with value "20".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 20 Records"
        item.Value = "20"
        item.ImageUrl = "/images/black-bars-20-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 33617, 105, False})
        Return item
    End Function

    ''' <summary>
    ''' Same pattern as the 10-record item, with value "30".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 30 Records"
        item.Value = "30"
        item.ImageUrl = "/images/black-bars-30-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 33788, 105, False})
        Return item
    End Function
End Class
End Namespace
