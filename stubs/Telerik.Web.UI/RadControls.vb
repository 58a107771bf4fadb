' Stands in for Telerik's Telerik.Web.UI library: a small working replacement written from the
' page's calls. This file holds the base control, the AJAX controls, the code block, the script
' manager, the filter, the tool tip, the shared enums and the skin resource URL helper.
Imports System.Collections.ObjectModel
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web
    ''' <summary>Resolves the URL of a skin resource. The stand-in ships no resources, so the URL
    ''' is a plain path that names the resource.</summary>
    Public NotInheritable Class SkinRegistrar
        Private Sub New()
        End Sub

        Public Shared Function GetWebResourceUrl(ByVal page As Page, ByVal type As Type, ByVal resourceName As String) As String
            Return VirtualPathUtility.ToAbsolute("~/Telerik.Web.UI.WebResource.axd") & "?name=" & HttpUtility.UrlEncode(resourceName)
        End Function
    End Class
End Namespace

Namespace Telerik.Web.UI
    Public Enum AnimationType
        None
        OutQuint
    End Enum

    Public Enum ToolTipPosition
        BottomLeft
        BottomCenter
    End Enum

    Public Enum ToolTipRelativeDisplay
        Mouse
        Element
    End Enum

    ''' <summary>Animation settings: accepted and ignored.</summary>
    Public Class AnimationSettings
        Public Property Type As AnimationType = AnimationType.None
        Public Property Duration As Integer = 0
    End Class

    ''' <summary>Base of the visible controls: a WebControl (a div unless a subclass says
    ''' otherwise) with a Skin, which is accepted and ignored.</summary>
    Public MustInherit Class RadWebControl
        Inherits WebControl

        Protected Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Sub New(ByVal tag As HtmlTextWriterTag)
            MyBase.New(tag)
        End Sub

        Public Property Skin As String = ""
    End Class

    ''' <summary>An item of a combo box or a menu: a control whose attributes the page sets through
    ''' IAttributeAccessor and that renders them with its own tag.</summary>
    Public MustInherit Class ControlItem
        Inherits Control
        Implements IAttributeAccessor

        Public ReadOnly Property Attributes As New AttributeCollection(New StateBag(True))

        Public Function GetAttribute(ByVal key As String) As String Implements IAttributeAccessor.GetAttribute
            Return Attributes(key)
        End Function

        Public Sub SetAttribute(ByVal key As String, ByVal value As String) Implements IAttributeAccessor.SetAttribute
            Attributes(key) = value
        End Sub
    End Class

    ''' <summary>A container: a div (a span when RenderMode is Inline) with its children.</summary>
    Public Class RadAjaxPanel
        Inherits RadWebControl

        Public Property RenderMode As UpdatePanelRenderMode = UpdatePanelRenderMode.Block

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return If(RenderMode = UpdatePanelRenderMode.Inline, HtmlTextWriterTag.Span, HtmlTextWriterTag.Div)
            End Get
        End Property
    End Class

    ''' <summary>A plain control: renders its children or its render method.</summary>
    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    ''' <summary>Filter builder: accepted; renders nothing.</summary>
    Public Class RadFilter
        Inherits RadWebControl

        Public Property FilterContainerID As String = ""

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
        End Sub
    End Class

    Public Class AjaxClientEvents
        Public Property OnRequestStart As String = ""
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String = ""
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode = UpdatePanelRenderMode.Block
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits Collection(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String = ""
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()
    End Class

    Public Class AjaxSettingsCollection
        Inherits Collection(Of AjaxSetting)
    End Class

    ''' <summary>Holds the AJAX settings; partial updates are not done, so every request is a full
    ''' postback. Renders nothing.</summary>
    Public Class RadAjaxManager
        Inherits Control

        Public ReadOnly Property ClientEvents As New AjaxClientEvents()
        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()
        Public Property EnableOverlay As Boolean = True
        Public Property DefaultLoadingPanelID As String = ""

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
        End Sub
    End Class

    ''' <summary>A tool tip: a hidden div holding its Text (as markup) and its children.</summary>
    Public Class RadToolTip
        Inherits RadWebControl

        Public Property TargetControlID As String = ""
        Public Property Text As String = ""
        Public Property Sticky As Boolean
        Public Property RelativeTo As ToolTipRelativeDisplay = ToolTipRelativeDisplay.Mouse
        Public Property Position As ToolTipPosition = ToolTipPosition.BottomCenter

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
            Dim target As Control = If(String.IsNullOrEmpty(TargetControlID) OrElse NamingContainer Is Nothing, Nothing, NamingContainer.FindControl(TargetControlID))
            If target IsNot Nothing Then writer.AddAttribute("data-target", target.ClientID)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            writer.Write(Text)
            MyBase.RenderContents(writer)
        End Sub
    End Class
End Namespace
