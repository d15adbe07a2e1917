' Stand-in for the outside UI library Telerik.Web.UI (not served by any registry here): the
' layout, script, ajax and tooltip controls the host page uses, rendering plain HTML. The client
' side of every control lives in Client.js, which RadScriptManager writes into the page.
Imports System.IO
Imports System.Reflection

<Assembly: WebResource("Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png", "image/png")>

Namespace Telerik.Web
    Public NotInheritable Class SkinRegistrar
        Public Shared Function GetWebResourceUrl(page As Page, type As Type, resourceName As String) As String
            Return page.ClientScript.GetWebResourceUrl(type, resourceName)
        End Function
    End Class
End Namespace

Namespace Telerik.Web.UI
    Public Enum DockMode
        Docked
    End Enum

    Public Enum DockHandle
        None
    End Enum

    Public Enum RenderMode
        Native
    End Enum

    Public Enum ToolTipRelativeDisplay
        Element
    End Enum

    Public Enum ToolTipPosition
        BottomCenter
    End Enum

    Public Enum AnimationType
        OutQuint
    End Enum

    Public Class AnimationSettings
        Public Property Type As AnimationType
        Public Property Duration As Integer
    End Class

    ''' <summary>Base of the library's controls: a div carrying the skin name as a class.</summary>
    Public Class RadWebControl
        Inherits WebControl

        Public Property Skin As String

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property
    End Class

    ''' <summary>Renders its code expressions through the render delegate the page sets.</summary>
    Public Class RadCodeBlock
        Inherits Control
    End Class

    ''' <summary>Writes the library's client script into the form.</summary>
    Public Class RadScriptManager
        Inherits Control

        Private Shared ReadOnly ClientScript As String = New StreamReader(GetType(RadScriptManager).Assembly.GetManifestResourceStream("Telerik.Web.UI.Client.js")).ReadToEnd()

        Public Property AsyncPostBackTimeout As Integer

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            writer.Write("<script type=""text/javascript"">" & ClientScript & "</script>")
        End Sub
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()
    End Class

    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    Public Class AjaxRequestEventArgs
        Inherits EventArgs

        Public Sub New(argument As String)
            Me.Argument = argument
        End Sub

        Public ReadOnly Property Argument As String
    End Class

    Public Delegate Sub AjaxRequestEventHandler(sender As Object, e As AjaxRequestEventArgs)

    ''' <summary>
    ''' $find(ClientID).ajaxRequest(argument) posts the form back to this control, which raises
    ''' AjaxRequest. The stand-in updates nothing partially: the whole page comes back.
    ''' </summary>
    Public Class RadAjaxManager
        Inherits RadWebControl
        Implements IPostBackEventHandler

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()

        Public Event AjaxRequest As AjaxRequestEventHandler

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            RaiseEvent AjaxRequest(Me, New AjaxRequestEventArgs(eventArgument))
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            writer.Write("<script type=""text/javascript"">TelerikStandIn.ajaxManager('" & ClientID & "', function (argument) { " &
                         Page.ClientScript.GetPostBackEventReference(Me, "ARGUMENT").Replace("'ARGUMENT'", "argument") & "; });</script>")
        End Sub
    End Class

    Public Class RadAjaxPanel
        Inherits RadWebControl
    End Class

    Public Class RadDockLayout
        Inherits RadWebControl

        Public Property RenderingMode As RenderMode

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            RenderChildren(writer)
        End Sub
    End Class

    Public Class RadDockZone
        Inherits RadWebControl

        Public Property Orientation As Orientation
    End Class

    ''' <summary>
    ''' A docked panel. Its ContentTemplate is instantiated when the dock initialises, so the
    ''' page's Load sees the controls in it.
    ''' </summary>
    Public Class RadDock
        Inherits RadWebControl

        Public Property ContentTemplate As ITemplate
        Public Property Title As String
        Public Property DockMode As DockMode
        Public Property DockHandle As DockHandle
        Public Property DefaultCommands As Dock.DefaultCommands
        Public Property AllowedZones As String()

        Protected Overrides Sub OnInit(e As EventArgs)
            ContentTemplate.InstantiateIn(Me)
            MyBase.OnInit(e)
        End Sub
    End Class

    ''' <summary>Shows its Text as the tooltip of the control named by TargetControlID.</summary>
    Public Class RadToolTip
        Inherits RadWebControl

        Public Property TargetControlID As String
        Public Property Text As String
        Public Property RelativeTo As ToolTipRelativeDisplay
        Public Property Position As ToolTipPosition
        Public Property Sticky As Boolean

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            DirectCast(NamingContainer.FindControl(TargetControlID), WebControl).ToolTip = HttpUtility.HtmlDecode(Text)
            MyBase.OnPreRender(e)
        End Sub
    End Class
End Namespace

Namespace Telerik.Web.UI.Dock
    Public Enum DefaultCommands
        None
    End Enum
End Namespace
