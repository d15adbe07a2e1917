Namespace ASP
Partial Public Class hosts_host_aspx
    Inherits Global.hosts_host

    '''<summary>
    '''__BuildControl__control123 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ' Applies the page's style sheet theme skin before any property below is set, so each
        ' value assigned afterwards overrides what the skin gives. Moving this call after the
        ' assignments would let the skin's values replace them instead.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' GridActionsComboBox_SelectedIndexChanged switches on the item's Value, never on its
        ' Text, so this caption can be reworded without changing what the item does.
        __ctrl.Text = "Reset to 40 Records"
        ' Value "40" falls in the handler's "10" to "50" case. Paging is turned on, PageSize
        ' becomes 40, the grid goes back to its first page and is rebound, and the combo is then
        ' set back to index 0. A value outside the handler's cases would do nothing but that
        ' reset.
        __ctrl.Value = "40"
        ' A path starting with "/" is taken from the site root as written, while the "~/" paths
        ' further down are resolved against the application root.
        __ctrl.ImageUrl = "/images/black-bars-40-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33959, 105, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control124 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 50 Records"
        ' This is the same case as "40", with 50 rows a page. A grid of 120 rows then shows pages
        ' of 50, 50 and 20, starting again from the first page because the handler resets
        ' CurrentPageIndex to 0.
        __ctrl.Value = "50"
        __ctrl.ImageUrl = "/images/black-bars-50-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34130, 105, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control125 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to All Records"
        ' Value "0" is the handler's own case: paging is switched off and the grid is rebound with
        ' every row. A later Save stores page size 0 through If(grid.AllowPaging, grid.PageSize,
        ' 0), and RestoreGridLayout reads 0 as paging off, so "0" means all rows in every place
        ' that uses it.
        __ctrl.Value = "0"
        __ctrl.ImageUrl = "/images/black-bars-all-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34301, 106, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control117 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control117(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        ' Items get their indexes in the order of these Add calls. The first item added is index
        ' 0, which the handler selects again after every action, so whatever is built first is
        ' what the combo shows between actions.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control118()

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control119()

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control120()

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control121()

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control122()

        __ctrl.Add(__ctrl5)

        ' With eight items added in this order, "Reset to 40 Records" lands at index 5, the 50-row
        ' item at 6 and the all-rows item at 7. Reordering these calls changes the indexes but not
        ' the actions, which go by Value.
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control123()

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control124()

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control125()

        __ctrl.Add(__ctrl8)

    End Sub

    '''<summary>
    '''__BuildControlGridActionsComboBox builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGridActionsComboBox() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        ' In Visual Basic a Handles clause attaches through the field it names, so assigning the
        ' new combo to GridActionsComboBox is what connects its SelectedIndexChanged event to
        ' GridActionsComboBox_SelectedIndexChanged. That handler also compares its sender with
        ' this field: it drives RadGrid1, the documents grid, only when they match, and RadGrid2
        ' for any other sender.
        Me.GridActionsComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GridActionsComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(160, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Telerik calls the client-side function of this name in the browser while the selection
        ' is changing, before the postback that AutoPostBack starts. The name has to match a
        ' script function available to the page.
        __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        ' The postback starts as soon as an item is chosen. Otherwise the server handler would see
        ' the new selection only on some later postback, and the page-size actions would not take
        ' effect when picked.
        __ctrl.AutoPostBack = True
        ' The items are built straight into the combo's Items collection, in the order control117
        ' adds them.
        Me.__BuildControl__control117(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32837, 1720, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control126 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control126() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace between tags in the markup is kept as its own literal control, so the
        ' rendered HTML keeps the same line breaks and indentation.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34557, 54, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlGridActions builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGridActions() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' This field is how the page's code reaches the div. It is set only when the dock's
        ' content template is instantiated, because this builder runs from inside that template.
        Me.GridActions = __ctrl
        __ctrl.ID = "GridActions"
        ' display:inline keeps the grid-action combo on the same line as the content just before
        ' it in Documents_Div, such as the add button, instead of starting a new block.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
        ' AddParsedSubObject appends each child in markup order, so the combo renders between its
        ' two whitespace literals. Swapping these calls would change the rendered order.
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control116()

        parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlGridActionsComboBox()

        parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control126()

        parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32718, 1899, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control127 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control127() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The closing tag in this text ends a div that an earlier literal opened as plain text.
        ' Fragments like this carry only halves of elements, so an edit to one has to keep its
        ' pair balanced.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                </div>" & vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34617, 102, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlDocuments_Div builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDocuments_Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' The documents section is gathered in this div: the image and literals, DocumentsPanel,
        ' AddButton and the GridActions combo. The dock's content template places it inside
        ' DocumentsDock.
        Me.Documents_Div = __ctrl
        ' Controls created inside the dock's content template get this page set as their template
        ' control here, as the top-level literals of that template also do.
        __ctrl.TemplateControl = Me
        __ctrl.ID = "Documents_Div"
        ' break-all lets long unbroken text in this section, such as document names or link
        ' addresses, wrap at any character instead of widening the dock.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control67()

        parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage2()

        parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control68()

        parser.AddParsedSubObject(__ctrl3)

        ' DocumentsPanel is a Telerik Ajax panel, so postbacks from controls inside it can refresh
        ' just that region instead of the whole page.
        Dim __ctrl4 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlDocumentsPanel()

        parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control113()

        parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlAddButton()

        parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control115()

        parser.AddParsedSubObject(__ctrl7)

        ' The grid actions are added after the add button and, being inline, render beside it.
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGridActions()

        parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control127()

        parser.AddParsedSubObject(__ctrl9)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21895, 12830, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control128 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control128() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")

        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34725, 42, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control65 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control65(ByVal __ctrl As Global.System.Web.UI.Control)

        ' This runs when DocumentsDock instantiates its content template, with the dock's content
        ' container as __ctrl. Everything built from here, down to the grid-action combo, becomes
        ' part of that container.
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control66()

        parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlDocuments_Div()

        parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control128()

        parser.AddParsedSubObject(__ctrl3)

    End Sub

    '''<summary>
    '''__BuildControlDocumentsDock builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDocumentsDock() As Global.Telerik.Web.UI.RadDock

        Dim __ctrl As Global.Telerik.Web.UI.RadDock

        __ctrl = New Global.Telerik.Web.UI.RadDock

        Me.DocumentsDock = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The dock's content is not built together with the dock. control65 runs when the template
        ' is instantiated into the dock's content container, and only then are Documents_Div, the
        ' combo and their fields created.
        __ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control65)
        __ctrl.ID = "DocumentsDock"
        __ctrl.Title = "Recent Passwords"
        ' A width of 100 percent makes the dock as wide as the zone holding it.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ' Docked mode keeps the dock inside a zone instead of floating over the page.
        __ctrl.DockMode = Global.Telerik.Web.UI.DockMode.Docked
        ' With no handle here and no default commands on the next line, the dock shows neither a
        ' drag handle nor its command buttons, such as close or collapse.
        __ctrl.DockHandle = Global.Telerik.Web.UI.DockHandle.None
        __ctrl.DefaultCommands = Global.Telerik.Web.UI.Dock.DefaultCommands.None
        ' These are the zones this dock may be placed in. Zone3, where it is created, is among
        ' them, along with Zone1, which shares its table cell.
        __ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4"}
        __ctrl.CssClass = "rdDisabled"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: 0px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21560, 13281, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control64 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control64(ByVal __ctrl As Global.System.Web.UI.ControlCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadDock = Me.__BuildControlDocumentsDock()

        ' This is the only child control64 adds, so Zone3 holds the documents dock and nothing
        ' else from this builder.
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControlZone3 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlZone3() As Global.Telerik.Web.UI.RadDockZone

        Dim __ctrl As Global.Telerik.Web.UI.RadDockZone

        __ctrl = New Global.Telerik.Web.UI.RadDockZone

        Me.Zone3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Zone3"
        ' Vertical orientation stacks the zone's docks one above another.
        __ctrl.Orientation = Global.System.Web.UI.WebControls.Orientation.Vertical
        ' EnableAnimation is set as a string attribute through the attribute accessor, not through
        ' a typed property.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("EnableAnimation", "true")
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        ' The !important flag makes this z-index win over other rules for the zone that lack the
        ' flag.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "z-index: 30 !important;")
        Me.__BuildControl__control64(__ctrl.Controls)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21282, 13615, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control129 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control129() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34897, 30, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlRadDockColumn1 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadDockColumn1() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        ' This table cell holds Zone1 and then Zone3, so the documents dock renders below whatever
        ' Zone1 holds.
        Me.RadDockColumn1 = __ctrl
        __ctrl.ID = "RadDockColumn1"
        ' Top alignment starts both zones at the top of the cell even when another cell in the
        ' same row is taller.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control40()

        parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadDockZone = Me.__BuildControlZone1()

        parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control63()

        parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadDockZone = Me.__BuildControlZone3()

        parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control129()

        parser.AddParsedSubObject(__ctrl5)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14630, 20302, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control130 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control130() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34932, 32, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control131 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control131() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35032, 34, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control134 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control134() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")

        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35614, 46, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control135 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control135() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This opens the Host Properties fieldset and the two-level table that lays out caption
        ' and value rows. The innermost caption cell is left open, so Label12 and the fragments
        ' after it fill it. Its 135-pixel width sets the caption column.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                " & vbCrLf & _
            "                                                <fieldset style=""width: 100%; min-height: 180px; padding: 0;"">" & vbCrLf & _
            "                                                    <legend class=""title"" style=""margin-left: 10px;"">Host Properties</legend>" & vbCrLf & vbCrLf & _
            "                                                    <div style=""padding: 5px 10px 5px 10px;"">" & vbCrLf & vbCrLf & _
            "                                                        <table style=""border: 0; padding: 0px;"">" & vbCrLf & _
            "                                                            <tr>" & vbCrLf & _
            "                                                                <td style=""vertical-align: top; width: 50%;"">" & vbCrLf & _
            "                                                                    <table style=""border: 0; padding: 0px;"">" & vbCrLf & _
            "                                                                        <tr>" & vbCrLf & _
            "                                                                            <td style=""height: 20px; width: 135px;"">" & vbCrLf & _
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35735, 1051, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabel12 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel12() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label12 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label12"
        __ctrl.Text = "Site Location"
        ' Captions like this are fixed black text. Only value labels such as SiteLocation and
        ' HostName are filled in by ShowHost.
        __ctrl.ForeColor = Global.System.Drawing.Color.Black
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36786, 90, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control136 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control136() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This ends the caption cell with the colon after "Site Location" and opens the value cell
        ' where the sites image and the SiteLocation label follow.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                : </td>" & vbCrLf & _
            "                                                                            <td style=""height: 20px;"">" & vbCrLf & _
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36876, 275, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlSitesImage builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSitesImage() As Global.System.Web.UI.WebControls.ImageButton

        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton

        Me.SitesImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SitesImage"
        ' The "~/" prefix is resolved against the application root when the button renders.
        __ctrl.ImageUrl = "~/images/black-building-16.png"
        ' Clicking this image button posts back without running the page's validators.
        __ctrl.CausesValidation = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 3px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37151, 142, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control137 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control137() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' A non-breaking space between the sites image and the site location label keeps the two
        ' from wrapping apart.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                                                                             ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37293, 85, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlSiteLocation builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSiteLocation() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.SiteLocation = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' ShowHost fills this label by reading Host(field.ID), so the ID must stay equal to the
        ' SiteLocation column of Hosts. Its encoded text is then copied to SiteLocation2, which is
        ' why ShowHost fills it before that copy. Page_Load's Remote Site Locations check reads
        ' the row, not this label.
        __ctrl.ID = "SiteLocation"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37378, 56, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control138 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control138() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This closes the site-location row and opens the next caption cell. Its min-width keeps
        ' later captions at least 135 pixels wide, matching the first row.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                            </td>" & vbCrLf & _
            "                                                                        </tr>" & vbCrLf & _
            "                                                                        <tr>" & vbCrLf & _
            "                                                                            <td style=""height: 20px; min-width: 135px; vertical-align: top;"">" & vbCrLf & _
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37434, 465, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabel1 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label1"
        __ctrl.Text = "Host Name"
        __ctrl.ForeColor = Global.System.Drawing.Color.Black
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37899, 85, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control139 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control139() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The colon ends the "Host Name" caption. Top alignment in both cells keeps caption and
        ' value level when the value runs over more than one line.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                : " & vbCrLf & _
            "                                                                            </td>" & vbCrLf & _
            "                                                                            <td style=""height: 20px; vertical-align: top;"">" & vbCrLf & _
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37984, 374, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlHostName builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHostName() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.HostName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' This is the same lookup as SiteLocation: ShowHost reads Host("HostName") through this
        ' ID. TitleLabel receives the same encoded name from a line of its own.
        __ctrl.ID = "HostName"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38358, 52, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control140 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control140() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38410, 82, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlNotesImage builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNotesImage() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.NotesImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' RadToolTip1 targets this image by its ID. ShowHost makes the image visible only when the
        ' host's Notes are not empty, so for a host without notes neither the image nor the
        ' tooltip's target is rendered.
        __ctrl.ID = "NotesImage"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/black-alert-16.png"
        ' The image is shown at 14 by 14 pixels, whatever the image file's own size.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(14, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(14, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38492, 166, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control141 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control141() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38658, 82, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlRadToolTip1 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadToolTip1() As Global.Telerik.Web.UI.RadToolTip

        Dim __ctrl As Global.Telerik.Web.UI.RadToolTip

        __ctrl = New Global.Telerik.Web.UI.RadToolTip

        Me.RadToolTip1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadToolTip1"
        ' This string must equal NotesImage's ID, because the tooltip finds its target by this
        ' string and not through the field. Renaming one without the other leaves the tooltip
        ' unattached.
        __ctrl.TargetControlID = "NotesImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element
        ' Together with Element on the line above, this places the tooltip against the image
        ' itself, centred below it.
        __ctrl.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        ' A sticky tooltip stays open while the pointer moves onto it, so the Notes text that
        ' ShowHost encodes into it can be read or selected.
        __ctrl.Sticky = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38740, 200, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control142 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control142() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This closes the host-name row and opens the caption cell of the permalink row.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                            </td>" & vbCrLf & _
            "                                                                        </tr>" & vbCrLf & _
            "                                                                        <tr>" & vbCrLf & _
            "                                                                            <td style=""height: 20px; min-width: 135px; vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38940, 383, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabel3 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label3"
        __ctrl.Text = "Permalink"
        __ctrl.ForeColor = Global.System.Drawing.Color.Black
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39323, 85, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control143 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control143() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' After the colon, the value cell holds its own one-row table with no padding or spacing,
        ' and Permalink fills that table's first cell.
        __ctrl = New Global.System.Web.UI.LiteralControl(" : " & vbCrLf & _
            "                                                                            </td>" & vbCrLf & _
            "                                                                            <td style=""height: 20px; vertical-align: top;"">" & vbCrLf & _
            "                                                                                <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & _
            "                                                                                    <tr>" & vbCrLf & _
            "                                                                                        <td>")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39408, 516, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlPermalink builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPermalink() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Permalink = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' ShowHost sets this text to the request's path without its query, followed by "?HostID="
        ' and the host's number. For HostID 7, any other query parameters are dropped and only
        ' ?HostID=7 follows the path. A Label writes its Text into the page as markup, which is
        ' why ShowHost encodes the text first.
        __ctrl.ID = "Permalink"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39924, 53, False})
        Return __ctrl

    End Function

End Class
End Namespace
