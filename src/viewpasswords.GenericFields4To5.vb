Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports System.Web
Imports System.Globalization
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Defines the grid columns that show generic fields 4 and 5 in several forms: plain text, a
    ''' date, a link that opens a window, a launch icon, and a masked password with a copy control.
    ''' It also has one text binding for field 6. Each column factory sets an ItemTemplate that
    ''' calls a per-row build sub, and that sub adds child controls to the cell in render order.
    ''' Those controls attach DataBinding handlers that read the current row through Me.Eval and
    ''' DataBinder.Eval on the GridItem's DataItem. The static strings set at build time alternate
    ''' with the bound strings set per row, so the slot indices in each factory and its handler must
    ''' stay matched. Empty field values switch the output to a non-breaking space, a hidden control
    ''' or display:none.
    ''' </summary>
    Public Sub __DataBind__control263(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        ' Slot 0 gets the field 4 value passed through EncodeForScriptHref, the same treatment the
        ' field 5 link literals give to the argument of MM_openBrWindow.
        literal.SetDataBoundString(0, Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField4")), CultureInfo.CurrentCulture))
        ' Slot 1 is the HTML-encoded value, or &nbsp; when the text is empty, so the cell is never
        ' blank. IIf is a function and evaluates both branches, so every Eval here runs for every
        ' row whatever the outcome.
        literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField4").ToString()) Is DBNull.Value Or DataBinder.Eval(container.DataItem, "GenericField4").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField4"))), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' The template builder calls this for each grid item it instantiates, so each row gets its own
    ''' new literal added to its cell container.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control262(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control263()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Template column for field 4 as a text link (UniqueName "GenericField4URL2"). Sorting and
    ''' filtering use GenericField4 with a Contains match, and the filter posts back as soon as it
    ''' changes. The distinct UniqueName lets the grid tell this column apart from the other columns
    ''' that share the same DataField and header.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control262), Nothing)
        column.DataField = "GenericField4"
        column.UniqueName = "GenericField4URL2"
        column.SortExpression = "GenericField4"
        column.HeaderText = "Field 4"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    ''' <summary>
    ''' Date version of field 4. DataType DateTime makes the grid format and filter the column as
    ''' dates, and ConvertEmptyStringToNull treats empty strings as null. The filter box is 110 px,
    ''' so it fits inside the 140 px cell and header width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "GenericField4"
        column.UniqueName = "GenericField4Date"
        column.SortExpression = "GenericField4"
        column.HeaderText = "Field 4"
        column.DataType = GetType(DateTime)
        column.ConvertEmptyStringToNull = True
        column.ItemStyle.Width = New Unit(140.0R, UnitType.Pixel)
        column.HeaderStyle.Width = New Unit(140.0R, UnitType.Pixel)
        column.FilterControlWidth = New Unit(110.0R, UnitType.Pixel)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    ''' <summary>
    ''' A (2,1) literal renders as static0 + bound0 + static1, which is the field 5 text wrapped in
    ''' the template's whitespace.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            ")
        literal.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control267
        Return literal
    End Function

    Public Sub __DataBind__control267(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        ' Null values fall into the &nbsp; branch as well: a DBNull field gives DBNull.ToString()
        ' = "", and HtmlEncode("") is still "". Any other text is HTML-encoded before output.
        literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField5").ToString())), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Called once for each grid item, so it adds a new literal to that item's cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control266(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control267()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Plain text column for field 5. Its UniqueName equals its DataField, and it filters with a
    ''' Contains match that posts back on change.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control265() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control266), Nothing)
        column.DataField = "GenericField5"
        column.UniqueName = "GenericField5"
        column.SortExpression = "GenericField5"
        column.HeaderText = "Field 5"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    ''' <summary>
    ''' With counts (1,1), only the bound slot has content; static slot 0 is never set, so the
    ''' literal outputs just the bound text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control271
        Return literal
    End Function

    Public Sub __DataBind__control271(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        ' The link text is whatever MaskPassword returns for field 5, not the raw value. That text
        ' is also the starting innerHTML that the click handler receives.
        literal.SetDataBoundString(0, Convert.ToString(MaskPassword(Me.Eval("GenericField5").ToString()), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Show/hide toggle link. OnClientClick passes the button's client id and current innerHTML to
    ''' initiateShowHidePassword and returns false, so the click never posts back. Its only child is
    ''' the masked-text literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "MaskedGenericField5Button"
        button.CssClass = "wordwrap"
        button.ToolTip = "Click to Show or Hide Password"
        button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim literal As DataBoundLiteralControl = __BuildControl__control271()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        AddHandler button.DataBinding, AddressOf __DataBinding__control270
        Return button
    End Function

    ''' <summary>
    ''' Per row, this packs the row data into a "hiddenValues" attribute and hides the link when
    ''' field 5 is empty.
    ''' </summary>
    Public Sub __DataBinding__control270(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim button As LinkButton = CType(sender, LinkButton)
        container = CType(button.BindingContainer, GridItem)
        ' In VB the array bound is the upper index, so values(6) has seven elements, one for each
        ' placeholder {0} through {6}.
        Dim values(6) As Object
        values(0) = Me.Eval("PasswordID")
        values(1) = HttpUtility.HtmlEncode(Me.Eval("Title").ToString())
        values(2) = ""
        values(3) = MaskPassword(Me.Eval("GenericField5").ToString())
        values(4) = GetPasswordStrengthText2(Me.Eval("GenericField5").ToString())
        values(5) = HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())
        values(6) = HttpUtility.HtmlEncode(Me.Eval("Description").ToString())
        ' Fields are joined with ¿ in a fixed order: 0 PasswordID, 1 title, 2 always empty, 3
        ' masked text, 4 strength text, 5 username, 6 description. Anything that splits this
        ' attribute by position depends on this order, including the empty slot 2.
        CType(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", values), CultureInfo.CurrentCulture))
        ' IIf gives the string "false" or "true", and CBool turns it into a Boolean. For an empty
        ' field: "" → "false" → False, so the link is not rendered at all.
        button.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString()) = "", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As DataBoundLiteralControl
        ' A (4,3) literal renders as static0 + bound0 + static1 + bound1 + static2 + bound2 +
        ' static3. Bound slot 0 is the outer div's display value, slot 1 goes inside the id='…'
        ' quotes of the inner div, and slot 2 fills commandargument. The clipValue attribute stays
        ' empty in the markup.
        Dim literal As New DataBoundLiteralControl(4, 3)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
        literal.SetStaticString(2, "' clipValue="""" commandargument=""")
        literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control272
        Return literal
    End Function

    Public Sub __DataBind__control272(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        ' "none" for an empty field and "block" otherwise. This matches the rule in
        ' __DataBinding__control270, so the toggle link and the copy control appear or disappear
        ' together.
        literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
        ' The inner div's id is the XOREncryption result of field 5 with the fixed first argument.
        ' It sits between the single quotes that end static slot 1 and start static slot 2.
        literal.SetDataBoundString(1, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField5").ToString()), CultureInfo.CurrentCulture))
        ' These five values are ordered differently from hiddenValues: PasswordID is fourth here
        ' but first there. Keep each layout separate. Slot 0 matches the UniqueName of the column
        ' built in __BuildControl__control268.
        Dim values(4) As Object
        values(0) = "GenericField5Password"
        values(1) = HttpUtility.HtmlEncode(Me.Eval("Title").ToString())
        values(2) = HttpUtility.HtmlEncode(Me.Eval("Description").ToString())
        values(3) = Me.Eval("PasswordID")
        values(4) = HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())
        literal.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", values), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Cell content is added in render order: leading whitespace, the masked toggle link, then the
    ''' copy-control markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control269(ByVal __ctrl As Control)
        Dim button As LinkButton
        Dim literal As DataBoundLiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        button = __BuildControl__control270()
        parser.AddParsedSubObject(button)
        literal = __BuildControl__control272()
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Password column for field 5. Cells show the masked toggle and copy control instead of the
    ''' value, while sorting and filtering still run on the raw GenericField5 data.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control268() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control269), Nothing)
        column.DataField = "GenericField5"
        column.UniqueName = "GenericField5Password"
        column.SortExpression = "GenericField5"
        column.HeaderText = "Field 5"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As DataBoundLiteralControl
        ' A (3,2) literal opens an anchor: its href calls MM_openBrWindow with bound slot 0, and
        ' its display style is bound slot 1. The anchor is closed by a separate LiteralControl
        ' that __BuildControl__control274 adds after the launch image.
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control275
        Return literal
    End Function

    Public Sub __DataBind__control275(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        ' Slot 0 lands inside single quotes in a javascript: href, so it uses EncodeForScriptHref
        ' rather than HtmlEncode.
        literal.SetDataBoundString(0, Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField5")), CultureInfo.CurrentCulture))
        ' For an empty field the anchor gets display:none, which also hides the launch icon nested
        ' inside it.
        literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Launch icon placed inside the anchor. Its ImageUrl is root-relative, while the spacer's "~/"
    ''' path is resolved against the application root.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control276() As WebControls.Image
        Dim image As New WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "LaunchURLImageGen5"
        image.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        image.ImageUrl = "/images/black-internet-16.png"
        CType(image, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler image.DataBinding, AddressOf __DataBinding__control276
        Return image
    End Function

    Public Sub __DataBinding__control276(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim image As WebControls.Image = CType(sender, WebControls.Image)
        container = CType(image.BindingContainer, GridItem)
        ' The tooltip is the HTML-encoded field 5 value, so hovering over the icon shows the link
        ' target.
        CType(image, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString()), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Spacer image with an empty title, used for rows that have no field 5 value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control277() As WebControls.Image
        Dim image As New WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "URLFillerGen5"
        image.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        image.ImageUrl = "~/images/spacer.gif"
        CType(image, IAttributeAccessor).SetAttribute("title", "")
        AddHandler image.DataBinding, AddressOf __DataBinding__control277
        Return image
    End Function

    Public Sub __DataBinding__control277(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim image As WebControls.Image = CType(sender, WebControls.Image)
        container = CType(image.BindingContainer, GridItem)
        ' This is the reverse of the anchor's rule: "" → "True" → visible, and any text → "False"
        ' → not rendered. So each row displays either the icon link or the spacer, never both.
        image.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString()) = "", "True", "False"))
    End Sub

    ''' <summary>
    ''' The order here sets the nesting: the opening-anchor literal, then the icon, then the closing
    ''' &lt;/a&gt;. Moving the closing literal would change which controls end up inside the link.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control274(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control275()
        Dim launchImage, fillerImage As WebControls.Image
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        launchImage = __BuildControl__control276()
        parser.AddParsedSubObject(launchImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        "))
        fillerImage = __BuildControl__control277()
        parser.AddParsedSubObject(fillerImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
    End Sub

    ''' <summary>
    ''' Icon-only launch column for field 5, with header and cells centered. Filtering still uses a
    ''' Contains match on the text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control274), Nothing)
        column.DataField = "GenericField5"
        column.UniqueName = "GenericField5URL1"
        column.SortExpression = "GenericField5"
        column.HeaderText = "Field 5"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control280() As DataBoundLiteralControl
        ' A (3,2) literal builds a GridHyperlink anchor: bound slot 0 is the MM_openBrWindow
        ' argument and bound slot 1 is the link text, followed by the closing </a>.
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
        literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
        literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control280
        Return literal
    End Function

    Public Sub __DataBind__control280(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField5")), CultureInfo.CurrentCulture))
        ' The link text is the HTML-encoded field 5 value, or &nbsp; when it is empty, the same
        ' rule as the field 4 link.
        literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString()) Is DBNull.Value Or DataBinder.Eval(container.DataItem, "GenericField5").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField5"))), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Called once for each grid item and adds a new link literal to that item's cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control279(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control280()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Text link column for field 5 (UniqueName "GenericField5URL2"). It sorts and filters on
    ''' GenericField5.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control279), Nothing)
        column.DataField = "GenericField5"
        column.UniqueName = "GenericField5URL2"
        column.SortExpression = "GenericField5"
        column.HeaderText = "Field 5"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    ''' <summary>
    ''' Date version of field 5 with the same settings as the field 4 date column: DateTime typing,
    ''' empty strings treated as null, and a 110 px filter box inside 140 px widths.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "GenericField5"
        column.UniqueName = "GenericField5Date"
        column.SortExpression = "GenericField5"
        column.HeaderText = "Field 5"
        column.DataType = GetType(DateTime)
        column.ConvertEmptyStringToNull = True
        column.ItemStyle.Width = New Unit(140.0R, UnitType.Pixel)
        column.HeaderStyle.Width = New Unit(140.0R, UnitType.Pixel)
        column.FilterControlWidth = New Unit(110.0R, UnitType.Pixel)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control284() As DataBoundLiteralControl
        ' Whitespace-wrapped single-slot literal, laid out like the field 5 text literal.
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            ")
        literal.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control284
        Return literal
    End Function

    Public Sub __DataBind__control284(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        ' Field 6 uses the same empty rule: a null value gives DBNull → "" → &nbsp;, and any other
        ' text is HTML-encoded.
        literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField6").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField6").ToString())), CultureInfo.CurrentCulture))
    End Sub
End Class
End Namespace
