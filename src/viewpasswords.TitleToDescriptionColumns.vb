Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control182(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs when the grid row that holds this image button is data-bound. It fills the button's
        ' command argument, icon, hiddenValues attribute and visibility from the current row's
        ' fields, so each value here reflects that row only.
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton
        ' The sender is the button this handler was attached to. The first cast expects an
        ' ImageButton. The second expects the binding container to be a Telerik GridItem and
        ' throws InvalidCastException if it is anything else.
        target = CType(sender,System.Web.UI.WebControls.ImageButton)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Joins six row fields with the inverted question mark character in a fixed order:
        ' PasswordID, PasswordListID, Title, PasswordList, LinkID, Permissions. For example, ID
        ' 12, list 3, title Mail, list name Ops, an empty LinkID and Permissions A produce
        ' "12¿3¿Mail¿Ops¿¿A". An empty field still keeps its slot, so splitting on the separator
        ' always gives six positions.
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        ' An empty LinkID selects a transparent spacer image, and any other value selects the link
        ' icon. A database NULL also counts as empty, because DBNull.ToString returns an empty
        ' string.
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(container.DataItem,"LinkID").ToString() = "", "~/images/spacer.gif", "~/images/black-link-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' A shorter four-field list is stored as a custom hiddenValues attribute on the rendered
        ' element: PasswordID, Title, PasswordListID and LinkID. Only Title goes through
        ' HtmlEncode, which turns its quotes and angle brackets into entities before they are
        ' placed inside the attribute value.
        target.Attributes.Add("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), Me.Eval("PasswordListID"), Me.Eval("LinkID")), System.Globalization.CultureInfo.CurrentCulture))
        target.Visible = CType(IIf(DataBinder.Eval(container.DataItem,"LinkID").ToString() Is System.DBNull.Value Or DataBinder.Eval(container.DataItem,"LinkID").ToString() = "", "false", "true"),Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control183() As System.Web.UI.WebControls.ImageButton
        ' Builds the fixed part of the permissions button: borderless, 14 by 14 pixels, with
        ' command name ViewPermissions. The image, command argument and visibility depend on the
        ' row, so they are set later by the DataBinding handler attached below.
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        __ctrl = New System.Web.UI.WebControls.ImageButton
        ' Ties the control to this page before ApplyStyleSheetSkin, so the page's stylesheet theme
        ' can supply any ImageButton skin.
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Every row gets a button with this same ID. Rendered client IDs stay distinct only
        ' because each grid item acts as its own naming container.
        __ctrl.ID = "IndividualPermissionsButton"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CommandName = "ViewPermissions"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The title attribute is rendered as is and shows as the browser's hover tooltip.
        __ctrl.Attributes.Add("title", "Click to view Individual Permissions for the Password")
        __ctrl.Attributes.Add("Style", "vertical-align: middle;")
        ' Only registers the handler here. It runs later, each time the containing row is
        ' data-bound, after the control has been added to the row's control tree.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control183
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control183(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same pattern as the link button's handler, but the icon and visibility are keyed on
        ' PasswordACLID instead of LinkID.
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton
        target = CType(sender,System.Web.UI.WebControls.ImageButton)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Carries the same six fields, in the same order, as the link button's command argument.
        ' Code that splits either argument can therefore use the same field positions.
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        ' An empty or NULL PasswordACLID gives the spacer image, and any other value gives the
        ' user accounts icon.
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(container.DataItem,"PasswordACLID").ToString() = "", "~/images/spacer.gif", "~/images/black-user-accounts-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' Unlike the link button, hiddenValues here has three fields and no LinkID. For example,
        ' ID 12, title Mail and list 3 give "12¿Mail¿3".
        target.Attributes.Add("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), Me.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture))
        target.Visible = CType(IIf(DataBinder.Eval(container.DataItem,"PasswordACLID").ToString() = "", "false", "true"),Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control175(ByVal __ctrl As System.Web.UI.Control)
        ' Template body for each Title cell, called once for every grid item that instantiates the
        ' column's ItemTemplate. Controls are added in render order: a link button, then a
        ' right-floated div holding two images, a tooltip and three image buttons, with whitespace
        ' literals between them.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton
        ' Added before the floated div, so it renders first in the cell while the div floats to
        ' the right of it.
        __ctrl1 = Me.__BuildControl__control176()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                         <div style=""float: right;"">" & vbCrLf & "                                            "))
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control178()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim __ctrl3 As Telerik.Web.UI.RadToolTip
        ' The Telerik RadToolTip sits between the two images inside the floated div. Moving it
        ' changes only where its markup is emitted.
        __ctrl3 = Me.__BuildControl__control179()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            "))
        Dim __ctrl4 As System.Web.UI.WebControls.Image
        __ctrl4 = Me.__BuildControl__control180()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                                        " & vbCrLf & "                                            "))
        Dim __ctrl5 As System.Web.UI.WebControls.ImageButton
        __ctrl5 = Me.__BuildControl__control181()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            "))
        Dim __ctrl6 As System.Web.UI.WebControls.ImageButton
        ' This is the link button that __DataBinding__control182 fills per row.
        __ctrl6 = Me.__BuildControl__control182()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            "))
        Dim __ctrl7 As System.Web.UI.WebControls.ImageButton
        ' The permissions button built by __BuildControl__control183. It comes last, so it renders
        ' at the far right of the floated group.
        __ctrl7 = Me.__BuildControl__control183()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                      " & vbCrLf & "                                        "))
    End Sub

    '''<summary>
    '''__BuildControl__control174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control174() As Telerik.Web.UI.GridTemplateColumn
        ' Defines the Title column. It binds, sorts and identifies on the Title field, and its
        ' filter uses Contains with AutoPostBackOnFilter, so changing the filter text posts back
        ' and keeps only rows whose Title contains that text.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        ' The second argument, Nothing, means no extract-values method is supplied, so values are
        ' not read back out of this template for two-way binding.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control175), Nothing)
        __ctrl.DataField = "Title"
        __ctrl.UniqueName = "Title"
        __ctrl.SortExpression = "Title"
        __ctrl.HeaderText = "Title"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control186() As System.Web.UI.WebControls.Image
        ' Builds the 14 pixel, top-aligned icon for the domain or host cell. Which icon shows, and
        ' whether it shows at all, is decided per row in __DataBinding__control186.
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DomainHostImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes.Add("style", "vertical-align: top;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control186
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control186(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender,System.Web.UI.WebControls.Image)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' An empty ADDomainID selects the hosts icon, and a non-empty one selects the Active
        ' Directory icon. HtmlEncode of an empty string is still empty, so encoding does not
        ' change this test. A NULL ADDomainID becomes "" and also gives the hosts icon.
        target.ImageUrl = System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem,"ADDomainID").ToString()) = "", "~/images/black-hosts-16.png", "~/images/black-active-directory-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CType(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem,"DomainOrHost").ToString()) = "", "false", "true"),Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control187() As System.Web.UI.DataBoundLiteralControl
        ' The arguments (2,1) mean two static strings and one data-bound slot, rendered as static
        ' 0, bound 0, static 1. Static 1 places a closing div tag after the value.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                ")
        __ctrl.SetStaticString(1, vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control187
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control187(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' An empty DomainOrHost renders a non-breaking space entity instead of nothing. Otherwise
        ' the value is HTML-encoded; for example, "db01 & web" renders as "db01 &amp; web".
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem,"DomainOrHost").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("DomainOrHost").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control185 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control185(ByVal __ctrl As System.Web.UI.Control)
        ' Template body for each Domain or Host cell: leading whitespace, the icon, then the bound
        ' literal holding the name.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim __ctrl1 As System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControl__control186()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control187()
        __parser.AddParsedSubObject(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControl__control184 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control184() As Telerik.Web.UI.GridTemplateColumn
        ' Defines the Domain or Host column. It binds, sorts and filters on DomainOrHost with a
        ' Contains filter that posts back, and left-aligns both the header and the cells.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control185), Nothing)
        __ctrl.UniqueName = "DomainOrHost"
        __ctrl.DataField = "DomainOrHost"
        __ctrl.SortExpression = "DomainOrHost"
        __ctrl.HeaderText = "Domain or Host"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control191() As System.Web.UI.DataBoundLiteralControl
        ' Wraps the user name in a left-floated div with a 16 pixel right margin. The copy element
        ' that follows in UserNameWrapper sits beside it.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
        __ctrl.SetStaticString(0, vbCrLf & "                                            <div style=""margin-right: 16px; float: left;"">" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(1, vbCrLf & "                                            </div>" & vbCrLf & vbCrLf & "                                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control191
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control191(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Same rule as the domain literal: an empty or NULL UserName shows a non-breaking space,
        ' and any other value is HTML-encoded.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem,"UserName").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control193() As System.Web.UI.DataBoundLiteralControl
        ' The arguments (3,2) mean three static pieces around two bound slots, together forming
        ' one opening div tag. Bound 0 fills the id attribute. Static 1 closes id, adds an empty
        ' clipValue attribute and opens commandargument. Bound 2 is filled into commandargument,
        ' and static 2 closes the tag with its title.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        __ctrl.SetStaticString(0, vbCrLf & "                                                    <div class=""multiple"" style=""margin-top: 2px;"" id=""")
        __ctrl.SetStaticString(1,""" clipValue="""" commandargument=""")
        __ctrl.SetStaticString(2,""" title=""Copy UserName to clipboard"">")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control193
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control193(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' The id attribute receives the result of Crypto.XOREncryption, called with the literal
        ' key string and the row's user name. The result is HTML-encoded before it is placed
        ' inside the quoted attribute.
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        ' Five values joined by the inverted question mark: the literal "UserName", the encoded
        ' Title, the encoded Description, PasswordID and the encoded UserName. For example, title
        ' Mail, description Main box, ID 12 and user jsmith give "UserName¿Mail¿Main
        ' box¿12¿jsmith".
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "UserName", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control192() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the container div with server ID d_clip_container around the copy element. Its
        ' own DataBinding handler hides it per row, and a hidden container renders none of its
        ' children.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.ID = "d_clip_container"
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control193()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control192
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control192(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl
        target = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Hides the copy container when UserName is empty or NULL, so rows without a user name get
        ' no copy element.
        target.Visible = CType(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem,"UserName").ToString()) = "", "false", "true"),Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control190() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the full-width UserNameWrapper div. Its children are the user name literal, then
        ' the copy container, then trailing whitespace, added in that render order.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "UserNameWrapper"
        __ctrl.Attributes.Add("style", "width: 100%;")
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control191()
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        ' Built after the first child has been added. Only the AddParsedSubObject order matters
        ' for rendering, and it puts the copy container after the name.
        __ctrl2 = Me.__BuildControl__control192()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control189(ByVal __ctrl As System.Web.UI.Control)
        ' Template body for each User Name cell. The final literal closes a div tag after the
        ' wrapper, so its markup must stay in step with the surrounding template.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControl__control190()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            </div>" & vbCrLf & "                                        "))
    End Sub

    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control188() As Telerik.Web.UI.GridTemplateColumn
        ' Defines the User Name column. It binds, sorts and filters on UserName with a Contains
        ' filter that posts back, and left-aligns both the header and the cells.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control189), Nothing)
        __ctrl.UniqueName = "UserName"
        __ctrl.DataField = "UserName"
        __ctrl.SortExpression = "UserName"
        __ctrl.HeaderText = "User Name"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control196() As System.Web.UI.DataBoundLiteralControl
        ' A single data-bound slot between two whitespace strings. The Description text is the
        ' cell's only visible content.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                            ")
        __ctrl.SetStaticString(1, "                                            " & vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control196
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control196(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' An empty or NULL Description renders a non-breaking space entity. Otherwise Description
        ' is HTML-encoded; for example, "a<b" renders as "a&lt;b".
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem,"Description").ToString()) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem,"Description").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("Description"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control195(ByVal __ctrl As System.Web.UI.Control)
        ' Template body for each Description cell: just the bound literal, with no wrapping
        ' markup.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control196()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control194() As Telerik.Web.UI.GridTemplateColumn
        ' Defines the Description column. It treats the data as a string with a Contains filter
        ' that posts back, and sets no alignment, so the grid's default alignment applies.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control195), Nothing)
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control199 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control199() As System.Web.UI.DataBoundLiteralControl
        ' The same two-static, one-bound layout as the Description literal, used for
        ' GenericField1.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                            ")
        __ctrl.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control199
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control199 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control199(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' An empty or NULL GenericField1 renders a non-breaking space. Otherwise GenericField1 is
        ' HTML-encoded and written between the two whitespace strings.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem,"GenericField1").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField1").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control198(ByVal __ctrl As System.Web.UI.Control)
        ' Template body for a GenericField1 cell. It holds a single bound literal, built fresh for
        ' each grid item that instantiates the template.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control199()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

End Class
End Namespace
