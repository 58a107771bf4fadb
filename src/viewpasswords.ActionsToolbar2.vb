Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control121 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds one entry for the combo box filled by __BuildControl__control114. Each call
        ' creates a new item and returns it without adding it anywhere, so placing it in a
        ' collection is left to the caller.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ' Applying the page's stylesheet skin first lays down any skin defaults for
        ' RadComboBoxItem before the explicit Text, Value and ImageUrl below, so those explicit
        ' assignments take precedence over the skin.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset to 50 Records"

        ' Value is the string submitted on postback when this item is chosen, and it is kept
        ' separate from the display Text. The count fifty travels as the text "50", not as a
        ' number.
        __ctrl.Value = "50"

        ' The leading slash makes this a site-root path that reaches the browser as written. Paths
        ' starting with "~" are instead resolved by ASP.NET against the application root, and the
        ' two forms agree only when the application runs at the site root.
        __ctrl.ImageUrl = "/images/black-bars-50-16.png"


        ' VB returns the value last assigned to the function name, so this assignment is what the
        ' method returns.
        __BuildControl__control121 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the second reset entry, which pairs with the one from __BuildControl__control121.
        ' Together they are the last two items that __BuildControl__control114 adds.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset to All Records"

        ' The all-records choice is carried as "0", not as a count. Any code that reads the
        ' selected Value therefore gets "0" for this entry and "50" for the previous one.
        __ctrl.Value = "0"

        __ctrl.ImageUrl = "/images/black-bars-all-16.png"


        __BuildControl__control122 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control114(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        ' Fills the grid combo box's item collection in place, and entries appear in the dropdown
        ' in the order Add is called. With eight Add calls, the entries from control121 and
        ' control122 become the seventh and eighth items, at indexes 6 and 7.
        Dim listItem As Global.Telerik.Web.UI.RadComboBoxItem

        ' One local is reused for every item. Each Add stores the current reference before the
        ' next builder call replaces it, so reusing the variable loses none of the earlier items.
        listItem = Me.__BuildControl__control115()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control116()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control117()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control118()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control119()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control120()

        __ctrl.Add(listItem)

        ' Moving these last two Add calls changes where the reset entries appear in the dropdown,
        ' and with it the index each one has on the client.
        listItem = Me.__BuildControl__control121()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control122()

        __ctrl.Add(listItem)

    End Sub

    '''<summary>
    '''__BuildControlGridActionsComboBox2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGridActionsComboBox2() As Global.Telerik.Web.UI.RadComboBox

        ' Creates the grid actions combo box, configures it and loads it with the eight items from
        ' __BuildControl__control114.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        ' The page field receives the new instance before any property is set. The field and the
        ' local are therefore one object, and code that uses GridActionsComboBox2 sees every
        ' setting made below.
        Me.GridActionsComboBox2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        ' A fixed ID keeps this control's name the same on every request, which postback data and
        ' view state depend on to match it up again.
        __ctrl.ID = "GridActionsComboBox2"

        __ctrl.Skin = "Metro"

        ' 160.0R is a Double literal, and with UnitType.Pixel it renders as a width of 160px.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(160.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ' Names a browser-side JavaScript function that the Telerik client script calls when the
        ' user picks another item, before the change is committed. That script can act on the
        ' change or cancel it before AutoPostBack sends it.
        __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"

        ' With AutoPostBack on, a committed selection change posts the page back at once instead
        ' of waiting for another control to submit the form.
        __ctrl.AutoPostBack = true

        ' The Items collection is handed to the filler, which adds to it directly, so the filler
        ' returns nothing.
        Me.__BuildControl__control114(__ctrl.Items)

        __BuildControlGridActionsComboBox2 = __ctrl

    End Function

    '''<summary>
    '''__BuildControlGridActions2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGridActions2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Wraps the grid combo box in a named div so that the combo and its surrounding whitespace
        ' make up one server control inside the toolbar.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GridActions2 = __ctrl

        __ctrl.ID = "GridActions2"

        ' SetAttribute writes the style attribute verbatim. display:inline keeps this div on the
        ' same line as the link buttons and the list administration group instead of starting a
        ' new block.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")

        Dim parser As Global.System.Web.UI.IParserAccessor

        ' The cast to IParserAccessor gives access to AddParsedSubObject, which appends children
        ' in call order, and that order is the render order.
        parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' The literal carries the line break and indentation from the page markup into the
        ' rendered HTML. In inline layout, whitespace between elements can show as a small gap.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        ' This local has the same name as the page field, but the builder has already stored the
        ' same instance in the field, so both names point at one control.
        Dim GridActionsComboBox2 As Global.Telerik.Web.UI.RadComboBox

        GridActionsComboBox2 = Me.__BuildControlGridActionsComboBox2()

        ' Adding the combo here makes it a child of the div, so it renders inside it, between the
        ' two whitespace literals.
        parser.AddParsedSubObject(GridActionsComboBox2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        __BuildControlGridActions2 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the first entry of the list administration combo box. It has no Value and shows
        ' in italics, which sets it apart from the entries below that all carry a Value.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "List Administrator Actions..."

        ' Italic is set after the skin is applied, so a skin font setting cannot turn it off.
        __ctrl.Font.Italic = true

        __BuildControl__control124 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds a group heading inside the list administration dropdown, not an action.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "PASSWORD LIST ACTIONS"

        ' A RadComboBox separator item is drawn as a divider and is not offered as a choice, so
        ' this heading is not a selectable action.
        __ctrl.IsSeparator = true

        ' BaseColor supplies the look from page CSS, and the inline style then sets a 16px height
        ' and white text on top of it. The !important on the height guards it against stylesheet
        ' rules that are not themselves marked important.
        __ctrl.CssClass = "BaseColor"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 16px !important; color: white;")

        __BuildControl__control125 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the bulk delete action, the only entry in this list that starts out disabled.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Bulk Delete Selected Passwords"

        __ctrl.Value = "BulkDelete"

        ' A disabled item is shown greyed out and cannot be chosen. BulkDelete stays unreachable
        ' on a request unless Enabled is set back to true on this item before it renders.
        __ctrl.Enabled = false

        __ctrl.ImageUrl = "/images/black-delete-16.png"


        __BuildControl__control126 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the bulk permissions action, identified on postback by the Value
        ' "BulkPermissions".
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Bulk Permissions for Individual Passwords"

        __ctrl.Value = "BulkPermissions"

        ' This path starts with "~", so ASP.NET resolves it against the application root, while
        ' the neighbouring entries use plain "/images" site-root paths. Where this icon loads from
        ' therefore depends on where the application is mounted.
        __ctrl.ImageUrl = "~/images/black-bulk-permissions-16.png"


        __BuildControl__control127 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control128 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the bulk update action. control129 uses the same icon, so only Text and Value
        ' tell the two entries apart.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Bulk Update Passwords"

        ' "BulkUpdate" and "BulkUpdateReset" share a prefix. A selection check by exact Value
        ' keeps them apart, while a prefix test for "BulkUpdate" would match both.
        __ctrl.Value = "BulkUpdate"

        __ctrl.ImageUrl = "/images/black-bulk-update-16.png"


        __BuildControl__control128 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the reset-options counterpart of the bulk update entry, with the same icon and
        ' the longer Value.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Bulk Update Password Reset Options"

        __ctrl.Value = "BulkUpdateReset"

        __ctrl.ImageUrl = "/images/black-bulk-update-16.png"


        __BuildControl__control129 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the entry that converts the list to a shared password list, identified by the
        ' Value "ConvertShared".
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Convert to Shared Password List"

        __ctrl.Value = "ConvertShared"

        __ctrl.ImageUrl = "/images/black-change-access-16.png"


        __BuildControl__control130 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the list deletion entry. Its icon matches the bulk delete entry, but its Value
        ' "Delete" differs from "BulkDelete", and the two must stay different for a selection to
        ' map back to a single action.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Delete Password List"

        __ctrl.Value = "Delete"

        __ctrl.ImageUrl = "/images/black-delete-16.png"


        __BuildControl__control131 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the entry for editing list properties. Its Value "Edit" is what postback data
        ' carries for it.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Edit Password List Properties"

        __ctrl.Value = "Edit"

        __ctrl.ImageUrl = "/images/black-system-settings-16.png"


        __BuildControl__control132 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the import entry, identified by the Value "Import".
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Import Passwords"

        __ctrl.Value = "Import"

        __ctrl.ImageUrl = "/images/black-import-16.png"


        __BuildControl__control133 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the entry that saves the current list as a template, carried on postback as
        ' "Template".
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Save Password List as Template"

        __ctrl.Value = "Template"

        __ctrl.ImageUrl = "/images/black-password-list-templates-16.png"


        __BuildControl__control134 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control135() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the toggle for the delete checkboxes. It shares the web-api icon with control136,
        ' so Value is what separates the two toggles.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Toggle Visibility of Delete Checkboxes"

        __ctrl.Value = "DeleteCheckboxes"

        __ctrl.ImageUrl = "/images/black-web-api-16.png"


        __BuildControl__control135 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control136() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the toggle for showing Web API IDs, carried as "WebAPI".
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Toggle Visibility of Web API IDs"

        __ctrl.Value = "WebAPI"

        __ctrl.ImageUrl = "/images/black-web-api-16.png"


        __BuildControl__control136 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the entry that views list permissions. Its Value "Permissions" is distinct from
        ' "BulkPermissions", "ExportPermissions" and "EnumeratedPermissions", which all contain
        ' the same word.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "View Password List Permissions"

        __ctrl.Value = "Permissions"

        __ctrl.ImageUrl = "/images/black-user-accounts-16.png"


        __BuildControl__control137 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the recycle bin entry, the last of the thirteen list actions added before the
        ' EXPORT heading.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "View Recycle Bin"

        __ctrl.Value = "RecycleBin"

        __ctrl.ImageUrl = "/images/black-recycle-bin-16.png"


        __BuildControl__control138 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the second heading, which divides the dropdown so that the five report entries
        ' sit under it, apart from the list actions above.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "EXPORT"

        ' Like the first heading, this is a separator, so choosing "EXPORT" itself is not
        ' possible.
        __ctrl.IsSeparator = true

        __ctrl.CssClass = "BaseColor"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 16px !important; color: white;")

        __BuildControl__control139 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the first report entry. All five report builders, control140 through control144,
        ' use the same report icon, so Text and Value are the only fields that differ among them.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "All Password History Report"

        __ctrl.Value = "ExportHistory"

        __ctrl.ImageUrl = "/images/black-report-16.png"


        __BuildControl__control140 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control141() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the full passwords report entry. Its Value "Export" is a prefix of
        ' "ExportHistory", "ExportPasswordStrength" and "ExportPermissions", so only an exact
        ' comparison singles it out.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "All Passwords Report"

        __ctrl.Value = "Export"

        __ctrl.ImageUrl = "/images/black-report-16.png"


        __BuildControl__control141 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control142() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the enumerated permissions report, whose Value, unlike the other reports, does
        ' not start with "Export".
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Enumerated Permissions Report"

        __ctrl.Value = "EnumeratedPermissions"

        __ctrl.ImageUrl = "/images/black-report-16.png"


        __BuildControl__control142 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control143 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control143() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the password strength report entry, carried as "ExportPasswordStrength".
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Password Strength Report"

        __ctrl.Value = "ExportPasswordStrength"

        __ctrl.ImageUrl = "/images/black-report-16.png"


        __BuildControl__control143 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control144 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control144() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the last report entry, which becomes the final item in the list administration
        ' dropdown.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Standard Permissions Report"

        __ctrl.Value = "ExportPermissions"

        __ctrl.ImageUrl = "/images/black-report-16.png"


        __BuildControl__control144 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control123(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        ' Fills the list administration combo box with 21 items in this order: the italic prompt,
        ' the first heading, 13 actions from control126 to control138, the EXPORT heading, then
        ' five reports from control140 to control144, so 1 + 1 + 13 + 1 + 5 = 21.
        Dim listItem As Global.Telerik.Web.UI.RadComboBoxItem

        ' Added first, the prompt sits at index 0, ahead of every heading and action.
        listItem = Me.__BuildControl__control124()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control125()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control126()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control127()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control128()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control129()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control130()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control131()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control132()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control133()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control134()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control135()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control136()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control137()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control138()

        __ctrl.Add(listItem)

        ' The EXPORT heading has to follow the last action and come before the first report to
        ' keep the two groups apart. A new report entry belongs after this call, and a new list
        ' action belongs before it.
        listItem = Me.__BuildControl__control139()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control140()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control141()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control142()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control143()

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control144()

        __ctrl.Add(listItem)

    End Sub

    '''<summary>
    '''__BuildControlListAdminActionsComboBox2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlListAdminActionsComboBox2() As Global.Telerik.Web.UI.RadComboBox

        ' Creates the list administration combo box and loads it with the 21 items from
        ' __BuildControl__control123.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        ' The field is set before configuration, as with the grid combo, so the field and the
        ' local share every setting.
        Me.ListAdminActionsComboBox2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ListAdminActionsComboBox2"

        __ctrl.Skin = "Metro"

        ' The width of 290px makes this combo 130px wider than the 160px grid actions combo.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(290.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.AutoPostBack = true

        ' Screen boundary detection lets the dropdown open in a direction that fits on screen, for
        ' example upward near the bottom of the window, which matters for a 21-item list.
        __ctrl.EnableScreenBoundaryDetection = true

        ' The named client function runs in the browser before a selection is committed.
        ' AutoPostBack, set above, then posts the committed choice back to the server.
        __ctrl.OnClientSelectedIndexChanging = "ListAdminActionsComboBoxIndexChanging"

        Me.__BuildControl__control123(__ctrl.Items)

        __BuildControlListAdminActionsComboBox2 = __ctrl

    End Function

    '''<summary>
    '''__BuildControlListAdminActions2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlListAdminActions2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Wraps the list administration combo in an inline div, the same way GridActions2 wraps
        ' the grid combo.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.ListAdminActions2 = __ctrl

        __ctrl.ID = "ListAdminActions2"

        ' display:inline keeps this group on the toolbar line next to the grid actions group.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")

        Dim parser As Global.System.Web.UI.IParserAccessor

        parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' This literal and the one after the combo hold only spaces and a line break from the
        ' markup, so they affect spacing alone.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim ListAdminActionsComboBox2 As Global.Telerik.Web.UI.RadComboBox

        ListAdminActionsComboBox2 = Me.__BuildControlListAdminActionsComboBox2()

        parser.AddParsedSubObject(ListAdminActionsComboBox2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        __BuildControlListAdminActions2 = __ctrl

    End Function

    '''<summary>
    '''__BuildControlActionsToolbar2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlActionsToolbar2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the toolbar row from five groups in render order: ModifyActions2, the documents
        ' link button, the permalink link button, the grid actions div and the list administration
        ' div.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.ActionsToolbar2 = __ctrl

        __ctrl.ID = "ActionsToolbar2"

        ' The 780px minimum width stops the row from shrinking below that size. The two combo
        ' boxes alone take 160 + 290 = 450px of it, which leaves 330px for the other groups and
        ' the separators.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: 4px; min-width: 780px;")

        Dim parser As Global.System.Web.UI.IParserAccessor

        parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Dim ModifyActions2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Each child is built right before it is added, so the build order and the render order
        ' are the same.
        ModifyActions2 = Me.__BuildControlModifyActions2()

        parser.AddParsedSubObject(ModifyActions2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Dim DocumentsButton2 As Global.System.Web.UI.WebControls.LinkButton

        DocumentsButton2 = Me.__BuildControlDocumentsButton2()

        parser.AddParsedSubObject(DocumentsButton2)

        ' The literal renders a pipe with a non-breaking space on each side between the link
        ' buttons, which stops the line from breaking right next to the separator.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Dim PermalinkButton2 As Global.System.Web.UI.WebControls.LinkButton

        PermalinkButton2 = Me.__BuildControlPermalinkButton2()

        parser.AddParsedSubObject(PermalinkButton2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Dim GridActions2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        GridActions2 = Me.__BuildControlGridActions2()

        parser.AddParsedSubObject(GridActions2)

        ' Between the two combo groups the literal holds a line break, a "&nbsp;" and another line
        ' break. The fixed non-breaking space always separates the groups, while the line breaks
        ' collapse to ordinary whitespace.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            &nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Dim ListAdminActions2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ListAdminActions2 = Me.__BuildControlListAdminActions2()

        parser.AddParsedSubObject(ListAdminActions2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        __BuildControlActionsToolbar2 = __ctrl

    End Function

    '''<summary>
    '''__BuildControlActionsToolbarPanel2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlActionsToolbarPanel2() As Global.Telerik.Web.UI.RadAjaxPanel

        ' Creates the Telerik AJAX panel that wraps the whole toolbar.
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.ActionsToolbarPanel2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ActionsToolbarPanel2"

        ' Inline render mode makes the panel output a span rather than a div, so the panel itself
        ' adds no block break around the toolbar.
        __ctrl.RenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Dim parser As Global.System.Web.UI.IParserAccessor

        parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim ActionsToolbar2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Because the toolbar is built inside this panel, postbacks from the AutoPostBack combo
        ' boxes nested in it are handled by the panel as AJAX requests that refresh only the
        ' panel's content. Moving the toolbar out of the panel would make them full page
        ' postbacks.
        ActionsToolbar2 = Me.__BuildControlActionsToolbar2()

        parser.AddParsedSubObject(ActionsToolbar2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        __BuildControlActionsToolbarPanel2 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control153 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control153() As Global.Telerik.Web.UI.RadMenuItem

        ' Builds a context menu entry. The builders from control153 to control163 follow the same
        ' steps: apply the skin, set FocusedCssClass, Text and an app-relative icon, then add an
        ' inline cursor style.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        ' FocusedCssClass is the class the item takes while it has focus. It reuses BaseColor, the
        ' class on the combo box headings.
        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Check-In Password"

        __ctrl.ImageUrl = "~/images/black-checkin-16.png"

        ' cursor: pointer shows the hand cursor over the entry, written as a raw attribute through
        ' IAttributeAccessor.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control153 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control154 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control154() As Global.Telerik.Web.UI.RadMenuItem

        ' No Value is assigned here or in the other menu builders, so Text and ImageUrl are the
        ' only properties that differ from one menu entry to the next.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Copy or Email Password Permalink"

        ' Every menu icon path starts with "~", so all of them resolve against the application
        ' root, unlike most combo box icons.
        __ctrl.ImageUrl = "~/images/black-permalink-16.png"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control154 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control155 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control155() As Global.Telerik.Web.UI.RadMenuItem

        ' Builds the copy-or-move entry. Its Text differs from control154's only after the words
        ' "Copy or".
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Copy or Move to Different Password List"

        __ctrl.ImageUrl = "~/images/black-copy-16.png"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control155 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control156() As Global.Telerik.Web.UI.RadMenuItem

        ' Builds the delete entry, which uses the same delete icon as the two delete actions in
        ' the list administration combo box.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Delete"

        __ctrl.ImageUrl = "~/images/black-delete-16.png"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control156 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control157 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control157() As Global.Telerik.Web.UI.RadMenuItem

        ' Builds the entry for expiring a password immediately, with the calendar icon.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Expire Password Now"

        __ctrl.ImageUrl = "~/images/black-calendar-16.png"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control157 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control158 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control158() As Global.Telerik.Web.UI.RadMenuItem

        ' Builds the entry that filters recent activity to this record.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Filter Recent Activity on this Record"

        __ctrl.ImageUrl = "~/images/black-filter-16.png"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control158 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control159 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control159() As Global.Telerik.Web.UI.RadMenuItem

        ' Builds the heartbeat request entry. Its Text begins with "Send", like the entry from
        ' control160.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Send Account Heartbeat Request"

        __ctrl.ImageUrl = "~/images/black-heartbeat-16.png"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control159 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control160 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control160() As Global.Telerik.Web.UI.RadMenuItem

        ' Builds the self-destruct message entry, which follows the heartbeat entry since "Send A"
        ' sorts before "Send S".
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Send Self Destruct Message"

        __ctrl.ImageUrl = "~/images/black-self-destruct-16.png"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control160 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control161 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control161() As Global.Telerik.Web.UI.RadMenuItem

        ' Builds the favorite toggle entry, with the favorite icon.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Toggle Favorite Status"

        __ctrl.ImageUrl = "~/images/black-favorite-16.png"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control161 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control162() As Global.Telerik.Web.UI.RadMenuItem

        ' Builds the history entry. Its Text contains a literal "&", which is stored in Text
        ' exactly as written.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        ' Each menu builder from control153 to control163 sets a Text that sorts after the one
        ' before it, and "View & Compare" comes before "View Documents" because "&" orders before
        ' "D".
        __ctrl.Text = "View & Compare History of Changes"

        __ctrl.ImageUrl = "~/images/black-history-16.png"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control162 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control163 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control163() As Global.Telerik.Web.UI.RadMenuItem

        ' Builds the last of the eleven menu entries, the one for viewing documents, with the
        ' view-document icon.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "View Documents"

        __ctrl.ImageUrl = "~/images/black-view-document-16.png"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __BuildControl__control163 = __ctrl

    End Function

End Class
End Namespace
