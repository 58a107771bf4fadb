Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__DataBinding__control385 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control385(ByVal sender as Object, ByVal e as System.EventArgs)

        ' Every binding handler in this class takes the row from the sender's BindingContainer
        ' cast to a Telerik GridItem, so the control must sit inside a grid item's template or the
        ' CType throws an InvalidCastException.
        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.HtmlControls.HtmlGenericControl

        target = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

    ' The session string picks the visibility: "True" gives CBool("True") = True and shows the
    ' control; any other value, including a missing entry, gives "False" and hides it for this
    ' row.
    target.Visible = CBool(IIf(Session("ProvideAccessReason") = "True", "True", "False"))
    End Sub


    '''<summary>
    '''__BuildControl__control390 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control390() As System.Web.UI.DataBoundLiteralControl
    ' Two static strings and one data-bound slot; they render interleaved as static 0, bound 0,
    ' static 1, so the bound text sits between the two whitespace runs.
    Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2,1)
    
        __ctrl.SetStaticString(0, vbCrLf &"                                               ")
        
        __ctrl.SetStaticString(1, vbCrLf &"                                                ")
        
        ' The bound slot stays empty until the DataBinding event fires for this row's literal and
        ' the handler below fills it.
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control390
    
    Return __ctrl
    End Function


    '''<summary>
    '''__DataBind__control390 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control390(ByVal sender as Object, ByVal e as System.EventArgs)

        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.DataBoundLiteralControl

        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

    ' The empty test uses the HTML-encoded value, but the displayed text comes from MaskPassword
    ' on the raw value. For example, "abc" encodes to "abc", which is not empty, so
    ' MaskPassword("abc") is shown. An empty password produces "&nbsp;" instead, so the cell still
    ' renders visible content.
    target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Password").ToString) = "", "&nbsp;", MaskPassword(CStr(Me.Eval("Password")))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub


    '''<summary>
    '''__BuildControl__control391 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control391() As System.Web.UI.WebControls.Image
    Dim __ctrl As New System.Web.UI.WebControls.Image
        
        ' The theme skin is applied first, so the explicit property assignments that follow
        ' override anything the skin sets on this control.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        ' The ID is set per instance, and each grid item is its own naming container, so every row
        ' gets its own MaskImage without clashing.
        __ctrl.ID = "MaskImage"
    
    __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    
    __ctrl.ImageUrl = "/images/black-mask-16.png"
    
    __ctrl.Attributes("Style") = "vertical-align: text-top;"
    
    __ctrl.Attributes("title") = "This password is intentially masked and hidden from all users."
    
    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control389 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control389() As System.Web.UI.HtmlControls.HtmlGenericControl
    ' This div holds the masked view of the password: a bound literal with the masked text, the
    ' mask icon, then trailing whitespace. The render method uses it only when passwords are
    ' hidden.
    Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
    ' TemplateControl is set to the page so that the Me.Eval calls in the child literal's binding
    ' handler resolve against this page's current data item.
    __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordHidden"
    
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
                __ctrl1 = Me.__BuildControl__control390
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
                ' The order of the children is the order they render in: masked text first, then
                ' the icon.
                __parser.AddParsedSubObject(__ctrl1)
                Dim __ctrl2 As System.Web.UI.WebControls.Image
                __ctrl2 = Me.__BuildControl__control391
                __parser.AddParsedSubObject(__ctrl2)
                __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                               "))
                

    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control393 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control393() As System.Web.UI.WebControls.ImageButton
    Dim __ctrl As New System.Web.UI.WebControls.ImageButton
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        ' The tooltip built in __BuildControl__control394 points at this exact ID through
        ' TargetControlID, so renaming it here breaks the tooltip's attachment.
        __ctrl.ID = "CheckedOutImage"
    
    __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    
    __ctrl.ImageUrl = "/images/white-info-16.png"
    
    __ctrl.Attributes("Style") = "vertical-align: text-top;"
    
    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control394 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control394() As Telerik.Web.UI.RadToolTip
    Dim __ctrl As New Telerik.Web.UI.RadToolTip
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "CheckedOutToolTip"
    
    ' This must match the ID of the ImageButton in the same div. Both controls are created per
    ' row, so each tooltip attaches to its own row's icon.
    __ctrl.TargetControlID = "CheckedOutImage"
    
    __ctrl.CssClass = "NotesRadToolTip"
    
    __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
    
    __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
    
    __ctrl.Skin = "Silk"
    
    ' Sticky keeps the tooltip open while the pointer moves from the icon onto the tooltip itself.
    __ctrl.Sticky = true
    
    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control392 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control392() As System.Web.UI.HtmlControls.HtmlGenericControl
    ' This status block renders the text "Checked Out", an info ImageButton, and a tooltip
    ' targeting that button, in that order.
    Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
    __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordCheckedOut"
    
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.WebControls.ImageButton
                __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                Checked Out&nbsp;&nbsp;"))
                __ctrl1 = Me.__BuildControl__control393
                __parser.AddParsedSubObject(__ctrl1)
                __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                "))
                Dim __ctrl2 As Telerik.Web.UI.RadToolTip
                __ctrl2 = Me.__BuildControl__control394
                __parser.AddParsedSubObject(__ctrl2)
                __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                            "))
                

    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control395 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control395() As System.Web.UI.HtmlControls.HtmlGenericControl
    ' This status block is static text only. It has no bound data and no handlers, so it looks the
    ' same for every row.
    Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
    __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordRequiresCheckOut"
    
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
                __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                Requires Checkout"& vbCrLf &"                                            "))
                

    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control397 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control397() As System.Web.UI.DataBoundLiteralControl
    ' The static strings and the binding handler mirror __BuildControl__control390, so this copy
    ' also shows the masked password or "&nbsp;".
    Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2,1)
    
        __ctrl.SetStaticString(0, vbCrLf &"                                                ")
        
        __ctrl.SetStaticString(1, vbCrLf &"                                            ")
        
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control397
    
    Return __ctrl
    End Function


    '''<summary>
    '''__DataBind__control397 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control397(ByVal sender as Object, ByVal e as System.EventArgs)

        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.DataBoundLiteralControl

        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

    ' This uses the same empty check as __DataBind__control390: an empty encoded password gives
    ' "&nbsp;", and anything else gives MaskPassword of the raw value.
    target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Password").ToString) = "", "&nbsp;", MaskPassword(CStr(Me.Eval("Password")))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub


    '''<summary>
    '''__BuildControl__control396 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control396() As System.Web.UI.HtmlControls.HtmlGenericControl
    Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
    __ctrl.TemplateControl = Me
        __ctrl.ID = "MaskedPasswordAdminAreaDiv"
    
    ' The div starts hidden. Rendering it through Controls(5) in the render method writes nothing
    ' until its Visible property becomes true.
    __ctrl.Visible = false
    
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
                __ctrl1 = Me.__BuildControl__control397
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
                __parser.AddParsedSubObject(__ctrl1)
                

    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control380 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control380(ByVal __ctrl as System.Web.UI.Control)
    ' The six children are added in a fixed order, and the render method reaches them by position:
    ' 0 and 1 are the first two divs, 2 is PasswordHidden, 3 is PasswordCheckedOut, 4 is
    ' PasswordRequiresCheckOut, and 5 is MaskedPasswordAdminAreaDiv. Inserting, removing or
    ' reordering an AddParsedSubObject call shifts these indices and makes the render method draw
    ' the wrong block.
    Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
    Dim __ctrl1 as System.Web.UI.HtmlControls.HtmlGenericControl

    __ctrl1 = Me.__BuildControl__control381

    __parser.AddParsedSubObject( __ctrl1)

    Dim __ctrl2 as System.Web.UI.HtmlControls.HtmlGenericControl

    __ctrl2 = Me.__BuildControl__control385

    __parser.AddParsedSubObject( __ctrl2)

    Dim __ctrl5 as System.Web.UI.HtmlControls.HtmlGenericControl

    __ctrl5 = Me.__BuildControl__control389

    __parser.AddParsedSubObject( __ctrl5)

    Dim __ctrl8 as System.Web.UI.HtmlControls.HtmlGenericControl

    __ctrl8 = Me.__BuildControl__control392

    __parser.AddParsedSubObject( __ctrl8)

    Dim __ctrl9 as System.Web.UI.HtmlControls.HtmlGenericControl

    __ctrl9 = Me.__BuildControl__control395

    __parser.AddParsedSubObject( __ctrl9)

    Dim __ctrl10 as System.Web.UI.HtmlControls.HtmlGenericControl

    __ctrl10 = Me.__BuildControl__control396

    __parser.AddParsedSubObject( __ctrl10)


   ' With a render delegate set, the container's own child loop is replaced by
   ' __Render__control380. That method alone decides which children appear and which literal
   ' markup surrounds them.
   __ctrl.SetRenderMethodDelegate(AddressOf Me.__Render__control380)

    End Sub


    '''<summary>
    '''__Render__control380 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __Render__control380(ByVal __w as System.Web.UI.HtmlTextWriter, ByVal parameterContainer as System.Web.UI.Control)
    ' Output is chosen per row at render time from the session. When passwords are not hidden,
    ' children 0 and 1 render, each followed by literal markup. Otherwise only child 2, the masked
    ' block, renders. Children 3 to 5 are written in both cases, and each still obeys its own
    ' Visible flag.
    __w.Write(vbCrLf &"                                            ")
    ' The session value is read on every row render, so a change to HidePasswords takes effect the
    ' next time the grid renders, with no rebinding needed.
    If Session("HidePasswords") = false Then 
        parameterContainer.Controls(0).RenderControl(__w)
    __w.Write (vbCrLf &"                                            </div>"& vbCrLf &"                                                                                         "& vbCrLf &"                                            ")
    parameterContainer.Controls(1).RenderControl(__w)
    __w.Write (vbCrLf &"                                            </div>"& vbCrLf &"                                            ")
    Else
    parameterContainer.Controls(2).RenderControl(__w)
    __w.Write (vbCrLf &"                                            ")
    End If
    ' The checked-out, requires-checkout and admin-area blocks are outside the If, so they render
    ' in either branch. They only stay out of the page when their own Visible property is false.
    parameterContainer.Controls(3).RenderControl(__w)
    __w.Write (vbCrLf &"                                            "& vbCrLf &"                                            ")
    parameterContainer.Controls(4).RenderControl(__w)
    __w.Write (vbCrLf & vbCrLf &"                                            ")
    parameterContainer.Controls(5).RenderControl(__w)
    __w.Write (vbCrLf & vbCrLf &"                                        ")
    End Sub


    '''<summary>
    '''__BuildControl__control379 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control379() As Telerik.Web.UI.GridTemplateColumn
    Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
    
        ' The template builder calls __BuildControl__control380 once for each grid item to fill
        ' that row's cell. The Nothing argument means no value-extraction method, so this column
        ' only binds one way.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control380), Nothing)
    
    __ctrl.HeaderText = "Password"
    
    __ctrl.UniqueName = "Password"
    
    
    ' DataField names the source column for the grid. The cell's content itself comes from the
    ' template's Eval calls on "Password".
    __ctrl.DataField = "Password"
    
    
    __ctrl.AllowFiltering = false
    
    
    __ctrl.AutoPostBackOnFilter = true
    
    
    ' Contains is the preset filter function. It only applies if filtering is turned on for the
    ' column.
    __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
    
    Return __ctrl
    End Function


    '''<summary>
    '''__DataBinding__control400 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control400(ByVal sender as Object, ByVal e as System.EventArgs)

        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.WebControls.Image

        target = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

    ' The row's PasswordStrength value is turned to a string and passed to
    ' GetPasswordStrengthImage, and the returned value becomes the image URL. This happens once
    ' per row when the image is bound.
    target.ImageUrl = System.Convert.ToString(GetPasswordStrengthImage(System.Web.UI.DataBinder.Eval(Container.DataItem,"PasswordStrength").ToString), System.Globalization.CultureInfo.CurrentCulture)
    End Sub


    '''<summary>
    '''__BuildControl__control400 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control400() As System.Web.UI.WebControls.Image
    Dim __ctrl As New System.Web.UI.WebControls.Image
    ' TemplateControl is set to the page so that the binding context for this image resolves
    ' against the page during row binding.
    __ctrl.TemplateControl = Me
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "PasswordStrengthImage"
    
    __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    
    __ctrl.Attributes("style") = "vertical-align: middle;"
    
    
    
    AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control400
    
    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control399 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control399(ByVal __ctrl as System.Web.UI.Control)
    Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
    Dim __ctrl1 as System.Web.UI.WebControls.Image

    ' The leading literal is whitespace only. Together with the trailing literal it frames the
    ' strength image inside the cell.
    __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("  "& vbCrLf &"                                            "))

    __ctrl1 = Me.__BuildControl__control400

    __parser.AddParsedSubObject( __ctrl1)

    __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                        "))
    End Sub


    '''<summary>
    '''__BuildControl__control398 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control398() As Telerik.Web.UI.GridTemplateColumn
    Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
    
        ' Each row's strength cell is built by __BuildControl__control399, which holds one
        ' data-bound image between two whitespace literals.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control399), Nothing)
    
    __ctrl.HeaderText = "Password Strength"
    
    __ctrl.UniqueName = "PasswordStrength"
    
    
    __ctrl.DataField = "PasswordStrength"
    
    
    __ctrl.AllowFiltering = false
    
    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control401 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control401() As Telerik.Web.UI.GridDateTimeColumn
    Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn
    
    __ctrl.DataField = "LastUpdated"
    
    __ctrl.HeaderText = "Password Last Updated"
    
    __ctrl.SortExpression = "LastUpdated"
    
    __ctrl.UniqueName = "LastUpdated"
    
    
    ' DataType DateTime tells the column to treat LastUpdated as a date for sorting and filtering,
    ' not as text.
    __ctrl.DataType = GetType(System.DateTime)
    
    
    __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(165.0R, System.Web.UI.WebControls.UnitType.Pixel)
    
    __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(165.0R, System.Web.UI.WebControls.UnitType.Pixel)
    
    ' The filter box is 140px wide, inside a column whose header and items are 165px wide.
    __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
    
    __ctrl.AutoPostBackOnFilter = true
    
    
    __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
    
    Return __ctrl
    End Function


    '''<summary>
    '''__DataBinding__control405 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control405(ByVal sender as Object, ByVal e as System.EventArgs)

        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.WebControls.ImageButton

        target = CType(sender,System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

    ' PasswordID is formatted through "{0}", so any value type becomes its string form. That
    ' string travels as the CommandArgument with the FilterAuditing command when the image is
    ' clicked.
    target.CommandArgument = System.Convert.ToString(String.Format("{0}",Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture)
    ' The icon comes per row from the ResetImage field, so the row data decides the reset-status
    ' picture rather than a fixed URL.
    target.ImageUrl = System.Convert.ToString(Me.Eval("ResetImage").ToString, System.Globalization.CultureInfo.CurrentCulture)
    End Sub


    '''<summary>
    '''__BuildControl__control405 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control405() As System.Web.UI.WebControls.ImageButton
    Dim __ctrl As New System.Web.UI.WebControls.ImageButton
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "ResetStatusImage"
    
    __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    
    ' Clicking posts back, and this CommandName bubbles up to the grid together with the row's
    ' PasswordID. ValidationStatusImage uses the same command name, so a handler has to tell the
    ' two apart by something other than the name.
    __ctrl.CommandName = "FilterAuditing"
    
    ' The client script runs before the postback. The script string returns no value, so the
    ' postback is not cancelled.
    __ctrl.OnClientClick = "ShowAuditingFiltering();"
    
    __ctrl.Attributes("Style") = "vertical-align: text-top;"
    
    
    
    AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control405
    
    Return __ctrl
    End Function


    '''<summary>
    '''__DataBind__control407 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control407(ByVal sender as Object, ByVal e as System.EventArgs)

        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.DataBoundLiteralControl

        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

    ' The tooltip content comes straight from the row's ResetTooltip field and fills the single
    ' bound slot of this literal.
    target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("ResetTooltip").ToString, System.Globalization.CultureInfo.CurrentCulture))
    End Sub


    '''<summary>
    '''__BuildControl__control407 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control407() As System.Web.UI.DataBoundLiteralControl
    ' One static slot and one bound slot. No static string is set, so only the bound ResetTooltip
    ' text shows.
    Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1,1)
    
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control407
    
    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control406 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control406() As Telerik.Web.UI.RadToolTip
    Dim __ctrl As New Telerik.Web.UI.RadToolTip
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "ResetRadToolTip"
    
    ' The tooltip attaches to ResetStatusImage, the ImageButton built in
    ' __BuildControl__control405, which shares its naming container.
    __ctrl.TargetControlID = "ResetStatusImage"
    
    __ctrl.CssClass = "NotesRadToolTip"
    
    __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
    
    __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
    
    __ctrl.Skin = "Silk"
    
    __ctrl.Sticky = true
    
    
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
                __ctrl1 = Me.__BuildControl__control407
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
                ' This bound literal is the tooltip's only child, so the row's ResetTooltip text
                ' becomes the tooltip body.
                __parser.AddParsedSubObject(__ctrl1)
                

    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control404 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control404() As System.Web.UI.HtmlControls.HtmlGenericControl
    ' The NoPendingReset block holds the per-row reset icon and its data-bound tooltip.
    Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
    __ctrl.TemplateControl = Me
        __ctrl.ID = "NoPendingReset"
    
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.WebControls.ImageButton
                __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                 "))
                __ctrl1 = Me.__BuildControl__control405
                __parser.AddParsedSubObject(__ctrl1)
                __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                 "))
                Dim __ctrl2 As Telerik.Web.UI.RadToolTip
                __ctrl2 = Me.__BuildControl__control406
                __parser.AddParsedSubObject(__ctrl2)
                __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                             "))
                

    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control409 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control409() As System.Web.UI.WebControls.ImageButton
    Dim __ctrl As New System.Web.UI.WebControls.ImageButton
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "PendingResetImage"
    
    ' Clicking posts back with this command name. The OnClientClick popup is shown in the browser
    ' first and does not stop the postback.
    __ctrl.CommandName = "RefreshGridsPendingReset"
    
    __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    
    __ctrl.ImageUrl = "/images/white-info-16.png"
    
    __ctrl.OnClientClick = "displayPopupMessage('Grids have been refreshed.');"
    
    __ctrl.Attributes("Style") = "vertical-align: text-top;"
    
    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control410 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control410() As Telerik.Web.UI.RadToolTip
    Dim __ctrl As New Telerik.Web.UI.RadToolTip
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "PendingResetToolTip"
    
    ' The tooltip is tied to PendingResetImage, the ImageButton in the same PendingReset block.
    __ctrl.TargetControlID = "PendingResetImage"
    
    __ctrl.CssClass = "NotesRadToolTip"
    
    __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
    
    __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
    
    __ctrl.Skin = "Silk"
    
    __ctrl.Sticky = true
    
    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control408 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control408() As System.Web.UI.HtmlControls.HtmlGenericControl
    Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
    __ctrl.TemplateControl = Me
        ' The PendingReset block shows the text "Queued", then an info ImageButton, then an empty
        ' tooltip, in that order.
        __ctrl.ID = "PendingReset"
    
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.WebControls.ImageButton
                __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                Queued&nbsp;&nbsp;"))
                __ctrl1 = Me.__BuildControl__control409
                __parser.AddParsedSubObject(__ctrl1)
                __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                "))
                Dim __ctrl2 As Telerik.Web.UI.RadToolTip
                __ctrl2 = Me.__BuildControl__control410
                __parser.AddParsedSubObject(__ctrl2)
                __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                             "))
                

    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control403 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control403(ByVal __ctrl as System.Web.UI.Control)
    ' Both the NoPendingReset and PendingReset blocks are created for every row, and neither one's
    ' visibility is set here. There is no render delegate either, so the children render in the
    ' order they are added.
    Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
    Dim __ctrl1 as System.Web.UI.HtmlControls.HtmlGenericControl

    __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                             "))

    __ctrl1 = Me.__BuildControl__control404

    __parser.AddParsedSubObject( __ctrl1)

    __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                            "))

    Dim __ctrl2 as System.Web.UI.HtmlControls.HtmlGenericControl

    __ctrl2 = Me.__BuildControl__control408

    __parser.AddParsedSubObject( __ctrl2)

    __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                        "))
    End Sub


    '''<summary>
    '''__BuildControl__control402 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control402() As Telerik.Web.UI.GridTemplateColumn
    Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
    
        ' The template builder runs __BuildControl__control403 for each grid item, which builds
        ' both reset-status blocks for that row.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control403), Nothing)
    
    __ctrl.UniqueName = "ResetStatus"
    
    __ctrl.Visible = true
    
    __ctrl.SortExpression = "ResetStatus"
    
    __ctrl.HeaderText = "Reset Status"
    
    
    ' The column has no DataField. DataType String only describes the value type used with the
    ' ResetStatus sort expression.
    __ctrl.DataType = GetType(System.String)
    
    
    __ctrl.AllowFiltering = false
    
    
    __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
    
    __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
    
    ' Only the header width is fixed at 85px. The item cells have no width set and are centred
    ' under it.
    __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(85.0R, System.Web.UI.WebControls.UnitType.Pixel)
    
    Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control413 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control413() As System.Web.UI.WebControls.ImageButton
    Dim __ctrl As New System.Web.UI.WebControls.ImageButton
    ' TemplateControl is set to the page so that the Me.Eval calls in __DataBinding__control413
    ' read the current row's data.
    __ctrl.TemplateControl = Me
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "ValidationStatusImage"
    
    __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    
    __ctrl.CommandName = "FilterAuditing"
    
    __ctrl.OnClientClick = "ShowAuditingFiltering();"
    
    __ctrl.Attributes("Style") = "vertical-align: text-top;"
    
    
    
    ' The handler runs at row binding and sets the CommandArgument and the icon from the row's
    ' data.
    AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control413
    
    Return __ctrl
    End Function


    '''<summary>
    '''__DataBinding__control413 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control413(ByVal sender as Object, ByVal e as System.EventArgs)

        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.WebControls.ImageButton

        target = CType(sender,System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

    ' Like the reset button, this button sends the row's PasswordID as a string argument with the
    ' FilterAuditing command. Its icon, however, comes from HeartbeatImage.
    target.CommandArgument = System.Convert.ToString(String.Format("{0}",Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture)
    target.ImageUrl = System.Convert.ToString(Me.Eval("HeartbeatImage").ToString, System.Globalization.CultureInfo.CurrentCulture)
    End Sub


    '''<summary>
    '''__BuildControl__control415 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control415() As System.Web.UI.DataBoundLiteralControl
    ' One static slot and one bound slot. Only the bound HeartbeatTooltip text appears, filled in
    ' by __DataBind__control415.
    Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1,1)
    
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control415
    
    Return __ctrl
    End Function


    '''<summary>
    '''__DataBind__control415 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control415(ByVal sender as Object, ByVal e as System.EventArgs)

        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.DataBoundLiteralControl

        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

    ' The row's HeartbeatTooltip value is converted with ToString and placed into the literal's
    ' single bound slot when the row binds.
    target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("HeartbeatTooltip").ToString, System.Globalization.CultureInfo.CurrentCulture))
    End Sub

End Class
End Namespace
