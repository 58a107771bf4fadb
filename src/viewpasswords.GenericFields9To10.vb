Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control348 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control348(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        ' BindingContainer must be a Telerik GridItem, or CType throws InvalidCastException.
        ' Container.DataItem is the record bound to this grid row.
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Slot 0 gets the value passed through EncodeForScriptHref, which makes it fit a quoted
        ' JavaScript string inside an HTML attribute. Eval reads the same field through the page's
        ' current data-item context.
        target.SetDataBoundString(0, System.Convert.ToString(EncodeForScriptHref(Eval("GenericField9")), System.Globalization.CultureInfo.CurrentCulture))
        ' IIf is an ordinary function, so both branches are evaluated before one is picked. When
        ' the field's string form is empty, slot 1 gets the entity &nbsp;. DBNull also gives an
        ' empty string here. Otherwise slot 1 gets the HTML-encoded value, so "a<b" is shown as
        ' "a&lt;b".
        target.SetDataBoundString(1, System.Convert.ToString(IIf((System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField9").ToString()) Is DBNull.Value) Or (DataBinder.Eval(Container.DataItem,"GenericField9").ToString() = String.Empty), "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField9"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control347 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control347(ByVal __ctrl As System.Web.UI.Control)
        ' The grid calls this template method each time it instantiates an item, passing the
        ' item's container. Each row therefore gets its own new literal from
        ' __BuildControl__control348 as its only child.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control348
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control346 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control346() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        ' CompiledBindableTemplateBuilder wraps __BuildControl__control347 as the item template.
        ' Passing Nothing as the extract-values method means the template gives no two-way-bound
        ' values back to the grid.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control347), Nothing)
        ' DataField and SortExpression both name the raw GenericField9 field. Sorting and
        ' filtering therefore act on the stored value, while the template controls what is
        ' displayed.
        __ctrl.DataField = "GenericField9"
        ' Two columns in this class bind GenericField9 and share the header "Field 9". The
        ' UniqueName is what tells this one apart from the date column built by
        ' __BuildControl__control349.
        __ctrl.UniqueName = "GenericField9URL2"
        __ctrl.SortExpression = "GenericField9"
        __ctrl.HeaderText = "Field 9"
        __ctrl.DataType = GetType(System.String)
        ' AutoPostBackOnFilter applies the filter by posting back from the filter box itself, with
        ' Contains as the preset function. Typing "ab" keeps rows whose GenericField9 includes
        ' "ab".
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control349 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control349() As Telerik.Web.UI.GridDateTimeColumn
        ' This column shows the same GenericField9 data as a date. It has no template, so the grid
        ' column formats the value itself according to DataType DateTime.
        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn
        __ctrl.DataField = "GenericField9"
        __ctrl.UniqueName = "GenericField9Date"
        __ctrl.SortExpression = "GenericField9"
        __ctrl.HeaderText = "Field 9"
        __ctrl.DataType = GetType(System.DateTime)
        ' ConvertEmptyStringToNull makes an empty string count as null rather than a value the
        ' date handling has to interpret.
        __ctrl.ConvertEmptyStringToNull = true
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        ' The filter box is 110px inside a 140px column, which leaves 30px of the header cell
        ' beside it.
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control352 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control352() As System.Web.UI.DataBoundLiteralControl
        ' The literal has two static strings and one data-bound slot, rendered as static 0, bound
        ' 0, static 1. The single value from __DataBind__control352 therefore sits between two
        ' whitespace runs that keep the markup's line breaks and indentation.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        ' This handler is the only thing that fills slot 0. Without it every row would render just
        ' the whitespace.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control352
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control352 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control352(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' HtmlEncode of "" is "", so the test is true only when the field's string form is empty,
        ' DBNull included. Unlike the GenericField9 handler, the value is converted with ToString
        ' before encoding. For example, "x&y" renders as "x&amp;y".
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField10").ToString()) = String.Empty, "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField10").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control351 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control351(ByVal __ctrl As System.Web.UI.Control)
        ' This template method is called once per grid item and gives each row its own literal
        ' from __BuildControl__control352.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control352
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control350 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control350() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control351), Nothing)
        __ctrl.DataField = "GenericField10"
        ' This class builds five columns over GenericField10, all headed "Field 10": text,
        ' password, two URL forms and date. UniqueName is the property that keeps them apart. This
        ' plain-text column uses the field name itself.
        __ctrl.UniqueName = "GenericField10"
        __ctrl.SortExpression = "GenericField10"
        __ctrl.HeaderText = "Field 10"
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control356 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control356() As System.Web.UI.DataBoundLiteralControl
        ' One static and one bound slot, with no static string assigned. The rendered content is
        ' only the masked text set in __DataBind__control356.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control356
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control356 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control356(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Only the result of MaskPassword on the field's string form is written into the button's
        ' text. The raw value never goes into this literal.
        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("GenericField10").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control355 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control355() As System.Web.UI.WebControls.LinkButton
        ' This builder creates the show/hide button. Its visible content is the child literal from
        ' __BuildControl__control356.
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        ' ApplyStyleSheetSkin runs before the ID, CSS class and style lines, so the values set
        ' afterwards take precedence over the skin's.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskedGenericField10Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        ' A click runs the client function initiateShowHidePassword with the button's id and its
        ' current inner HTML. The trailing "return false" cancels the LinkButton's postback, so
        ' the toggle stays in the browser.
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control356
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' Adding the masked literal as a child makes it the button's inner HTML, which is what the
        ' client script receives through this.innerHTML.
        __parser.AddParsedSubObject(__ctrl1)
        ' A control raises its own DataBinding before binding its children. So this handler sets
        ' hiddenValues and Visible before the child literal gets its masked text.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control355
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control355 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control355(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
   Dim target As System.Web.UI.WebControls.LinkButton = CType(sender,System.Web.UI.WebControls.LinkButton)
     Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
    ' hiddenValues holds seven fields joined by ¿, in this order: PasswordID, encoded Title, an
    ' empty third field, masked value, GetPasswordStrengthText2 result, encoded UserName, encoded
    ' Description. For example, ID 12, Title "Mail", UserName "bob" and Description "x" give
    ' "12¿Mail¿¿<masked>¿<strength>¿bob¿x". Anything that splits this string reads the fields by
    ' position, so the order and the empty field must be kept.
    CType(target,System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues",System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField10").ToString()), GetPasswordStrengthText2(Eval("GenericField10").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    ' IIf returns the string "false" or "true", which Visual Basic converts to Boolean for
    ' Visible. An empty GenericField10 therefore hides the button, and an invisible control
    ' renders nothing.
    target.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField10").ToString()) = String.Empty, "false", "true")
    End Sub

    '''<summary>
    '''__BuildControl__control357 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control357() As System.Web.UI.DataBoundLiteralControl
        ' Four static strings and three bound slots render as static 0, bound 0, static 1, bound
        ' 1, static 2, bound 2, static 3. The three slots feed the outer div's display value, the
        ' inner div's id and its commandargument.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        ' clipValue is written as an empty attribute in the static markup. The data-derived value
        ' goes into the id written just before it instead.
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control357
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control357 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control357(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' An empty field gives display: none and anything else gives block. The clipboard block is
        ' hidden with CSS, so its markup is still sent to the browser.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField10").ToString()) = String.Empty, "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        ' The inner div's id is the field's string form passed through
        ' Passwordstate.Crypto.XOREncryption with the literal key shown here. Any code that reads
        ' this id back must apply the same routine and key.
        target.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119",Eval("GenericField10").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        ' commandargument holds five ¿-separated fields: the constant "GenericField10Password",
        ' encoded Title, encoded Description, PasswordID and encoded UserName. The constant
        ' matches the UniqueName of the column built in __BuildControl__control353. The field
        ' order differs from hiddenValues in __DataBinding__control355.
        target.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField10Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control354 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control354(ByVal __ctrl As System.Web.UI.Control)
        ' Children render in the order they are added: a whitespace literal, then the show/hide
        ' button, then the clipboard block.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton
        __ctrl1 = Me.__BuildControl__control355
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control357
        __parser.AddParsedSubObject(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControl__control353 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control353() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        ' The password cell is made of the masked button and the clipboard block built by
        ' __BuildControl__control354.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control354), Nothing)
        ' Sorting and the Contains filter use the stored GenericField10 value, not the masked text
        ' the cell displays.
        __ctrl.DataField = "GenericField10"
        __ctrl.UniqueName = "GenericField10Password"
        __ctrl.SortExpression = "GenericField10"
        __ctrl.HeaderText = "Field 10"
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control360 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control360() As System.Web.UI.DataBoundLiteralControl
        ' Three static strings and two bound slots open an anchor whose href calls MM_openBrWindow
        ' and whose display style is data-bound. This literal leaves the anchor open. The closing
        ' </a> is added in __BuildControl__control359 after the icon, so the anchor wraps the
        ' image.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control360
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control360 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control360(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' The value ends up inside single quotes of a JavaScript call in an href attribute, which
        ' is why it goes through EncodeForScriptHref.
        target.SetDataBoundString(0, System.Convert.ToString(EncodeForScriptHref(Eval("GenericField10")), System.Globalization.CultureInfo.CurrentCulture))
        ' Same none/block rule as the clipboard block. An empty field keeps the anchor in the
        ' markup but hidden.
        target.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField10").ToString()) = String.Empty, "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control361 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control361() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LaunchURLImageGen10"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        ' "/images/..." is a site-root path that is not resolved against the application root. The
        ' spacer below uses "~/", which is resolved.
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control361
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control361 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control361(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
   Dim target As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
     Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
    ' The icon's tooltip shows the HTML-encoded field value, so a user can read the target before
    ' clicking.
    CType(target,System.Web.UI.IAttributeAccessor).SetAttribute("title",System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField10").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control362 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control362() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "URLFillerGen10"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        ' The spacer takes the place of the link icon in rows where GenericField10 is empty.
        __ctrl.ImageUrl = "~/images/spacer.gif"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("title", "")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control362
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control362 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control362(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
   Dim target As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
     Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
    ' This is the reverse of the anchor's display rule, using the strings "True" and "False"
    ' converted to Boolean. For an empty field, the anchor is sent with display: none and the
    ' spacer renders. For a non-empty field, the anchor shows and the spacer is not rendered at
    ' all.
    target.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField10").ToString()) = String.Empty, "True", "False")
    End Sub

    '''<summary>
    '''__BuildControl__control359 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control359(ByVal __ctrl As System.Web.UI.Control)
        ' Add order gives the rendered sequence: the open anchor from 360, the icon from 361, the
        ' closing </a> literal, the spacer from 362, then trailing whitespace.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control360
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control361
        __parser.AddParsedSubObject(__ctrl2)
        ' This literal supplies the </a> that closes the anchor opened by the static strings of
        ' __BuildControl__control360.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Dim __ctrl3 As System.Web.UI.WebControls.Image
        __ctrl3 = Me.__BuildControl__control362
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
    End Sub

    '''<summary>
    '''__BuildControl__control358 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control358() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control359), Nothing)
        __ctrl.DataField = "GenericField10"
        __ctrl.UniqueName = "GenericField10URL1"
        __ctrl.SortExpression = "GenericField10"
        __ctrl.HeaderText = "Field 10"
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        ' Of the columns built in this class, only this icon column centers its header and cells.
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control365 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control365() As System.Web.UI.DataBoundLiteralControl
        ' Here the whole anchor is in one literal: href slot 0, link text slot 1, then the closing
        ' </a>. So, unlike __BuildControl__control360, the anchor does not depend on sibling
        ' controls.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control365
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control365 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control365(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(EncodeForScriptHref(Eval("GenericField10")), System.Globalization.CultureInfo.CurrentCulture))
        ' This follows the same rules as __DataBind__control348 but reads GenericField10. Slot 0
        ' is the script-encoded target and slot 1 is the encoded link text, or &nbsp; when the
        ' string form is empty.
        target.SetDataBoundString(1, System.Convert.ToString(IIf((System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"GenericField10").ToString()) Is DBNull.Value) Or (DataBinder.Eval(Container.DataItem,"GenericField10").ToString() = String.Empty), "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField10"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control364 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control364(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control365
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control363 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control363() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        ' The template gives each row its own literal from __BuildControl__control364.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control364), Nothing)
        __ctrl.DataField = "GenericField10"
        __ctrl.UniqueName = "GenericField10URL2"
        __ctrl.SortExpression = "GenericField10"
        __ctrl.HeaderText = "Field 10"
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control366 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control366() As Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn
        __ctrl.DataField = "GenericField10"
        ' This date column shares DataField, SortExpression and header with the four other
        ' GenericField10 columns. Its UniqueName is the only distinguishing setting.
        __ctrl.UniqueName = "GenericField10Date"
        __ctrl.SortExpression = "GenericField10"
        __ctrl.HeaderText = "Field 10"
        __ctrl.DataType = GetType(System.DateTime)
        __ctrl.ConvertEmptyStringToNull = true
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control369 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control369() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        ' No ImageUrl is assigned in this builder. The DataBinding handler
        ' __DataBinding__control369 is registered for the image.
        __ctrl.ID = "AccountTypeImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control369
        Return __ctrl
    End Function

    ''' <summary>
    ''' The value is prepared for a single-quoted JavaScript string inside an HTML href, in three
    ''' steps. Convert.ToString turns Nothing and DBNull into "". JavaScriptStringEncode escapes
    ''' quotes, backslashes and control characters. Each % becomes %25, because the browser
    ''' percent-decodes a javascript: URL before running it. Finally the whole result is
    ''' HTML-encoded for the attribute.
    ''' </summary>
    Private Function EncodeForScriptHref(ByVal value As Object) As String
        Dim text As String = System.Convert.ToString(value, System.Globalization.CultureInfo.InvariantCulture)
        Return System.Web.HttpUtility.HtmlEncode(System.Web.HttpUtility.JavaScriptStringEncode(text).Replace("%", "%25"))
    End Function

End Class
End Namespace
