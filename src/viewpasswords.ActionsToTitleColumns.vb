Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control164 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control164() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        ' Applies the page's stylesheet skin before any property is set, so the explicit values
        ' below override whatever the skin supplies for this item.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        ' Fourth from last of the sixteen entries added to the root Actions item. Unlike the
        ' entries after it, it is visible by default.
        __ctrl.Text = "View Individual Password Permissions"
        __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        ' The item is not a link, so the hand cursor is set inline to show the entry is clickable.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control165 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control165() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Linked Passwords"
        __ctrl.ImageUrl = "~/images/black-link-16.png"
        ' Starts hidden. It appears in the dropdown only if code sets Visible to True on this
        ' row's menu after the row is built.
        __ctrl.Visible = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control166 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control166() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        ' Visible by default, like the permissions entry, so every row's menu offers it unless
        ' later code hides it.
        __ctrl.Text = "View Password Reset Dependencies"
        __ctrl.ImageUrl = "~/images/black-upgrade-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control167() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Unlink & Delete Password"
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        ' Starts hidden, as does the plain Unlink entry that follows. This entry and that one
        ' share the same unlink icon and differ only in text.
        __ctrl.Visible = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control168 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control168() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Unlink Password"
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        ' Last entry of the dropdown. Its Visible must be switched on per row for it to be
        ' offered.
        __ctrl.Visible = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control152 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control152(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        ' Fills the root item's child collection in a fixed sequence. Add order is display order,
        ' so entries 153 to 163 come first and this file's 164 to 168 end the list. Each call
        ' builds a fresh item, so every grid row gets its own copies that can be shown or hidden
        ' independently.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control153
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl2 = Me.__BuildControl__control154
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl3 = Me.__BuildControl__control155
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl4 = Me.__BuildControl__control156
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl5 = Me.__BuildControl__control157
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl6 = Me.__BuildControl__control158
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl7 = Me.__BuildControl__control159
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl8 = Me.__BuildControl__control160
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl9 = Me.__BuildControl__control161
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl10 = Me.__BuildControl__control162
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl11 = Me.__BuildControl__control163
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Global.Telerik.Web.UI.RadMenuItem
        ' From here on the items come from the builders in this file: permissions and
        ' reset-dependencies are visible, and linked, unlink-and-delete and unlink start hidden.
        __ctrl12 = Me.__BuildControl__control164
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl13 = Me.__BuildControl__control165
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl14 = Me.__BuildControl__control166
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl15 = Me.__BuildControl__control167
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl16 = Me.__BuildControl__control168
        __ctrl.Add(__ctrl16)
    End Sub

    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control151() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        ' Builds the single clickable icon that opens the Actions dropdown. It carries no text,
        ' only the action3 image set below.
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Shifts the child group 2 px down and 1 px right of the icon so the dropdown sits just
        ' under it.
        __ctrl.GroupSettings.OffsetY = 2
        __ctrl.GroupSettings.OffsetX = 1
        ' With PostBack off, clicking the icon does not raise a server ItemClick and only opens
        ' the child group. The child items set no PostBack value here, so they use the menu's
        ' default.
        __ctrl.PostBack = False
        ' The negative top margin and fixed 18 px height keep the icon aligned with the row text.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        __ctrl.ImageUrl = "~/images/action3.png"
        __ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        ' Three image states: normal, hovered and expanded, the last shown while the dropdown is
        ' open.
        __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        ' Gives the root a Value of its own. The child items built in this file set no Value, so
        ' the root can be told apart from them by this value alone.
        __ctrl.Value = "RootMenu"
        ' Child items are attached after the root's own properties are set. The root is then
        ' returned to control150, which adds it as the menu's only top-level item.
        Me.__BuildControl__control152(__ctrl.Items)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control150 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control150(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        ' The menu has exactly one top-level item, the Actions icon, and all actions hang beneath
        ' it.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control151
        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control149 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control149() As Global.Telerik.Web.UI.RadMenu
        ' Builds one Actions menu per grid row. The template calls this once for each row it
        ' instantiates.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenu
        __ctrl = New Global.Telerik.Web.UI.RadMenu()
        ' Sets the owning template control to the page so relative URLs such as ~/images resolve
        ' against the page.
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The same ID repeats in every row. The grid row acts as the naming container, so the
        ' rendered client IDs stay unique.
        __ctrl.ID = "RadMenu1"
        __ctrl.Skin = "Metro"
        ' Names a browser-side function that runs before an item click is processed. Server
        ' handling happens only when the click goes on to post back to RadMenu1_ItemClick, wired
        ' below.
        __ctrl.OnClientItemClicking = "onGridMenuClicked"
        ' Transparent border, background and text remove the menu's own chrome, so only the root
        ' icon shows in the cell.
        __ctrl.BorderColor = System.Drawing.Color.Transparent
        __ctrl.BackColor = System.Drawing.Color.Transparent
        __ctrl.ForeColor = System.Drawing.Color.Transparent
        ' With ClickToOpen the dropdown opens on click rather than on hover.
        __ctrl.ClickToOpen = True
        ' One-millisecond animations make opening and closing look instant.
        __ctrl.ExpandAnimation.Duration = 1
        __ctrl.CollapseAnimation.Duration = 1
        ' The z-index keeps the opened dropdown above neighbouring grid rows.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        Me.__BuildControl__control150(__ctrl.Items)
        ' The server handler is attached after the items exist. Any item click that posts back
        ' reaches RadMenu1_ItemClick with the clicked item.
        AddHandler __ctrl.ItemClick, AddressOf Me.RadMenu1_ItemClick
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control148 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control148(ByVal __ctrl As Global.System.Web.UI.Control)
        ' Instantiates the Actions column's item template into the row cell passed in. The
        ' whitespace literal, then the menu, then the trailing literal are added in this order,
        ' and that order is their render order.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.Constants.vbCrLf & "                                                         " & Global.Microsoft.VisualBasic.Constants.vbCrLf & "                                            "))
        Dim __ctrl1 As Global.Telerik.Web.UI.RadMenu
        __ctrl1 = Me.__BuildControl__control149
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.Constants.vbCrLf & "" & Global.Microsoft.VisualBasic.Constants.vbCrLf & "                                        "))
    End Sub

    '''<summary>
    '''__BuildControl__control147 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control147() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        ' Wraps control148 as the column's item template, so the grid calls it once per data row.
        ' Nothing is passed as the value-extraction method, so this template supplies no two-way
        ' bound values.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control148), Nothing)
        __ctrl.UniqueName = "ActionsColumn"
        __ctrl.HeaderText = "Actions"
        ' No filter box is shown for this column because it holds controls, not data.
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ' Header and cells share a fixed 60 px width, which fits the single action icon plus the
        ' 15 px left padding on the menu.
        __ctrl.HeaderStyle.Width = Global.System.Web.UI.WebControls.Unit.Pixel(60)
        __ctrl.ItemStyle.Width = Global.System.Web.UI.WebControls.Unit.Pixel(60)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control171() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ' One static slot and one data-bound slot. When rendered, static string 0 is written
        ' before bound string 0, so the output is the whitespace followed by the PasswordID.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.Constants.vbCrLf & "                                            ")
        ' The PasswordID text is filled in only when the row data-binds. Until then the bound slot
        ' is empty.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control171
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes the current row's PasswordID into the literal's bound slot. Page.Eval reads from the
    ''' data item currently being bound, so the value is that of the row this literal belongs to.
    ''' </summary>
    Public Sub __DataBind__control171(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        ' The binding container must be a grid item. If the template is instantiated anywhere
        ' else, this cast throws an InvalidCastException.
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(Me.Eval("PasswordID"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control170(ByVal __ctrl As Global.System.Web.UI.Control)
        ' Places the PasswordID literal as the only content of the hidden PasswordID column's
        ' cell.
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control171
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control172(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control169 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Defines the PasswordID column. DataField, SortExpression and DataType Integer make
        ' sorting and filtering on this column treat the values numerically, so 9 sorts before 10.
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control170), Nothing)
        __ctrl.DataField = "PasswordID"
        __ctrl.UniqueName = "PasswordID"
        __ctrl.SortExpression = "PasswordID"
        __ctrl.HeaderText = "PasswordID"
        __ctrl.DataType = GetType(Integer)
        __ctrl.HeaderStyle.Width = Global.System.Web.UI.WebControls.Unit.Pixel(60)
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.HeaderStyle.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        __ctrl.ItemStyle.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        ' With Visible False the column is not rendered to the browser at all, though its
        ' definition and data field remain on the grid. Display False, used for the select column
        ' below, instead renders the column and hides it with CSS.
        __ctrl.Visible = False
        ' control172 has an empty body, so the item style keeps only the values set above.
        Me.__BuildControl__control172(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control173() As Global.Telerik.Web.UI.GridClientSelectColumn
        ' Builds the row-selection checkbox column, 30 px wide.
        Dim __ctrl As Global.Telerik.Web.UI.GridClientSelectColumn
        __ctrl = New Global.Telerik.Web.UI.GridClientSelectColumn()
        __ctrl.UniqueName = "ClientSelectColumn"
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.HeaderStyle.Width = Global.System.Web.UI.WebControls.Unit.Pixel(30)
        __ctrl.ItemStyle.Width = Global.System.Web.UI.WebControls.Unit.Pixel(30)
        ' Display False renders the checkbox cells but hides them with CSS, so the column stays in
        ' the page while the user cannot see it.
        __ctrl.Display = False
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control177 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control177() As Global.System.Web.UI.DataBoundLiteralControl
        ' Holds the row's title as the link text of LinkButton1. Its one bound slot is filled at
        ' data-binding time.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control177
        Return __ctrl
    End Function

    Public Sub __DataBind__control177(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' The title is HTML-encoded before being written, so markup characters show as text. For
        ' example, a title of A<B renders as A&lt;B rather than opening a tag.
        target.SetDataBoundString(0, Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control176() As Global.System.Web.UI.WebControls.LinkButton
        ' Makes the row title a clickable link. Clicking it posts back, and the EditPassword
        ' command together with its argument bubbles up to the grid's item-command event.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "GridHyperlink"
        __ctrl.CommandName = "EditPassword"
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        ' The title literal becomes the link's only child, so the link text is exactly the encoded
        ' title.
        __ctrl1 = Me.__BuildControl__control177
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control176
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the command argument per row at bind time, so each link carries its own row's
    ''' identifiers.
    ''' </summary>
    Public Sub __DataBinding__control176(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.LinkButton
        target = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' Joins PasswordID and Permissions with the ¿ character. For example, a row with id 12 and
        ' permissions P gives 12¿P, and a reader splits on ¿ to get the two parts back by
        ' position. A DBNull value formats as an empty string, so the result can be 12¿.
        target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("Permissions")), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control178 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control178() As Global.System.Web.UI.WebControls.Image
        ' Note indicator icon. Its URL and visibility depend on the row's Notes value, set in
        ' __DataBinding__control178.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID NotesImage is what RadToolTip1 targets. Both controls live in the same row, so
        ' each tooltip attaches to its own row's icon.
        __ctrl.ID = "NotesImage"
        __ctrl.BorderWidth = Global.System.Web.UI.WebControls.Unit.Pixel(0)
        __ctrl.Width = Global.System.Web.UI.WebControls.Unit.Pixel(14)
        __ctrl.Height = Global.System.Web.UI.WebControls.Unit.Pixel(14)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control178
        Return __ctrl
    End Function

    Public Sub __DataBinding__control178(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image
        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' A DBNull or empty Notes value becomes an empty string through ToString, and encoding
        ' keeps it empty, so the spacer image is chosen. Any other text, for example "call first",
        ' selects the alert icon. IIf evaluates both branches before choosing, so both URLs are
        ' always computed.
        target.ImageUrl = Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString) Is Global.System.DBNull.Value Or Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString) = "", "~/images/spacer.gif", "~/images/black-alert-16.png"), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' Hides the icon when Notes is empty or when the session value Notes_Visible equals
        ' "False", so one session setting can suppress note icons in every row. The IIf yields the
        ' string "false" or "true", which CBool turns into the Boolean.
        target.Visible = CBool(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString) Is Global.System.DBNull.Value Or Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString) = "" Or Session.Item("Notes_Visible") = "False", "false", "true"))
    End Sub

    '''<summary>
    '''__BuildControl__control179 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control179() As Global.Telerik.Web.UI.RadToolTip
        ' Tooltip attached to the row's note icon. It appears below and to the left of that
        ' element.
        Dim __ctrl As Global.Telerik.Web.UI.RadToolTip
        __ctrl = New Global.Telerik.Web.UI.RadToolTip()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadToolTip1"
        __ctrl.TargetControlID = "NotesImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomLeft
        __ctrl.Skin = "Silk"
        ' Sticky keeps the tooltip open while the pointer moves onto it, so its content can be
        ' read or selected.
        __ctrl.Sticky = True
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control180 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control180() As Global.System.Web.UI.WebControls.Image
        ' Favorite marker icon. It shows only for rows that have a FavoritePasswordID.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Favorite"
        __ctrl.BorderWidth = Global.System.Web.UI.WebControls.Unit.Pixel(0)
        __ctrl.Width = Global.System.Web.UI.WebControls.Unit.Pixel(14)
        __ctrl.Height = Global.System.Web.UI.WebControls.Unit.Pixel(14)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Favorite Password")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control180
        Return __ctrl
    End Function

    ''' <summary>
    ''' Decides the favorite icon per row from FavoritePasswordID.
    ''' </summary>
    Public Sub __DataBinding__control180(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image
        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' A DBNull or empty FavoritePasswordID stringifies to "", which selects the spacer image.
        ' Any id, for example 7, selects the favorite icon.
        target.ImageUrl = Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "FavoritePasswordID").ToString = "", "~/images/spacer.gif", "~/images/black-favorite-16.png"), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' Visibility follows the same test as the URL above, so the spacer is never actually
        ' shown. The URL only matters when the value is present.
        target.Visible = CBool(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "FavoritePasswordID").ToString = "", "false", "true"))
    End Sub

    '''<summary>
    '''__BuildControl__control181 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control181() As Global.System.Web.UI.WebControls.ImageButton
        ' Document icon button. Clicking it posts back with the ViewDocuments command, which
        ' bubbles to the grid's item-command event.
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DocumentButton"
        __ctrl.BorderWidth = Global.System.Web.UI.WebControls.Unit.Pixel(0)
        __ctrl.CommandName = "ViewDocuments"
        __ctrl.Width = Global.System.Web.UI.WebControls.Unit.Pixel(14)
        __ctrl.Height = Global.System.Web.UI.WebControls.Unit.Pixel(14)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view documents")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control181
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets this row's document command argument, image and visibility.
    ''' </summary>
    Public Sub __DataBinding__control181(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.ImageButton
        target = CType(sender, Global.System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' Packs six row fields, in fixed order, into one ¿-separated argument: PasswordID,
        ' PasswordListID, Title, PasswordList, LinkID and Permissions. For example 12, 3, Mail,
        ' Work, DBNull and P give 12¿3¿Mail¿Work¿¿P. Fields are recovered by position, so a reader
        ' that splits on ¿ gets back these six parts only when no value itself contains ¿.
        target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' A DBNull or empty DocumentID gives "" and selects the spacer. Any document id selects
        ' the copy icon.
        target.ImageUrl = Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "DocumentID").ToString = "", "~/images/spacer.gif", "~/images/black-copy-16.png"), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' The button is hidden for rows without a DocumentID, so the document command can be
        ' raised only from rows that have one.
        target.Visible = CBool(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "DocumentID").ToString = "", "false", "true"))
    End Sub

    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control182() As Global.System.Web.UI.WebControls.ImageButton
        ' Linked-passwords icon button. Its click posts back with the LinkedPasswords command,
        ' which bubbles to the grid's item-command event.
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkedPasswordButton"
        __ctrl.BorderWidth = Global.System.Web.UI.WebControls.Unit.Pixel(0)
        __ctrl.CommandName = "LinkedPasswords"
        __ctrl.Width = Global.System.Web.UI.WebControls.Unit.Pixel(14)
        __ctrl.Height = Global.System.Web.UI.WebControls.Unit.Pixel(14)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view Linked Passwords")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ' Each row's binding runs __DataBinding__control182 for this button. That handler is where
        ' its per-row values are applied.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control182
        Return __ctrl
    End Function

End Class
End Namespace
