Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control197() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        ' CompiledBindableTemplateBuilder calls __BuildControl__control198 once for each grid row
        ' and passes in that row's container, so the controls it builds exist once per row. The
        ' Nothing argument means the template extracts no values back out for two-way binding.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control198), Nothing)
        ' There are five columns in this class bound to GenericField1. They share DataField,
        ' SortExpression and the "Field 1" header, so UniqueName is the only property that tells
        ' them apart when the grid looks up a column by name. Each of the five must keep a
        ' distinct UniqueName.
        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(String)
        ' With AutoPostBackOnFilter, changing the filter text posts the page back straight away.
        ' Contains turns the filter into a substring match: typing "ab" keeps a row whose
        ' GenericField1 is "xabc" and drops one whose value is "xyz".
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control203 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control203() As Global.System.Web.UI.DataBoundLiteralControl

        ' The two arguments give the number of static and data-bound string slots. They render
        ' interleaved as static0, data0, static1 and so on. The one static slot here is never set,
        ' so only data slot 0, the masked value, reaches the page. It becomes the visible text of
        ' the LinkButton that adds this literal as its child.
        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        ' The literal stays empty until the grid binds its row and this handler runs.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control203
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control203 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control203(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        ' This cast runs even though Container is not read afterwards. The handler therefore only
        ' works while the literal sits inside a Telerik GridItem; any other binding container
        ' throws InvalidCastException.
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Me.Eval reads GenericField1 from the row currently being bound. A database null becomes
        ' "" through ToString, so MaskPassword gets an empty string for a blank field. If Eval
        ' returned Nothing, the ToString call would throw instead.
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(Me.Eval("GenericField1").ToString), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control202 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control202() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New Global.System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        ' The stylesheet skin is applied before the properties below are set, so those explicit
        ' values override anything the theme's skin supplies for a LinkButton.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Every row reuses this ID. initiateShowHidePassword receives this.id, so the script works
        ' with the client id that the clicked row's button actually renders with.
        __ctrl.ID = "MaskedGenericField1Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        ' Returning false from the client handler cancels the postback a LinkButton would
        ' otherwise make. A click only runs initiateShowHidePassword with the button's id and its
        ' current inner HTML, which at first is the masked text from control203.
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' A parsed child becomes the button's content in place of its Text property. This is how
        ' the masked value from control203 ends up as the clickable text.
        __parser.AddParsedSubObject(Me.__BuildControl__control203)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control202
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control202 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control202(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Packs seven values into one attribute, separated by "¿", in a fixed order: 0 PasswordID,
        ' 1 encoded Title, 2 always empty, 3 masked GenericField1, 4 GetPasswordStrengthText2 of
        ' the raw GenericField1, 5 encoded UserName, 6 encoded Description. For PasswordID 42,
        ' Title "A&B", UserName "u" and an empty Description, it starts "42¿A&amp;B¿¿", then holds
        ' the mask and strength text, and ends "¿u¿". Inserting a value shifts every later index.
        __ctrl.Attributes("hiddenValues") = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField1").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField1").ToString()), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' Hides the button for an empty GenericField1. HtmlEncode leaves "" as "" and never turns
        ' non-empty text into "", so testing the encoded value equals testing the raw one. IIf
        ' yields the string "false" or "true", which CBool parses. A hidden LinkButton renders
        ' nothing, including its masked child text.
        __ctrl.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString) = "", "false", "true"))

    End Sub

    '''<summary>
    '''__BuildControl__control204 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control204() As Global.System.Web.UI.DataBoundLiteralControl

        ' Four static slots around three data slots render as s0 d0 s1 d1 s2 d2 s3. The outer
        ' div's display value follows s0, the inner div's id follows s1, and its commandargument
        ' follows s2. So d1 ends up inside single quotes and d2 inside double quotes, and the
        ' static strings below must keep those quotes balanced.
        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        ' The outer div id is fixed text, so every row that renders this template emits the same
        ' id.
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control204
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control204 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control204(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' "none" hides the whole copy container when GenericField1 is empty, matching the hidden
        ' button in control202. A blank field therefore shows neither a mask nor a copy target.
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString) = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' GenericField1 goes through the XOREncryption helper with a fixed first argument. Its
        ' result is written unchanged as the inner div's id attribute value.
        __ctrl.SetDataBoundString(1, Global.System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField1").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' Five "¿"-separated values become commandargument, in a different order from
        ' hiddenValues: 0 the column key "GenericField1Password", 1 encoded Title, 2 encoded
        ' Description, 3 PasswordID, 4 encoded UserName. For PasswordID 7, Title "T", an empty
        ' Description and UserName "u", this gives "GenericField1Password¿T¿¿7¿u". Slot 0 equals
        ' the UniqueName of the column built in control200.
        __ctrl.SetDataBoundString(2, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField1Password", HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control201 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control201(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Builds one row's cell for the GenericField1Password column. The template builder set in
        ' control200 calls it with the row's container as __ctrl.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim maskedButton As Global.System.Web.UI.WebControls.LinkButton
        Dim copyLiteral As Global.System.Web.UI.DataBoundLiteralControl
        ' Children render in the order they are added: leading whitespace, the show/hide button,
        ' then the copy container. The button's left float places it beside the copy target.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        ' Building the button also builds its masked-text child from control203, so both controls
        ' exist before the row binds.
        maskedButton = Me.__BuildControl__control202
        __parser.AddParsedSubObject(maskedButton)
        copyLiteral = Me.__BuildControl__control204
        __parser.AddParsedSubObject(copyLiteral)

    End Sub

    '''<summary>
    '''__BuildControl__control200 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control200() As Telerik.Web.UI.GridTemplateColumn

        ' This column binds the same GenericField1 data as control197 but renders it through the
        ' password cell from control201: a masked show/hide button plus a copy target.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control201), Nothing)
        __ctrl.DataField = "GenericField1"
        ' The commandargument built in __DataBind__control204 repeats this value in slot 0, so
        ' renaming one without the other breaks the link between them.
        __ctrl.UniqueName = "GenericField1Password"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control207 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control207() As Global.System.Web.UI.DataBoundLiteralControl

        ' Renders s0 d0 s1 d1 s2. The link target after s0 lands between single quotes in a
        ' javascript: href, and the display value after s1 completes the style attribute. The
        ' anchor stays open here; control206 closes it with a separate literal after the launch
        ' icon.
        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control207
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control207 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control207(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' EncodeForScriptHref receives the raw Eval object, not a string. Its result sits inside
        ' '...' in a javascript: URL, itself inside a double-quoted attribute, so whatever it
        ' returns must keep both quotes intact for the link to work.
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField1")), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' An empty field gives "none" and hides the link. control209 shows the spacer image under
        ' the same test, so each row shows either the link or the spacer, never both.
        __ctrl.SetDataBoundString(1, Global.System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString) = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control208 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control208() As Global.System.Web.UI.WebControls.Image

        ' This is the icon inside the link. Its ImageUrl starts with "/", so it resolves from the
        ' site root; the "~/" path in control209 resolves from the application folder instead.
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LaunchURLImageGen1"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control208
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control208 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control208(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' The icon's tooltip shows the HTML-encoded GenericField1, so hovering reveals the stored
        ' text. For an empty value the title is "", but the link is hidden in that case anyway.
        __ctrl.Attributes("title") = Global.System.Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control209 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control209() As Global.System.Web.UI.WebControls.Image

        ' Blank image shown in place of the link on rows whose GenericField1 is empty, so the
        ' centred cell still holds an element.
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "URLFillerGen1"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        ' The spacer's title stays empty because this control never data-binds a title.
        __ctrl.Attributes("title") = ""
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control209
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control209 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control209(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' This test is the reverse of control207's: "True" only when GenericField1 is empty. So
        ' the spacer and the link are never shown together.
        __ctrl.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString) = "", "True", "False"))

    End Sub

    '''<summary>
    '''__BuildControl__control206 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control206(ByVal __ctrl As Global.System.Web.UI.Control)

        ' The icon must be added between the opening literal and the closing "</a>" literal to sit
        ' inside the anchor. Adding it after the closing literal would leave an empty link.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim linkLiteral As Global.System.Web.UI.DataBoundLiteralControl
        Dim launchImage As Global.System.Web.UI.WebControls.Image
        Dim fillerImage As Global.System.Web.UI.WebControls.Image
        linkLiteral = Me.__BuildControl__control207
        __parser.AddParsedSubObject(linkLiteral)
        launchImage = Me.__BuildControl__control208
        __parser.AddParsedSubObject(launchImage)
        ' The closing tag needs no data, so a plain LiteralControl is enough; the static text is
        ' fixed when the cell is built.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                                        "))
        fillerImage = Me.__BuildControl__control209
        __parser.AddParsedSubObject(fillerImage)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))

    End Sub

    '''<summary>
    '''__BuildControl__control205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control205() As Telerik.Web.UI.GridTemplateColumn

        ' URL column for GenericField1. Centred header and item styles put the launch icon or
        ' spacer in the middle of the cell.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control206), Nothing)
        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1URL1"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ' Item alignment applies to the cell content built by control206, so the icon or spacer is
        ' centred in every row.
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control212 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control212() As Global.System.Web.UI.DataBoundLiteralControl

        ' Text variant of the URL cell, rendered as s0 d0 s1 d1 s2. The script target goes into
        ' the href and the visible text sits between the opening and closing tags. Unlike
        ' control207, the whole link lives in one literal and has no display toggle.
        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control212
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control212 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control212(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField1")), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' The link text is "&nbsp;" for an empty GenericField1, so the anchor always has content;
        ' otherwise it is the HTML-encoded value. IIf evaluates both branches before choosing, so
        ' HtmlEncode(Me.Eval("GenericField1")) runs even on empty rows.
        __ctrl.SetDataBoundString(1, Global.System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField1"))), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control211 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control211(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' This cell template for GenericField1URL2 holds a single literal containing the whole
        ' link.
        Dim linkLiteral As Global.System.Web.UI.DataBoundLiteralControl
        linkLiteral = Me.__BuildControl__control212
        __parser.AddParsedSubObject(linkLiteral)

    End Sub

    '''<summary>
    '''__BuildControl__control210 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control210() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control211), Nothing)
        __ctrl.DataField = "GenericField1"
        ' This column differs from GenericField1URL1 in its cell template, which shows the value
        ' as link text, and in having no centring.
        __ctrl.UniqueName = "GenericField1URL2"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control213 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control213() As Telerik.Web.UI.GridDateTimeColumn

        ' Date column over the same GenericField1 data. It has no template, so the grid renders
        ' the bound value itself.
        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn
        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1Date"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(Date)
        __ctrl.ConvertEmptyStringToNull = True
        ' The item and header widths match at 140 px so the header lines up over the cells. The
        ' 110 px filter box fits inside that width.
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control216 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control216() As Global.System.Web.UI.DataBoundLiteralControl

        ' Renders s0 d0 s1: the field value between two whitespace strings that reproduce the
        ' markup indentation.
        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control216
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control216 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control216(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' "&nbsp;" for an empty GenericField2 keeps content in the cell; otherwise the
        ' HTML-encoded value is shown.
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField2").ToString) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField2").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control215 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control215(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim literal As Global.System.Web.UI.DataBoundLiteralControl
        ' Cell template for the plain GenericField2 column: a single literal holding the value or
        ' "&nbsp;".
        literal = Me.__BuildControl__control216
        __parser.AddParsedSubObject(literal)

    End Sub

    '''<summary>
    '''__BuildControl__control214 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control214() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control215), Nothing)
        __ctrl.DataField = "GenericField2"
        ' This is the plain text column for GenericField2, the first of the columns that share its
        ' DataField and are told apart by UniqueName.
        __ctrl.UniqueName = "GenericField2"
        __ctrl.SortExpression = "GenericField2"
        __ctrl.HeaderText = "Field 2"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control220 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control220() As Global.System.Web.UI.DataBoundLiteralControl

        ' Holds the masked GenericField2 text and becomes the content of MaskedGenericField2Button
        ' in control219.
        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control220
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control220 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control220(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Works like the Field 1 mask in control203 but reads GenericField2. A database null
        ' reaches MaskPassword as "".
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(Me.Eval("GenericField2").ToString), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control219 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control219() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New Global.System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        ' This is the Field 2 counterpart of MaskedGenericField1Button; initiateShowHidePassword
        ' receives this id on click.
        __ctrl.ID = "MaskedGenericField2Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        ' The trailing return false keeps the click on the client, as with the Field 1 button.
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control220)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control219
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control219 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control219(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Uses the same seven-slot "¿" layout as control202's hiddenValues, with GenericField2 in
        ' slots 3 and 4. If the layout changes, both buttons need the same change.
        __ctrl.Attributes("hiddenValues") = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField2").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField2").ToString()), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' Hidden when GenericField2 is empty, which also drops the masked text inside the button.
        __ctrl.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField2").ToString) = "", "false", "true"))

    End Sub

    '''<summary>
    '''__BuildControl__control221 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control221() As Global.System.Web.UI.DataBoundLiteralControl

        ' Same s0 d0 s1 d1 s2 d2 s3 layout as control204, for GenericField2.
        ' __DataBind__control221 fills its three data slots.
        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control221
        Return __ctrl

    End Function

End Class
End Namespace
