' Stands in for Telerik's Telerik.Web.UI library: a small working replacement written from the
' page's calls. This file holds the menu.
Imports System.Collections.ObjectModel
Imports System.Globalization
Imports System.Web
Imports System.Web.UI

Namespace Telerik.Web.UI
    ''' <summary>
    ''' ClickToOpen, OnClientItemClicking, the expand and collapse animations and each item's
    ''' GroupSettings offsets are only stored in this stub and never rendered or run, whereas
    ''' Telerik's menu applies them on the client.
    ''' </summary>
    Public Class RadMenuEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As RadMenuItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As RadMenuItem
    End Class

    Public Delegate Sub RadMenuEventHandler(ByVal sender As Object, ByVal e As RadMenuEventArgs)

    Public Class MenuItemGroupSettings
        Public Property OffsetX As Integer
        Public Property OffsetY As Integer
    End Class

    Public Class RadMenuItemCollection
        Inherits Collection(Of RadMenuItem)
    End Class

    ''' <summary>A menu entry: a link with its image and text. With PostBack (the default) the link
    ''' posts back to the menu, which raises ItemClick; otherwise it only holds its sub-items.</summary>
    Public Class RadMenuItem
        Inherits ControlItem


        Public Sub New()
            Items = New RadMenuItemCollection()
        End Sub

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ImageUrl As String = ""
        Public Property HoveredImageUrl As String = ""
        Public Property ExpandedImageUrl As String = ""
        Public Property CssClass As String = ""
        Public Property FocusedCssClass As String = ""
        Public Property PostBack As Boolean = True
        Public ReadOnly Property GroupSettings As New MenuItemGroupSettings()
        Public ReadOnly Property Items As RadMenuItemCollection

        Friend Sub RenderItem(ByVal writer As HtmlTextWriter, ByVal menu As RadMenu, ByVal path As String)
            Dim hasChildren As Boolean = False
            For Each child As RadMenuItem In Items
                If child.Visible Then hasChildren = True
            Next
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmItem")
            writer.RenderBeginTag(HtmlTextWriterTag.Li)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, ("rmLink " & CssClass).Trim())
            If PostBack Then
                writer.AddAttribute(HtmlTextWriterAttribute.Href, menu.Page.ClientScript.GetPostBackClientHyperlink(menu, path))
            ElseIf hasChildren Then
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, "var g=this.parentNode.getElementsByTagName('ul')[0];g.style.display=g.style.display=='none'?'':'none';return false;")
            End If
            Attributes.AddAttributes(writer)
            writer.RenderBeginTag(HtmlTextWriterTag.A)
            If ImageUrl <> "" Then
                writer.AddAttribute(HtmlTextWriterAttribute.Src, If(ImageUrl.StartsWith("~", StringComparison.Ordinal), VirtualPathUtility.ToAbsolute(ImageUrl), ImageUrl))
                writer.AddAttribute(HtmlTextWriterAttribute.Alt, "")
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmLeftImage")
                writer.RenderBeginTag(HtmlTextWriterTag.Img)
                writer.RenderEndTag()
            End If
            If Text <> "" Then
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmText")
                writer.RenderBeginTag(HtmlTextWriterTag.Span)
                writer.WriteEncodedText(Text)
                writer.RenderEndTag()
            End If
            writer.RenderEndTag()
            If hasChildren Then
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmGroup")
                If Not PostBack Then writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
                RadMenu.RenderItems(writer, menu, Items, path & ":")
            End If
            writer.RenderEndTag()
        End Sub
    End Class

    ''' <summary>A menu: nested lists of links. It handles the postbacks of its items and raises
    ''' ItemClick with the clicked item. The postback argument is the item's index path ("0:2").</summary>
    Public Class RadMenu
        Inherits RadWebControl
        Implements IPostBackEventHandler

        Public Sub New()
            Items = New RadMenuItemCollection()
        End Sub

        Public ReadOnly Property Items As RadMenuItemCollection
        Public Property OnClientItemClicking As String = ""
        Public Property ClickToOpen As Boolean
        Public ReadOnly Property ExpandAnimation As New AnimationSettings()
        Public ReadOnly Property CollapseAnimation As New AnimationSettings()

        Public Event ItemClick As RadMenuEventHandler

        Protected Overridable Sub OnItemClick(ByVal e As RadMenuEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmRootGroup")
            RenderItems(writer, Me, Items, "")
        End Sub

        ''' <summary>Renders a ul of the visible items (the caller has added the ul's attributes).</summary>
        Friend Shared Sub RenderItems(ByVal writer As HtmlTextWriter, ByVal menu As RadMenu, ByVal items As RadMenuItemCollection, ByVal prefix As String)
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For i As Integer = 0 To items.Count - 1
                If items(i).Visible Then items(i).RenderItem(writer, menu, prefix & i.ToString(CultureInfo.InvariantCulture))
            Next
            writer.RenderEndTag()
        End Sub

        ''' <summary>Finds an item by its index path, e.g. "0:2"; Nothing if there is none.</summary>
        Public Function FindItemByPath(ByVal path As String) As RadMenuItem
            Dim item As RadMenuItem = Nothing
            Dim level As RadMenuItemCollection = Items
            For Each part As String In If(path, "").Split(":"c)
                Dim index As Integer
                If Not Integer.TryParse(part, NumberStyles.None, CultureInfo.InvariantCulture, index) OrElse index >= level.Count Then Return Nothing
                item = level(index)
                level = item.Items
            Next
            Return item
        End Function

        Public Sub RaisePostBackEvent(ByVal eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim item As RadMenuItem = FindItemByPath(eventArgument)
            If item IsNot Nothing AndAlso item.PostBack Then OnItemClick(New RadMenuEventArgs(item))
        End Sub
    End Class
End Namespace
