Namespace ASP
Partial Public Class hosts_host_aspx
    Inherits Global.hosts_host

    '''<summary>
    '''Control __BuildControl__control144.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control144() As Global.System.Web.UI.LiteralControl
        ' Only this fragment opens the indented div. It closes the cell before it and opens a
        ' sibling cell holding a div indented 20px left and 3px from the top. The div and cell
        ' stay open; the "</div></td>" at the start of __BuildControl__control145's text closes
        ' them.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & _
            "                                                                                        <td><div style=""margin-left: 20px; margin-top: 3px;"">")

        ' The trace array holds the control, Nothing, two integers and a flag. Across these
        ' builders the integers chain: 39977 + 148 = 40125, the first integer passed by
        ' __BuildControld_clip_button. The pattern holds pair by pair up to
        ' __BuildControl__control165. The flag is True in every LiteralControl builder and False
        ' in every Label or div builder.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39977, 148, True})
        ' No parent is set in this method. The caller receives the control and decides where it
        ' goes in the tree.
        Return ctrl
    End Function

    '''<summary>
    '''Control d_clip_button.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControld_clip_button() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Passing "div" as the tag name makes this generic control write a <div> element. Its
        ' attributes come from the Attributes collection and its ID.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' The field is assigned before any property is set, so the field and the returned ctrl are
        ' the same object. Every later line configures it through the field.
        Me.d_clip_button = ctrl
        ' The Attributes indexer writes "class" out as given. "multiple" is therefore the CSS
        ' class name the rendered div carries.
        Me.d_clip_button.Attributes("class") = "multiple"
        ' The ID is set last. The control gets its identity within its naming container only after
        ' the class attribute is in place.
        Me.d_clip_button.ID = "d_clip_button"

        ' 40125 + 62 = 40187, which is the first integer passed by __BuildControl__control145. The
        ' chain of trace numbers continues from here.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40125, 62, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control145.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control145() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment closes the div and cell left open by __BuildControl__control144, then an
        ' inner table and the cell and row around it. It opens a new row whose first cell is 20px
        ' high, 135px wide and top-aligned. That cell is left open for caption content.
        ctrl = New Global.System.Web.UI.LiteralControl("</div></td>" & vbCrLf & _
            "                                                                                    </tr>" & vbCrLf & _
            "                                                                                </table>" & vbCrLf & _
            "                                                                            </td>" & vbCrLf & _
            "                                                                        </tr>" & vbCrLf & _
            "                                                                        <tr>" & vbCrLf & _
            "                                                                            <td style=""height: 20px; width: 135px; vertical-align: top;"">" & vbCrLf & _
            "                                                                                ")

        ' 40187 + 653 = 40840, the first integer in __BuildControlLabel14's trace call. That keeps
        ' the chain unbroken.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40187, 653, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control Label14.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel14() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' A Label renders as a span. Its caption and colour are set only after the skin step
        ' below.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label14 = ctrl
        ' ApplyStyleSheetSkin(Me) copies the page's style sheet theme skin onto the label before
        ' any explicit property is set. Text and ForeColor are assigned afterwards, so they
        ' override whatever the skin sets for the same properties. Moving this call after them
        ' would let the skin overwrite them.
        Me.Label14.ApplyStyleSheetSkin(Me)
        Me.Label14.ID = "Label14"
        ' The caption is a fixed string. The ": " separator is not part of it; the literal built
        ' by __BuildControl__control146 supplies that.
        Me.Label14.Text = "Host Type"
        ' Black is forced after the skin step, so this caption stays black whatever colour the
        ' theme gives labels.
        Me.Label14.ForeColor = System.Drawing.Color.Black

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40840, 86, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control146.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control146() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment starts on a new line and writes ": " as the separator after a caption. It
        ' then closes the caption cell and opens a top-aligned value cell with no width, which is
        ' left open. The leading "</td>" of __BuildControl__control147 closes it.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                : " & vbCrLf & _
            "                                                                            </td>" & vbCrLf & _
            "                                                                            <td style=""height: 20px; vertical-align: top;"">" & vbCrLf & _
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40926, 374, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control HostType.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHostType() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This label has no Text, ForeColor or fixed caption. It renders as an empty span until
        ' something sets Text through the HostType field.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.HostType = ctrl
        ' The skin is the only styling applied here. With no ForeColor assigned afterwards, any
        ' colour the theme sets stays in effect.
        Me.HostType.ApplyStyleSheetSkin(Me)
        Me.HostType.ID = "HostType"

        ' 41300 + 52 = 41352, the first integer of __BuildControl__control147. The chain
        ' continues.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41300, 52, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control147.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control147() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment closes the value cell and its row, then opens another caption row. The
        ' caption cell is 20px high, 135px wide and top-aligned, matching the one opened by
        ' __BuildControl__control145.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                            </td>" & vbCrLf & _
            "                                                                        </tr>" & vbCrLf & _
            "                                                                        <tr>" & vbCrLf & _
            "                                                                            <td style=""height: 20px; width: 135px; vertical-align: top;"">" & vbCrLf & _
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41352, 461, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control Label5.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This caption label follows the same steps as Label14: skin first, then ID, fixed text
        ' and a forced black colour.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label5 = ctrl
        Me.Label5.ApplyStyleSheetSkin(Me)
        Me.Label5.ID = "Label5"
        ' This text is fixed at build time. Changing the caption means editing this string, not
        ' the markup literals around it.
        Me.Label5.Text = "Operating System"
        Me.Label5.ForeColor = System.Drawing.Color.Black

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41813, 92, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control148.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control148() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment has the same text as __BuildControl__control146, ": " followed by a
        ' top-aligned value cell. It is still a separate object, because a control instance can
        ' sit in only one place in the tree.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                : " & vbCrLf & _
            "                                                                            </td>" & vbCrLf & _
            "                                                                            <td style=""height: 20px; vertical-align: top;"">" & vbCrLf & _
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41905, 374, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control OperatingSystem.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlOperatingSystem() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This label, like HostType, starts with empty Text, so its span shows nothing until a
        ' value is assigned through the OperatingSystem field.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.OperatingSystem = ctrl
        Me.OperatingSystem.ApplyStyleSheetSkin(Me)
        Me.OperatingSystem.ID = "OperatingSystem"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42279, 59, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control149.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control149() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This caption cell drops the vertical-align: top used in the rows above. Its content
        ' takes the table cell's default vertical alignment, which browsers centre.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                            </td>" & vbCrLf & _
            "                                                                        </tr>" & vbCrLf & _
            "                                                                        <tr>" & vbCrLf & _
            "                                                                            <td style=""height: 20px; width: 135px;"">" & vbCrLf & _
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42338, 440, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control Label16.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel16() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This caption label follows the Label14 pattern. The skin goes first, so the explicit
        ' black colour wins.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label16 = ctrl
        Me.Label16.ApplyStyleSheetSkin(Me)
        Me.Label16.ID = "Label16"
        Me.Label16.Text = "Virtual Machine"
        Me.Label16.ForeColor = System.Drawing.Color.Black

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42778, 92, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control150.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control150() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' The value cell opened here sets only a height. Unlike the value cells after HostType and
        ' OperatingSystem, it has no vertical-align: top, so short content sits at the default
        ' alignment.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                : " & vbCrLf & _
            "                                                                            </td>" & vbCrLf & _
            "                                                                            <td style=""height: 20px;"">" & vbCrLf & _
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42870, 353, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control VirtualMachine.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlVirtualMachine() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This value label starts with empty Text. Its span renders empty until the VirtualMachine
        ' field is given text.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.VirtualMachine = ctrl
        Me.VirtualMachine.ApplyStyleSheetSkin(Me)
        Me.VirtualMachine.ID = "VirtualMachine"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43223, 58, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control151.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control151() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment has the same text as __BuildControl__control149: it closes a value row and
        ' opens a 135px caption cell without top alignment.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                            </td>" & vbCrLf & _
            "                                                                        </tr>" & vbCrLf & _
            "                                                                        <tr>" & vbCrLf & _
            "                                                                            <td style=""height: 20px; width: 135px;"">" & vbCrLf & _
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43281, 440, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control Label19.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel19() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This caption label is built in the same order as the others. Its text is the longest
        ' caption in the left table and must fit the 135px caption cell.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label19 = ctrl
        Me.Label19.ApplyStyleSheetSkin(Me)
        Me.Label19.ID = "Label19"
        Me.Label19.Text = "Virtual Machine Type"
        Me.Label19.ForeColor = System.Drawing.Color.Black

        ' 43721 + 97 = 43818, the first integer of __BuildControl__control152. The chain holds.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43721, 97, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control152.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control152() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment repeats __BuildControl__control150's text: a separator, then a value cell
        ' with only a height set.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                : " & vbCrLf & _
            "                                                                            </td>" & vbCrLf & _
            "                                                                            <td style=""height: 20px;"">" & vbCrLf & _
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43818, 353, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control VirtualMachineType.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlVirtualMachineType() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This is the last value label of the left-hand table. It is empty until
        ' VirtualMachineType.Text is set, and the next literal closes its table.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.VirtualMachineType = ctrl
        Me.VirtualMachineType.ApplyStyleSheetSkin(Me)
        Me.VirtualMachineType.ID = "VirtualMachineType"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44171, 62, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control153.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control153() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment is the seam between the two halves of the layout. It closes the last value
        ' cell, row and left table, then the cell around that table. Next comes a 25px by 20px
        ' spacer cell holding a non-breaking space. It then opens a top-aligned cell taking 50% of
        ' the width, with a borderless table inside. The first caption cell is left open; it uses
        ' min-width: 135px rather than width.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                            </td>" & vbCrLf & _
            "                                                                        </tr>" & vbCrLf & _
            "                                                                    </table>" & vbCrLf & _
            "                                                                </td>" & vbCrLf & _
            vbCrLf & _
            "                                                                <td style=""height: 25px; width: 20px;"">&nbsp;</td>" & vbCrLf & _
            vbCrLf & _
            "                                                                <td style=""vertical-align: top; width: 50%;"">" & vbCrLf & _
            "                                                                    <table style=""border: 0; padding: 0px;"">" & vbCrLf & _
            "                                                                            <tr>" & vbCrLf & _
            "                                                                                <td style=""height: 20px; min-width: 135px; vertical-align: top;"">" & vbCrLf & _
            "                                                                                    ")

        ' Its second integer, 967, is larger than that of any other builder here. 44233 + 967 =
        ' 45200 matches Label20's trace call.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44233, 967, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control Label20.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel20() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This label opens the right-hand table's captions. It is built like every other caption:
        ' skin, ID, fixed text, then black.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label20 = ctrl
        Me.Label20.ApplyStyleSheetSkin(Me)
        Me.Label20.ID = "Label20"
        Me.Label20.Text = "Internal IP"
        Me.Label20.ForeColor = System.Drawing.Color.Black

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45200, 88, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control154.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control154() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment is the right-hand table's version of the separator: ": ", then a
        ' top-aligned value cell. It sits four spaces deeper than the left-hand fragments, which
        ' is why its second trace integer is 390 rather than 374.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                    : " & vbCrLf & _
            "                                                                                </td>" & vbCrLf & _
            "                                                                                <td style=""height: 20px; vertical-align: top;"">" & vbCrLf & _
            "                                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45288, 390, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control InternalIP.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlInternalIP() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This label is empty until InternalIP.Text is assigned through the field. The skin
        ' applied next is its only styling.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.InternalIP = ctrl
        Me.InternalIP.ApplyStyleSheetSkin(Me)
        Me.InternalIP.ID = "InternalIP"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45678, 54, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control155.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control155() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment closes the InternalIP row and opens another 135px top-aligned caption cell
        ' in the right-hand table.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                </td>" & vbCrLf & _
            "                                                                            </tr>" & vbCrLf & _
            "                                                                            <tr>" & vbCrLf & _
            "                                                                                <td style=""height: 20px; width: 135px; vertical-align: top;"">" & vbCrLf & _
            "                                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45732, 481, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control Label121.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel121() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This caption label for the second row of the right-hand table is built the same way as
        ' Label20.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label121 = ctrl
        Me.Label121.ApplyStyleSheetSkin(Me)
        Me.Label121.ID = "Label121"
        Me.Label121.Text = "External IP"
        Me.Label121.ForeColor = System.Drawing.Color.Black

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46213, 89, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control156.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control156() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment has the same text as __BuildControl__control154. It is kept as a separate
        ' instance so each row owns its own literal.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                    : " & vbCrLf & _
            "                                                                                </td>" & vbCrLf & _
            "                                                                                <td style=""height: 20px; vertical-align: top;"">" & vbCrLf & _
            "                                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46302, 390, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control ExternalIP.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExternalIP() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This label renders an empty span until ExternalIP.Text is set. Any colour comes from the
        ' skin.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.ExternalIP = ctrl
        Me.ExternalIP.ApplyStyleSheetSkin(Me)
        Me.ExternalIP.ID = "ExternalIP"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46692, 54, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control157.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control157() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment closes the ExternalIP row and opens the caption cell for the next row,
        ' again top-aligned and 135px wide.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                </td>" & vbCrLf & _
            "                                                                            </tr>" & vbCrLf & _
            "                                                                            <tr>" & vbCrLf & _
            "                                                                                <td style=""height: 20px; width: 135px; vertical-align: top;"">" & vbCrLf & _
            "                                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46746, 481, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control Label22.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel22() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This caption label follows the shared pattern. Its caption is forced black after the
        ' skin step.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label22 = ctrl
        Me.Label22.ApplyStyleSheetSkin(Me)
        Me.Label22.ID = "Label22"
        Me.Label22.Text = "MAC Address"
        Me.Label22.ForeColor = System.Drawing.Color.Black

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47227, 88, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control158.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control158() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This is the third identical separator fragment in the right-hand table, writing ": " and
        ' opening a top-aligned value cell.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                    : " & vbCrLf & _
            "                                                                                </td>" & vbCrLf & _
            "                                                                                <td style=""height: 20px; vertical-align: top;"">" & vbCrLf & _
            "                                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47315, 390, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control MACAddress.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMACAddress() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This label stays empty until MACAddress.Text is assigned.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.MACAddress = ctrl
        Me.MACAddress.ApplyStyleSheetSkin(Me)
        Me.MACAddress.ID = "MACAddress"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47705, 54, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control159.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control159() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment closes the MACAddress row. A long run of spaces is joined directly after
        ' "</tr>" with no line break, so those spaces end up on the same output line. Browsers
        ' ignore whitespace between table rows, so the spaces do not change the layout. The next
        ' caption cell is opened without top alignment.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                </td>" & vbCrLf & _
            "                                                                            </tr>" & _
            "                                                                                                                                             " & vbCrLf & _
            "                                                                            <tr>" & vbCrLf & _
            "                                                                                <td style=""height: 20px; width: 135px;"">" & vbCrLf & _
            "                                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47759, 601, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control Label23.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel23() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This caption label is built with the usual order. Skin first means the black colour set
        ' below is the one that shows.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label23 = ctrl
        Me.Label23.ApplyStyleSheetSkin(Me)
        Me.Label23.ID = "Label23"
        Me.Label23.Text = "Database Server"
        Me.Label23.ForeColor = System.Drawing.Color.Black

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48360, 92, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control160.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control160() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Unlike the other separator fragments, this one does not start with a line break. " : "
        ' and "</td>" are written straight after the preceding content on one line. The value cell
        ' it opens sets only a height, and its second trace integer is 199.
        ctrl = New Global.System.Web.UI.LiteralControl(" : </td>" & vbCrLf & _
            "                                                                                <td style=""height: 20px;"">" & vbCrLf & _
            "                                                                                 ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48452, 199, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control DatabaseServer.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDatabaseServer() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This value label is empty until DatabaseServer.Text is set. The cell around it has no
        ' vertical alignment, so its content takes the default.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.DatabaseServer = ctrl
        Me.DatabaseServer.ApplyStyleSheetSkin(Me)
        Me.DatabaseServer.ID = "DatabaseServer"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48651, 58, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control161.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control161() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment closes the DatabaseServer row and opens a 135px caption cell without top
        ' alignment. The row has the same form as the two rows after it.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                </td>" & vbCrLf & _
            "                                                                            </tr>" & vbCrLf & _
            "                                                                            <tr>" & vbCrLf & _
            "                                                                                <td style=""height: 20px; width: 135px;"">" & vbCrLf & _
            "                                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48709, 460, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control Label24.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel24() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This caption label follows the same build steps as the rest.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label24 = ctrl
        Me.Label24.ApplyStyleSheetSkin(Me)
        Me.Label24.ID = "Label24"
        Me.Label24.Text = "Database Instance"
        Me.Label24.ForeColor = System.Drawing.Color.Black

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49169, 94, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control162.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control162() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment writes a separator and opens a value cell with only a height. Its text
        ' matches __BuildControl__control164, while __BuildControl__control160 differs by having
        ' no leading line break.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                    : " & vbCrLf & _
            "                                                                                </td>" & vbCrLf & _
            "                                                                                <td style=""height: 20px;"">" & vbCrLf & _
            "                                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49263, 369, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control SQLInstanceName.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSQLInstanceName() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This label renders empty until SQLInstanceName.Text is assigned. It sits in the value
        ' cell after the "Database Instance" caption in markup order.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.SQLInstanceName = ctrl
        Me.SQLInstanceName.ApplyStyleSheetSkin(Me)
        Me.SQLInstanceName.ID = "SQLInstanceName"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49632, 59, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control163.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control163() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment has the same text as __BuildControl__control161 and opens the caption cell
        ' for the final row.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                </td>" & vbCrLf & _
            "                                                                            </tr>" & vbCrLf & _
            "                                                                            <tr>" & vbCrLf & _
            "                                                                                <td style=""height: 20px; width: 135px;"">" & vbCrLf & _
            "                                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49691, 460, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control Label25.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel25() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This caption label heads the last row of the right-hand table.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label25 = ctrl
        Me.Label25.ApplyStyleSheetSkin(Me)
        Me.Label25.ID = "Label25"
        Me.Label25.Text = "Database Port"
        Me.Label25.ForeColor = System.Drawing.Color.Black

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50151, 90, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control164.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control164() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This is the last separator fragment. It leaves a height-only value cell open, and
        ' __BuildControl__control165 closes it.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                    : " & vbCrLf & _
            "                                                                                </td>" & vbCrLf & _
            "                                                                                <td style=""height: 20px;"">" & vbCrLf & _
            "                                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50241, 369, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control RemoteConnectionPortNumber.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRemoteConnectionPortNumber() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' This label renders empty until RemoteConnectionPortNumber.Text is set. It sits in the
        ' value cell after the "Database Port" caption.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.RemoteConnectionPortNumber = ctrl
        Me.RemoteConnectionPortNumber.ApplyStyleSheetSkin(Me)
        Me.RemoteConnectionPortNumber.ID = "RemoteConnectionPortNumber"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50610, 70, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control165.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control165() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This fragment unwinds the whole layout. It closes the last value cell, row and
        ' right-hand table, then the 50% cell, the outer row and table, a div and a fieldset. It
        ' then opens a div with 8px top and 10px bottom margins and leaves it open.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                                                </td>" & vbCrLf & _
            "                                                                            </tr>" & vbCrLf & _
            "                                                                        </table>" & vbCrLf & _
            "                                                                    </td>" & vbCrLf & _
            "                                                            </tr>" & vbCrLf & _
            "                                                        </table>" & vbCrLf & _
            vbCrLf & _
            "                                                        " & vbCrLf & _
            "                                                     </div>" & vbCrLf & _
            "                                                </fieldset>" & vbCrLf & _
            vbCrLf & _
            "                                                <div style=""margin-top: 8px; margin-bottom: 10px;"">" & vbCrLf & _
            "                                                    ")

        ' 50610 + 70 = 50680 ties this call to the previous builder. Its own second integer, 799,
        ' follows the same form as the rest.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50680, 799, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control166.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control166() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' The text "Edit Host Properties" is plain text with no surrounding markup. A
        ' LiteralControl writes its text unencoded, so any markup added to this string would
        ' render as markup.
        ctrl = New Global.System.Web.UI.LiteralControl("Edit Host Properties")

        ' The flag is True here, as in every other LiteralControl builder in this class.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51573, 20, True})
        Return ctrl
    End Function

End Class
End Namespace
