Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__DataBind__control306 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control306(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Fills the Field 7 clipboard markup built by __BuildControl__control306, in slot order:
        ' display style, the XOR-derived id, and the "¿"-joined commandargument.
        Dim targetControl As System.Web.UI.DataBoundLiteralControl
        targetControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        ' This cast requires the binding container to be a grid row. Binding the literal inside
        ' any other container would make CType throw InvalidCastException.
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' A null field arrives as DBNull, whose text is "", so null and empty both give "none". A
        ' value such as "pw1" gives "block".
        targetControl.SetDataBoundString(0, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField7").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        ' Same XOREncryption call as the other password columns, with the same fixed first
        ' argument, applied to the GenericField7 text.
        targetControl.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField7").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        ' For example: "GenericField7Password¿Mail¿Home box¿42¿sam". The first slot equals the
        ' UniqueName set in __BuildControl__control302.
        targetControl.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField7Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control303 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control303(ByVal __ctrl As System.Web.UI.Control)

        ' Template of the Field 7 password column. It adds a whitespace literal, the show/hide
        ' link and the clipboard markup to each row's cell, in render order.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        ' vbCrLf plus indentation reproduces the markup whitespace that precedes the link.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton
        ' __BuildControl__control304 creates a new LinkButton on each call, so every row's cell
        ' gets its own link and masked literal.
        __ctrl1 = Me.__BuildControl__control304()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        ' Added after the link, so the clipboard markup follows it inside the cell.
        __ctrl2 = Me.__BuildControl__control306()
        __parser.AddParsedSubObject(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControl__control302 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control302() As Telerik.Web.UI.GridTemplateColumn

        ' Password-style column for GenericField7. It sorts and filters on the raw field, like the
        ' other Field 7 columns.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
        ' AddressOf is passed straight to the builder; VB converts it to the BuildTemplateMethod
        ' delegate that the Field 6 builders create explicitly.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control303, Nothing)

        __ctrl.DataField = "GenericField7"
        ' Must stay equal to the first slot of the commandargument written by
        ' __DataBind__control306.
        __ctrl.UniqueName = "GenericField7Password"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains


        ' Assigning to the function name sets its return value, so the function returns __ctrl
        ' when it ends.
        __BuildControl__control302 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control309 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control309() As System.Web.UI.DataBoundLiteralControl

        ' Opening-anchor literal for the Field 7 launch link, with 3 static and 2 bound slots. It
        ' renders static 0, the script argument, static 1, the display value, then static 2,
        ' leaving the anchor open for the icon.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
        ' Binding is deferred to __DataBind__control309, which runs when the row binds.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control309

        __BuildControl__control309 = __ctrl

    End Function

    '''<summary>
    '''__DataBind__control309 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control309(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim targetControl As System.Web.UI.DataBoundLiteralControl
        targetControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' The output of EncodeForScriptHref goes inside the single quotes of MM_openBrWindow in
        ' the javascript: href.
        targetControl.SetDataBoundString(0, System.Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField7")), System.Globalization.CultureInfo.CurrentCulture))
        ' A blank or null GenericField7 hides the anchor and its icon with display none.
        targetControl.SetDataBoundString(1, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField7").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control310 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control310() As System.Web.UI.WebControls.Image

        ' Launch icon for Field 7. The skin is applied first, so the fixed ID, border and style
        ' below take precedence.
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "LaunchURLImageGen7"
        ' A zero-pixel border keeps the image from drawing a border inside the link.
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        ' Setting through IAttributeAccessor writes to the same Attributes collection that
        ' Attributes("Style") uses in the Field 6 builders.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control310

        __BuildControl__control310 = __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control310 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control310(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim targetControl As System.Web.UI.WebControls.Image
        targetControl = CType(sender, System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' The tooltip is the HTML-encoded GenericField7 value; a quote or "<" in the value is
        ' encoded before reaching the attribute.
        targetControl.Attributes("title") = System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField7").ToString()), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control311 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control311() As System.Web.UI.WebControls.Image

        Dim __ctrl As New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)

        ' Spacer for the Field 7 icon cell, shown only when there is no link.
        __ctrl.ID = "URLFillerGen7"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The "~" path is resolved against the application root, relying on TemplateControl being
        ' set above.
        __ctrl.ImageUrl = "~/images/spacer.gif"
        ' Writes an empty title attribute, so the spacer carries no tooltip text.
        __ctrl.Attributes("title") = ""
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control311

        __BuildControl__control311 = __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control311 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control311(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim targetControl As System.Web.UI.WebControls.Image
        targetControl = CType(sender, System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Option Strict On forbids the implicit Object-to-Boolean conversion, so IIf's
        ' "True"/"False" string is converted with CType. It is "True" only when the field is
        ' blank, the opposite of the anchor's display rule.
        targetControl.Visible = CType(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField7").ToString()) = "", "True", "False"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control308 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control308(ByVal __ctrl As System.Web.UI.Control)

        ' Builds the Field 7 URL icon cell. The sequence must be opening literal, icon, closing
        ' literal, spacer, so the icon ends up inside the anchor and the spacer outside it.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control309()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control310()
        __parser.AddParsedSubObject(__ctrl2)

        ' Closes the anchor left open by the static text of __BuildControl__control309.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        "))

        Dim __ctrl4 As System.Web.UI.WebControls.Image
        __ctrl4 = Me.__BuildControl__control311()
        ' The spacer is added after "</a>", so it never becomes part of the link.
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))

    End Sub

    '''<summary>
    '''__BuildControl__control307 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control307() As Telerik.Web.UI.GridTemplateColumn

        ' Icon column for GenericField7, centered like the Field 6 icon column.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control308, Nothing)

        __ctrl.DataField = "GenericField7"
        ' GenericField7URL1 keeps this column apart from the four other GenericField7 columns.
        __ctrl.UniqueName = "GenericField7URL1"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __BuildControl__control307 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control314 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control314() As System.Web.UI.DataBoundLiteralControl

        ' Text-link literal for Field 7. Both anchor tags are in its static slots, with the script
        ' argument in bound slot 0 and the link text in bound slot 1.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control314

        __BuildControl__control314 = __ctrl

    End Function

    '''<summary>
    '''__DataBind__control314 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control314(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim targetControl As System.Web.UI.DataBoundLiteralControl
        targetControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        targetControl.SetDataBoundString(0, System.Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField7")), System.Globalization.CultureInfo.CurrentCulture))
        ' An empty GenericField7 text gives "&nbsp;" as link text, so the anchor is never empty.
        ' Otherwise the encoded value is used, so "a&b" shows as "a&amp;b".
        targetControl.SetDataBoundString(1, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField7").ToString()) Is DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField7").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField7"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control313 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control313(ByVal __ctrl As System.Web.UI.Control)

        ' Template of the Field 7 text-link column, holding only the self-contained anchor
        ' literal.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control314()
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control312 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control312() As Telerik.Web.UI.GridTemplateColumn

        ' Text-link column for GenericField7, with its own UniqueName GenericField7URL2.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control313, Nothing)

        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7URL2"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        __BuildControl__control312 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control315 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control315() As Telerik.Web.UI.GridDateTimeColumn

        ' Date column for GenericField7, typed as DateTime. ConvertEmptyStringToNull treats an
        ' empty string as null, and the 110 px filter box sits in a 140 px column.
        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn()

        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7Date"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(System.DateTime)
        __ctrl.ConvertEmptyStringToNull = True
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        __BuildControl__control315 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control318 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control318() As System.Web.UI.DataBoundLiteralControl

        ' Literal for the Field 8 plain text, with whitespace static strings before and after the
        ' single bound slot.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                            ")
        __ctrl.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control318

        __BuildControl__control318 = __ctrl

    End Function

    '''<summary>
    '''__DataBind__control318 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control318(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim targetControl As System.Web.UI.DataBoundLiteralControl
        targetControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' A blank or null GenericField8 writes "&nbsp;"; otherwise the encoded value is written,
        ' so "<x>" becomes "&lt;x&gt;".
        targetControl.SetDataBoundString(0, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField8").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control317 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control317(ByVal __ctrl As System.Web.UI.Control)

        ' Template of the Field 8 text column, adding only the literal.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control318()
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control316 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control316() As Telerik.Web.UI.GridTemplateColumn

        ' Plain-text column for GenericField8, sorting and filtering on the raw field with
        ' Contains.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control317, Nothing)

        __ctrl.DataField = "GenericField8"
        __ctrl.UniqueName = "GenericField8"
        __ctrl.SortExpression = "GenericField8"
        __ctrl.HeaderText = "Field 8"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        __BuildControl__control316 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control322 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control322() As System.Web.UI.DataBoundLiteralControl

        ' Masked-text literal for the Field 8 link. No static string is set, so only the bound
        ' masked value produces output.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control322

        __BuildControl__control322 = __ctrl

    End Function

    '''<summary>
    '''__DataBind__control322 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control322(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim targetControl As System.Web.UI.DataBoundLiteralControl
        targetControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' MaskPassword receives the GenericField8 value of the row being bound, or "" when it is
        ' null.
        targetControl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("GenericField8").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control321 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control321() As System.Web.UI.WebControls.LinkButton

        ' Field 8 show/hide link, built like the Field 6 and 7 links, with its own fixed ID.
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "MaskedGenericField8Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        ' Returning false stops the postback, so only the client-side show/hide runs.
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        ' The two string parts join with no space, giving "padding-right: 3px;" at the end of the
        ' style.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-" & _
            "right: 3px;")

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        ' The literal is built before the parser cast; only adding it before the link is returned
        ' matters.
        __ctrl1 = Me.__BuildControl__control322()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        ' hiddenValues and Visible are set per row in __DataBinding__control321.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control321

        __BuildControl__control321 = __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control321 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control321(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim targetControl As System.Web.UI.WebControls.LinkButton
        targetControl = CType(sender, System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Seven "¿" slots, as for the other fields. With ID 7, Title "VPN", UserName "ops",
        ' Description "x", masked value M and strength S, the result is "7¿VPN¿¿M¿S¿ops¿x".
        targetControl.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField8").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField8").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture)
        ' A blank or null GenericField8 yields "false", converted by CType to Boolean, which hides
        ' the link.
        targetControl.Visible = CType(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = "", "false", "true"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control323 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control323() As System.Web.UI.DataBoundLiteralControl

        ' Clipboard markup for Field 8. Its static and bound slots interleave into the display
        ' style, the inner div id and the commandargument.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control323

        __BuildControl__control323 = __ctrl

    End Function

    '''<summary>
    '''__DataBind__control323 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control323(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim targetControl As System.Web.UI.DataBoundLiteralControl
        targetControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Hides the copy control for a blank or null field and shows it otherwise, matching the
        ' show/hide link.
        targetControl.SetDataBoundString(0, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        ' The inner div id is the GenericField8 text passed through XOREncryption with the same
        ' fixed first argument.
        targetControl.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField8").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        ' The first slot matches the UniqueName GenericField8Password; PasswordID is the fourth of
        ' five slots.
        targetControl.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField8Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control320 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control320(ByVal __ctrl As System.Web.UI.Control)

        ' Template of the Field 8 password column: whitespace, show/hide link, then clipboard
        ' markup, added in render order.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton
        __ctrl1 = Me.__BuildControl__control321()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control323()
        __parser.AddParsedSubObject(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControl__control319 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control319() As Telerik.Web.UI.GridTemplateColumn

        ' Password-style column for GenericField8. Its UniqueName must stay equal to the first
        ' commandargument slot.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control320, Nothing)

        __ctrl.DataField = "GenericField8"
        __ctrl.UniqueName = "GenericField8Password"
        __ctrl.SortExpression = "GenericField8"
        __ctrl.HeaderText = "Field 8"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        __BuildControl__control319 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control326 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control326() As System.Web.UI.DataBoundLiteralControl

        ' Opening-anchor literal for the Field 8 launch link. Static slot 2 ends inside the
        ' anchor, so a closing literal must follow the icon.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control326

        __BuildControl__control326 = __ctrl

    End Function

    '''<summary>
    '''__DataBind__control326 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control326(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim targetControl As System.Web.UI.DataBoundLiteralControl
        targetControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' The script argument is the encoded GenericField8 value, placed between single quotes.
        targetControl.SetDataBoundString(0, System.Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField8")), System.Globalization.CultureInfo.CurrentCulture))
        ' A blank or null GenericField8 hides the launch anchor with display none.
        targetControl.SetDataBoundString(1, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control327 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control327() As System.Web.UI.WebControls.Image

        ' Launch icon for Field 8, built like the Field 6 and 7 icons: skin first, then fixed ID,
        ' zero border, root-relative image path and top-aligned style.
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "LaunchURLImageGen8"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control327

        __BuildControl__control327 = __ctrl

    End Function

End Class
End Namespace
