Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class hosts_host_aspx
        Inherits Global.hosts_host

        ''' <summary>
        ''' Builds the div that holds the remote-session details and stores it in the
        ''' RemoteSessions_Div field. It is called from __BuildControl__control42, the dock's
        ''' content template, so it runs when that template is instantiated rather than when the
        ''' zone is created.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRemoteSessions_Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ' The field is assigned before any child is attached, so page code gets a typed
            ' reference to this div as soon as the template has run.
            RemoteSessions_Div = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "RemoteSessions_Div"
            ' word-break: break-all lets long unbroken text wrap at any character inside the div
            ' instead of stretching the 100%-wide dock.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
            Dim parser As IParserAccessor = ctrl
            ' Children are appended in call order and render in that order. The whitespace
            ' literals interleave with Label2, ImageButton1, SiteLocation2, RemoteConnectionType,
            ' RemoteConnectionPort, LinkedCredImage, CredentialsFound, AddCredButton,
            ' TotalSessions and the two session buttons, so moving one call moves that element on
            ' the page.
            parser.AddParsedSubObject(Me.__BuildControl__control44())
            parser.AddParsedSubObject(Me.__BuildControlLabel2())
            parser.AddParsedSubObject(Me.__BuildControl__control45())
            parser.AddParsedSubObject(Me.__BuildControlImageButton1())
            parser.AddParsedSubObject(Me.__BuildControl__control46())
            parser.AddParsedSubObject(Me.__BuildControlSiteLocation2())
            parser.AddParsedSubObject(Me.__BuildControl__control47())
            parser.AddParsedSubObject(Me.__BuildControlLabel26())
            parser.AddParsedSubObject(Me.__BuildControl__control48())
            parser.AddParsedSubObject(Me.__BuildControlRemoteConnectionType())
            parser.AddParsedSubObject(Me.__BuildControl__control49())
            parser.AddParsedSubObject(Me.__BuildControlRemoteConnectionPort())
            parser.AddParsedSubObject(Me.__BuildControl__control50())
            parser.AddParsedSubObject(Me.__BuildControlLabel27())
            parser.AddParsedSubObject(Me.__BuildControl__control51())
            parser.AddParsedSubObject(Me.__BuildControlLinkedCredImage())
            parser.AddParsedSubObject(Me.__BuildControl__control52())
            parser.AddParsedSubObject(Me.__BuildControlCredentialsFound())
            parser.AddParsedSubObject(Me.__BuildControl__control53())
            parser.AddParsedSubObject(Me.__BuildControlAddCredButton())
            parser.AddParsedSubObject(Me.__BuildControl__control55())
            parser.AddParsedSubObject(Me.__BuildControlLabel28())
            parser.AddParsedSubObject(Me.__BuildControl__control56())
            parser.AddParsedSubObject(Me.__BuildControlTotalSessions())
            parser.AddParsedSubObject(Me.__BuildControl__control57())
            parser.AddParsedSubObject(Me.__BuildControlRemoteSessionButton())
            parser.AddParsedSubObject(Me.__BuildControl__control59())
            parser.AddParsedSubObject(Me.__BuildControlManualRemoteSessionButton())
            parser.AddParsedSubObject(Me.__BuildControl__control61())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15325, 5669, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                        ")
            ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20994, 42, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Content template for RemoteSessionsDock. It places RemoteSessions_Div between two
        ''' whitespace literals inside whatever container the dock passes in as __ctrl.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control42(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control43())
            parser.AddParsedSubObject(Me.__BuildControlRemoteSessions_Div())
            parser.AddParsedSubObject(Me.__BuildControl__control62())
        End Sub

        ''' <summary>
        ''' Creates the dock that frames the remote-session panel and stores it in
        ''' RemoteSessionsDock. Its content is not built here; the CompiledTemplateBuilder defers it
        ''' to __BuildControl__control42 until the dock instantiates its template.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRemoteSessionsDock() As Global.Telerik.Web.UI.RadDock
            Dim ctrl As New Global.Telerik.Web.UI.RadDock()
            RemoteSessionsDock = ctrl
            ' ApplyStyleSheetSkin runs before the properties below are assigned, so those explicit
            ' settings take precedence over skin values for the same properties.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control42))
            ctrl.ID = "RemoteSessionsDock"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ' Docked mode, no dock handle and no default commands keep the dock in its zone
            ' without a drag handle or title-bar command buttons.
            ctrl.DockMode = Global.Telerik.Web.UI.DockMode.Docked
            ctrl.DockHandle = Global.Telerik.Web.UI.DockHandle.None
            ctrl.DefaultCommands = Global.Telerik.Web.UI.Dock.DefaultCommands.None
            ' AllowedZones lists the zone IDs the dock may occupy. Zone1 is created in this file,
            ' so renaming a zone means updating this list too.
            ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4"}
            ' The rdDisabled class and the zero border are set after ApplyStyleSheetSkin, so they
            ' override skin styling for this dock.
            ctrl.CssClass = "rdDisabled"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "border: 0px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15010, 6100, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the remote-sessions dock as the only child of the zone's control collection;
        ''' __BuildControlZone1 passes its Controls in here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control41(__ctrl As ControlCollection)
            __ctrl.Add(Me.__BuildControlRemoteSessionsDock())
        End Sub

        ''' <summary>
        ''' Creates Zone1, stores it in the Zone1 field and fills it through
        ''' __BuildControl__control41. Building this zone therefore also builds the dock, but not
        ''' the dock's contents, which wait for the content template.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlZone1() As Global.Telerik.Web.UI.RadDockZone
            Dim ctrl As New Global.Telerik.Web.UI.RadDockZone()
            Zone1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Zone1"
            ctrl.Orientation = Global.System.Web.UI.WebControls.Orientation.Vertical
            ' EnableAnimation is passed as a string through the attribute accessor rather than
            ' through a typed property.
            CType(ctrl, IAttributeAccessor).SetAttribute("EnableAnimation", "true")
            ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
            ' The !important flag lets this z-index outrank non-important z-index rules from
            ' stylesheets. The row action menu built further down uses z-index 10.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "z-index: 30 !important;")
            Me.__BuildControl__control41(ctrl.Controls)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14732, 6434, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Static markup: two &lt;br /&gt; tags with surrounding whitespace, written to the
        ''' response as-is.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control63() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                <br /><br />" & vbCrLf & vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21166, 116, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control66() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                            ")
            ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21849, 46, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Opens two nested header divs that this literal leaves open. The markup is balanced only
        ''' if the parent adds this literal, then Image2, then __BuildControl__control68, in that
        ''' order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control67() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                <div class=""homePageTitle"" style=""height: 32px;"">" & vbCrLf & "                                                    <div class=""HomePageHeader"" style=""height: 27px !important; padding-top: 5px;"">" & vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21965, 286, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Header icon with a fixed URL and baseline alignment, stored in the Image2 field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As New Global.System.Web.UI.WebControls.Image()
            Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-copy-16.png"
            ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 3px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22251, 127, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Supplies the header caption and the two closing div tags that match the divs opened in
        ''' __BuildControl__control67.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control68() As LiteralControl
            Dim ctrl As New LiteralControl("&nbsp;Documents" & vbCrLf & "                                                    </div>" & vbCrLf & "                                                </div>" & vbCrLf & vbCrLf & "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22378, 179, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control69() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                                                 ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22614, 53, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control74() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                                    ")
            ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23501, 70, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Delete item. FocusedCssClass applies BaseColor while the item has focus, and the pointer
        ''' cursor shows it as clickable. The next three builders follow the same pattern and differ
        ''' only in Text and ImageUrl.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control79() As Global.Telerik.Web.UI.RadMenuItem
            Dim ctrl As New Global.Telerik.Web.UI.RadMenuItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.FocusedCssClass = "BaseColor"
            ctrl.Text = "Delete"
            ctrl.ImageUrl = "~/images/black-delete-16.png"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24595, 130, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control80() As Global.Telerik.Web.UI.RadMenuItem
            Dim ctrl As New Global.Telerik.Web.UI.RadMenuItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.FocusedCssClass = "BaseColor"
            ctrl.Text = "Download Document"
            ctrl.ImageUrl = "~/images/black-download-16.png"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24811, 143, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As Global.Telerik.Web.UI.RadMenuItem
            Dim ctrl As New Global.Telerik.Web.UI.RadMenuItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.FocusedCssClass = "BaseColor"
            ctrl.Text = "Edit Properties"
            ctrl.ImageUrl = "~/images/black-edit-16.png"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25040, 137, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control82() As Global.Telerik.Web.UI.RadMenuItem
            Dim ctrl As New Global.Telerik.Web.UI.RadMenuItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.FocusedCssClass = "BaseColor"
            ctrl.Text = "Upload Updated Document"
            ctrl.ImageUrl = "~/images/black-upload-16.png"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25347, 147, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the four action items to the root item's Items in display order: Delete, Download
        ''' Document, Edit Properties, Upload Updated Document. None of them sets a Value, so Text
        ''' is the only property set here that tells them apart.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control78(__ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
            __ctrl.Add(Me.__BuildControl__control79())
            __ctrl.Add(Me.__BuildControl__control80())
            __ctrl.Add(Me.__BuildControl__control81())
            __ctrl.Add(Me.__BuildControl__control82())
        End Sub

        ''' <summary>
        ''' Root item of the action menu. It shows only the action3 image set (normal, hovered,
        ''' expanded) with no text, and its dropdown group is offset 1px right and 2px down.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control77() As Global.Telerik.Web.UI.RadMenuItem
            Dim ctrl As New Global.Telerik.Web.UI.RadMenuItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.GroupSettings.OffsetY = 2
            ctrl.GroupSettings.OffsetX = 1
            ' PostBack False means clicking the root item only opens its dropdown; it does not
            ' post back to the server.
            ctrl.PostBack = False
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
            ctrl.ImageUrl = "~/images/action3.png"
            ctrl.HoveredImageUrl = "~/images/action3_hover.png"
            ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
            ' RootMenu is the only Value set on any item in this menu, which separates the root
            ' from its four children.
            ctrl.Value = "RootMenu"
            Me.__BuildControl__control78(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24130, 1554, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control76(__ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
            __ctrl.Add(Me.__BuildControl__control77())
        End Sub

        ''' <summary>
        ''' Builds the per-row action menu: one root item with four children. A click first reaches
        ''' the client function onGridMenuClicked through OnClientItemClicking; when an item posts
        ''' back, the server then raises ItemClick, which is wired to RadMenu1_ItemClick below.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As Global.Telerik.Web.UI.RadMenu
            Dim ctrl As New Global.Telerik.Web.UI.RadMenu()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMenu1"
            ctrl.Skin = "Metro"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
            ctrl.OnClientItemClicking = "onGridMenuClicked"
            ' Transparent border, background and text colors leave the root's image as the visible
            ' part of the menu bar.
            ctrl.BorderColor = Global.System.Drawing.Color.Transparent
            ctrl.BackColor = Global.System.Drawing.Color.Transparent
            ctrl.ForeColor = Global.System.Drawing.Color.Transparent
            ' ClickToOpen opens the dropdown on click instead of hover. The 1 ms expand and
            ' collapse durations make opening and closing effectively instant.
            ctrl.ClickToOpen = True
            ctrl.ExpandAnimation.Duration = 1
            ctrl.CollapseAnimation.Duration = 1
            Me.__BuildControl__control76(ctrl.Items)
            AddHandler ctrl.ItemClick, AddressOf Me.RadMenu1_ItemClick
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23571, 2283, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                                ")
            ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25854, 66, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Item template body for the Actions column. As a template it runs once per grid row, so
        ''' each row gets its own RadMenu1 instance and its own ItemClick subscription.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control73(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control74())
            parser.AddParsedSubObject(Me.__BuildControl__control75())
            parser.AddParsedSubObject(Me.__BuildControl__control83())
        End Sub

        ''' <summary>
        ''' Builds the Actions column at a fixed 60px. It has no DataField, and filtering is turned
        ''' off for it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control72() As Global.Telerik.Web.UI.GridTemplateColumn
            Dim ctrl As New Global.Telerik.Web.UI.GridTemplateColumn()
            ' The extract-values argument is Nothing, so this template returns no two-way bound
            ' values to the grid.
            ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control73), Nothing)
            ctrl.UniqueName = "ActionsColumn"
            ctrl.HeaderText = "Actions"
            ctrl.AllowFiltering = False
            ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            ctrl.HeaderStyle.Width = New Unit(60.0R, UnitType.Pixel)
            ctrl.ItemStyle.Width = New Unit(60.0R, UnitType.Pixel)
            Return ctrl
        End Function

        ''' <summary>
        ''' Literal whose text is filled at data binding. The (1, 1) arguments reserve one static
        ''' string and one bound string, and the single bound slot is index 0.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(1, 1)
            ctrl.TemplateControl = Me
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control86
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26554, 23, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Runs on the literal's DataBinding event for each row. Eval("DocumentID") reads from the
        ''' data item on top of the page's binding context, which is the row being bound.
        ''' Convert.ToString with the current culture turns the value into text, and a null value
        ''' becomes an empty string.
        ''' </summary>
        Public Sub __DataBind__control86(sender As Object, e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(Eval("DocumentID"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control85(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control86())
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control87(__ctrl As TableItemStyle)
        End Sub

        ''' <summary>
        ''' DocumentID column. Visible False keeps it out of the rendered table, while DataField,
        ''' UniqueName and SortExpression still name DocumentID and DataType declares its values as
        ''' Integer.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As Global.Telerik.Web.UI.GridTemplateColumn
            Dim ctrl As New Global.Telerik.Web.UI.GridTemplateColumn()
            ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control85), Nothing)
            ctrl.DataField = "DocumentID"
            ctrl.UniqueName = "DocumentID"
            ctrl.SortExpression = "DocumentID"
            ctrl.HeaderText = "DocumentID"
            ctrl.DataType = GetType(Integer)
            ctrl.HeaderStyle.Width = New Unit(90.0R, UnitType.Pixel)
            ctrl.ItemStyle.Width = New Unit(90.0R, UnitType.Pixel)
            ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            ctrl.HeaderStyle.ForeColor = Global.System.Drawing.Color.FromArgb(255, 51, 51)
            ctrl.ItemStyle.ForeColor = Global.System.Drawing.Color.FromArgb(255, 51, 51)
            ctrl.Visible = False
            Me.__BuildControl__control87(ctrl.ItemStyle)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control90() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                                ")
            ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27133, 66, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Per-row file-type icon with the ID DocumentImage. Its ImageUrl is left unset here; the
        ''' DataBinding handler attached below fills it for each row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control91() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As New Global.System.Web.UI.WebControls.Image()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DocumentImage"
            ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: -1px; width: 14px; height: 14px;")
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control91
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27199, 212, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Chooses the icon from the row's DocumentName: the name is passed to ReturnFileTypeImage,
        ''' and the result becomes the ImageUrl. CStr turns Nothing into Nothing but rejects DBNull,
        ''' so DocumentName must not be a database null.
        ''' </summary>
        Public Sub __DataBinding__control91(sender As Object, e As EventArgs)
            Dim target As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
            Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            target.ImageUrl = Convert.ToString(Global.Passwordstate.Common.ReturnFileTypeImage(CStr(Eval("DocumentName"))), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control92() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "                                                                ")
            ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27411, 66, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Second data-bound literal with one static slot and one bound slot. The DataBinding
        ''' handler attached below sets its text when the row is data-bound.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control94() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(1, 1)
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control94
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27682, 50, False})
            Return ctrl
        End Function
    End Class
End Namespace
