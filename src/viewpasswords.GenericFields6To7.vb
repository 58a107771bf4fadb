Option Explicit On

Imports System.Web
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds one cell of the Field 6 text column. The grid calls this with the empty cell
    ''' container of each row, and the control returned by __BuildControl__control284 is added to
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control283(ByVal __ctrl As System.Web.UI.Control)
        ' IParserAccessor.AddParsedSubObject adds the built child to the container's controls, the
        ' same route the page parser uses for markup children.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control284)
    End Sub

    ''' <summary>
    ''' Defines the read-only text column for GenericField6. Its cells come from
    ''' __BuildControl__control283, while DataField and SortExpression name the raw field the grid
    ''' sorts and filters on, whatever the template renders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control282() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' CompiledBindableTemplateBuilder wraps the build method so the grid can run it for each
        ' row's cell. Passing Nothing as the second argument supplies no value-extraction method,
        ' so the template only displays data and never reads edits back.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control283), Nothing)
        __ctrl.DataField = "GenericField6"
        ' UniqueName must differ between columns even when they share a field. GenericField6 backs
        ' five columns, with UniqueNames GenericField6, GenericField6Password, GenericField6URL1,
        ' GenericField6URL2 and GenericField6Date.
        __ctrl.UniqueName = "GenericField6"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6"
        __ctrl.DataType = GetType(String)
        ' Each keystroke-free filter change posts back, and Contains keeps rows whose value
        ' includes the typed text. For example, "mail" matches "gmail-backup".
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the literal that becomes the masked text inside the Field 6 show/hide link. It has
    ''' one static slot and one bound slot, and only the bound slot is ever filled, by
    ''' __DataBind__control288.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control288() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control288
        Return __ctrl
    End Function

    ''' <summary>
    ''' Runs while the row is data-bound, since Me.Eval only reads the row currently being bound. A
    ''' null database value comes back as DBNull, whose ToString is "", so MaskPassword then
    ''' receives an empty string.
    ''' </summary>
    Public Sub __DataBind__control288(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Global.Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, Convert.ToString( MaskPassword(Me.Eval("GenericField6").ToString())  , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the Field 6 show/hide link. Its fixed ID repeats in every row, but the binding
    ''' handler casts BindingContainer to GridItem, which makes the row the naming container, so the
    ''' rendered client IDs still differ per row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control287() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        ' The skin is applied before the explicit CssClass, ToolTip and style below, so those
        ' values override anything the theme sets.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MaskedGenericField6Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        ' Returning false from the client handler cancels the LinkButton's postback. A click
        ' therefore only runs the browser script, which receives the link's own id and its current
        ' inner HTML.
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The masked literal becomes the link's child content, so the link's inner HTML starts out
        ' as the masked text.
        __parser.AddParsedSubObject(Me.__BuildControl__control288)
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control287
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets per-row data on the link. hiddenValues joins seven slots with "¿": PasswordID, encoded
    ''' Title, an always-empty slot, masked value, strength text, encoded UserName and encoded
    ''' Description. With ID 42, Title "A&amp;B", UserName "sam", an empty Description, masked value
    ''' M and strength S, it gives "42¿A&amp;amp;B¿¿M¿S¿sam¿".
    ''' </summary>
    Public Sub __DataBinding__control287(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = CType(sender,Global.System.Web.UI.WebControls.LinkButton)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Global.Telerik.Web.UI.GridItem)
        __ctrl.Attributes("hiddenValues") = Convert.ToString( String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Title").ToString), "", MaskPassword(Me.Eval("GenericField6").ToString), GetPasswordStrengthText2(Me.Eval("GenericField6").ToString), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString), HttpUtility.HtmlEncode(Me.Eval("Description").ToString)) , System.Globalization.CultureInfo.CurrentCulture)
        ' HtmlEncode keeps an empty string empty and a non-empty one non-empty, so this only tests
        ' whether the field is blank. The strings "false" and "true" convert to Boolean, which
        ' hides the link for blank or null values.
        __ctrl.Visible = IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField6").ToString) = "","false","true")
    End Sub

    ''' <summary>
    ''' Builds the copy-to-clipboard markup. DataBoundLiteralControl renders static 0, bound 0,
    ''' static 1, bound 1, static 2, bound 2, static 3. With 4 static and 3 bound slots, the bound
    ''' values land in the outer div's display style, the inner div's id and its commandargument.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control289() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(4,3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">"& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>"& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>"& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control289
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the three bound slots of the Field 6 clipboard markup for the current row, in slot
    ''' order.
    ''' </summary>
    Public Sub __DataBind__control289(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Global.Telerik.Web.UI.GridItem)
        ' A blank field gives "display: none" and any other value gives "display: block". The copy
        ' control is therefore hidden for exactly the rows where the show/hide link is hidden.
        __ctrl.SetDataBoundString(0, Convert.ToString( IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField6").ToString) = "","none","block")  , System.Globalization.CultureInfo.CurrentCulture))
        ' The inner div's id is the field value passed through XOREncryption with the fixed first
        ' argument shown, and the result is written exactly as returned.
        __ctrl.SetDataBoundString(1, Convert.ToString( Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField6").ToString)  , System.Globalization.CultureInfo.CurrentCulture))
        ' commandargument starts with this column's UniqueName, followed by encoded Title, encoded
        ' Description, PasswordID and encoded UserName. PasswordID is fourth here but first in
        ' hiddenValues. For example: "GenericField6Password¿Mail¿¿42¿sam".
        __ctrl.SetDataBoundString(2, Convert.ToString( String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField6Password", HttpUtility.HtmlEncode(Me.Eval("Title").ToString), HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)) , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Item template of the Field 6 password column: a whitespace literal, the show/hide link, then
    ''' the clipboard markup. They are added in that order, so they render in that order inside each
    ''' cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control286(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Dim maskedButton As Global.System.Web.UI.WebControls.LinkButton
        ' Each call builds a new LinkButton, so every row gets its own link instance.
        maskedButton = Me.__BuildControl__control287
        __parser.AddParsedSubObject(maskedButton)
        Dim copyLiteral As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control289
        __parser.AddParsedSubObject(copyLiteral)
    End Sub

    ''' <summary>
    ''' Defines the password-style column for GenericField6. It shares DataField, SortExpression and
    ''' header with the text column, but its UniqueName is also the first slot of the clipboard
    ''' commandargument.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control285() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control286), Nothing)
        __ctrl.DataField = "GenericField6"
        __ctrl.UniqueName = "GenericField6Password"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the Field 6 launch link. The static slots wrap the script argument of a javascript:
    ''' href calling MM_openBrWindow and a display style. The anchor is left open here and is closed
    ''' by the literal added later in __BuildControl__control291.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control292() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3,2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, ""& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">"& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control292
        Return __ctrl
    End Function

    Public Sub __DataBind__control292(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Global.Telerik.Web.UI.GridItem)
        ' EncodeForScriptHref receives the raw Eval result, not a string, and its output sits
        ' between the single quotes of the MM_openBrWindow call.
        __ctrl.SetDataBoundString(0, Convert.ToString( EncodeForScriptHref(Eval("GenericField6"))  , System.Globalization.CultureInfo.CurrentCulture))
        ' Uses the same blank test as the show/hide link: a blank or null field hides the whole
        ' anchor with display none.
        __ctrl.SetDataBoundString(1, Convert.ToString( IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField6").ToString) = "","none","block")  , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Icon placed inside the launch anchor. Its ImageUrl starts with "/", so it is used from the
    ''' site root as is. The spacer below starts with "~" instead and is resolved against the
    ''' application root through TemplateControl.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control293() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LaunchURLImageGen6"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control293
        Return __ctrl
    End Function

    Public Sub __DataBinding__control293(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = CType(sender,Global.System.Web.UI.WebControls.Image)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Global.Telerik.Web.UI.GridItem)
        ' The tooltip is the HTML-encoded field value, so hovering the icon shows it; a blank
        ' field gives an empty title.
        __ctrl.Attributes("title") = Convert.ToString( HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField6").ToString)  , System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Spacer image that sits after the closing anchor, outside the link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control294() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "URLFillerGen6"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes("title") = ""
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control294
        Return __ctrl
    End Function

    Public Sub __DataBinding__control294(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = CType(sender,Global.System.Web.UI.WebControls.Image)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Global.Telerik.Web.UI.GridItem)
        ' Inverse of the anchor rule: "True" when the field is blank. In each row, exactly one of
        ' the displayed anchor and the visible spacer is shown.
        __ctrl.Visible = IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField6").ToString) = "","True","False")
    End Sub

    ''' <summary>
    ''' Builds the Field 6 URL icon cell. The order is required: opening-anchor literal, icon,
    ''' closing "&lt;/a&gt;" literal, then spacer. Moving the icon after the closing literal would
    ''' take it out of the link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control291(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim linkLiteral As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control292
        __parser.AddParsedSubObject(linkLiteral)
        Dim launchImage As Global.System.Web.UI.WebControls.Image
        launchImage = Me.__BuildControl__control293
        __parser.AddParsedSubObject(launchImage)
        ' Closes the anchor opened by the first literal's static text.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>"& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Dim fillerImage As Global.System.Web.UI.WebControls.Image
        fillerImage = Me.__BuildControl__control294
        __parser.AddParsedSubObject(fillerImage)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
    End Sub

    ''' <summary>
    ''' Defines the icon column for GenericField6; both header and cells are centered around the
    ''' single icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control290() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control291), Nothing)
        __ctrl.DataField = "GenericField6"
        __ctrl.UniqueName = "GenericField6URL1"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text link for Field 6. Unlike the launch icon, the anchor opens and closes within this one
    ''' literal, with the bound link text between the two closing static slots.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control297() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3,2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, ""& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">"& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        __ctrl.SetStaticString(2, "</a>"& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control297
        Return __ctrl
    End Function

    Public Sub __DataBind__control297(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Global.Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, Convert.ToString( EncodeForScriptHref(Eval("GenericField6"))  , System.Globalization.CultureInfo.CurrentCulture))
        ' An empty field text makes the link text "&nbsp;", so the anchor is never empty.
        ' Otherwise the HTML-encoded value is shown, so "a<b" renders as "a&lt;b".
        __ctrl.SetDataBoundString(1, Convert.ToString( IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField6").ToString) Is System.DBNull.Value Or DataBinder.Eval(Container.DataItem, "GenericField6").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField6")))  , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Template of the Field 6 text-link column: only the literal, which carries both anchor tags
    ''' itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control296(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim linkLiteral As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control297
        __parser.AddParsedSubObject(linkLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control295() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control296), Nothing)
        __ctrl.DataField = "GenericField6"
        __ctrl.UniqueName = "GenericField6URL2"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    ''' <summary>
    ''' Date column for GenericField6. It renders the value itself rather than through a template,
    ''' typed as Date, and ConvertEmptyStringToNull treats an empty string as null. The filter box
    ''' is 110 px inside a 140 px column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control298() As Global.Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl.DataField = "GenericField6"
        __ctrl.UniqueName = "GenericField6Date"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6 - Date"
        __ctrl.DataType = GetType(Date)
        __ctrl.ConvertEmptyStringToNull = True
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    ''' <summary>
    ''' Literal for the Field 7 plain text: two whitespace static strings around one bound slot.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control301() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2,1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, ""& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, ""& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control301
        Return __ctrl
    End Function

    Public Sub __DataBind__control301(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Global.Telerik.Web.UI.GridItem)
        ' A blank field writes "&nbsp;" so the cell is not empty. Otherwise the encoded value is
        ' written, so "x&y" becomes "x&amp;y".
        __ctrl.SetDataBoundString(0, Convert.ToString( IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField7").ToString) = "","&nbsp;",HttpUtility.HtmlEncode(Me.Eval("GenericField7").ToString))  , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Field 7 text cell, holding only that literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control300(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim literal As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control301
        __parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Plain-text column for GenericField7, configured like the Field 6 text column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control299() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control300), Nothing)
        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    ''' <summary>
    ''' Masked text for the Field 7 show/hide link, the same shape as the Field 6 one: only the
    ''' bound slot is filled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control305() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control305
        Return __ctrl
    End Function

    Public Sub __DataBind__control305(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Global.Telerik.Web.UI.GridItem)
        ' MaskPassword receives the GenericField7 value of the row being bound, or "" for null.
        __ctrl.SetDataBoundString(0, Convert.ToString( MaskPassword(Me.Eval("GenericField7").ToString())  , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Field 7 show/hide link. It differs from the Field 6 link only in its ID and the field it
    ''' reads.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control304() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MaskedGenericField7Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control305)
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control304
        Return __ctrl
    End Function

    Public Sub __DataBinding__control304(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = CType(sender,Global.System.Web.UI.WebControls.LinkButton)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Global.Telerik.Web.UI.GridItem)
        ' Uses the same seven-slot "¿" layout as Field 6. Both the masked value and the strength
        ' text are taken from GenericField7.
        __ctrl.Attributes("hiddenValues") = Convert.ToString( String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Title").ToString), "", MaskPassword(Me.Eval("GenericField7").ToString), GetPasswordStrengthText2(Me.Eval("GenericField7").ToString), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString), HttpUtility.HtmlEncode(Me.Eval("Description").ToString)) , System.Globalization.CultureInfo.CurrentCulture)
        ' A blank or null GenericField7 hides the link.
        __ctrl.Visible = IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField7").ToString) = "","false","true")
    End Sub

    ''' <summary>
    ''' Clipboard markup for Field 7, with the same four static slots as Field 6. Its handler,
    ''' __DataBind__control306, sits with the Field 7 and 8 members.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control306() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(4,3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, ""& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">"& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>"& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>"& Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control306
        Return __ctrl
    End Function

End Class
End Namespace
