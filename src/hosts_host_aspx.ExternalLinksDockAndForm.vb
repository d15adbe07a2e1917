Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class hosts_host_aspx
    Inherits Global.hosts_host

    ''' <summary>
    ''' Builds the div that wraps the links grid and its action bar. Children are added in the order
    ''' they render, so moving one of the AddParsedSubObject lines below moves that markup on the
    ''' page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlExternalLinks_Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The page field is set before any child is built. Page code reading ExternalLinks_Div
        ' therefore gets this same instance, even while its children are still being added.
        Me.ExternalLinks_Div = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "ExternalLinks_Div"
        ' The style is written into the tag as it stands. word-break: break-all lets long URLs
        ' from the grid wrap inside the div instead of widening the dock.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control173()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.__BuildControlImage1())
        __parser.AddParsedSubObject(Me.__BuildControl__control174())
        ' ExternalLinksPanel, which holds the grid, is added before the action bar. The grid
        ' therefore renders above Add Link and the layout combo.
        __parser.AddParsedSubObject(Me.__BuildControlExternalLinksPanel())
        ' Literal 208 opens a div for the action links, and literal 222, added last here, closes
        ' it. AddLinkButton and GridActions2 must stay between the two for the tags to balance.
        __parser.AddParsedSubObject(Me.__BuildControl__control208())
        __parser.AddParsedSubObject(Me.__BuildControlAddLinkButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control210())
        __parser.AddParsedSubObject(Me.__BuildControlGridActions2())
        __parser.AddParsedSubObject(Me.__BuildControl__control222())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52571, 10109, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control223() As Global.System.Web.UI.LiteralControl
        ' Emits whitespace and a closing </div> as plain text. It has to stay last in
        ' __BuildControl__control171 for the dock content's tags to balance.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62680, 94, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the dock's content template. The control passed in is the container the dock
    ''' instantiates its ContentTemplate into, and the three children go into it through
    ''' IParserAccessor in render order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control171(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control172()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.__BuildControlExternalLinks_Div())
        __parser.AddParsedSubObject(Me.__BuildControl__control223())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlExternalLinksDock() As Global.Telerik.Web.UI.RadDock
        Dim __ctrl As Global.Telerik.Web.UI.RadDock = New Global.Telerik.Web.UI.RadDock()
        Me.ExternalLinksDock = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The content is not built here. The template builder keeps a delegate to
        ' __BuildControl__control171 and runs it when the dock instantiates its ContentTemplate,
        ' so the ExternalLinks_Div assignment happens then, not during this method.
        __ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control171))
        __ctrl.ID = "ExternalLinksDock"
        __ctrl.Title = "Recent Hosts"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ' Docked mode takes no drag handle and no default title-bar commands. As a result, the
        ' user cannot drag, collapse or close the dock from its title bar.
        __ctrl.DockMode = Global.Telerik.Web.UI.DockMode.Docked
        __ctrl.DockHandle = Global.Telerik.Web.UI.DockHandle.None
        __ctrl.DefaultCommands = Global.Telerik.Web.UI.Dock.DefaultCommands.None
        ' AllowedZones holds zone IDs. Zone4, which is built in __BuildControlZone4 and hosts this
        ' dock, is in the list, so the dock's starting place is allowed.
        __ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4"}
        __ctrl.CssClass = "rdDisabled"
        ' The inline border: 0px style removes the dock's border, on top of whatever the
        ' rdDisabled class sets.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: 0px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52236, 10612, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Zone children go straight into the zone's Controls collection rather than through
    ''' IParserAccessor. ExternalLinksDock is the only child added.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control170(ByVal __ctrl As Global.System.Web.UI.ControlCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadDock = Me.__BuildControlExternalLinksDock()
        __ctrl.Add(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlZone4() As Global.Telerik.Web.UI.RadDockZone
        Dim __ctrl As Global.Telerik.Web.UI.RadDockZone = New Global.Telerik.Web.UI.RadDockZone()
        Me.Zone4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Zone4"
        __ctrl.Orientation = Global.System.Web.UI.WebControls.Orientation.Vertical
        ' EnableAnimation is set through IAttributeAccessor with the string "true". It therefore
        ' goes in as a raw attribute value, not through a typed property.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("EnableAnimation", "true")
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        ' The !important flag keeps this zone's z-index at 30 even when other style rules set a
        ' different stacking order.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "z-index: 30 !important;")
        ' The zone gets its ID and settings before the dock inside it is built and added to its
        ' Controls.
        Me.__BuildControl__control170(__ctrl.Controls)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51958, 10946, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control224() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62904, 30, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the second table cell of the dock layout. Zone2 and Zone4 are stacked in it with a
    ''' literal between them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadDockColumn2() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Me.RadDockColumn2 = __ctrl
        __ctrl.ID = "RadDockColumn2"
        ' vertical-align: top keeps both zones at the top of the cell when the first column is
        ' taller.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control131()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.__BuildControlZone2())
        __parser.AddParsedSubObject(Me.__BuildControl__control169())
        __parser.AddParsedSubObject(Me.__BuildControlZone4())
        __parser.AddParsedSubObject(Me.__BuildControl__control224())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34964, 27975, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control225() As Global.System.Web.UI.LiteralControl
        ' Emits the closing </tr> and </table> as text. It must remain the last child of
        ' RadDockLayout1, after both column cells, for the table markup to close.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62939, 79, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Both column cells sit inside RadDockLayout1, so every zone and dock built from them is a
    ''' descendant of this layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadDockLayout1() As Global.Telerik.Web.UI.RadDockLayout
        Dim __ctrl As Global.Telerik.Web.UI.RadDockLayout = New Global.Telerik.Web.UI.RadDockLayout()
        Me.RadDockLayout1 = __ctrl
        __ctrl.ID = "RadDockLayout1"
        __ctrl.Skin = "Metro"
        ' Native rendering and the Metro skin apply to the layout itself; the dock and zone
        ' builders call ApplyStyleSheetSkin on their own controls.
        __ctrl.RenderingMode = Global.Telerik.Web.UI.RenderMode.Native
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control39()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.__BuildControlRadDockColumn1())
        __parser.AddParsedSubObject(Me.__BuildControl__control130())
        __parser.AddParsedSubObject(Me.__BuildControlRadDockColumn2())
        __parser.AddParsedSubObject(Me.__BuildControl__control225())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14421, 48621, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control226() As Global.System.Web.UI.LiteralControl
        ' Closes two divs as text after the layout. It must stay the last child of MainPanel for
        ' the page's outer markup to balance.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "   " & vbCrLf & "            <br />" & vbCrLf & "        </div>       " & vbCrLf & "            </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63042, 78, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' MainPanel is a RadAjaxPanel that fills its parent at 100 percent width and height. Its
    ''' children render as title label, subscription alert, then the dock layout with both columns,
    ''' each separated by a literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control34()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.__BuildControlTitleLabel())
        __parser.AddParsedSubObject(Me.__BuildControl__control35())
        __parser.AddParsedSubObject(Me.__BuildControlSubscriptionAlert())
        __parser.AddParsedSubObject(Me.__BuildControl__control38())
        ' The dock layout goes in just before __BuildControl__control226, which closes markup
        ' opened around it.
        __parser.AddParsedSubObject(Me.__BuildControlRadDockLayout1())
        __parser.AddParsedSubObject(Me.__BuildControl__control226())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13327, 49816, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control227() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63143, 24, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Wraps MainPanel in a div with class outerPageContainer at full width and height, set through
    ''' raw attributes rather than typed properties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlouterPageContainer() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.outerPageContainer = __ctrl
        __ctrl.ID = "outerPageContainer"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "outerPageContainer")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control33()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.__BuildControlMainPanel())
        __parser.AddParsedSubObject(Me.__BuildControl__control227())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13211, 49962, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control228() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63173, 10, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlhiddenDocumentProperties() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' The hidden input is a server control inside the form. Its value posts back with the
        ' form, and page code can read or set it through the hiddenDocumentProperties field.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hiddenDocumentProperties = __ctrl
        __ctrl.ID = "hiddenDocumentProperties"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63183, 68, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control229() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63251, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds an anchor whose server click runs OpenDocument. Because a ServerClick handler is
    ''' attached, HtmlAnchor renders a postback call as its href in place of the "#" set here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOpenDocumentButton() As Global.System.Web.UI.HtmlControls.HtmlAnchor
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlAnchor = New Global.System.Web.UI.HtmlControls.HtmlAnchor()
        Me.OpenDocumentButton = __ctrl
        __ctrl.ID = "OpenDocumentButton"
        __ctrl.HRef = "#"
        AddHandler __ctrl.ServerClick, AddressOf Me.OpenDocument
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63261, 84, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control230() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63345, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern as OpenDocumentButton: the ServerClick handler DownloadDocument makes the
    ''' rendered href a postback call, not "#".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDownloadDocumentButton() As Global.System.Web.UI.HtmlControls.HtmlAnchor
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlAnchor = New Global.System.Web.UI.HtmlControls.HtmlAnchor()
        Me.DownloadDocumentButton = __ctrl
        __ctrl.ID = "DownloadDocumentButton"
        __ctrl.HRef = "#"
        AddHandler __ctrl.ServerClick, AddressOf Me.DownloadDocument
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63355, 92, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control231() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63447, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the server form. The RadScriptManager is added before the RadAjaxManager and before
    ''' every Ajax panel nested in outerPageContainer, which rely on a script manager being present
    ''' on the page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlForm = New Global.System.Web.UI.HtmlControls.HtmlForm()
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control10()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
        __parser.AddParsedSubObject(Me.__BuildControl__control11())
        __parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
        __parser.AddParsedSubObject(Me.__BuildControl__control32())
        __parser.AddParsedSubObject(Me.__BuildControlouterPageContainer())
        __parser.AddParsedSubObject(Me.__BuildControl__control228())
        ' The hidden field and both anchors come after the main container but stay inside the
        ' form. Postbacks from the anchors therefore carry the hidden field's current value.
        __parser.AddParsedSubObject(Me.__BuildControlhiddenDocumentProperties())
        __parser.AddParsedSubObject(Me.__BuildControl__control229())
        __parser.AddParsedSubObject(Me.__BuildControlOpenDocumentButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control230())
        __parser.AddParsedSubObject(Me.__BuildControlDownloadDocumentButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control231())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11069, 52391, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control232() As Global.System.Web.UI.LiteralControl
        ' Closes body and html as text. This is the last child added to the page, after form1.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63460, 22, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the whole tree onto the page passed in. The leading literal, head, a literal, form1
    ''' and the closing literal are added in that render order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlTree(ByVal __ctrl As hosts_host_aspx)
        ' View state for this page is always encrypted. The mode is set before any control is
        ' built.
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        ' InitializeCulture runs before the tree is built, so the controls created below see the
        ' culture it sets.
        Me.InitializeCulture()
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control2()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.__BuildControlHead1())
        __parser.AddParsedSubObject(Me.__BuildControl__control9())
        __parser.AddParsedSubObject(Me.__BuildControlform1())
        __parser.AddParsedSubObject(Me.__BuildControl__control232())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Protected Overrides Sub FrameworkInitialize()
        ' Base setup runs first. The string resource pointer is then set before __BuildControlTree
        ' runs.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(hosts_host_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' File dependencies are registered after the tree is built and before request validation
        ' is turned on.
        Me.AddWrappedFileDependencies(hosts_host_aspx.__fileDependencies)
        ' Turns on request validation for form, query string and cookie values. The checks run
        ' when page code reads those collections later, not at this call.
        Me.Request.ValidateInput()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Returns a fixed value for this page type. ASP.NET uses it with the view state posted
        ' back to the page, so it must stay the same from one request to the next.
        Return 1769845429
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        ' Adds nothing. The request is handled entirely by the base ProcessRequest.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
