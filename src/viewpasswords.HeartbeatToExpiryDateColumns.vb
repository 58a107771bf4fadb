Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControlHeartbeatRadToolTip control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control414() As Global.Telerik.Web.UI.RadToolTip
        ' Builds a fresh tooltip each time the Heartbeat Status cell template is instantiated, so
        ' each grid row gets its own tooltip instance. The tooltip's content is whatever the
        ' literal from __BuildControl__control415 renders, because that literal is its only parsed
        ' child.
        Dim ctrl As Global.Telerik.Web.UI.RadToolTip

        ctrl = New Global.Telerik.Web.UI.RadToolTip

        ' TemplateControl is set to the page before any other property so that the tooltip
        ' resolves paths and skins against this page rather than against the grid row it is later
        ' placed in.
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "HeartbeatRadToolTip"
        ' The tooltip attaches to the control whose ID is ValidationStatusImage, so renaming that
        ' control in the cell template means changing this string too, or the tooltip has nothing
        ' to show against.
        ctrl.TargetControlID = "ValidationStatusImage"
        ctrl.CssClass = "NotesRadToolTip"
        ' RelativeTo Element together with BottomCenter places the tooltip centred below the
        ' target image rather than at the pointer position.
        ctrl.RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element
        ctrl.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomCenter
        ctrl.Skin = "Silk"
        ' Sticky keeps the tooltip open while the pointer moves from the image onto the tooltip
        ' itself, so the user can read or select its content.
        ctrl.Sticky = true

        Dim ctrl1 As Global.System.Web.UI.DataBoundLiteralControl

        ctrl1 = Me.__BuildControl__control415()

        ' AddParsedSubObject is the same path the page parser uses for markup children; going
        ' through IParserAccessor makes the literal the tooltip's content instead of a loose
        ' sibling control.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(ctrl1)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control412 builds the control tree.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control412(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Fills one Heartbeat Status cell for one row; the grid calls this through the template
        ' builder set in __BuildControl__control411, passing the cell container as __ctrl.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        ' Children are appended in call order, so the whitespace literals, the image button and
        ' the tooltip render in exactly this sequence; the literals only reproduce the markup's
        ' indentation and carry no data.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                             "))

        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ' The image button is added before the tooltip, so the tooltip's target is already inside
        ' the same container when the page renders.
        ctrl = Me.__BuildControl__control413()

        __parser.AddParsedSubObject(ctrl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                             "))

        Dim ctrl1 As Global.Telerik.Web.UI.RadToolTip

        ctrl1 = Me.__BuildControl__control414()

        __parser.AddParsedSubObject(ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))

    End Sub

    '''<summary>
    '''__BuildControlHeartbeatStatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control411() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Builds the Heartbeat Status column; it is added to the grid's column collection by
        ' __BuildControl__control146, fourth from the end.
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ' The grid calls __BuildControl__control412 once per row when it instantiates the item
        ' template, so every cell gets new control instances; the Nothing argument means no values
        ' are pulled back out of the template for two-way binding.
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control412), Nothing)
        ctrl.UniqueName = "HeartbeatStatus"
        ctrl.Visible = True
        ' Sorting on this column uses the HeartbeatStatus field of the data source even though the
        ' column itself sets no DataField.
        ctrl.SortExpression = "HeartbeatStatus"
        ctrl.HeaderText = "Heartbeat Status"
        ctrl.DataType = GetType(System.String)
        ' Filtering is off, so no filter box renders under this header regardless of the grid-wide
        ' filter setting.
        ctrl.AllowFiltering = false
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ' Header width is fixed at 115 pixels; the item style sets no width, so cells follow the
        ' header's column width.
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(115.0R,Global.System.Web.UI.WebControls.UnitType.Pixel)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control419 builds the control tree.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control419() As Global.System.Web.UI.DataBoundLiteralControl
        ' Creates the literal that shows a row's Dependencies value inside the Dependencies link
        ' button.
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' The literal is sized for one static part and one data-bound part; only data-bound slot 0
        ' is filled, in __DataBind__control419.
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1,1)

        ' The text is not known when the control is built; it is computed when the row is
        ' data-bound, through this handler.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control419

        Return ctrl
    End Function

    '''<summary>
    '''__DataBind__control419 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control419(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs during the row's DataBinding, so Me.Eval reads the Dependencies field of the row
        ' currently being bound.
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        ' The value is HTML-encoded before it becomes the literal's text, so markup characters in
        ' the data show as text; for example a value of a<b is written as a&lt;b.
        target.SetDataBoundString(0, System.Convert.ToString( System.Web.HttpUtility.HtmlEncode( Me.Eval("Dependencies") )  , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControlDependenciesButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control418() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the Dependencies link button whose visible text is the data-bound literal from
        ' __BuildControl__control419 and whose command argument is filled at bind time.
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DependenciesButton"
        ctrl.CssClass = "GridHyperlink"
        ' Clicking posts back and bubbles a command named Dependencies up through the grid, so any
        ' handler that reacts to it must match this exact name.
        ctrl.CommandName = "Dependencies"

        Dim ctrl1 As Global.System.Web.UI.DataBoundLiteralControl

        ctrl1 = Me.__BuildControl__control419()

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        ' The literal is the button's only parsed child, so it becomes the link text; the button
        ' sets no Text property of its own.
        __parser.AddParsedSubObject(ctrl1)

        ' CommandArgument cannot be set at build time because the row's key is only available
        ' during data binding.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control418

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control418 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control418(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs for each row as its link button is data-bound, reading the current row through
        ' Me.Eval.
        Dim target As Global.System.Web.UI.WebControls.LinkButton = CType(sender,Global.System.Web.UI.WebControls.LinkButton)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        ' Formatting through "{0}" turns the PasswordID into its plain string form; for example a
        ' PasswordID of 42 becomes the argument "42", which is what a command handler receives.
        target.CommandArgument = System.Convert.ToString( String.Format("{0}", Me.Eval("PasswordID"))  , System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control417 builds the control tree.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control417(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Fills one Dependencies cell: indentation literal, the link button, then a closing
        ' indentation literal, in that order.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = Me.__BuildControl__control418()

        __parser.AddParsedSubObject(ctrl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))

    End Sub

    '''<summary>
    '''__BuildControl__control420 builds the control tree.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control420(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControlDependencies control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control416() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Builds the Dependencies column whose cells come from __BuildControl__control417 via the
        ' item template.
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ' As with the other template columns, the builder runs per row, so every row has its own
        ' link button and literal.
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control417), Nothing)
        ' DataField, UniqueName and SortExpression all use Dependencies, so sorting and the
        ' column's data field refer to the same source field.
        ctrl.DataField = "Dependencies"
        ctrl.UniqueName = "Dependencies"
        ctrl.SortExpression = "Dependencies"
        ctrl.HeaderText = "Dependencies"
        ctrl.DataType = GetType(System.String)
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ' The header is fixed at 50 pixels wide.
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(50.0R,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The column cannot be dragged to another position and shows no filter box.
        ctrl.Reorderable = false
        ctrl.AllowFiltering = false

        ' The column's item style is handed to __BuildControl__control420 after all other settings
        ' are in place.
        Me.__BuildControl__control420(ctrl.ItemStyle)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlPasswordResetEnabledEnabledImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control424() As Global.System.Web.UI.WebControls.Image
        ' Builds the yes/no image inside the PasswordResetEnabledDiv; its ImageUrl is chosen per
        ' row during data binding.
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PasswordResetEnabledEnabledImage"
        ' A zero-pixel border keeps the image from being drawn with a border around it.
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Setting Style through IAttributeAccessor writes it as a raw attribute on the rendered
        ' tag instead of going through the control's style collection.
        CType(ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")

        ' The image source depends on the row's data, so it is set in __DataBinding__control424 at
        ' bind time.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control424

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control424 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control424(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs when the image is data-bound within a grid row; the cast of BindingContainer to
        ' GridItem throws if the image is ever bound outside a grid item.
        Dim target As Global.System.Web.UI.WebControls.Image = CType(sender,Global.System.Web.UI.WebControls.Image)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        ' The field is compared as a string: only the exact text False picks no.png, and any other
        ' text, such as True or an empty string, picks yes.png; IIf evaluates both URLs before
        ' choosing, which is harmless here because both are constants.
        target.ImageUrl = System.Convert.ToString( IIf(System.Web.UI.DataBinder.Eval(Container.DataItem,"PasswordResetEnabled").ToString() = "False", "/images/no.png", "/images/yes.png")  , System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControlPasswordResetEnabledDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control423() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds a server-side div that wraps the reset-enabled image, so the image and its
        ' wrapper can be addressed as one element.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ctrl.TemplateControl = Me
        ctrl.ID = "PasswordResetEnabledDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        ' The wrapper's children are an indentation literal, the image, and a closing literal,
        ' added in that order.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim ctrl1 As Global.System.Web.UI.WebControls.Image

        ctrl1 = Me.__BuildControl__control424()

        __parser.AddParsedSubObject(ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlUnmanagedImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control426() As Global.System.Web.UI.WebControls.Image
        ' Builds the info icon shown inside the UnmanagedHostDiv; unlike the yes/no image its URL
        ' is fixed and needs no data binding.
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "UnmanagedImage"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "/images/white-info-16.png"
        ' The text-top alignment lines the icon up with the top of the surrounding text, unlike
        ' the middle alignment used for the yes/no image.
        CType(ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRadToolTip2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control427() As Global.Telerik.Web.UI.RadToolTip
        ' Builds the tooltip that explains the info icon; its text is a fixed sentence rather than
        ' data from the row.
        Dim ctrl As Global.Telerik.Web.UI.RadToolTip

        ctrl = New Global.Telerik.Web.UI.RadToolTip

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadToolTip2"
        ' UnmanagedImage is the ID given to the icon in __BuildControl__control426, and both
        ' controls are placed in the same div, so the tooltip and its target stay together.
        ctrl.TargetControlID = "UnmanagedImage"
        ctrl.CssClass = "NotesRadToolTip"
        ctrl.RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element
        ctrl.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomCenter
        ctrl.Skin = "Silk"
        ctrl.Sticky = true
        ' The text is static, so every row that renders this tooltip shows the same message.
        ctrl.Text = "The Host for this record is set to Unmanaged, which means no Password Resets can occur."

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlUnmanagedHostDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control425() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the div that groups the info icon with its tooltip.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ctrl.TemplateControl = Me
        ctrl.ID = "UnmanagedHostDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim ctrl1 As Global.System.Web.UI.WebControls.Image

        ' The icon is added before its tooltip, matching the order used for the heartbeat image
        ' and its tooltip.
        ctrl1 = Me.__BuildControl__control426()

        __parser.AddParsedSubObject(ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim ctrl2 As Global.Telerik.Web.UI.RadToolTip

        ctrl2 = Me.__BuildControl__control427()

        __parser.AddParsedSubObject(ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                             "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control422 builds the control tree.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control422(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Fills one Managed cell; both the reset-enabled div and the unmanaged-host div are always
        ' added here, in that order, and the code shown never hides either one.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = Me.__BuildControl__control423()

        __parser.AddParsedSubObject(ctrl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                             "))

        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl1 = Me.__BuildControl__control425()

        __parser.AddParsedSubObject(ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))

    End Sub

    '''<summary>
    '''__BuildControl__control428 builds the control tree.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control428(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControlPasswordResetEnabled control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control421() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ' The Managed column's cells are built per row by __BuildControl__control422.
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control422), Nothing)
        ctrl.DataField = "PasswordResetEnabled"
        ctrl.UniqueName = "PasswordResetEnabled"
        ctrl.SortExpression = "PasswordResetEnabled"
        ' The header reads Managed although the data field is PasswordResetEnabled, which also
        ' drives the yes/no image in each cell.
        ctrl.HeaderText = "Managed"
        ' DataType Boolean tells the grid to treat the column's field as a true/false value.
        ctrl.DataType = GetType(System.Boolean)
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(50.0R,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Reorderable = false
        ctrl.AllowFiltering = false

        Me.__BuildControl__control428(ctrl.ItemStyle)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlExpiryDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control429() As Global.Telerik.Web.UI.GridDateTimeColumn
        ' Builds the Expiry Date column, a date column bound directly to the ExpiryDate field with
        ' no cell template.
        Dim ctrl As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl.DataField = "ExpiryDate"
        ctrl.HeaderText = "Expiry Date"
        ctrl.SortExpression = "ExpiryDate"
        ctrl.UniqueName = "ExpiryDate"
        ctrl.DataType = GetType(System.DateTime)
        ' Item and header widths are both 140 pixels so the column keeps one width; the filter box
        ' is 110 pixels so it fits inside that column.
        ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110.0R,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Reorderable = false
        ' Changing the filter value posts the page back at once, applying the filter without a
        ' separate button press.
        ctrl.AutoPostBackOnFilter = true
        ' Contains is the filter function the column starts with until the user picks another.
        ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control146 builds the control tree.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control146(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)

        ' Adds every column to the grid's collection; the call order here is the left-to-right
        ' column order, 68 columns in all, from ctrl through ctrl67.
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = Me.__BuildControl__control147()

        __ctrl.Add(ctrl)

        Dim ctrl1 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl1 = Me.__BuildControl__control169()

        __ctrl.Add(ctrl1)

        Dim ctrl2 As Global.Telerik.Web.UI.GridClientSelectColumn

        ' The third column is a client select column, which renders a selection checkbox per row
        ' rather than data.
        ctrl2 = Me.__BuildControl__control173()

        __ctrl.Add(ctrl2)

        Dim ctrl3 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl3 = Me.__BuildControl__control174()

        __ctrl.Add(ctrl3)

        Dim ctrl4 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl4 = Me.__BuildControl__control184()

        __ctrl.Add(ctrl4)

        Dim ctrl5 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl5 = Me.__BuildControl__control188()

        __ctrl.Add(ctrl5)

        Dim ctrl6 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl6 = Me.__BuildControl__control194()

        __ctrl.Add(ctrl6)

        Dim ctrl7 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl7 = Me.__BuildControl__control197()

        __ctrl.Add(ctrl7)

        Dim ctrl8 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl8 = Me.__BuildControl__control200()

        __ctrl.Add(ctrl8)

        Dim ctrl9 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl9 = Me.__BuildControl__control205()

        __ctrl.Add(ctrl9)

        Dim ctrl10 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl10 = Me.__BuildControl__control210()

        __ctrl.Add(ctrl10)

        Dim ctrl11 As Global.Telerik.Web.UI.GridDateTimeColumn

        ' Date-time columns recur among the template columns; each needs its own builder call
        ' because the column types differ.
        ctrl11 = Me.__BuildControl__control213()

        __ctrl.Add(ctrl11)

        Dim ctrl12 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl12 = Me.__BuildControl__control214()

        __ctrl.Add(ctrl12)

        Dim ctrl13 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl13 = Me.__BuildControl__control217()

        __ctrl.Add(ctrl13)

        Dim ctrl14 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl14 = Me.__BuildControl__control222()

        __ctrl.Add(ctrl14)

        Dim ctrl15 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl15 = Me.__BuildControl__control227()

        __ctrl.Add(ctrl15)

        Dim ctrl16 As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl16 = Me.__BuildControl__control230()

        __ctrl.Add(ctrl16)

        Dim ctrl17 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl17 = Me.__BuildControl__control231()

        __ctrl.Add(ctrl17)

        Dim ctrl18 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl18 = Me.__BuildControl__control234()

        __ctrl.Add(ctrl18)

        Dim ctrl19 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl19 = Me.__BuildControl__control239()

        __ctrl.Add(ctrl19)

        Dim ctrl20 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl20 = Me.__BuildControl__control244()

        __ctrl.Add(ctrl20)

        Dim ctrl21 As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl21 = Me.__BuildControl__control247()

        __ctrl.Add(ctrl21)

        Dim ctrl22 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl22 = Me.__BuildControl__control248()

        __ctrl.Add(ctrl22)

        Dim ctrl23 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl23 = Me.__BuildControl__control251()

        __ctrl.Add(ctrl23)

        Dim ctrl24 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl24 = Me.__BuildControl__control256()

        __ctrl.Add(ctrl24)

        Dim ctrl25 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl25 = Me.__BuildControl__control261()

        __ctrl.Add(ctrl25)

        Dim ctrl26 As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl26 = Me.__BuildControl__control264()

        __ctrl.Add(ctrl26)

        Dim ctrl27 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl27 = Me.__BuildControl__control265()

        __ctrl.Add(ctrl27)

        Dim ctrl28 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl28 = Me.__BuildControl__control268()

        __ctrl.Add(ctrl28)

        Dim ctrl29 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl29 = Me.__BuildControl__control273()

        __ctrl.Add(ctrl29)

        Dim ctrl30 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl30 = Me.__BuildControl__control278()

        __ctrl.Add(ctrl30)

        Dim ctrl31 As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl31 = Me.__BuildControl__control281()

        __ctrl.Add(ctrl31)

        Dim ctrl32 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl32 = Me.__BuildControl__control282()

        __ctrl.Add(ctrl32)

        Dim ctrl33 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl33 = Me.__BuildControl__control285()

        __ctrl.Add(ctrl33)

        Dim ctrl34 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl34 = Me.__BuildControl__control290()

        __ctrl.Add(ctrl34)

        Dim ctrl35 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl35 = Me.__BuildControl__control295()

        __ctrl.Add(ctrl35)

        Dim ctrl36 As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl36 = Me.__BuildControl__control298()

        __ctrl.Add(ctrl36)

        Dim ctrl37 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl37 = Me.__BuildControl__control299()

        __ctrl.Add(ctrl37)

        Dim ctrl38 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl38 = Me.__BuildControl__control302()

        __ctrl.Add(ctrl38)

        Dim ctrl39 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl39 = Me.__BuildControl__control307()

        __ctrl.Add(ctrl39)

        Dim ctrl40 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl40 = Me.__BuildControl__control312()

        __ctrl.Add(ctrl40)

        Dim ctrl41 As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl41 = Me.__BuildControl__control315()

        __ctrl.Add(ctrl41)

        Dim ctrl42 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl42 = Me.__BuildControl__control316()

        __ctrl.Add(ctrl42)

        Dim ctrl43 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl43 = Me.__BuildControl__control319()

        __ctrl.Add(ctrl43)

        Dim ctrl44 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl44 = Me.__BuildControl__control324()

        __ctrl.Add(ctrl44)

        Dim ctrl45 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl45 = Me.__BuildControl__control329()

        __ctrl.Add(ctrl45)

        Dim ctrl46 As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl46 = Me.__BuildControl__control332()

        __ctrl.Add(ctrl46)

        Dim ctrl47 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl47 = Me.__BuildControl__control333()

        __ctrl.Add(ctrl47)

        Dim ctrl48 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl48 = Me.__BuildControl__control336()

        __ctrl.Add(ctrl48)

        Dim ctrl49 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl49 = Me.__BuildControl__control341()

        __ctrl.Add(ctrl49)

        Dim ctrl50 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl50 = Me.__BuildControl__control346()

        __ctrl.Add(ctrl50)

        Dim ctrl51 As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl51 = Me.__BuildControl__control349()

        __ctrl.Add(ctrl51)

        Dim ctrl52 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl52 = Me.__BuildControl__control350()

        __ctrl.Add(ctrl52)

        Dim ctrl53 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl53 = Me.__BuildControl__control353()

        __ctrl.Add(ctrl53)

        Dim ctrl54 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl54 = Me.__BuildControl__control358()

        __ctrl.Add(ctrl54)

        Dim ctrl55 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl55 = Me.__BuildControl__control363()

        __ctrl.Add(ctrl55)

        Dim ctrl56 As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl56 = Me.__BuildControl__control366()

        __ctrl.Add(ctrl56)

        Dim ctrl57 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl57 = Me.__BuildControl__control367()

        __ctrl.Add(ctrl57)

        Dim ctrl58 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl58 = Me.__BuildControl__control371()

        __ctrl.Add(ctrl58)

        Dim ctrl59 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl59 = Me.__BuildControl__control376()

        __ctrl.Add(ctrl59)

        Dim ctrl60 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl60 = Me.__BuildControl__control379()

        __ctrl.Add(ctrl60)

        Dim ctrl61 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl61 = Me.__BuildControl__control398()

        __ctrl.Add(ctrl61)

        Dim ctrl62 As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl62 = Me.__BuildControl__control401()

        __ctrl.Add(ctrl62)

        Dim ctrl63 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl63 = Me.__BuildControl__control402()

        __ctrl.Add(ctrl63)

        Dim ctrl64 As Global.Telerik.Web.UI.GridTemplateColumn

        ' The last four columns are the ones built in this file: Heartbeat Status, Dependencies,
        ' Managed and Expiry Date.
        ctrl64 = Me.__BuildControl__control411()

        __ctrl.Add(ctrl64)

        Dim ctrl65 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl65 = Me.__BuildControl__control416()

        __ctrl.Add(ctrl65)

        Dim ctrl66 As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl66 = Me.__BuildControl__control421()

        __ctrl.Add(ctrl66)

        Dim ctrl67 As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl67 = Me.__BuildControl__control429()

        ' Expiry Date is added last, so it renders as the rightmost column.
        __ctrl.Add(ctrl67)

    End Sub

    '''<summary>
    '''__BuildControl__control145 builds the control tree.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control145(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)

        ' DataKeyNames lists 27 fields kept per row on the server; ClientDataKeyNames lists 26,
        ' the same fields without Notes, so Notes can be read from row keys on the server but not
        ' from client-side script.
        __ctrl.DataKeyNames = New String() {"PasswordID", "Title", "PasswordList", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "Description", "UserName", "PasswordStrength", "PasswordResetEnabled", "TreePath", "ValidationScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "HostID", "QueuedAt", "Unmanaged", "HeartbeatEnabled", "Notes", "SiteID"}
        __ctrl.ClientDataKeyNames = New String() {"PasswordID", "Title", "PasswordList", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "Description", "UserName", "PasswordStrength", "PasswordResetEnabled", "TreePath", "ValidationScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "HostID", "QueuedAt", "Unmanaged", "HeartbeatEnabled", "SiteID"}
        ' NextPrev mode gives the pager only previous and next buttons, without numbered page
        ' links.
        __ctrl.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.NextPrev

        ' Keys and pager style are set before the columns are built.
        Me.__BuildControl__control146(__ctrl.Columns)

    End Sub

    '''<summary>
    '''__BuildControl__control430 builds the control tree.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control430(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)

        ' Grouping ignores case, so values such as Web and web fall into one group.
        __ctrl.CaseSensitive = false

    End Sub


End Class
End Namespace
