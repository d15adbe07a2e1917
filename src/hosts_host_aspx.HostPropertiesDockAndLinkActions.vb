' Builds part of the host page's control tree: a vertical RadDockZone holding a borderless docked
' RadDock, the label-and-value property panel inside that dock, header markup for an
' external-links section, and two Telerik grid template columns. Each builder creates one control,
' configures it, and hands it to its parent builder, which adds children through
' IParserAccessor.AddParsedSubObject in the order they render. Builders for named controls also
' store the new instance in the matching page field (EditHostButton, HostProperties_Div,
' HostPropertiessDock, Zone2, Image1), so those fields hold nothing until the builder runs. The
' Actions column's template gives every grid row its own click-to-open menu, wired to a client
' handler and to RadMenu2_ItemClick. The LinkID column fills each cell from the row's LinkID value
' while data binding.
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class hosts_host_aspx
        Inherits Global.hosts_host

        ''' <summary>
        ''' Creates the edit link button that closes the property panel;
        ''' __BuildControlHostProperties_Div calls it after all property rows.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlEditHostButton() As WebControls.LinkButton
            Dim button As New WebControls.LinkButton()
            ' The page field is assigned before any setting is made, so page code that reads
            ' EditHostButton gets this same configured instance.
            EditHostButton = button
            ' The stylesheet skin is applied first, so the explicit CssClass and other settings
            ' below take precedence over any value the skin sets.
            button.ApplyStyleSheetSkin(Me)
            button.ID = "EditHostButton"
            button.CssClass = "stLink"
            ' Clicking the link posts back without running the page's validators, so a failing
            ' validator elsewhere on the page cannot block it.
            button.CausesValidation = False
            Dim literal As LiteralControl = __BuildControl__control166()
            Dim parser As IParserAccessor = button
            ' The literal from __BuildControl__control166 becomes the button's parsed inner
            ' content, so the visible link text is defined there rather than in a Text setting.
            parser.AddParsedSubObject(literal)
            Return button
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control167() As LiteralControl
            ' The closing div tag in this literal must pair with an opening tag emitted earlier in
            ' the panel's sequence; moving or dropping literals around it changes the nesting of
            ' the rendered markup.
            Dim literal As New LiteralControl(vbCrLf & "                                                </div>" & vbCrLf & "                                            ")
            Return literal
        End Function

        ''' <summary>
        ''' Builds the property panel: literals carrying static markup alternate with caption
        ''' labels, value labels and a few other controls, and the order of AddParsedSubObject calls
        ''' is exactly the order they render in.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlHostProperties_Div() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            HostProperties_Div = div
            div.TemplateControl = Me
            div.ID = "HostProperties_Div"
            ' Set as a raw style attribute; break-all lets long unbroken values such as addresses
            ' or links wrap mid-word instead of widening the dock.
            CType(div, IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
            Dim literal135 As LiteralControl = __BuildControl__control135()
            ' One parser accessor is reused for every child so all of them land in this div's own
            ' child collection.
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(literal135)
            Dim label12Control As WebControls.Label = __BuildControlLabel12()
            parser.AddParsedSubObject(label12Control)
            Dim literal136 As LiteralControl = __BuildControl__control136()
            parser.AddParsedSubObject(literal136)
            ' The image button sits between the first caption label and the site location label,
            ' so it renders inline within that row.
            Dim sitesImageControl As WebControls.ImageButton = __BuildControlSitesImage()
            parser.AddParsedSubObject(sitesImageControl)
            Dim literal137 As LiteralControl = __BuildControl__control137()
            parser.AddParsedSubObject(literal137)
            Dim siteLocationControl As WebControls.Label = __BuildControlSiteLocation()
            parser.AddParsedSubObject(siteLocationControl)
            Dim literal138 As LiteralControl = __BuildControl__control138()
            parser.AddParsedSubObject(literal138)
            Dim label1Control As WebControls.Label = __BuildControlLabel1()
            parser.AddParsedSubObject(label1Control)
            Dim literal139 As LiteralControl = __BuildControl__control139()
            parser.AddParsedSubObject(literal139)
            Dim hostNameControl As WebControls.Label = __BuildControlHostName()
            parser.AddParsedSubObject(hostNameControl)
            Dim literal140 As LiteralControl = __BuildControl__control140()
            parser.AddParsedSubObject(literal140)
            Dim notesImageControl As WebControls.Image = __BuildControlNotesImage()
            parser.AddParsedSubObject(notesImageControl)
            Dim literal141 As LiteralControl = __BuildControl__control141()
            parser.AddParsedSubObject(literal141)
            ' The tooltip is added as a child of the div right after the notes image and its
            ' trailing literal, so it is part of the panel's control tree.
            Dim toolTipControl As RadToolTip = __BuildControlRadToolTip1()
            parser.AddParsedSubObject(toolTipControl)
            Dim literal142 As LiteralControl = __BuildControl__control142()
            parser.AddParsedSubObject(literal142)
            Dim label3Control As WebControls.Label = __BuildControlLabel3()
            parser.AddParsedSubObject(label3Control)
            Dim literal143 As LiteralControl = __BuildControl__control143()
            parser.AddParsedSubObject(literal143)
            Dim permalinkControl As WebControls.Label = __BuildControlPermalink()
            parser.AddParsedSubObject(permalinkControl)
            Dim literal144 As LiteralControl = __BuildControl__control144()
            parser.AddParsedSubObject(literal144)
            ' An HtmlGenericControl rather than a web control, so it renders as a plain HTML
            ' element next to the permalink value.
            Dim clipButtonControl As HtmlGenericControl = __BuildControld_clip_button()
            parser.AddParsedSubObject(clipButtonControl)
            Dim literal145 As LiteralControl = __BuildControl__control145()
            parser.AddParsedSubObject(literal145)
            Dim label14Control As WebControls.Label = __BuildControlLabel14()
            parser.AddParsedSubObject(label14Control)
            Dim literal146 As LiteralControl = __BuildControl__control146()
            parser.AddParsedSubObject(literal146)
            Dim hostTypeControl As WebControls.Label = __BuildControlHostType()
            parser.AddParsedSubObject(hostTypeControl)
            Dim literal147 As LiteralControl = __BuildControl__control147()
            parser.AddParsedSubObject(literal147)
            Dim label5Control As WebControls.Label = __BuildControlLabel5()
            parser.AddParsedSubObject(label5Control)
            Dim literal148 As LiteralControl = __BuildControl__control148()
            parser.AddParsedSubObject(literal148)
            Dim operatingSystemControl As WebControls.Label = __BuildControlOperatingSystem()
            parser.AddParsedSubObject(operatingSystemControl)
            Dim literal149 As LiteralControl = __BuildControl__control149()
            parser.AddParsedSubObject(literal149)
            Dim label16Control As WebControls.Label = __BuildControlLabel16()
            parser.AddParsedSubObject(label16Control)
            Dim literal150 As LiteralControl = __BuildControl__control150()
            parser.AddParsedSubObject(literal150)
            Dim virtualMachineControl As WebControls.Label = __BuildControlVirtualMachine()
            parser.AddParsedSubObject(virtualMachineControl)
            Dim literal151 As LiteralControl = __BuildControl__control151()
            parser.AddParsedSubObject(literal151)
            Dim label19Control As WebControls.Label = __BuildControlLabel19()
            parser.AddParsedSubObject(label19Control)
            Dim literal152 As LiteralControl = __BuildControl__control152()
            parser.AddParsedSubObject(literal152)
            Dim virtualMachineTypeControl As WebControls.Label = __BuildControlVirtualMachineType()
            parser.AddParsedSubObject(virtualMachineTypeControl)
            Dim literal153 As LiteralControl = __BuildControl__control153()
            parser.AddParsedSubObject(literal153)
            Dim label20Control As WebControls.Label = __BuildControlLabel20()
            parser.AddParsedSubObject(label20Control)
            Dim literal154 As LiteralControl = __BuildControl__control154()
            parser.AddParsedSubObject(literal154)
            Dim internalIPControl As WebControls.Label = __BuildControlInternalIP()
            parser.AddParsedSubObject(internalIPControl)
            Dim literal155 As LiteralControl = __BuildControl__control155()
            parser.AddParsedSubObject(literal155)
            Dim label121Control As WebControls.Label = __BuildControlLabel121()
            parser.AddParsedSubObject(label121Control)
            Dim literal156 As LiteralControl = __BuildControl__control156()
            parser.AddParsedSubObject(literal156)
            Dim externalIPControl As WebControls.Label = __BuildControlExternalIP()
            parser.AddParsedSubObject(externalIPControl)
            Dim literal157 As LiteralControl = __BuildControl__control157()
            parser.AddParsedSubObject(literal157)
            Dim label22Control As WebControls.Label = __BuildControlLabel22()
            parser.AddParsedSubObject(label22Control)
            Dim literal158 As LiteralControl = __BuildControl__control158()
            parser.AddParsedSubObject(literal158)
            Dim macAddressControl As WebControls.Label = __BuildControlMACAddress()
            parser.AddParsedSubObject(macAddressControl)
            Dim literal159 As LiteralControl = __BuildControl__control159()
            parser.AddParsedSubObject(literal159)
            Dim label23Control As WebControls.Label = __BuildControlLabel23()
            parser.AddParsedSubObject(label23Control)
            Dim literal160 As LiteralControl = __BuildControl__control160()
            parser.AddParsedSubObject(literal160)
            Dim databaseServerControl As WebControls.Label = __BuildControlDatabaseServer()
            parser.AddParsedSubObject(databaseServerControl)
            Dim literal161 As LiteralControl = __BuildControl__control161()
            parser.AddParsedSubObject(literal161)
            Dim label24Control As WebControls.Label = __BuildControlLabel24()
            parser.AddParsedSubObject(label24Control)
            Dim literal162 As LiteralControl = __BuildControl__control162()
            parser.AddParsedSubObject(literal162)
            Dim sqlInstanceNameControl As WebControls.Label = __BuildControlSQLInstanceName()
            parser.AddParsedSubObject(sqlInstanceNameControl)
            Dim literal163 As LiteralControl = __BuildControl__control163()
            parser.AddParsedSubObject(literal163)
            Dim label25Control As WebControls.Label = __BuildControlLabel25()
            parser.AddParsedSubObject(label25Control)
            Dim literal164 As LiteralControl = __BuildControl__control164()
            parser.AddParsedSubObject(literal164)
            Dim remotePortControl As WebControls.Label = __BuildControlRemoteConnectionPortNumber()
            parser.AddParsedSubObject(remotePortControl)
            Dim literal165 As LiteralControl = __BuildControl__control165()
            parser.AddParsedSubObject(literal165)
            ' The edit button is appended after the last property value, so it always renders at
            ' the bottom of the panel.
            Dim editHostButtonControl As WebControls.LinkButton = __BuildControlEditHostButton()
            parser.AddParsedSubObject(editHostButtonControl)
            ' The closing literal must come after the button so its markup closes around
            ' everything added above.
            Dim literal167 As LiteralControl = __BuildControl__control167()
            parser.AddParsedSubObject(literal167)
            Return div
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control168() As LiteralControl
            ' Setting TemplateControl ties this literal, created inside the dock's template, to
            ' this page.
            Dim literal As New LiteralControl(vbCrLf & "                                        ")
            literal.TemplateControl = Me
            Return literal
        End Function

        ''' <summary>
        ''' Template body for the dock's ContentTemplate: adds a leading literal, the property panel
        ''' and a trailing literal into the container the dock supplies, so HostProperties_Div and
        ''' every control inside it are built only when the dock instantiates its template.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control133(container As Control)
            Dim literal134 As LiteralControl = __BuildControl__control134()
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(literal134)
            Dim propertiesDiv As HtmlGenericControl = __BuildControlHostProperties_Div()
            parser.AddParsedSubObject(propertiesDiv)
            Dim literal168 As LiteralControl = __BuildControl__control168()
            parser.AddParsedSubObject(literal168)
        End Sub

        ''' <summary>
        ''' Creates the dock that hosts the property panel and is later placed in Zone2 by
        ''' __BuildControl__control132.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlHostPropertiessDock() As RadDock
            Dim dock As New RadDock()
            HostPropertiessDock = dock
            dock.ApplyStyleSheetSkin(Me)
            ' The content is not built here; the template builder calls __BuildControl__control133
            ' when the dock instantiates its content.
            dock.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control133))
            dock.ID = "HostPropertiessDock"
            ' A percentage width, 100.0 with UnitType.Percentage, makes the dock fill whatever
            ' width the zone gives it.
            dock.Width = New WebControls.Unit(100.0, WebControls.UnitType.Percentage)
            ' Docked mode with no handle and no default commands leaves the dock without a grip or
            ' title-bar buttons.
            dock.DockMode = DockMode.Docked
            dock.DockHandle = DockHandle.None
            dock.DefaultCommands = Telerik.Web.UI.Dock.DefaultCommands.None
            ' Lists four zone IDs as permitted targets; Zone2, built below, is one of them.
            dock.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4"}
            ' Paired with the inline zero border so the dock renders without its usual frame.
            dock.CssClass = "rdDisabled"
            CType(dock, IAttributeAccessor).SetAttribute("style", "border: 0px;")
            Return dock
        End Function

        ''' <summary>
        ''' Adds the dock straight into the zone's Controls collection rather than through a parser
        ''' accessor.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control132(controls As ControlCollection)
            Dim dock As RadDock = __BuildControlHostPropertiessDock()
            controls.Add(dock)
        End Sub

        ''' <summary>
        ''' Creates the vertical zone holding the host-properties dock; the zone is fully configured
        ''' before its child dock is created and added.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlZone2() As RadDockZone
            Dim zone As New RadDockZone()
            Zone2 = zone
            zone.ApplyStyleSheetSkin(Me)
            zone.ID = "Zone2"
            zone.Orientation = WebControls.Orientation.Vertical
            ' EnableAnimation is set as a string attribute through IAttributeAccessor rather than
            ' through a typed property.
            CType(zone, IAttributeAccessor).SetAttribute("EnableAnimation", "true")
            zone.BorderStyle = WebControls.BorderStyle.None
            ' The inline z-index of 30 is higher than the z-index of 10 placed on each row menu's
            ' inline style.
            CType(zone, IAttributeAccessor).SetAttribute("style", "z-index: 30 !important;")
            __BuildControl__control132(zone.Controls)
            Return zone
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control169() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control172() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                            ")
            literal.TemplateControl = Me
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control173() As LiteralControl
            ' Opens two nested divs for the section header; the icon from __BuildControlImage1
            ' goes between them, and __BuildControl__control174 closes both, so these three must
            ' stay in that order.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                                <div class=""homePageTitle"" style=""height: 32px;"">" & vbCrLf & "                                                    <div class=""HomePageHeader"" style=""height: 27px !important; padding-top: 5px;"">" & vbCrLf & "                                                        ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlImage1() As WebControls.Image
            Dim img As New WebControls.Image()
            Image1 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image1"
            ' The app-relative ~ path is resolved against the application root when the image
            ' renders.
            img.ImageUrl = "~/images/black-internet-16.png"
            img.ImageAlign = WebControls.ImageAlign.Baseline
            ' Left padding of 3 px offsets the icon from the header's edge.
            CType(img, IAttributeAccessor).SetAttribute("Style", "padding-left: 3px;")
            Return img
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control174() As LiteralControl
            ' &nbsp; keeps a space between the icon and the words, because HTML would otherwise
            ' collapse the gap.
            Dim literal As New LiteralControl("&nbsp;External Links" & vbCrLf & "                                                    </div>" & vbCrLf & "                                                </div>" & vbCrLf & vbCrLf & "                                                ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control175() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                    ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control180() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                    ")
            literal.TemplateControl = Me
            Return literal
        End Function

        ''' <summary>
        ''' Builds the Delete child of the row menu; of the settings made here, only Text and
        ''' ImageUrl differ from the Edit Properties item.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control185() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "Delete"
            item.ImageUrl = "~/images/black-delete-16.png"
            CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control186() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "Edit Properties"
            item.ImageUrl = "~/images/black-edit-16.png"
            CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Return item
        End Function

        ''' <summary>
        ''' Delete is added before Edit Properties, so it appears first in the submenu.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control184(items As RadMenuItemCollection)
            Dim deleteItem As RadMenuItem = __BuildControl__control185()
            items.Add(deleteItem)
            Dim editItem As RadMenuItem = __BuildControl__control186()
            items.Add(editItem)
        End Sub

        ''' <summary>
        ''' Builds the single top-level item of the row menu; its submenu holds the Delete and Edit
        ''' Properties items.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control183() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            ' The submenu opens offset 2 px down and 1 px right of this item.
            item.GroupSettings.OffsetY = 2
            item.GroupSettings.OffsetX = 1
            ' With PostBack off, clicking this root item only opens its submenu and makes no round
            ' trip.
            item.PostBack = False
            CType(item, IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
            ' Three images cover the normal, hovered and expanded states, giving the icon feedback
            ' while the submenu is open.
            item.ImageUrl = "~/images/action3.png"
            item.HoveredImageUrl = "~/images/action3_hover.png"
            item.ExpandedImageUrl = "~/images/action3_expanded.png"
            ' The Value "RootMenu" gives handlers a way to tell the root item apart from the two
            ' child items, which have no Value set.
            item.Value = "RootMenu"
            __BuildControl__control184(item.Items)
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control182(items As RadMenuItemCollection)
            Dim rootItem As RadMenuItem = __BuildControl__control183()
            items.Add(rootItem)
        End Sub

        ''' <summary>
        ''' Creates the row menu; the actions template calls this once per row it instantiates, so
        ''' every row gets its own RadMenu instance.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control181() As RadMenu
            Dim menu As New RadMenu()
            menu.TemplateControl = Me
            menu.ApplyStyleSheetSkin(Me)
            ' Every instance receives the same ID, RadMenu2.
            menu.ID = "RadMenu2"
            menu.Skin = "Metro"
            CType(menu, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
            ' Names the client-side script function that runs before an item click is processed.
            menu.OnClientItemClicking = "onGridMenuClicked"
            ' Transparent border, background and text colour let the menu show only its item
            ' images over the row.
            menu.BorderColor = System.Drawing.Color.Transparent
            menu.BackColor = System.Drawing.Color.Transparent
            menu.ForeColor = System.Drawing.Color.Transparent
            ' Submenus open on click rather than on hover.
            menu.ClickToOpen = True
            ' A duration of 1 makes expanding and collapsing effectively instant.
            menu.ExpandAnimation.Duration = 1
            menu.CollapseAnimation.Duration = 1
            __BuildControl__control182(menu.Items)
            ' Server clicks on any item in this menu are routed to RadMenu2_ItemClick.
            AddHandler menu.ItemClick, AddressOf RadMenu2_ItemClick
            Return menu
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control187() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            Return literal
        End Function

        ''' <summary>
        ''' Template body for each Actions cell: a leading literal, the row's menu and a trailing
        ''' literal, added to the cell container in render order.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control179(container As Control)
            Dim literal180 As LiteralControl = __BuildControl__control180()
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(literal180)
            Dim menu As RadMenu = __BuildControl__control181()
            parser.AddParsedSubObject(menu)
            Dim literal187 As LiteralControl = __BuildControl__control187()
            parser.AddParsedSubObject(literal187)
        End Sub

        ''' <summary>
        ''' Builds the Actions column; its cells hold only the per-row menu and no bound data.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control178() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            ' Passing Nothing as the extract method means the template contributes no values when
            ' the grid extracts edited values.
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control179), Nothing)
            column.UniqueName = "ActionsColumn"
            column.HeaderText = "Actions"
            ' The column has no filter box, since its cells have no data field to filter on.
            column.AllowFiltering = False
            column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Left
            ' Header and item widths are both 60 px so the header and cells line up.
            column.HeaderStyle.Width = New WebControls.Unit(60.0, WebControls.UnitType.Pixel)
            column.ItemStyle.Width = New WebControls.Unit(60.0, WebControls.UnitType.Pixel)
            Return column
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control190() As DataBoundLiteralControl
            ' One static slot and one data-bound slot; index 0 of the data-bound slots receives
            ' the LinkID text during binding.
            Dim literal As New DataBoundLiteralControl(1, 1)
            literal.TemplateControl = Me
            AddHandler literal.DataBinding, AddressOf __DataBind__control190
            Return literal
        End Function

        ''' <summary>
        ''' Runs when the literal is data-bound and writes the current row's LinkID into the
        ''' literal's only data-bound slot.
        ''' </summary>
        Public Sub __DataBind__control190(sender As Object, e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(literal.BindingContainer, GridItem)
            ' Eval reads LinkID from the data item currently being bound; a LinkID of 1234 is
            ' written as "1234".
            literal.SetDataBoundString(0, Convert.ToString(Me.Eval("LinkID"), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Template body for each LinkID cell: a single data-bound literal whose text is set by
        ''' __DataBind__control190.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control189(container As Control)
            Dim literal190 As DataBoundLiteralControl = __BuildControl__control190()
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(literal190)
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control191(style As WebControls.TableItemStyle)
        End Sub

        ''' <summary>
        ''' Builds the LinkID column, which ties its sorting and data field to LinkID and whose
        ''' template fills each cell with that value.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control188() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control189), Nothing)
            column.DataField = "LinkID"
            column.UniqueName = "LinkID"
            column.SortExpression = "LinkID"
            column.HeaderText = "LinkID"
            ' Declaring the type as Integer means the column treats LinkID values as numbers, not
            ' strings.
            column.DataType = GetType(Integer)
            column.HeaderStyle.Width = New WebControls.Unit(90.0, WebControls.UnitType.Pixel)
            column.ItemStyle.Width = New WebControls.Unit(90.0, WebControls.UnitType.Pixel)
            column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
            ' The column is defined in the grid but hidden from display.
            column.Visible = False
            ' The item style is passed to __BuildControl__control191, which makes no changes to
            ' it, so the width and alignment set above stand.
            __BuildControl__control191(column.ItemStyle)
            Return column
        End Function
    End Class
End Namespace
