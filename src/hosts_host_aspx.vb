Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class hosts_host_aspx
    Inherits Global.hosts_host

    ''' <summary>
    ''' Set by the first constructor call, so the string resource and file dependencies, which all
    ''' instances share, are loaded once per application domain rather than once per request.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Holds the page's UTF-8 string resource read by ReadStringResource. The render methods copy
    ''' slices of it to the output through WriteUTF8ResourceString, so the offsets they use must
    ''' match this resource.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Wrapped dependency list built from the markup file and its code file. It is shared, so it is
    ''' assigned only by the first instance.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' The three tracing handles are resolved once, when the class is first loaded. Each stays
    ''' Nothing if the helper type or method cannot be found, which turns the matching wrapper
    ''' method into a no-op.
    ''' </summary>
    Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")

    Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' The base constructor runs before the virtual path is set, so the shared-resource block
        ' below can rely on AppRelativeVirtualPath being in place.
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/hosts/host.aspx"
        ' Only the first instance takes this branch; later instances skip straight to the timeout
        ' setting.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' An upper bound of 1 gives two slots: the markup file and the code file behind it.
            Dim dependencies(1) As String
            dependencies(0) = "~/hosts/host.aspx"
            dependencies(1) = "~/hosts/host.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            ' The flag is set only after both shared fields are filled, so a failure in either
            ' step leaves it False and the next constructor call retries the whole block.
            __initialized = True
        End If
        ' Runs on every construction, outside the one-time block, because ScriptTimeout belongs to
        ' the current request's server object rather than to shared state. The value is in
        ' seconds.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False stops ASP.NET from binding Page_Load-style methods by name, so any page
    ''' event handlers must be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        ' The array is forwarded unchanged to the tracing helper; with no helper loaded, this call
        ' does nothing and the literal is returned as built.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 187, 68, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Passes False for both throwOnError and ignoreCase, so a missing assembly gives Nothing
    ''' instead of an exception. GetMethod likewise returns Nothing for an unknown name, and either
    ''' case leaves the static handle empty.
    ''' </summary>
    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
        Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Invokes the helper with Nothing as the target, which works only for a static method. The
    ''' array is used as the argument list, so its length and element order must match the helper's
    ''' parameters or Invoke throws.
    ''' </summary>
    Private Sub __PageInspector_SetTraceData(ByVal parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Each render method brackets every segment it writes with this call and EndRenderTracing.
    ''' Begin receives the writer plus location data; End receives only the writer.
    ''' </summary>
    Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
        If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
            __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Must follow its matching BeginRenderTracing call for the same writer, so that begin and end
    ''' calls stay paired per segment.
    ''' </summary>
    Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
        If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
            __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlLink()
        ' The ~ prefix makes the link resolve against the application root when it renders, so the
        ' stylesheet is found from any folder depth.
        ctrl.Href = "~/App_Themes/stylesheet-8000.css"
        ' rel and type are set through IAttributeAccessor as plain attributes, so they are written
        ' out exactly as given.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 289, 81, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlLink()
        ' Resolved the same way as the first stylesheet link; being added after it in the head,
        ' its rules come later in the cascade.
        ctrl.Href = "~/App_Themes/Menu.Metro.css"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 372, 76, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.LiteralControl
        ' These script paths start with / rather than ~, so they are emitted literally and are not
        ' rebased onto the application root.
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8136.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 448, 245, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlTitle
        ' Created with no text set here; anything assigned to the title later replaces the empty
        ' element's content.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 693, 15, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim ctrl As New System.Web.UI.WebControls.Literal()
        ' Assigned to the page field before it is returned, so the code-behind can set the
        ' literal's text before rendering.
        Me.litHead = ctrl
        ctrl.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 710, 43, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
        ' The render delegate replaces normal child rendering, so this block outputs exactly what
        ' __Render__control7 writes.
        ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control7))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 755, 980, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Interleaves two slices of the string resource with a per-request URL. The first slice starts
    ''' at 0 with size 349, and the second starts where it ends: 0 + 349 = 349, with size 440,
    ''' ending at 789.
    ''' </summary>
    Private Sub __Render__control7(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/host.aspx", 792, 349, True})
        Me.WriteUTF8ResourceString(__w, 0, 349, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/host.aspx", 1141, 131, False})
        ' The image URL is built for the current page from the grid's assembly and the named
        ' embedded resource, so it cannot be stored in the static resource text.
        __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/host.aspx", 1272, 440, True})
        Me.WriteUTF8ResourceString(__w, 349, 440, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf &
            "<style type=""text/css"">" & vbCrLf &
            "  " & vbCrLf &
            "    #message{" & vbCrLf &
            "        text-align: center; margin:0px; margin-top: 165px;" & vbCrLf &
            "   " & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            "    /* Show the Raddock elements*/" & vbCrLf &
            "    .rdDisabled .rdTop .rdLeft," & vbCrLf &
            "    .rdDisabled .rdTop .rdCenter," & vbCrLf &
            "    .rdDisabled .rdTop .rdRight" & vbCrLf &
            "    {" & vbCrLf &
            "        background: #2d3e50 !important;" & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            "     /* Hide the Raddock elements*/" & vbCrLf &
            "    .rdDisabled .rdMiddle .rdLeft," & vbCrLf &
            "    .rdDisabled .rdMiddle .rdRight," & vbCrLf &
            "    .rdDisabled .rdBottom .rdLeft," & vbCrLf &
            "    .rdDisabled .rdBottom .rdCenter," & vbCrLf &
            "    .rdDisabled .rdBottom .rdRight," & vbCrLf &
            "    .rdDisabled .rdTop .rdLeft," & vbCrLf &
            "    .rdDisabled .rdTop .rdCenter," & vbCrLf &
            "    .rdDisabled .rdTop .rdRight" & vbCrLf &
            "    {" & vbCrLf &
            "        background-image: none !important;" & vbCrLf &
            "        background: transparent !important;" & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            "    .rdContent,.raddock, .raddockzone, .rdSideBorders" & vbCrLf &
            "    {" & vbCrLf &
            "        overflow:visible !important;" & vbCrLf &
            "    }   " & vbCrLf &
            "</style>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1735, 861, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
        ' The page field is set before the render delegate is attached, so code-behind can reach
        ' the block by name.
        Me.RadCodeBlock1 = ctrl
        ctrl.ID = "RadCodeBlock1"
        ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2596, 8450, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes five pieces in order: a resource slice at 789 (size 716), the Permalink client ID, a
    ''' slice at 1505, the RadAjaxManager1 client ID, and a slice at 4812 (size 4295). Each start
    ''' follows the previous end, e.g. 789 + 716 = 1505, so any change to the markup shifts every
    ''' later offset.
    ''' </summary>
    Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/host.aspx", 2652, 716, True})
        Me.WriteUTF8ResourceString(__w, 789, 716, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/host.aspx", 3368, 23, False})
        ' ClientID is read at render time, after the control tree is complete, so the emitted id
        ' matches the rendered element. This line throws if Permalink is Nothing when the block
        ' renders.
        __w.Write(Me.Permalink.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/host.aspx", 3391, 3306, True})
        Me.WriteUTF8ResourceString(__w, 1505, 3307, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/host.aspx", 6697, 31, False})
        ' Depends on __BuildControlRadAjaxManager1 having assigned this field before rendering;
        ' otherwise reading ClientID throws.
        __w.Write(Me.RadAjaxManager1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/host.aspx", 6728, 4295, True})
        Me.WriteUTF8ResourceString(__w, 4812, 4295, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        ' The head element is created with tag name "head", and Head1 is assigned before any
        ' children are added, so code-behind can reach it as a whole.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        Dim styleLink As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()
        Dim menuLink As System.Web.UI.HtmlControls.HtmlLink
        Dim scripts As System.Web.UI.LiteralControl
        Dim title As System.Web.UI.HtmlControls.HtmlTitle
        Dim headLiteral As System.Web.UI.WebControls.Literal
        Dim skinBlock As Telerik.Web.UI.RadCodeBlock
        Dim styles As System.Web.UI.LiteralControl
        Dim scriptBlock As Telerik.Web.UI.RadCodeBlock
        ' Children added through IParserAccessor render in the order added. This sequence fixes
        ' the head layout: two stylesheets, the script tags, the title, the literal, the skin code
        ' block, the style block, then the script code block.
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(styleLink)
        menuLink = Me.__BuildControl__control4()
        parser.AddParsedSubObject(menuLink)
        scripts = Me.__BuildControl__control5()
        parser.AddParsedSubObject(scripts)
        title = Me.__BuildControl__control6()
        parser.AddParsedSubObject(title)
        headLiteral = Me.__BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        skinBlock = Me.__BuildControl__control7()
        parser.AddParsedSubObject(skinBlock)
        styles = Me.__BuildControl__control8()
        parser.AddParsedSubObject(styles)
        scriptBlock = Me.__BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(scriptBlock)
        ' Tracing data for the head is recorded after all eight children are attached.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 255, 10800, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11055, 14, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11101, 11, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim ctrl As New Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ' Partial postbacks handled by this script manager may run for up to 3600 seconds before
        ' the client gives up.
        ctrl.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11112, 119, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11231, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxUpdatedControl
        ' Inline render mode wraps the updated control's panel in a span instead of a div, so the
        ' refresh does not change layout flow.
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "RadGrid1"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "RadGrid2"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim grid1Update As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control15()
        __ctrl.Add(grid1Update)
        Dim grid2Update As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control16()
        __ctrl.Add(grid2Update)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        ' Requests raised by the manager itself refresh both grids, through the two entries added
        ' by __BuildControl__control14.
        setting.AjaxControlID = "RadAjaxManager1"
        Me.__BuildControl__control14(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "RadGrid1"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim grid1Update As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control19()
        __ctrl.Add(grid1Update)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        ' A request from RadGrid1 refreshes only RadGrid1, leaving RadGrid2 untouched.
        setting.AjaxControlID = "RadGrid1"
        Me.__BuildControl__control18(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "RadGrid2"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim grid2Update As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control22()
        __ctrl.Add(grid2Update)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        ' Mirrors the RadGrid1 setting: RadGrid2 refreshes only itself.
        setting.AjaxControlID = "RadGrid2"
        Me.__BuildControl__control21(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ' No render mode is set, so this entry keeps the library's default rather than the inline
        ' wrapper the other entries use.
        ctrl.ControlID = "OpenDocumentButton"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim documentUpdate As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control25()
        __ctrl.Add(documentUpdate)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        ' The button is listed as both the initiator and the only updated control, so its postback
        ' refreshes just the button.
        setting.AjaxControlID = "OpenDocumentButton"
        Me.__BuildControl__control24(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "RemoteSessionButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control27(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim sessionUpdate As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control28()
        __ctrl.Add(sessionUpdate)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        ' The session button likewise refreshes only itself, with inline rendering.
        setting.AjaxControlID = "RemoteSessionButton"
        Me.__BuildControl__control27(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "ManualRemoteSessionButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control30(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim manualSessionUpdate As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control31()
        __ctrl.Add(manualSessionUpdate)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        ' The manual session button refreshes only itself. It is the last of the six settings
        ' added by __BuildControl__control12.
        setting.AjaxControlID = "ManualRemoteSessionButton"
        Me.__BuildControl__control30(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        ' Adds six settings to the manager's collection. Controls are matched by ID strings, so
        ' renaming a control means updating the matching ControlID and AjaxControlID values as
        ' well.
        Dim managerSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control13()
        __ctrl.Add(managerSetting)
        Dim grid1Setting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control17()
        __ctrl.Add(grid1Setting)
        Dim grid2Setting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control20()
        __ctrl.Add(grid2Setting)
        Dim documentSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control23()
        __ctrl.Add(documentSetting)
        Dim sessionSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control26()
        __ctrl.Add(sessionSetting)
        Dim manualSessionSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control29()
        __ctrl.Add(manualSessionSetting)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = ctrl
        ' Applies the page's stylesheet-theme skin to the manager before its ID and settings are
        ' assigned.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        ' The timeout is passed as a raw attribute string rather than a typed property, so it is
        ' written as the attribute text "3600".
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        ' Fills the manager's own AjaxSettings collection in place; the helper adds to the
        ' collection it is given and returns nothing.
        Me.__BuildControl__control12(ctrl.AjaxSettings)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11241, 1920, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As System.Web.UI.LiteralControl
        ' Renders an empty container div with a fixed id, not a server-generated ClientID, so the
        ' id in the output is exactly the one written here.
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""d_clip_container3""></div>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13161, 50, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13317, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As System.Web.UI.LiteralControl
        ' Opens the two container divs, a table, a row, a cell and an inner title div, all left
        ' open. __BuildControl__control35 closes the inner div, cell, row and table after
        ' TitleLabel, so the three must be emitted in this order for the markup to nest correctly.
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf &
            "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
            "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
            vbCrLf &
            "            <table style=""border: 0px;"">" & vbCrLf &
            "                <tr>" & vbCrLf &
            "                    <td><div class=""homePageTitle"" style=""padding-right: 15px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13427, 307, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitleLabel() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        ' Assigned to the page field so code-behind can set the heading text at run time.
        Me.TitleLabel = ctrl
        ' The skin is applied before CssClass is set, so the explicit homePageTitle class is
        ' assigned after any skin values.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TitleLabel"
        ctrl.CssClass = "homePageTitle"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13734, 79, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As System.Web.UI.LiteralControl
        ' Closes the inner div, cell, row and table opened by __BuildControl__control34, then
        ' draws a full-width separator pulled up by 5px. The innerPageContainer and
        ' paddingContainer divs are still open at this point.
        Dim ctrl As New System.Web.UI.LiteralControl("</div></td>" & vbCrLf &
            "                </tr>" & vbCrLf &
            "            </table>" & vbCrLf &
            "           " & vbCrLf &
            "            <div class=""line"" style=""width: 100%; margin-top: -5px;""></div> " & vbCrLf &
            "                           " & vbCrLf &
            "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13813, 190, True})
        Return ctrl
    End Function
End Class
End Namespace
