Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class hosts_host_aspx
    Inherits Global.hosts_host

    ''' <summary>
    ''' Returns a literal holding a line break tag wrapped in indentation whitespace.
    ''' __BuildControlSubscriptionAlert adds it as the first child of the alert div, so the break
    ''' renders before the icon and the message.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & Space(16) & "<br />" & vbCrLf & Space(16))
        ' New Object(4) gives upper bound 4, so the array has five slots, 0 through 4. Every
        ' builder in this class fills the same shape: the control in slot 0, Nothing in slot 1,
        ' and three constants after it. It then passes the array to __PageInspector_SetTraceData.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 14103
        traceData(3) = 42
        traceData(4) = True
        ' The array is handed over only after the control is fully configured, so slot 0 refers to
        ' the finished instance that the method then returns.
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Builds the icon that sits inside the subscription alert, between the leading break literal
    ''' and the message text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As Image
        Dim control As Image = New Image()
        ' The control is stored in the Image5 member before any property is set, so the member and
        ' the returned control are the same instance from the start.
        Image5 = control
        ' The skin is applied before ID, ImageUrl and ImageAlign are assigned. The explicit values
        ' set below therefore overwrite any skin values for the same properties.
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Image5"
        ' The "~/" prefix resolves against the application root rather than the site root. It
        ' still points at the right file when the application runs under a virtual directory.
        control.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom lines the image's bottom up with the bottom of the lowest element on its line,
        ' keeping the icon level with the message that follows.
        control.ImageAlign = ImageAlign.AbsBottom
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 14145
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Holds the alert's message. The leading non-breaking space keeps a gap between the icon and
    ''' the first word, since the icon is added to the div directly before this literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & Space(16) & "&nbsp;Your license subscription for Remote Site Locations has expired prevent access to multiple features on this page." & vbCrLf & Space(12))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 14244
        traceData(3) = 151
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Builds the alert container, a div whose children are the break literal, the info icon and
    ''' the message literal, in that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSubscriptionAlert() As HtmlGenericControl
        Dim control As HtmlGenericControl = New HtmlGenericControl("div")
        ' The div is stored in the SubscriptionAlert member before configuration, so other members
        ' of the class can reach this same instance to change its visibility.
        SubscriptionAlert = control
        control.ID = "SubscriptionAlert"
        ' The div starts hidden. A control with Visible set to False renders neither itself nor
        ' any of its children, so the break, icon and message all stay out of the output until
        ' Visible is set to True.
        control.Visible = False
        ' SetAttribute through IAttributeAccessor writes the style attribute verbatim onto the div
        ' tag. Float left lets the alert sit beside the content that precedes it.
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "padding-left: 20px; float: left;")
        ' Each child builder registers its own trace data when called, so the three children are
        ' traced before the div's own call at the end of this method.
        Dim leadingLiteral As LiteralControl = __BuildControl__control36()
        Dim infoImage As Image
        Dim messageLiteral As LiteralControl
        ' Children are added through IParserAccessor.AddParsedSubObject in render order. Swapping
        ' the calls below would move the icon after the message or the break after the icon.
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(leadingLiteral)
        infoImage = __BuildControlImage5()
        parser.AddParsedSubObject(infoImage)
        messageLiteral = __BuildControl__control37()
        parser.AddParsedSubObject(messageLiteral)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 14003
        traceData(3) = 398
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Whitespace only: two line breaks and 16 spaces. In HTML this collapses to a single space at
    ''' most, so it affects the source layout rather than the rendered page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & Space(16))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 14401
        traceData(3) = 20
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Opens a full-width table and its first row, and ends with indentation for the content that
    ''' follows. The row and table are not closed inside this string.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & Space(20) & "<table style=""width: 100%;"">" & vbCrLf & Space(24) & "<tr>" & vbCrLf & Space(28))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 14520
        traceData(3) = 110
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Indentation only: a line break followed by 32 spaces.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & Space(32))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 14698
        traceData(3) = 34
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Indentation only. Unlike the other literals in this class, it also sets its TemplateControl
    ''' to this page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & Space(44))
        control.TemplateControl = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 15279
        traceData(3) = 46
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Opens the "Remote Session Launcher" fieldset, a padded div, the inner table, and the first
    ''' caption cell. __BuildControl__control57 closes that table, and __BuildControl__control61
    ''' closes the div and fieldset. An edit to any one of these strings must keep the tags balanced
    ''' across all three.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As LiteralControl
        ' The min-height of 220px keeps the box from collapsing when the value labels below are
        ' empty.
        Dim control As LiteralControl = New LiteralControl(vbCrLf & Space(48) & vbCrLf &
            Space(48) & "<fieldset style=""width: 100%; min-height: 220px; padding: 0;"">" & vbCrLf &
            Space(52) & "<legend class=""title"" style=""margin-left: 10px;"">Remote Session Launcher</legend>" & vbCrLf & vbCrLf &
            Space(52) & "<div style=""padding: 5px 10px 5px 10px;"">" & vbCrLf & vbCrLf &
            Space(56) & "<table style=""border: 0; padding: 0px;"">" & vbCrLf &
            Space(56) & "<tr>" & vbCrLf &
            Space(64) & "<td style=""height: 20px; width: 135px;"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 15400
        traceData(3) = 662
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Caption for the first row. Its text is fixed here, while the value next to it comes from the
    ''' SiteLocation2 label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Label
        Dim control As Label = New Label()
        Label2 = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Label2"
        ' ForeColor is assigned after ApplyStyleSheetSkin, so black wins over any color the skin
        ' supplies. Label26, Label27 and Label28 follow the same order.
        control.Text = "Site Location"
        control.ForeColor = System.Drawing.Color.Black
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 16062
        traceData(3) = 89
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Closes the caption cell after a " : " separator and opens the value cell of the same row.
    ''' Indentation follows for the icon button that comes next.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(" : </td>" & vbCrLf &
            Space(60) & "<td style=""height: 20px;"">" & vbCrLf &
            Space(68))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 16151
        traceData(3) = 166
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Builds a clickable icon that sits in the value cell ahead of the site location text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImageButton1() As ImageButton
        Dim control As ImageButton = New ImageButton()
        ImageButton1 = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ImageButton1"
        control.ImageUrl = "~/images/black-building-16.png"
        ' With CausesValidation set to False, a click posts back without running the page's
        ' validators, so incomplete input elsewhere on the page cannot block it.
        control.CausesValidation = False
        ' The 3px top margin nudges the icon down to line up with the label text beside it.
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "margin-top: 3px;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 16317
        traceData(3) = 143
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' A non-breaking space separates the icon button from the SiteLocation2 label, and the
    ''' indentation keeps the source aligned.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As LiteralControl
        Dim control As LiteralControl = New LiteralControl("&nbsp;" & vbCrLf & Space(68))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 16460
        traceData(3) = 76
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' No Text is assigned here, so the label renders empty unless its Text is set elsewhere in the
    ''' page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSiteLocation2() As Label
        Dim control As Label = New Label()
        SiteLocation2 = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "SiteLocation2"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 16536
        traceData(3) = 57
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Closes the first row and opens the second row's caption cell. This cell is 140px wide, while
    ''' the first row's caption cell from __BuildControl__control44 is 135px.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf &
            Space(60) & "</td>" & vbCrLf &
            Space(56) & "</tr>" & vbCrLf &
            Space(56) & "<tr>" & vbCrLf &
            Space(60) & "<td style=""height: 20px; width: 140px;"">" & vbCrLf &
            Space(64))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 16593
        traceData(3) = 360
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Caption "Session Type" for the second row. Its value is made of two labels with the word
    ''' "Session" between them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel26() As Label
        Dim control As Label = New Label()
        Label26 = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Label26"
        control.Text = "Session Type"
        control.ForeColor = System.Drawing.Color.Black
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 16953
        traceData(3) = 89
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Puts the colon separator on its own indented line, then closes the caption cell and opens
    ''' the value cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf &
            Space(64) & ": </td>" & vbCrLf &
            Space(60) & "<td style=""height: 20px;"">" & vbCrLf &
            Space(64))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 17042
        traceData(3) = 227
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Text starts as an empty string, so the row shows only the fixed word "Session" until this
    ''' label is filled.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRemoteConnectionType() As Label
        Dim control As Label = New Label()
        RemoteConnectionType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "RemoteConnectionType"
        control.Text = ""
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 17269
        traceData(3) = 72
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Sits between RemoteConnectionType and RemoteConnectionPort. For example, if those labels
    ''' held "A" and "B", the cell would read "A Session B", with non-breaking spaces keeping the
    ''' three parts on one line.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As LiteralControl
        Dim control As LiteralControl = New LiteralControl("&nbsp;Session&nbsp;" & vbCrLf & Space(64))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 17341
        traceData(3) = 85
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Second half of the session value. Like RemoteConnectionType, it starts with an empty Text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRemoteConnectionPort() As Label
        Dim control As Label = New Label()
        RemoteConnectionPort = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "RemoteConnectionPort"
        control.Text = ""
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 17426
        traceData(3) = 72
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Closes the second value cell and opens the third row's caption cell. Vertical-align top
    ''' keeps the caption on the first line when the value cell grows taller, for example when many
    ''' credentials are listed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf &
            Space(60) & "</td>" & Space(56) & vbCrLf &
            Space(56) & "<tr>" & vbCrLf &
            Space(60) & "<td style=""height: 20px; min-width: 140px; vertical-align: top;"">" & vbCrLf &
            Space(64))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 17498
        traceData(3) = 378
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Caption "Linked Credential(s)". The value cell beside it holds an image, a count label and
    ''' an add link.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel27() As Label
        Dim control As Label = New Label()
        Label27 = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Label27"
        control.Text = "Linked Credential(s)"
        control.ForeColor = System.Drawing.Color.Black
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 17876
        traceData(3) = 97
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Places the colon, closes the caption cell and opens a top-aligned value cell, matching the
    ''' caption cell's alignment.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf &
            Space(64) & ": " & vbCrLf &
            Space(60) & "</td>" & vbCrLf &
            Space(60) & "<td style=""height: 20px; vertical-align: top;"">" & vbCrLf &
            Space(64))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 17973
        traceData(3) = 310
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' No Src is assigned here, so the image has no source of its own from this builder. The empty
    ''' Alt still renders as alt="" on the tag.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkedCredImage() As HtmlImage
        Dim control As HtmlImage = New HtmlImage()
        LinkedCredImage = control
        control.ID = "LinkedCredImage"
        control.Alt = ""
        ' The style line-up (text-bottom, 2px top margin, no border) matches LaunchImage and
        ' ManualLaunchImage, so the icons sit consistently against text.
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "vertical-align: text-bottom; margin-top: 2px; border-style: none;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 18283
        traceData(3) = 124
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Indentation only, between the credential image and the CredentialsFound label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & Space(64))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 18407
        traceData(3) = 66
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Holds the credential value for the third row. It has no Text here, so it renders empty
    ''' unless set.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCredentialsFound() As Label
        Dim control As Label = New Label()
        CredentialsFound = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "CredentialsFound"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 18473
        traceData(3) = 60
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Indentation only, between the CredentialsFound label and the add link.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & Space(64))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 18533
        traceData(3) = 66
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Supplies the visible text of AddCredButton. It is the only child that button receives.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As LiteralControl
        Dim control As LiteralControl = New LiteralControl("(Add Credential)")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 18692
        traceData(3) = 16
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Builds a text link styled with the stLink class. Like the other buttons here, it sets
    ''' CausesValidation to False, so clicking it skips page validation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAddCredButton() As LinkButton
        Dim control As LinkButton = New LinkButton()
        AddCredButton = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "AddCredButton"
        control.CssClass = "stLink"
        control.CausesValidation = False
        ' The text arrives as a parsed child rather than through the Text property, which mirrors
        ' how the launch buttons get their content.
        Dim textLiteral As LiteralControl = __BuildControl__control54()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(textLiteral)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 18599
        traceData(3) = 126
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Closes the third row and opens the fourth row's caption cell with the same top alignment
    ''' used above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf &
            Space(60) & "</td>" & vbCrLf &
            Space(56) & "</tr>   " & vbCrLf &
            Space(56) & "</tr>" & vbCrLf &
            Space(60) & "<tr>" & vbCrLf &
            Space(60) & "<td style=""height: 20px; min-width: 140px; vertical-align: top;"">" & vbCrLf &
            Space(64))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 18725
        traceData(3) = 455
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Caption "Total Remote Sessions" for the last table row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel28() As Label
        Dim control As Label = New Label()
        Label28 = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Label28"
        control.Text = "Total Remote Sessions"
        control.ForeColor = System.Drawing.Color.Black
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 19180
        traceData(3) = 98
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Same separator markup as __BuildControl__control51: a colon, the cell close, and a
    ''' top-aligned value cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf &
            Space(64) & ": " & vbCrLf &
            Space(60) & "</td>" & vbCrLf &
            Space(60) & "<td style=""height: 20px; vertical-align: top;"">" & vbCrLf &
            Space(64))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 19278
        traceData(3) = 310
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Value label for the session total. It starts without Text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTotalSessions() As Label
        Dim control As Label = New Label()
        TotalSessions = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "TotalSessions"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 19588
        traceData(3) = 57
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Closes the last row and the inner table, then opens a div with 17px top padding that holds
    ''' the two launch buttons. That div is the first one closed in __BuildControl__control61.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf &
            Space(60) & "</td>" & vbCrLf &
            Space(56) & "</tr> " & vbCrLf &
            Space(56) & "</table>" & vbCrLf &
            Space(59) & vbCrLf &
            Space(56) & "<div style=""padding-top: 17px;"">" & vbCrLf &
            Space(60))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 19645
        traceData(3) = 410
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' The Src is root-relative ("/images/...") rather than "~/"-prefixed, so it resolves against
    ''' the site root regardless of the application's virtual path. Image5 and ImageButton1 resolve
    ''' the other way.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLaunchImage() As HtmlImage
        Dim control As HtmlImage = New HtmlImage()
        LaunchImage = control
        control.ID = "LaunchImage"
        control.Src = "/images/rsl_rdp_bw.png"
        control.Alt = ""
        ' An 8px right padding separates the image from the "Launch" text that follows it inside
        ' the same link.
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "vertical-align: text-bottom; padding-right: 8px; margin-top: 2px; border-style: none;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 20167
        traceData(3) = 169
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As LiteralControl
        ' Link text for RemoteSessionButton. It is added after the image, so it renders to the
        ' image's right.
        Dim control As LiteralControl = New LiteralControl("Launch")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 20336
        traceData(3) = 6
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Builds the primary launch link, styled with stLink2, whose content is the LaunchImage icon
    ''' followed by the word "Launch".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRemoteSessionButton() As LinkButton
        Dim control As LinkButton = New LinkButton()
        RemoteSessionButton = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "RemoteSessionButton"
        control.CssClass = "stLink2"
        control.CausesValidation = False
        Dim launchImg As HtmlImage
        Dim textLiteral As LiteralControl
        Dim parser As IParserAccessor
        ' 28.0R is a Double literal. The Unit fixes the link height at 28 pixels, so both launch
        ' links share the same height.
        control.Height = New Unit(28.0R, UnitType.Pixel)
        ' The image is added before the text literal, and render order follows add order, so the
        ' icon appears first. Reversing these calls would put the text ahead of the icon.
        launchImg = __BuildControlLaunchImage()
        parser = control
        parser.AddParsedSubObject(launchImg)
        textLiteral = __BuildControl__control58()
        parser.AddParsedSubObject(textLiteral)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 20055
        traceData(3) = 304
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Indentation only, placed between the two launch links inside the padded div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & Space(60))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 20359
        traceData(3) = 62
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Same style as LaunchImage but with a different image file, so the two launch links are
    ''' visually distinct.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlManualLaunchImage() As HtmlImage
        Dim control As HtmlImage = New HtmlImage()
        ManualLaunchImage = control
        control.ID = "ManualLaunchImage"
        control.Src = "/images/rsl_rdp.png"
        control.Alt = ""
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "vertical-align: text-bottom; padding-right: 8px; margin-top: 2px; border-style: none;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 20539
        traceData(3) = 172
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As LiteralControl
        ' Link text for the manual-credentials launch link, rendered after ManualLaunchImage.
        Dim control As LiteralControl = New LiteralControl("Launch (Manual Credentials)")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 20711
        traceData(3) = 27
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Same structure as __BuildControlRemoteSessionButton: stLink2 class, no validation on
    ''' postback, 28px height, and image-then-text children. Only the ID, image and text differ.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlManualRemoteSessionButton() As LinkButton
        Dim control As LinkButton = New LinkButton()
        ManualRemoteSessionButton = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ManualRemoteSessionButton"
        control.CssClass = "stLink2"
        control.CausesValidation = False
        Dim launchImg As HtmlImage
        Dim textLiteral As LiteralControl
        Dim parser As IParserAccessor
        control.Height = New Unit(28.0R, UnitType.Pixel)
        launchImg = __BuildControlManualLaunchImage()
        parser = control
        parser.AddParsedSubObject(launchImg)
        textLiteral = __BuildControl__control60()
        parser.AddParsedSubObject(textLiteral)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 20421
        traceData(3) = 334
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    ''' <summary>
    ''' Closes the button div, the padded div and the fieldset, in that order. This completes the
    ''' markup opened by __BuildControl__control44 and __BuildControl__control57, and the trailing
    ''' indentation continues the enclosing layout.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf &
            Space(56) & "</div>" & vbCrLf &
            Space(52) & "</div>" & vbCrLf &
            Space(48) & "</fieldset>" & vbCrLf & vbCrLf &
            Space(44))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 20755
        traceData(3) = 233
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function
End Class
End Namespace
