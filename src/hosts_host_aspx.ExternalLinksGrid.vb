' Builds the external-links part of the host page: a Telerik RadGrid inside a RadAjaxPanel, then
' an Add Link button and a combo box of grid layout actions. Parent builders call child builders
' and attach the results with AddParsedSubObject or a collection's Add, so the order of those
' calls is the render order. The URL and Description template columns are built again for every
' grid row, and their DataBinding handlers read URL, Description and LinkID from that row and
' write HTML-encoded text into literal slots. The builders for RadGrid2, ExternalLinksPanel,
' AddLinkButton, GridActionsComboBox2 and GridActions2 also store each control in the page field
' of the same name.
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class hosts_host_aspx
    Inherits Global.hosts_host

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As DataBoundLiteralControl
        ' Three static strings and two data-bound slots. They render interleaved as static 0, slot
        ' 0, static 1, slot 1, static 2, which gives one anchor whose script argument is slot 0
        ' and whose visible text is slot 1.
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                                    <a href=""javascript: MM_openBrWindow('")
        literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                                        ")
        literal.SetStaticString(2, "</a>" & vbCrLf & "                                                                ")
        ' The slots stay empty until the row is data-bound; the handler fills both from the row's
        ' URL field.
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control194
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 57338, 527, False})
        Return literal
    End Function

    Public Sub __DataBind__control194(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' The binding container is the grid row, and its DataItem is the record read for the link
        ' text. Eval reads the same field through the page's current data-binding context.
        container = CType(target.BindingContainer, GridItem)
        ' Slot 0 sits inside the href, between MM_openBrWindow(' and '). The browser HTML-decodes the
        ' href and then URL-decodes the javascript: link, so the URL is escaped as a script string,
        ' with % as %25, before it is HTML-encoded.
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(HttpUtility.JavaScriptStringEncode(Convert.ToString(Eval("URL"), CultureInfo.CurrentCulture)).Replace("%", "%25")), CultureInfo.CurrentCulture))
        ' A DBNull URL gives an empty string from ToString, so it takes the &nbsp; branch and the
        ' cell keeps a visible link. IIf is an ordinary function, so both branches, including
        ' Eval("URL"), are evaluated for every row.
        target.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("URL"))), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control193(ByVal __ctrl As Control)
        ' This runs once for each row that instantiates the template, so every row gets its own
        ' literal and its own DataBinding handler.
        Dim literal As DataBoundLiteralControl = __BuildControl__control194()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        ' The template is instantiated per row through __BuildControl__control193. With Nothing as
        ' the second argument, no values are extracted from the template for two-way binding.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control193), Nothing)
        column.UniqueName = "URL"
        ' Filtering and sorting use DataField and SortExpression, not the anchor markup. The
        ' Contains filter therefore matches on the raw URL text.
        column.DataField = "URL"
        column.SortExpression = "URL"
        column.HeaderText = "URL"
        column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Left
        ' Typing in the column's filter box posts back immediately, without a separate filter
        ' button.
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 58402, 66, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As DataBoundLiteralControl
        ' The single static string is never set, so the control renders only the encoded
        ' description placed in slot 0.
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control199
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 58669, 49, False})
        Return literal
    End Function

    Public Sub __DataBind__control199(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, GridItem)
        ' Description is HTML-encoded because it becomes the inner text of the row's link button.
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Eval("Description")), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        ' Every row reuses the ID LinkButton1. The grid row acts as the naming container, which
        ' keeps the rendered client IDs distinct.
        button.ID = "LinkButton1"
        button.CssClass = "GridHyperlink"
        ' Returning false stops the LinkButton's own postback. A click only calls
        ' initiateOpenDocument with this row's client id.
        button.OnClientClick = "initiateOpenDocument(this.id); return false;"
        Dim literal As DataBoundLiteralControl = __BuildControl__control199()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' The button's own DataBinding runs before its child literal is bound, so the hiddenValues
        ' attribute is set first, then the text.
        AddHandler button.DataBinding, AddressOf Me.__DataBinding__control198
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 58468, 267, False})
        Return button
    End Function

    Public Sub __DataBinding__control198(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As WebControls.LinkButton = CType(sender, WebControls.LinkButton)
        container = CType(target.BindingContainer, GridItem)
        ' The attribute is the row's LinkID followed by ¿ and an empty second part; a LinkID of 42
        ' gives 42¿. IAttributeAccessor renders it as a plain HTML attribute that client script
        ' can read.
        CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}", Eval("LinkID"), ""), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As LiteralControl
        Dim literal As New LiteralControl("                                        " & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 58735, 106, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control196(ByVal __ctrl As Control)
        Dim leadingLiteral As LiteralControl = __BuildControl__control197()
        Dim button As WebControls.LinkButton
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        ' Children render in the order added: whitespace, then the button, then whitespace.
        parser.AddParsedSubObject(leadingLiteral)
        button = __BuildControl__control198()
        parser.AddParsedSubObject(button)
        trailingLiteral = __BuildControl__control200()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control196), Nothing)
        column.DataField = "Description"
        column.UniqueName = "Description"
        column.SortExpression = "Description"
        column.HeaderText = "Description"
        ' Declaring String lets the column's filter apply the Contains function to text.
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control177(ByVal __ctrl As GridColumnCollection)
        Dim column1 As GridTemplateColumn = __BuildControl__control178()
        __ctrl.Add(column1)
        Dim column2 As GridTemplateColumn = __BuildControl__control188()
        __ctrl.Add(column2)
        Dim urlColumn As GridTemplateColumn = __BuildControl__control192()
        __ctrl.Add(urlColumn)
        Dim descriptionColumn As GridTemplateColumn = __BuildControl__control195()
        __ctrl.Add(descriptionColumn)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control176(ByVal __ctrl As GridTableView)
        ' LinkID and Description are kept for every row on the server. ClientDataKeyNames also
        ' exposes the same two keys to client-side grid script.
        __ctrl.DataKeyNames = New String() {"LinkID", "Description"}
        __ctrl.ClientDataKeyNames = New String() {"LinkID", "Description"}
        ' With the Next/Prev pager mode, only previous and next links are shown, with no
        ' page-number buttons.
        __ctrl.PagerStyle.Mode = GridPagerMode.NextPrev
        __BuildControl__control177(__ctrl.Columns)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control201(ByVal __ctrl As GridGroupingSettings)
        ' In RadGrid this setting also makes filtering ignore case, so a Contains filter of abc
        ' matches ABC.
        __ctrl.CaseSensitive = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control203(ByVal __ctrl As GridSelecting)
        ' Rows are not selected by clicking, so a click on a row only reaches the links inside it.
        __ctrl.AllowRowSelect = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control204(ByVal __ctrl As GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        ' Columns can be resized and fitted, but the grid keeps its own width, and cell content is
        ' not clipped during a resize.
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control202(ByVal __ctrl As GridClientSettings)
        __ctrl.AllowColumnsReorder = True
        ' Column drag-and-drop is allowed, but the new order is applied on the server rather than
        ' only on the client. The Reorder method shifts the columns in between instead of swapping
        ' two columns.
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        __BuildControl__control203(__ctrl.Selecting)
        __BuildControl__control204(__ctrl.Resizing)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control206(ByVal __ctrl As AnimationSettings)
        __ctrl.Type = AnimationType.OutQuint
        ' The filter menu collapses with an OutQuint easing over 200 milliseconds.
        __ctrl.Duration = 200
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control205(ByVal __ctrl As GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        __BuildControl__control206(__ctrl.CollapseAnimation)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid2() As RadGrid
        Dim grid As New RadGrid()
        ' The field is assigned before the grid is configured, so the page's own code reaches this
        ' same instance.
        RadGrid2 = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RadGrid2"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.Skin = "Metro"
        grid.AutoGenerateColumns = False
        ' This is rendered as a plain HTML attribute. Actual column resizing is controlled by
        ' ClientSettings.Resizing, set in __BuildControl__control204.
        CType(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        ' The grid starts with 10 rows per page, the same count as the first Reset item in the
        ' actions combo box.
        grid.PageSize = 10
        grid.ShowStatusBar = True
        grid.EnableLinqExpressions = False
        ' The master table view gets its keys, pager and columns here. Grouping, client and
        ' filter-menu settings are then applied to the same grid.
        __BuildControl__control176(grid.MasterTableView)
        __BuildControl__control201(grid.GroupingSettings)
        __BuildControl__control202(grid.ClientSettings)
        __BuildControl__control205(grid.FilterMenu)
        Me.__PageInspector_SetTraceData(New Object() {grid, Nothing, 53371, 6832, False})
        Return grid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 60203, 50, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExternalLinksPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        ' Postbacks from controls inside a RadAjaxPanel, such as paging, sorting and filtering,
        ' are sent as AJAX requests that refresh only this panel.
        ExternalLinksPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "ExternalLinksPanel"
        Dim leadingLiteral As LiteralControl = __BuildControl__control175()
        Dim grid As RadGrid
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(leadingLiteral)
        grid = __BuildControlRadGrid2()
        ' The grid is placed between two whitespace literals, in that order, inside the panel.
        parser.AddParsedSubObject(grid)
        trailingLiteral = __BuildControl__control207()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 53256, 7020, False})
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As LiteralControl
        ' This opens a div with vertical margins. The literal from __BuildControl__control222
        ' closes it.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                                 <div style=""margin-top: 8px; margin-bottom: 10px;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 60276, 158, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As LiteralControl
        Dim literal As New LiteralControl("Add Link")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 60579, 8, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAddLinkButton() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        AddLinkButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AddLinkButton"
        button.CssClass = "stLink"
        ' The click never posts back: validation is skipped, and the client script returns false
        ' after calling AddNewExternalLink.
        button.CausesValidation = False
        button.OnClientClick = "AddNewExternalLink(); return false;"
        Dim literal As LiteralControl = __BuildControl__control209()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 60434, 170, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As LiteralControl
        ' This renders a non-breaking " | " separator between the Add Link button and the actions
        ' box.
        Dim literal As New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 60604, 67, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 60733, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' This item has no Value and is styled italic, so it serves as a prompt rather than an
        ' action.
        item.Text = "Grid Layout Actions..."
        item.Font.Italic = True
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 61092, 76, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Grid Layout"
        item.Value = "Save"
        item.ImageUrl = "/images/black-save-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 61234, 101, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 10 Records"
        item.Value = "10"
        item.ImageUrl = "/images/black-bars-10-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 61401, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 20 Records"
        item.Value = "20"
        item.ImageUrl = "/images/black-bars-20-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 61572, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 30 Records"
        item.Value = "30"
        item.ImageUrl = "/images/black-bars-30-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 61743, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 40 Records"
        item.Value = "40"
        item.ImageUrl = "/images/black-bars-40-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 61914, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 50 Records"
        item.Value = "50"
        item.ImageUrl = "/images/black-bars-50-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 62085, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to All Records"
        ' Unlike the other Reset items, whose values equal their row counts, the All item's value
        ' is 0.
        item.Value = "0"
        item.ImageUrl = "/images/black-bars-all-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 62256, 106, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control212(ByVal __ctrl As RadComboBoxItemCollection)
        ' Items appear in the order added, with the prompt first, then Save, then the Reset items
        ' from 10 to 50 and All.
        Dim headerItem As RadComboBoxItem = __BuildControl__control213()
        __ctrl.Add(headerItem)
        Dim saveItem As RadComboBoxItem = __BuildControl__control214()
        __ctrl.Add(saveItem)
        Dim reset10Item As RadComboBoxItem = __BuildControl__control215()
        __ctrl.Add(reset10Item)
        Dim reset20Item As RadComboBoxItem = __BuildControl__control216()
        __ctrl.Add(reset20Item)
        Dim reset30Item As RadComboBoxItem = __BuildControl__control217()
        __ctrl.Add(reset30Item)
        Dim reset40Item As RadComboBoxItem = __BuildControl__control218()
        __ctrl.Add(reset40Item)
        Dim reset50Item As RadComboBoxItem = __BuildControl__control219()
        __ctrl.Add(reset50Item)
        Dim resetAllItem As RadComboBoxItem = __BuildControl__control220()
        __ctrl.Add(resetAllItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox2() As RadComboBox
        Dim combo As New RadComboBox()
        GridActionsComboBox2 = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "GridActionsComboBox2"
        combo.Skin = "Metro"
        combo.Width = New WebControls.Unit(160.0R, WebControls.UnitType.Pixel)
        ' The client handler GridActionsIndexChanging runs before the selection changes. With
        ' AutoPostBack on, a completed selection change then posts back to the server.
        combo.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        combo.AutoPostBack = True
        __BuildControl__control212(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 60791, 1721, False})
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 62512, 54, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActions2() As HtmlControls.HtmlGenericControl
        Dim container As New HtmlControls.HtmlGenericControl("div")
        GridActions2 = container
        container.ID = "GridActions2"
        ' Inline display keeps the actions box on the same line as the Add Link button and the
        ' separator.
        CType(container, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim leadingLiteral As LiteralControl = __BuildControl__control211()
        Dim combo As RadComboBox
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(leadingLiteral)
        combo = __BuildControlGridActionsComboBox2()
        parser.AddParsedSubObject(combo)
        trailingLiteral = __BuildControl__control221()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 60671, 1901, False})
        Return container
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As LiteralControl
        ' This closes the div opened by the literal from __BuildControl__control208.
        Dim literal As New LiteralControl(vbCrLf & "                                                </div>" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 62572, 102, True})
        Return literal
    End Function

End Class
End Namespace
