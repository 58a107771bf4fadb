' Stands in for Telerik's Telerik.Web.UI library: a small working replacement written from the
' page's calls. This file holds the text box and the combo box.
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    ''' <summary>Names of client handlers: accepted and not rendered.</summary>
    Public Class InputClientEvents
        Public Property OnValueChanged As String = ""
    End Class

    ''' <summary>A text input that keeps its posted text across postbacks, as a TextBox does.</summary>
    Public Class RadTextBox
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Input)
        End Sub

        Public ReadOnly Property ClientEvents As New InputClientEvents()
        Public Property AutoPostBack As Boolean

        Public Property Text As String
            Get
                Return If(CStr(ViewState("Text")), "")
            End Get
            Set(ByVal value As String)
                ViewState("Text") = value
            End Set
        End Property

        Public Event TextChanged As EventHandler

        Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
            MyBase.OnPreRender(e)
            If Page IsNot Nothing Then Page.RegisterRequiresPostBack(Me)
        End Sub

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "text")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, Text, True)
            If AutoPostBack AndAlso Page IsNot Nothing Then
                writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(Me, ""))
            End If
            MyBase.AddAttributesToRender(writer)
        End Sub

        Public Function LoadPostData(ByVal postDataKey As String, ByVal postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(postDataKey)
            If posted Is Nothing OrElse posted = Text Then Return False
            Text = posted
            Return True
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent TextChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>An option of a combo box.</summary>
    Public Class RadComboBoxItem
        Inherits ControlItem

        Private ReadOnly _style As New Style()

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ImageUrl As String = ""
        Public Property CssClass As String = ""
        Public Property IsSeparator As Boolean
        Public Property Enabled As Boolean = True

        Public ReadOnly Property Font As FontInfo
            Get
                Return _style.Font
            End Get
        End Property

        Friend Sub RenderOption(ByVal writer As HtmlTextWriter)
            writer.WriteBeginTag("option")
            writer.WriteAttribute("value", Value, True)
            If IsSeparator OrElse Not Enabled Then writer.WriteAttribute("disabled", "disabled")
            If CssClass <> "" Then writer.WriteAttribute("class", CssClass, True)
            If Font.Italic OrElse Font.Bold Then writer.WriteAttribute("style", If(Font.Italic, "font-style:italic;", "") & If(Font.Bold, "font-weight:bold;", ""))
            Attributes.Render(writer)
            writer.Write(HtmlTextWriter.TagRightChar)
            writer.WriteEncodedText(Text)
            writer.WriteEndTag("option")
        End Sub
    End Class

    Public Class RadComboBoxItemCollection
        Inherits Collection(Of RadComboBoxItem)
    End Class

    ''' <summary>A drop-down list: a select of its items; with AutoPostBack a change posts the form back.</summary>
    Public Class RadComboBox
        Inherits RadWebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
        End Sub

        Public ReadOnly Property Items As New RadComboBoxItemCollection()
        Public Property AutoPostBack As Boolean
        ''' <summary>
        ''' Screen boundary detection and the client handler named in OnClientSelectedIndexChanging
        ''' are accepted but never used or rendered, unlike Telerik's combo box, which applies them
        ''' in the browser.
        ''' </summary>
        Public Property EnableScreenBoundaryDetection As Boolean = True
        Public Property OnClientSelectedIndexChanging As String = ""

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If AutoPostBack AndAlso Page IsNot Nothing Then
                writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(Me, ""))
            End If
            MyBase.AddAttributesToRender(writer)
        End Sub

        ''' <summary>
        ''' No option is marked as selected, and the control reads no posted data, so the chosen
        ''' item is not kept across a postback, unlike Telerik's combo box, which keeps its
        ''' selection.
        ''' </summary>
        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            For Each item As RadComboBoxItem In Items
                If item.Visible Then item.RenderOption(writer)
            Next
        End Sub
    End Class
End Namespace
