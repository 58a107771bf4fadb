Option Explicit On

Imports System.Web
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control327 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control327(ByVal sender As Object, ByVal e As System.EventArgs) 
        ' Runs when a grid row binds. It sets the tooltip of the image built by
        ' __BuildControl__control327 to that row's Field 8, HTML-encoded.
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender,System.Web.UI.WebControls.Image)
        ' BindingContainer is cast to the grid row, and CType throws InvalidCastException if the
        ' image is bound anywhere other than a Telerik GridItem. The template therefore has to
        ' stay inside a grid column.
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' A DBNull field gives an empty string through ToString, so an empty Field 8 leaves the
        ' title empty instead of throwing.
        target.Attributes("title") = Convert.ToString(HttpUtility.HtmlEncode( DataBinder.Eval(Container.DataItem, "GenericField8").ToString ),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control328 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control328() As System.Web.UI.WebControls.Image
        ' Builds the spacer image that appears when Field 8 has no value. It is added after the
        ' closing </a> literal, so it is never part of the link.
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image()
        ' Setting TemplateControl to this page lets the ~ in ImageUrl resolve against the
        ' application root. It also lets ApplyStyleSheetSkin use the page's stylesheet theme.
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLFillerGen8"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Attributes("title") = ""
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control328
        __BuildControl__control328 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control328 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control328(ByVal sender As Object, ByVal e As System.EventArgs) 
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Visibility is the opposite of the icon column's content. IIf yields the string "True"
        ' when the encoded Field 8 is empty and "False" otherwise, and that string converts to
        ' Boolean on assignment. For example, an empty Field 8 shows the spacer and "intranet"
        ' hides it.
        target.Visible = IIf(CType(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField8").ToString),string) = "","True","False")
    End Sub

    '''<summary>
    '''__BuildControl__control325 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control325(ByVal __ctrl as System.Web.UI.Control)

        ' Holds the template body for the Field 8 icon column and is called once for each row's
        ' cell. Children are added through IParserAccessor and render in the order they are added.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        ' Order matters here. The literal after image 327 writes </a>, so the control from
        ' __BuildControl__control326 and the icon render before that closing tag. The spacer from
        ' control328 renders after it.
        __ctrl1 = Me.__BuildControl__control326()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control327()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & _ 
                    ControlChars.CrLf & "                                         </a>" & _ 
                    ControlChars.CrLf & "                                        "))
        Dim __ctrl3 As System.Web.UI.WebControls.Image
        __ctrl3 = Me.__BuildControl__control328()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & _ 
                    ControlChars.CrLf & "                                        "))
    End Sub

    '''<summary>
    '''__BuildControl__control324 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control324() As Telerik.Web.UI.GridTemplateColumn
        ' Builds the Field 8 column that shows an icon for each row. GenericField8URL2 and
        ' GenericField8Date read the same field, so each of the three columns needs its own
        ' UniqueName to be told apart.
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ' CompiledBindableTemplateBuilder calls __BuildControl__control325 for each row to build
        ' the cell contents. The Nothing argument gives no method for extracting values back out
        ' of the template.
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control325), Nothing)
        ctrl.DataField = "GenericField8"
        ctrl.UniqueName = "GenericField8URL1"
        ' Sorting and filtering work on the raw GenericField8 value through SortExpression and
        ' DataField, not on what the template renders.
        ctrl.SortExpression = "GenericField8"
        ctrl.HeaderText = "Field 8"
        ctrl.DataType = GetType(String)
        ' AutoPostBackOnFilter posts back from the filter box using CurrentFilterFunction. With
        ' Contains, a row matches when Field 8 includes the typed text anywhere.
        ctrl.AutoPostBackOnFilter = true
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __BuildControl__control324 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control331 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control331() As System.Web.UI.DataBoundLiteralControl
        ' Builds the text link for the second Field 8 column. The control has three static strings
        ' and two bound slots, rendered as static0, bound0, static1, bound1, static2. These are,
        ' in order: the href opening, the script argument, the end of the href plus the start of
        ' the link text, the display text, and the closing </a>.
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ' The href calls the page script MM_openBrWindow with bound slot 0 between single quotes.
        ' A raw single quote in that slot would end the script string early, so the slot is filled
        ' from EncodeForScriptHref.
        ctrl.SetStaticString(0,Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        ' The onmouseover handler sets status to empty and returns true, which keeps the
        ' javascript: URL out of the browser status bar.
        ctrl.SetStaticString(1,"');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                                ")
        ctrl.SetStaticString(2,"</a>" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control331
        __BuildControl__control331 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control331 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control331(ByVal sender As Object, ByVal e As System.EventArgs) 
        ' Fills both bound slots of control331 for the current row; bindings run once per row.
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Slot 0 goes inside the script call in the href. Eval reads the current data item, which
        ' is the same row as Container.DataItem while the template binds.
        target.SetDataBoundString(0, Convert.ToString( EncodeForScriptHref(Eval("GenericField8")  ),System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 1 is the visible link text. It is "&nbsp;" when the field's string form is empty
        ' and the HTML-encoded value otherwise. For example, "a?x=1&y=2" is shown as
        ' "a?x=1&amp;y=2".
        target.SetDataBoundString(1, Convert.ToString( IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField8").ToString) Is System.DBNull.Value Or DataBinder.Eval(Container.DataItem, "GenericField8").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField8"))) ,System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control330 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control330(ByVal __ctrl as System.Web.UI.Control)

        ' Template body for the second Field 8 column: a single data-bound literal that holds the
        ' whole anchor.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control331()
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control329 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control329() As Telerik.Web.UI.GridTemplateColumn
        ' Second Field 8 column, which shows the value as link text instead of an icon. Unlike
        ' GenericField8URL1 it sets no alignment, so its cells use the grid default.
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control330), Nothing)
        ctrl.DataField = "GenericField8"
        ctrl.UniqueName = "GenericField8URL2"
        ctrl.SortExpression = "GenericField8"
        ctrl.HeaderText = "Field 8"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        __BuildControl__control329 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control332 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control332() As Telerik.Web.UI.GridDateTimeColumn
        ' Date view of the same field. DataType Date makes the grid treat GenericField8 as a date
        ' for sorting and filtering. ConvertEmptyStringToNull turns an empty string value into
        ' null.
        Dim ctrl As Telerik.Web.UI.GridDateTimeColumn
        ctrl = New Telerik.Web.UI.GridDateTimeColumn()
        ctrl.DataField = "GenericField8"
        ctrl.UniqueName = "GenericField8Date"
        ctrl.SortExpression = "GenericField8"
        ctrl.HeaderText = "Field 8"
        ctrl.DataType = GetType(Date)
        ctrl.ConvertEmptyStringToNull = true
        ' Item and header are both 140 px wide and the filter box is 110 px, which leaves 30 px of
        ' the column beside the box.
        ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBackOnFilter = true
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        __BuildControl__control332 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control335 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control335() As System.Web.UI.DataBoundLiteralControl
        ' Builds the Field 9 text cell: two whitespace strings around one bound slot, rendered as
        ' static0, bound0, static1.
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0,Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ctrl.SetStaticString(1,Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control335
        __BuildControl__control335 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control335 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control335(ByVal sender As Object, ByVal e As System.EventArgs) 
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Shows "&nbsp;" for an empty Field 9 and the HTML-encoded text otherwise. The encoded
        ' string is empty only when the raw value is. For example, "a<b" renders as "a&lt;b".
        target.SetDataBoundString(0, Convert.ToString( IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField9").ToString)) ,System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control334 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control334(ByVal __ctrl as System.Web.UI.Control)

        ' Template body for the plain Field 9 column, with one literal per row.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control335()
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control333 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control333() As Telerik.Web.UI.GridTemplateColumn
        ' Plain text column for Field 9, whose UniqueName is the field name itself. Sorting and
        ' the Contains filter use the raw field.
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control334), Nothing)
        ctrl.DataField = "GenericField9"
        ctrl.UniqueName = "GenericField9"
        ctrl.SortExpression = "GenericField9"
        ctrl.HeaderText = "Field 9"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        __BuildControl__control333 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control339 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control339() As System.Web.UI.DataBoundLiteralControl
        ' Literal that becomes the show/hide button's label. Of its one static and one bound slot,
        ' only the bound slot is set, by the handler below.
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control339
        __BuildControl__control339 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control339 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control339(ByVal sender As Object, ByVal e As System.EventArgs) 
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' The label is whatever MaskPassword returns for Field 9. The same result is also the
        ' fourth part of the button's hiddenValues attribute.
        target.SetDataBoundString(0, Convert.ToString( MaskPassword(Eval("GenericField9").ToString) ,System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control338 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control338() As System.Web.UI.WebControls.LinkButton
        ' Builds the show/hide button for the Field 9 password column. Its label comes from
        ' control339, which is added as its only child.
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        ctrl = New System.Web.UI.WebControls.LinkButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaskedGenericField9Button"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        ' The click is handled only in the browser. initiateShowHidePassword receives the button's
        ' client id and current inner HTML, and the trailing return false cancels the LinkButton's
        ' postback.
        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-" & _ 
            "right: 3px;"
        ' A LinkButton that has child controls renders those children as its content, so the
        ' masked literal is what appears.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = Me.__BuildControl__control339()
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)
        ' Control.DataBind raises the button's own DataBinding before binding its children, so
        ' this handler runs before control339's.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control338
        __BuildControl__control338 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control338 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control338(ByVal sender As Object, ByVal e As System.EventArgs) 
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender,System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' hiddenValues joins seven parts with "¿": PasswordID, encoded Title, an empty part,
        ' MaskPassword(Field 9), GetPasswordStrengthText2(Field 9), encoded UserName and encoded
        ' Description. For example, ID 42, Title "Mail", UserName "bob" and Description "x" give
        ' "42¿Mail¿¿m¿s¿bob¿x", where m and s are the two helper results.
        target.Attributes("hiddenValues") = Convert.ToString( String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"),HttpUtility.HtmlEncode(Eval("Title").ToString),"",MaskPassword(Eval("GenericField9").ToString),GetPasswordStrengthText2(Eval("GenericField9").ToString),HttpUtility.HtmlEncode(Eval("UserName").ToString),HttpUtility.HtmlEncode(Eval("Description").ToString)),System.Globalization.CultureInfo.CurrentCulture)
        ' IIf yields "false" for an empty Field 9, and the string converts to Boolean. In that
        ' case the button is hidden and renders no markup.
        target.Visible = IIf(CType(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString),string) = "","false","true")
    End Sub

    '''<summary>
    '''__BuildControl__control340 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control340() As System.Web.UI.DataBoundLiteralControl
        ' Builds the clipboard markup from four static strings and three bound slots, rendered as
        ' static0, bound0, static1, bound1, static2, bound2, static3. This gives an outer div with
        ' a bound display value, an inner div with a bound id, and a bound commandargument.
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(4, 3)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0,Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=" & _ 
                """display: ")
        ctrl.SetStaticString(1,";"">" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                                <div class="""& _ 
                "multiple"" id='")
        ' clipValue is always written empty here; the row's data is carried by the inner div's id
        ' and by commandargument.
        ctrl.SetStaticString(2,"' clipValue="""" commandargument=""")
        ctrl.SetStaticString(3,""" title=""Copy password to clipboard""></div>" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & _ 
                Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control340
        __BuildControl__control340 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control340 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control340(ByVal sender As Object, ByVal e As System.EventArgs) 
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' The outer container gets display "none" for an empty Field 9 and "block" otherwise. This
        ' follows the same empty test that hides the show/hide button.
        target.SetDataBoundString(0, Convert.ToString( IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString) = "", "none", "block") ,System.Globalization.CultureInfo.CurrentCulture))
        ' The inner div's id is whatever the XOREncryption call returns for Field 9 with the
        ' literal key string shown.
        target.SetDataBoundString(1, Convert.ToString( Passwordstate.Crypto.XOREncryption("9119",Eval("GenericField9").ToString) ,System.Globalization.CultureInfo.CurrentCulture))
        ' commandargument joins five parts with "¿": "GenericField9Password", encoded Title,
        ' encoded Description, PasswordID and encoded UserName. The first part equals the
        ' UniqueName set in __BuildControl__control336. The order differs from hiddenValues, where
        ' PasswordID comes first.
        target.SetDataBoundString(2, Convert.ToString( String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField9Password",HttpUtility.HtmlEncode(Eval("Title").ToString),HttpUtility.HtmlEncode(Eval("Description").ToString),Eval("PasswordID"),HttpUtility.HtmlEncode(Eval("UserName").ToString)) ,System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control337 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control337(ByVal __ctrl as System.Web.UI.Control)

        ' Template body for the password column: leading whitespace, then the show/hide button,
        ' then the clipboard container, rendered in that order.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & _ 
                    ControlChars.CrLf & "                                            "))
        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton
        __ctrl1 = Me.__BuildControl__control338()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control340()
        __parser.AddParsedSubObject(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControl__control336 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control336() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control337), Nothing)
        ctrl.DataField = "GenericField9"
        ' This UniqueName matches the first part of the commandargument written in
        ' __DataBind__control340.
        ctrl.UniqueName = "GenericField9Password"
        ctrl.SortExpression = "GenericField9"
        ctrl.HeaderText = "Field 9"
        ctrl.DataType = GetType(String)
        ' Filtering and sorting use the raw Field 9 value, not the MaskPassword text shown in the
        ' cells.
        ctrl.AutoPostBackOnFilter = true
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        __BuildControl__control336 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control343 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control343() As System.Web.UI.DataBoundLiteralControl
        ' Opens the Field 9 link with three static strings and two bound slots, rendered as
        ' static0, bound0, static1, bound1, static2. Bound slot 0 is the script argument in the
        ' href and bound slot 1 is the anchor's CSS display value. Unlike control331 it does not
        ' close the anchor; a literal added in __BuildControl__control342 does that.
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0,Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1,"');"" onmouseover=""status=''; return true;"" style=""display: ")
        ctrl.SetStaticString(2,";"">" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                                ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control343
        __BuildControl__control343 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control343 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control343(ByVal sender As Object, ByVal e As System.EventArgs) 
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Slot 0 is EncodeForScriptHref applied to Field 9, placed between the single quotes of
        ' MM_openBrWindow.
        target.SetDataBoundString(0, Convert.ToString( EncodeForScriptHref(Eval("GenericField9")  ), System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 1 is "none" when Field 9 is empty, which hides the whole anchor together with the
        ' icon inside it. The spacer from control345 is shown in its place.
        target.SetDataBoundString(1, Convert.ToString( IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString) = "", "none","block") ,System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control344 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control344() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LaunchURLImageGen9"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' This path is used as written, rooted at the site. The spacer's ~ path is instead
        ' resolved against the application root.
        ctrl.ImageUrl = "/images/black-internet-16.png"
        ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control344
        __BuildControl__control344 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control344 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control344(ByVal sender As Object, ByVal e As System.EventArgs) 
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' The tooltip is the encoded Field 9 value, so hovering over the icon shows it.
        target.Attributes("title") = Convert.ToString( HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString) ,System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control345 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control345() As System.Web.UI.WebControls.Image
        ' Spacer for Field 9. It is added after the closing </a>, so it sits outside the link.
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLFillerGen9"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Attributes("title") = ""
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control345
        __BuildControl__control345 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control345 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control345(ByVal sender As Object, ByVal e As System.EventArgs) 
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' IIf yields "True" only when the encoded Field 9 is empty, and the string converts to
        ' Boolean. An empty Field 9 hides the anchor through display none and shows this spacer;
        ' any value does the reverse.
        target.Visible = IIf(CType(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString),string) = "","True","False")
    End Sub

    '''<summary>
    '''__BuildControl__control342 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control342(ByVal __ctrl as System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        ' Order matters here. control343 opens the anchor, image 344 sits inside it, the next
        ' literal writes </a>, and spacer 345 comes after the link.
        __ctrl1 = Me.__BuildControl__control343()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control344()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & _ 
                    ControlChars.CrLf & "                                         </a>" & _ 
                    ControlChars.CrLf & "                                        "))
        Dim __ctrl3 As System.Web.UI.WebControls.Image
        __ctrl3 = Me.__BuildControl__control345()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & _ 
                    ControlChars.CrLf & "                                        "))
    End Sub

    '''<summary>
    '''__BuildControl__control341 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control341() As Telerik.Web.UI.GridTemplateColumn
        ' Icon column for Field 9, centered in both header and cells like the Field 8 icon column.
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control342), Nothing)
        ctrl.DataField = "GenericField9"
        ctrl.UniqueName = "GenericField9URL1"
        ctrl.SortExpression = "GenericField9"
        ctrl.HeaderText = "Field 9"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __BuildControl__control341 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control348 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control348() As System.Web.UI.DataBoundLiteralControl
        ' Has the same three static strings as control331: the href opening, bound slot 0, the end
        ' of the href plus the start of the link text, bound slot 1, then the closing </a>. Both
        ' slots are filled by __DataBind__control348 when the row binds.
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0,Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1,"');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                                ")
        ctrl.SetStaticString(2,"</a>" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control348
        __BuildControl__control348 = ctrl
    End Function

End Class
End Namespace
