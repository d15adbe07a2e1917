' Stand-in for the outside UI library Telerik.Web.UI (not served by any registry here): the menu
' and the combo box. Their client side (the OnClientItemClicking and OnClientSelectedIndexChanging
' calls, and cancelling them) is in Client.js.
Namespace Telerik.Web.UI
    Public Class RadMenuItemGroupSettings
        Public Property OffsetX As Integer
        Public Property OffsetY As Integer
    End Class

    Public Class RadMenuItem
        Inherits WebControl

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ImageUrl As String
        ''' <summary>
        ''' HoveredImageUrl and FocusedCssClass are stored but never rendered here, unlike the real
        ''' menu item, which shows the hovered image under the pointer and applies the focused
        ''' class.
        ''' </summary>
        Public Property HoveredImageUrl As String
        Public Property ExpandedImageUrl As String
        Public Property FocusedCssClass As String
        Public Property PostBack As Boolean = True
        Public ReadOnly Property GroupSettings As New RadMenuItemGroupSettings()
        Public ReadOnly Property Items As New RadMenuItemCollection()
    End Class

    Public Class RadMenuItemCollection
        Inherits List(Of RadMenuItem)
    End Class

    Public Class RadMenuEventArgs
        Inherits EventArgs

        Public Sub New(item As RadMenuItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As RadMenuItem
    End Class

    Public Delegate Sub RadMenuEventHandler(sender As Object, e As RadMenuEventArgs)

    ''' <summary>
    ''' A click on an item that posts back raises ItemClick with that item; the postback's argument
    ''' is the item's path of indexes ("0:1" is the second child of the first root item).
    ''' </summary>
    Public Class RadMenu
        Inherits RadWebControl
        Implements IPostBackEventHandler

        Public ReadOnly Property Items As New RadMenuItemCollection()
        Public Property OnClientItemClicking As String
        ''' <summary>
        ''' ClickToOpen, ExpandAnimation and CollapseAnimation are kept but never written into the
        ''' markup, whereas the real RadMenu uses them to open groups on click and to animate them.
        ''' </summary>
        Public Property ClickToOpen As Boolean
        Public ReadOnly Property ExpandAnimation As New AnimationSettings()
        Public ReadOnly Property CollapseAnimation As New AnimationSettings()

        Public Event ItemClick As RadMenuEventHandler

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim item As RadMenuItem = Nothing
            Dim level As RadMenuItemCollection = Items
            For Each index As String In eventArgument.Split(":"c)
                item = level(CInt(index))
                level = item.Items
            Next
            RaiseEvent ItemClick(Me, New RadMenuEventArgs(item))
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Page.ClientScript.GetPostBackEventReference(Me, "")
            RenderGroup(writer, Items, "", "rmRootGroup", "")
        End Sub

        Private Sub RenderGroup(writer As HtmlTextWriter, group As RadMenuItemCollection, path As String, cssClass As String, style As String)
            writer.Write("<ul class=""" & cssClass & """ style=""list-style: none; margin: 0; padding: 0;" & style & """>")
            For i As Integer = 0 To group.Count - 1
                Dim item As RadMenuItem = group(i)
                Dim itemPath As String = path & i
                item.Attributes.AddAttributes(writer)
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                writer.Write("<a href=""#"" class=""rmLink"" onclick=""return TelerikStandIn.menuItemClicking(this);""" &
                             Attribute("data-menu", UniqueID) & Attribute("data-clicking", OnClientItemClicking) &
                             Attribute("data-text", item.Text) & Attribute("data-value", item.Value) &
                             Attribute("data-path", itemPath) & Attribute("data-postback", If(item.PostBack, "1", "")) &
                             Attribute("data-image", ResolveUrl(If(item.ImageUrl, ""))) &
                             Attribute("data-expanded", ResolveUrl(If(item.ExpandedImageUrl, ""))) & ">")
                If item.ImageUrl IsNot Nothing Then writer.Write("<img class=""rmLeftImage"" alt="""" src=""" & ResolveUrl(item.ImageUrl) & """ />")
                If item.Text <> "" Then writer.Write("<span class=""rmText"">" & HttpUtility.HtmlEncode(item.Text) & "</span>")
                writer.Write("</a>")
                If item.Items.Count > 0 Then
                    RenderGroup(writer, item.Items, itemPath & ":", "rmGroup", " display: none; position: absolute; z-index: 100; background: #fff; border: 1px solid #ccc;" &
                                " margin-left: " & item.GroupSettings.OffsetX & "px; margin-top: " & item.GroupSettings.OffsetY & "px;")
                End If
                writer.RenderEndTag()
            Next
            writer.Write("</ul>")
        End Sub

        Private Shared Function Attribute(name As String, value As String) As String
            Return " " & name & "=""" & HttpUtility.HtmlAttributeEncode(value) & """"
        End Function
    End Class

    Public Class RadComboBoxItem
        Inherits WebControl

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ImageUrl As String
    End Class

    Public Class RadComboBoxItemCollection
        Inherits List(Of RadComboBoxItem)
    End Class

    ''' <summary>
    ''' The real event arguments also carry Text, OldText and OldValue; this stub carries only the
    ''' new Value.
    ''' </summary>
    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs

        Public Sub New(value As String)
            Me.Value = value
        End Sub

        Public ReadOnly Property Value As String
    End Class

    Public Delegate Sub RadComboBoxSelectedIndexChangedEventHandler(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)

    ''' <summary>A select whose options post their index; a new index raises SelectedIndexChanged.</summary>
    Public Class RadComboBox
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Public ReadOnly Property Items As New RadComboBoxItemCollection()
        Public Property OnClientSelectedIndexChanging As String
        Public Property AutoPostBack As Boolean

        Public Property SelectedIndex As Integer
            Get
                Return CInt(If(ViewState("SelectedIndex"), 0))
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public Event SelectedIndexChanged As RadComboBoxSelectedIndexChangedEventHandler

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim oldIndex As Integer = SelectedIndex
            SelectedIndex = CInt(postCollection(postDataKey))
            Return SelectedIndex <> oldIndex
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs(Items(SelectedIndex).Value))
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Select
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute("data-index", CStr(SelectedIndex))
            writer.AddAttribute(HtmlTextWriterAttribute.Onchange, "TelerikStandIn.comboIndexChanging(this, '" & OnClientSelectedIndexChanging & "', " &
                                If(AutoPostBack, "function () { " & Page.ClientScript.GetPostBackEventReference(Me, "") & "; }", "null") & ");")
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For i As Integer = 0 To Items.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Value, CStr(i))
                writer.AddAttribute("data-value", Items(i).Value)
                If i = SelectedIndex Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                If Items(i).Font.Italic Then writer.AddStyleAttribute(HtmlTextWriterStyle.FontStyle, "italic")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(Items(i).Text)
                writer.RenderEndTag()
            Next
        End Sub
    End Class
End Namespace
