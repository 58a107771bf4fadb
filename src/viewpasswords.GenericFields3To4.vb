Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Sets the tooltip of the launch image in a Field 3 URL cell to the row's GenericField3 text,
    ''' HTML-encoded because it lands inside an attribute. The sender's BindingContainer is cast to
    ''' a Telerik GridItem, so this handler works only for controls created inside a grid item
    ''' template.
    ''' </summary>
    Public Sub __DataBinding__control242(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' A database null comes back from DataBinder.Eval as DBNull.Value, whose ToString is an
        ' empty string, so a null field yields an empty title instead of an error.
        target.Attributes("title") = Convert.ToString(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField3").ToString()), System.Globalization.CultureInfo.CurrentCulture)
    
    End Sub
    
    ''' <summary>
    ''' Builds the spacer image that fills a Field 3 URL cell when the row has no value, so the cell
    ''' holds a blank image instead of a link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control243() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image()
        
        ctrl.TemplateControl = Me
        
        ' The skin is applied before the explicit settings below, so the ID, border, image URL and
        ' title set here override any theme values.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLFillerGen3"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The "~" prefix is resolved against the application root through the TemplateControl
        ' assigned above.
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Attributes("title") = ""
        ' Whether the spacer shows is decided per row when the grid binds, not here.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control243
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control243(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' IIf returns the strings "True" or "False", which Visual Basic converts to the Boolean
        ' Visible value. The spacer shows only when the field is empty, the opposite of the launch
        ' link's display rule. For example, GenericField3 = DBNull gives "" and so Visible = True.
        ' HtmlEncode of "" is still "", so encoding does not change the emptiness test.
        target.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField3").ToString()) = "", "True", "False")
    
    End Sub
    
    ''' <summary>
    ''' Fills one Field 3 URL cell. The order of the AddParsedSubObject calls is the render order,
    ''' so the sequence below fixes the markup: first two items, closing anchor text, spacer image,
    ''' trailing whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control240(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        Dim __ctrl3 As System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControl__control241
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        
        __ctrl2 = Me.__BuildControl__control242
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)
        
        ' This literal closes the anchor. Because it comes before the spacer, the spacer renders
        ' outside the link, and an empty row offers nothing to click.
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __ctrl3 = Me.__BuildControl__control243
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl3)
        
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
    
    End Sub
    
    ''' <summary>
    ''' Builds the first Field 3 URL column, with centered header and cells, whose cells come from
    ''' the template filled by __BuildControl__control240.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control239() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        
        ' The template calls __BuildControl__control240 once for each grid item, passing the item
        ' as the container. Nothing as the second argument means no values are extracted back for
        ' two-way binding.
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control240, Nothing)
        ctrl.DataField = "GenericField3"
        ' GenericField3 also feeds GenericField3URL2 and GenericField3Date, so each of these
        ' columns needs its own UniqueName for the grid to tell them apart.
        ctrl.UniqueName = "GenericField3URL1"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Field 3"
        ctrl.DataType = GetType(String)
        ' With AutoPostBackOnFilter, changing the filter box posts back at once. The Contains
        ' function then keeps rows whose GenericField3 includes the typed text.
        ctrl.AutoPostBackOnFilter = true
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Interleaves three static strings with two data-bound strings when rendered: static0, bound0,
    ''' static1, bound1, static2. This gives a complete anchor whose href argument and link text are
    ''' both filled at bind time.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control246() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        ctrl.TemplateControl = Me
        
        ' The bound value sits inside single quotes in a javascript: href. That is why the href
        ' value is passed through EncodeForScriptHref rather than only HtmlEncode.
        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        ' The onmouseover handler blanks the status text and returns true, so the javascript: URL
        ' is not shown in the status bar.
        ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control246
        Return ctrl
    End Function
    
    Public Sub __DataBind__control246(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Fills the MM_openBrWindow argument with the row's GenericField3 value taken from the
        ' current binding context.
        target.SetDataBoundString(0, Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField3")), System.Globalization.CultureInfo.CurrentCulture))
        ' The link text falls back to "&nbsp;" when the field's text is empty, so the anchor still
        ' renders visible content. Otherwise the link text is the HTML-encoded field value.
        target.SetDataBoundString(1, Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField3").ToString()) Is System.DBNull.Value Or DataBinder.Eval(Container.DataItem,"GenericField3").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField3"))), System.Globalization.CultureInfo.CurrentCulture))
    
    End Sub
    
    ''' <summary>
    ''' Template body for the second Field 3 URL column: one self-contained anchor literal and
    ''' nothing else.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control245(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control246
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        
    End Sub
    
    ''' <summary>
    ''' Second Field 3 URL column. It shows the value itself as link text and, unlike the first URL
    ''' column, sets no centered alignment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control244() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control245, Nothing)
        ctrl.DataField = "GenericField3"
        ctrl.UniqueName = "GenericField3URL2"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Field 3"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Date view of GenericField3. This column needs no template; the Telerik date column renders
    ''' the value itself, typed as Date.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control247() As Telerik.Web.UI.GridDateTimeColumn
        Dim ctrl As Telerik.Web.UI.GridDateTimeColumn
        ctrl = New Telerik.Web.UI.GridDateTimeColumn()
        
        ctrl.DataField = "GenericField3"
        ctrl.UniqueName = "GenericField3Date"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Field 3"
        ctrl.DataType = GetType(Date)
        ' Empty strings in the field are treated as null, so a blank value shows as an empty cell
        ' instead of failing conversion to Date.
        ctrl.ConvertEmptyStringToNull = true
        ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The filter box is 110 px wide, narrower than the 140 px column and header, so it fits
        ' inside the cell.
        ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBackOnFilter = true
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Two static strings wrap one bound string: a newline and indentation before the GenericField4
    ''' text, and a newline after it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control250() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
        ctrl.TemplateControl = Me
        
        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control250
        Return ctrl
    End Function
    
    Public Sub __DataBind__control250(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Plain-text Field 4 cell. An empty value renders "&nbsp;" unencoded, so the browser shows
        ' a space and the cell keeps its height. A non-empty value is HTML-encoded. IIf evaluates
        ' both branches, so Me.Eval runs even when the empty branch wins.
        target.SetDataBoundString(0, Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField4").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField4").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control249(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control250
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        
    End Sub
    
    ''' <summary>
    ''' Plain-text Field 4 column, filtered by substring like the Field 3 columns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control248() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control249, Nothing)
        ctrl.DataField = "GenericField4"
        ctrl.UniqueName = "GenericField4"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return ctrl
    End Function
    
    ''' <summary>
    ''' One static slot and one bound slot. Only the bound slot is filled, so the output is just the
    ''' masked text and no surrounding whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control254() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(1,1)
        
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control254
        Return ctrl
    End Function
    
    Public Sub __DataBind__control254(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' The masked form of GenericField4 becomes the text inside the show/hide link button.
        target.SetDataBoundString(0, Convert.ToString(MaskPassword(Me.Eval("GenericField4").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    
    End Sub
    
    ''' <summary>
    ''' Link button that shows the masked Field 4 value. Clicking it runs only client script, which
    ''' receives the button's id and current inner HTML.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control253() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        ctrl = New System.Web.UI.WebControls.LinkButton()
        
        ctrl.TemplateControl = Me
        
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaskedGenericField4Button"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        ' Returning false in OnClientClick cancels the postback a LinkButton would otherwise make,
        ' so showing and hiding happen entirely in the browser.
        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim maskedLiteral As System.Web.UI.DataBoundLiteralControl
        ' The masked literal is a child of the button, so its text is the button's inner HTML that
        ' the click script reads as this.innerHTML.
        maskedLiteral = Me.__BuildControl__control254
        CType(ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(maskedLiteral)
        
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control253
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control253(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.LinkButton = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Packs seven values into one attribute, separated by "¿", and the third slot is always
        ' empty. For example, PasswordID 7, Title "Mail", UserName "bob" and Description "x" give
        ' "7¿Mail¿¿<masked>¿<strength>¿bob¿x". Anything reading this attribute depends on that
        ' field order.
        target.Attributes("hiddenValues") = Convert.ToString(System.String.Format( "{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField4").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField4").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture)
        ' The string "false"/"true" converts to Boolean. An empty field hides the button, and a
        ' hidden control renders nothing, including its hiddenValues attribute.
        target.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField4").ToString()) = "", "false", "true")
    
    End Sub
    
    ''' <summary>
    ''' Four static strings and three bound strings build a copy-to-clipboard block. Bound slot 0
    ''' sets the outer div's display style, slot 1 the inner div's id, and slot 2 its
    ''' commandargument.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control255() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(4,3)
        ctrl.TemplateControl = Me
        
        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        ' The clipValue attribute is written empty here; no bound value fills it.
        ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control255
        Return ctrl
    End Function
    
    Public Sub __DataBind__control255(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' The clipboard block is hidden with display none when the row has no Field 4 value,
        ' matching the hidden link button.
        target.SetDataBoundString(0, Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField4").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        ' The inner div's id is the field text passed through the XOREncryption routine with a
        ' fixed first argument, so each row gets a distinct id derived from its value.
        target.SetDataBoundString(1, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119",Me.Eval("GenericField4").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        ' The command argument joins five values with "¿": the literal "GenericField4Password",
        ' Title, Description, PasswordID and UserName. The first segment equals the UniqueName of
        ' the Field 4 password column.
        target.SetDataBoundString(2, Convert.ToString(System.String.Format( "{0}¿{1}¿{2}¿{3}¿{4}", "GenericField4Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    
    End Sub
    
    ''' <summary>
    ''' Password-style Field 4 cell: leading whitespace, then the masked show/hide button, then the
    ''' clipboard block. The two bound children hide or collapse together when the value is empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control252(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        __ctrl1 = Me.__BuildControl__control253
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        
        __ctrl2 = Me.__BuildControl__control255
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)
        
    End Sub
    
    ''' <summary>
    ''' Field 4 column that shows the value masked, with the show/hide and copy controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control251() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control252, Nothing)
        ctrl.DataField = "GenericField4"
        ' This UniqueName must stay equal to the first segment written into the clipboard command
        ' argument by __DataBind__control255, or the two fall out of step.
        ctrl.UniqueName = "GenericField4Password"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Opens the Field 4 launch anchor but leaves it unclosed. The launch image follows it, and a
    ''' separate literal in __BuildControl__control257 writes the closing &lt;/a&gt;.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control258() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        ctrl.TemplateControl = Me
        
        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control258
        Return ctrl
    End Function
    
    Public Sub __DataBind__control258(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' The href argument goes through EncodeForScriptHref because it sits inside single quotes
        ' in a javascript: URL.
        target.SetDataBoundString(0, Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField4")), System.Globalization.CultureInfo.CurrentCulture))
        ' The anchor is hidden with display none when Field 4 is empty. The spacer's Visible rule
        ' is the inverse, so each row shows either the link or the spacer.
        target.SetDataBoundString(1, Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField4").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    
    End Sub
    
    ''' <summary>
    ''' Launch image placed inside the Field 4 anchor. Its tooltip shows the URL text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control259() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image()
        
        ctrl.TemplateControl = Me
        
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LaunchURLImageGen4"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' This path is root-relative and resolves from the site root. The spacer's "~" path
        ' resolves from the application root instead.
        ctrl.ImageUrl = "/images/black-internet-16.png"
        ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control259
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control259(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Tooltip is the HTML-encoded GenericField4 text, or empty for a null value.
        target.Attributes("title") = Convert.ToString(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField4").ToString()), System.Globalization.CultureInfo.CurrentCulture)
    
    End Sub
    
    ''' <summary>
    ''' Spacer image for empty Field 4 URL cells; it mirrors the Field 3 spacer.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control260() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image()
        
        ctrl.TemplateControl = Me
        
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLFillerGen4"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Attributes("title") = ""
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control260
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control260(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Visible is True only when GenericField4 is empty, for example DBNull gives "" and so
        ' True.
        target.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField4").ToString()) = "", "True", "False")
    
    End Sub
    
    ''' <summary>
    ''' Render order: open anchor, launch image, closing &lt;/a&gt;, spacer, whitespace. Moving the
    ''' spacer before the closing literal would place it inside the link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control257(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        Dim __ctrl3 As System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControl__control258
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        
        __ctrl2 = Me.__BuildControl__control259
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)
        
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __ctrl3 = Me.__BuildControl__control260
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl3)
        
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
    
    End Sub
    
    ''' <summary>
    ''' First Field 4 URL column, centered like its Field 3 counterpart, with its own UniqueName
    ''' because several columns bind GenericField4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control256() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control257, Nothing)
        ctrl.DataField = "GenericField4"
        ctrl.UniqueName = "GenericField4URL1"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Same anchor shape as the second Field 3 URL literal: three static strings around two bound
    ''' slots, the script argument and the link text, which __DataBind__control263 fills at bind
    ''' time.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control263() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        ctrl.TemplateControl = Me
        
        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control263
        Return ctrl
    End Function

End Class
End Namespace
