Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Fills the three data slots of control221's copy container for GenericField2: the display
    ''' toggle, the XOREncryption result used as the inner div id, and the commandargument.
    ''' </summary>
    Public Sub __DataBind__control221(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        ' DirectCast throws InvalidCastException unless sender is a DataBoundLiteralControl, so
        ' the handler is only usable on that literal.
        Dim literal As System.Web.UI.DataBoundLiteralControl = DirectCast(sender, System.Web.UI.DataBoundLiteralControl)
        ' The binding container must be a Telerik GridItem; the cast throws for any other
        ' container, even though container.DataItem is its only use here.
        container = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
        ' An empty GenericField2 gives "none", hiding the copy target on the same rows where
        ' MaskedGenericField2Button is hidden.
        literal.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        ' The helper receives the same fixed first argument as in the Field 1 and Field 3
        ' handlers. Its output becomes the inner div's id unchanged.
        literal.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField2").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 0, "GenericField2Password", matches the UniqueName set in control217. For
        ' PasswordID 9, Title "Wi-Fi", Description "home" and UserName "admin", this gives
        ' "GenericField2Password¿Wi-Fi¿home¿9¿admin".
        literal.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField2Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control218(ByVal __ctrl As System.Web.UI.Control)
        Dim button As System.Web.UI.WebControls.LinkButton
        Dim literal As System.Web.UI.DataBoundLiteralControl
        ' A Control can be assigned straight to IParserAccessor because Control implements that
        ' interface, so Option Strict allows it without a cast.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Children render in the order added: whitespace, the show/hide button, then the copy
        ' container, matching the Field 1 password cell.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        ' Building the button also builds its masked child literal from control220.
        button = __BuildControl__control219()
        parser.AddParsedSubObject(button)
        literal = __BuildControl__control221()
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        ' The template builder calls control218 once per row to fill the GenericField2Password
        ' cell.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control218), Nothing)
        column.DataField = "GenericField2"
        ' __DataBind__control221 repeats this name in slot 0 of commandargument, so the two must
        ' stay identical.
        column.UniqueName = "GenericField2Password"
        column.SortExpression = "GenericField2"
        column.HeaderText = "Field 2"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As System.Web.UI.DataBoundLiteralControl
        ' Opens the script link for the GenericField2URL1 cell. The anchor stays open until the
        ' literal added in control223 after the icon.
        Dim literal As New System.Web.UI.DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control224
        Return literal
    End Function

    Public Sub __DataBind__control224(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = DirectCast(sender, System.Web.UI.DataBoundLiteralControl)
        container = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
        ' The value passed to EncodeForScriptHref lands between single quotes in a javascript:
        ' href, so its output must keep that quote and the enclosing double-quoted attribute
        ' intact.
        literal.SetDataBoundString(0, System.Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField2")), System.Globalization.CultureInfo.CurrentCulture))
        ' "none" on empty rows hides the link together with the icon inside it; control226 shows
        ' the spacer in that case.
        literal.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As System.Web.UI.WebControls.Image
        Dim image As New System.Web.UI.WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        ' This fixed ID repeats in every row of the Field 2 URL column.
        image.ID = "LaunchURLImageGen2"
        image.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' This root-relative path ignores the application folder, unlike the "~/" spacer path.
        image.ImageUrl = "/images/black-internet-16.png"
        ' On a WebControl, IAttributeAccessor.SetAttribute writes into the same Attributes
        ' collection that the Field 1 icon sets through Attributes("Style").
        CType(image, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler image.DataBinding, AddressOf Me.__DataBinding__control225
        Return image
    End Function

    Public Sub __DataBinding__control225(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim image As System.Web.UI.WebControls.Image = DirectCast(sender, System.Web.UI.WebControls.Image)
        container = DirectCast(image.BindingContainer, Telerik.Web.UI.GridItem)
        ' The icon's tooltip is the HTML-encoded GenericField2, or "" for an empty field, whose
        ' link is hidden anyway.
        CType(image, System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField2").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As System.Web.UI.WebControls.Image
        Dim image As New System.Web.UI.WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "URLFillerGen2"
        image.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        image.ImageUrl = "~/images/spacer.gif"
        ' The spacer keeps an empty title because it has no data-bound tooltip.
        CType(image, System.Web.UI.IAttributeAccessor).SetAttribute("title", "")
        AddHandler image.DataBinding, AddressOf Me.__DataBinding__control226
        Return image
    End Function

    Public Sub __DataBinding__control226(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim image As System.Web.UI.WebControls.Image = DirectCast(sender, System.Web.UI.WebControls.Image)
        container = DirectCast(image.BindingContainer, Telerik.Web.UI.GridItem)
        ' Visible only when GenericField2 is empty, which is the reverse of the link's display
        ' test in __DataBind__control224.
        image.Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "True", "False"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control223(ByVal __ctrl As System.Web.UI.Control)
        ' The opening literal is created first, but render order depends only on the order of
        ' AddParsedSubObject calls below.
        Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control224()
        Dim launchImage, fillerImage As System.Web.UI.WebControls.Image
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        launchImage = __BuildControl__control225()
        parser.AddParsedSubObject(launchImage)
        ' The closing "</a>" has to follow the launch icon so the icon sits inside the anchor; the
        ' spacer comes after it, outside the link.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        "))
        fillerImage = __BuildControl__control226()
        parser.AddParsedSubObject(fillerImage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        ' Each row's URL cell is built by control223: link literal, icon, closing tag, spacer.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control223), Nothing)
        column.DataField = "GenericField2"
        column.UniqueName = "GenericField2URL1"
        column.SortExpression = "GenericField2"
        column.HeaderText = "Field 2"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        ' Centred header and cells place the icon or spacer in the middle of the column.
        column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As System.Web.UI.DataBoundLiteralControl
        ' Whole-link literal for the GenericField2URL2 cell: the script target is in the href and
        ' the link text sits between the tags.
        Dim literal As New System.Web.UI.DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
        literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
        literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control229
        Return literal
    End Function

    Public Sub __DataBind__control229(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = DirectCast(sender, System.Web.UI.DataBoundLiteralControl)
        container = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, System.Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField2")), System.Globalization.CultureInfo.CurrentCulture))
        ' The empty test here compares the raw ToString without HtmlEncode, which gives the same
        ' result because encoding never turns non-empty text into "". Empty rows get "&nbsp;";
        ' others get the encoded value. IIf evaluates both branches either way.
        literal.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField2").ToString()) Is System.DBNull.Value Or System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField2").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField2"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control228(ByVal __ctrl As System.Web.UI.Control)
        Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control229()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        ' Each row's GenericField2URL2 cell comes from control228, which adds only the link
        ' literal.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control228), Nothing)
        column.DataField = "GenericField2"
        column.UniqueName = "GenericField2URL2"
        column.SortExpression = "GenericField2"
        column.HeaderText = "Field 2"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control230() As Telerik.Web.UI.GridDateTimeColumn
        ' Date column over GenericField2. With no template, the grid renders the bound value
        ' itself.
        Dim column As New Telerik.Web.UI.GridDateTimeColumn()
        column.DataField = "GenericField2"
        column.UniqueName = "GenericField2Date"
        column.SortExpression = "GenericField2"
        column.HeaderText = "Field 2"
        ' System.DateTime is the same type as the Date keyword used for the Field 1 date column.
        column.DataType = GetType(System.DateTime)
        column.ConvertEmptyStringToNull = True
        ' The 140 px item and header widths match so the header lines up with the cells, and the
        ' 110 px filter box fits inside.
        column.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        column.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        column.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, System.Web.UI.WebControls.UnitType.Pixel)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control233() As System.Web.UI.DataBoundLiteralControl
        ' Renders s0 d0 s1, the GenericField3 value wrapped in indentation whitespace.
        Dim literal As New System.Web.UI.DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            ")
        literal.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control233
        Return literal
    End Function

    Public Sub __DataBind__control233(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = DirectCast(sender, System.Web.UI.DataBoundLiteralControl)
        container = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
        ' "&nbsp;" keeps content in the cell when GenericField3 is empty; otherwise the
        ' HTML-encoded value is written.
        literal.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField3").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField3").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control232(ByVal __ctrl As System.Web.UI.Control)
        Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control233()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control231() As Telerik.Web.UI.GridTemplateColumn
        ' Plain text column for GenericField3, the first of the Field 3 columns that share
        ' DataField and are told apart by UniqueName.
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control232), Nothing)
        column.DataField = "GenericField3"
        column.UniqueName = "GenericField3"
        column.SortExpression = "GenericField3"
        column.HeaderText = "Field 3"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As System.Web.UI.DataBoundLiteralControl
        ' One data slot and no static text: only the masked GenericField3 value renders, as the
        ' content of MaskedGenericField3Button.
        Dim literal As New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control237
        Return literal
    End Function

    Public Sub __DataBind__control237(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = DirectCast(sender, System.Web.UI.DataBoundLiteralControl)
        container = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
        ' A database null reaches MaskPassword as "" through ToString; a Nothing result from Eval
        ' would throw here.
        literal.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("GenericField3").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        ' Applying the skin before the assignments below lets these explicit values win over the
        ' theme.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "MaskedGenericField3Button"
        button.CssClass = "wordwrap"
        button.ToolTip = "Click to Show or Hide Password"
        ' Returning false keeps the click on the client: the script gets the button id and its
        ' inner HTML, the masked text, and no postback follows.
        button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control237()
        Dim parser As System.Web.UI.IParserAccessor = button
        ' Makes the masked literal the button's content in place of its Text property.
        parser.AddParsedSubObject(literal)
        AddHandler button.DataBinding, AddressOf Me.__DataBinding__control236
        Return button
    End Function

    Public Sub __DataBinding__control236(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim button As System.Web.UI.WebControls.LinkButton = DirectCast(sender, System.Web.UI.WebControls.LinkButton)
        container = DirectCast(button.BindingContainer, Telerik.Web.UI.GridItem)
        ' Same seven-slot "¿" layout as the Field 1 and Field 2 buttons, with GenericField3 in
        ' slots 3 and 4. Slot 2 is always empty.
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField3").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField3").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        ' An empty GenericField3 makes CBool("false") hide the button and its masked text.
        button.Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField3").ToString()) = "", "false", "true"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control238() As System.Web.UI.DataBoundLiteralControl
        ' Copy container for GenericField3 with the s0 d0 s1 d1 s2 d2 s3 layout: display value,
        ' then inner div id, then commandargument.
        Dim literal As New System.Web.UI.DataBoundLiteralControl(4, 3)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
        literal.SetStaticString(2, "' clipValue="""" commandargument=""")
        literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control238
        Return literal
    End Function

    Public Sub __DataBind__control238(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = DirectCast(sender, System.Web.UI.DataBoundLiteralControl)
        container = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
        ' An empty GenericField3 hides the copy container on the same rows where the button is
        ' hidden.
        literal.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField3").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        ' The XOREncryption helper gets the same fixed first argument as for the other fields, and
        ' its result becomes the inner div id.
        literal.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField3").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        ' The order is the column key "GenericField3Password", Title, Description, PasswordID,
        ' UserName. The key matches the UniqueName in control234.
        literal.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField3Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control235(ByVal __ctrl As System.Web.UI.Control)
        Dim button As System.Web.UI.WebControls.LinkButton
        Dim literal As System.Web.UI.DataBoundLiteralControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Whitespace first, then the show/hide button, then the copy container, the same order as
        ' the other two password cells.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        button = __BuildControl__control236()
        parser.AddParsedSubObject(button)
        literal = __BuildControl__control238()
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        ' The template builder calls control235 once per row to fill the GenericField3Password
        ' cell.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control235), Nothing)
        column.DataField = "GenericField3"
        ' This name appears again in slot 0 of the copy container's commandargument and must stay
        ' in step with it.
        column.UniqueName = "GenericField3Password"
        column.SortExpression = "GenericField3"
        column.HeaderText = "Field 3"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As System.Web.UI.DataBoundLiteralControl
        ' Opens the script link for the Field 3 URL cell with a data-bound display style; the
        ' anchor stays open here.
        Dim literal As New System.Web.UI.DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control241
        Return literal
    End Function

    Public Sub __DataBind__control241(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = DirectCast(sender, System.Web.UI.DataBoundLiteralControl)
        container = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
        ' The value EncodeForScriptHref returns is placed inside single quotes in a javascript:
        ' href and must keep those quotes intact.
        literal.SetDataBoundString(0, System.Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField3")), System.Globalization.CultureInfo.CurrentCulture))
        ' "none" on empty rows hides the link and the icon inside it.
        literal.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField3").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As System.Web.UI.WebControls.Image
        ' Launch icon for the Field 3 URL cell. Its root-relative ImageUrl resolves from the site
        ' root.
        Dim image As New System.Web.UI.WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "LaunchURLImageGen3"
        image.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        image.ImageUrl = "/images/black-internet-16.png"
        CType(image, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        ' The DataBinding handler sets per-row values on the icon when its row binds.
        AddHandler image.DataBinding, AddressOf Me.__DataBinding__control242
        Return image
    End Function

End Class
End Namespace
