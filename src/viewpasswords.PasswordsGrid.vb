Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Turns on client-side row selection but limits it to the grid's client select column.
    ''' Clicking elsewhere in a row therefore does not select it; only the select-column checkbox
    ''' does. Together with AllowMultiRowSelection on the grid itself, several rows can be ticked at
    ''' once.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control432(ByVal __ctrl As GridSelecting)
        __ctrl.AllowRowSelect = True
        __ctrl.UseClientSelectColumnOnly = True
    End Sub

    ''' <summary>
    ''' Columns can be resized by dragging, and resize-to-fit is allowed, but rows keep a fixed
    ''' height. Because ResizeGridOnColumnResize is False, widening one column does not grow the
    ''' grid's overall width. Because ClipCellContentOnResize is False, narrowing a column does not
    ''' cut off cell text. Because EnableRealTimeResize is False, the new width is applied when the
    ''' drag ends rather than live during it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control433(ByVal __ctrl As GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    ''' <summary>
    ''' Configures the grid's client-side behaviour, then passes the Selecting and Resizing objects
    ''' it already owns to their own builders. Those sub-objects are filled in place and never
    ''' replaced. Because ReorderColumnsOnClient is False, dragging a column header to a new spot is
    ''' settled on the server rather than purely in the browser. The Reorder method shifts the other
    ''' columns along instead of swapping the two columns involved.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control431(ByVal __ctrl As GridClientSettings)
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        ' Must run against this same ClientSettings instance that the grid owns, or the selection
        ' and resize settings would not reach the grid.
        __BuildControl__control432(__ctrl.Selecting)
        __BuildControl__control433(__ctrl.Resizing)
    End Sub

    ''' <summary>
    ''' Sets the filter menu's collapse animation to an OutQuint easing over 200 milliseconds, so
    ''' the menu closes quickly and slows toward the end.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control435(ByVal __ctrl As AnimationSettings)
        __ctrl.Type = AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    ''' <summary>
    ''' Gives the filter menu the same Metro skin as the grid, so the popup matches the grid's look,
    ''' and then configures its collapse animation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control434(ByVal __ctrl As GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        __BuildControl__control435(__ctrl.CollapseAnimation)
    End Sub

    ''' <summary>
    ''' Creates the grid and stores it in the RadGrid1 field before setting anything, so page code
    ''' that reads RadGrid1 sees this exact instance. ApplyStyleSheetSkin runs first, so every
    ''' property set after it overrides whatever the theme skin supplies. With AutoGenerateColumns
    ''' False, only columns defined through the MasterTableView appear.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As Global.Telerik.Web.UI.RadGrid
        Dim ctrl As Global.Telerik.Web.UI.RadGrid = New Global.Telerik.Web.UI.RadGrid()
        RadGrid1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadGrid1"
        ctrl.AllowPaging = True
        ctrl.AllowSorting = True
        ctrl.Skin = "Metro"
        ctrl.AutoGenerateColumns = False
        ' Written through IAttributeAccessor, so this becomes a plain attribute on the control
        ' rather than a grid property. Actual column resizing is governed by the Resizing settings
        ' applied through ClientSettings.
        CType(ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        ctrl.ShowStatusBar = True
        ' With LINQ expressions off, the grid builds its filter and sort expressions in its
        ' non-LINQ form.
        ctrl.EnableLinqExpressions = False
        ctrl.AllowMultiRowSelection = True
        ' Each sub-object builder receives a property the grid already owns and fills it in place.
        ' The master table view, grouping, client and filter-menu settings therefore all belong to
        ' this grid instance.
        __BuildControl__control145(ctrl.MasterTableView)
        __BuildControl__control430(ctrl.GroupingSettings)
        __BuildControl__control431(ctrl.ClientSettings)
        __BuildControl__control434(ctrl.FilterMenu)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the AJAX panel that wraps the grid and stores it in PasswordsPanel. Children go in
    ''' through IParserAccessor in the same order as markup, so the grid sits between two whitespace
    ''' literals. Postbacks raised inside the panel can then refresh only this region.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordsPanel() As RadAjaxPanel
        Dim ctrl As RadAjaxPanel = New RadAjaxPanel()
        PasswordsPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordsPanel"
        Dim child As Global.Telerik.Web.UI.RadGrid
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        ' The grid is built here, inside the panel, so it becomes the panel's child and is
        ' refreshed along with it.
        child = __BuildControlRadGrid1()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Add link and stores it in AddButton. CausesValidation False lets a click post
    ''' back without running the page's validators. The link text comes from a literal child rather
    ''' than the Text property.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAddButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        AddButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Add"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds an inline div that holds the Add link and the separator that follows it. Because
    ''' "&amp;nbsp;|&amp;nbsp;" is a child of this div, hiding ModifyActions removes the link and
    ''' its divider together. That avoids leaving a stray bar beside the next action.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlModifyActions() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        ModifyActions = ctrl
        ctrl.ID = "ModifyActions"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim child As LinkButton
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        child = __BuildControlAddButton()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Documents link the same way as Add: validation is skipped on postback, and the
    ''' label comes from a literal child.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDocumentsButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        DocumentsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DocumentsButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Documents"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Permalink link. Its OnClientClick calls openPasswordListPermalink and then
    ''' returns false, which cancels the link's own postback. Any Click handler on the server would
    ''' therefore not run from an ordinary click.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPermalinkButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        PermalinkButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PermalinkButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "openPasswordListPermalink(); return false;"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Permalink"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Prompt item for the grid-actions box. It has no Value, and its italic text sets it apart
    ''' from the real actions. Because it is added first, it sits at index 0 and shows before any
    ''' choice is made.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control437() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        ' Applies the page theme's skin to the item before its own properties are set, so the
        ' explicit Text and styling win over the skin.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Grid Layout Actions..."
        item.Font.Italic = True
        Return item
    End Function

    ''' <summary>
    ''' The only action in this box whose Value is not a number. A postback carrying "Save" means
    ''' save the layout, while the other values are page sizes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control438() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Grid Layout"
        item.Value = "Save"
        item.ImageUrl = "/images/black-save-16.png"
        Return item
    End Function

    ''' <summary>
    ''' Each reset item pairs its label with a numeric string Value, so "Reset to 10 Records" posts
    ''' back "10".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control439() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 10 Records"
        item.Value = "10"
        item.ImageUrl = "/images/black-bars-10-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control440() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 20 Records"
        item.Value = "20"
        item.ImageUrl = "/images/black-bars-20-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control441() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 30 Records"
        item.Value = "30"
        item.ImageUrl = "/images/black-bars-30-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control442() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 40 Records"
        item.Value = "40"
        item.ImageUrl = "/images/black-bars-40-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control443() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 50 Records"
        item.Value = "50"
        item.ImageUrl = "/images/black-bars-50-16.png"
        Return item
    End Function

    ''' <summary>
    ''' Unlike the other reset items, this one posts "0" rather than a count. "Reset to All Records"
    ''' is therefore told apart by the value 0, not by its text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control444() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to All Records"
        item.Value = "0"
        item.ImageUrl = "/images/black-bars-all-16.png"
        Return item
    End Function

    ''' <summary>
    ''' Adds the eight grid-layout items in the order shown, which fixes both the dropdown order and
    ''' each item's index. The prompt lands at 0, Save at 1, and the reset items from 10 up to All
    ''' at 2 to 7.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control436(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control437()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control438()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control439()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control440()
        __ctrl.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control441()
        __ctrl.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control442()
        __ctrl.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control443()
        __ctrl.Add(item7)
        Dim item8 As RadComboBoxItem = __BuildControl__control444()
        __ctrl.Add(item8)
    End Sub

    ''' <summary>
    ''' Builds the grid-actions dropdown and stores it in GridActionsComboBox. With AutoPostBack on,
    ''' choosing an item posts back to the server. Before that, the client function
    ''' GridActionsIndexChanging is called on the changing event, where the selection can be
    ''' cancelled before any postback happens. Screen boundary detection lets the dropdown open in
    ''' another direction when it would run off the window.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox() As RadComboBox
        Dim ctrl As RadComboBox = New RadComboBox()
        GridActionsComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GridActionsComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(160.0R, UnitType.Pixel)
        ctrl.EnableScreenBoundaryDetection = True
        ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        ctrl.AutoPostBack = True
        __BuildControl__control436(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps the grid-actions dropdown in an inline div, so it stays on the same line as the
    ''' neighbouring action containers. The surrounding whitespace literals keep the markup's
    ''' spacing.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActions() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GridActions = ctrl
        ctrl.ID = "GridActions"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim child As RadComboBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        child = __BuildControlGridActionsComboBox()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Prompt item for the list-administrator box, at index 0 with no Value, in italic to mark it
    ''' as a label rather than an action.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control446() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "List Administrator Actions..."
        item.Font.Italic = True
        Return item
    End Function

    ''' <summary>
    ''' Separator heading for the list-action group. IsSeparator makes it a non-selectable divider.
    ''' The inline style forces a 16px height and white text over the BaseColor class, and
    ''' !important lets the height override the skin's own item height.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control447() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "PASSWORD LIST ACTIONS"
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 16px !important; color: white;")
        Return item
    End Function

    ''' <summary>
    ''' This item starts disabled, so it shows in the list but cannot be picked until something
    ''' turns Enabled back on.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control448() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bulk Delete Selected Passwords"
        item.Value = "BulkDelete"
        item.Enabled = False
        item.ImageUrl = "/images/black-delete-16.png"
        Return item
    End Function

    ''' <summary>
    ''' The ~ prefix resolves against the application root, while the other items give paths from
    ''' the site root.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control449() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bulk Permissions for Individual Passwords"
        item.Value = "BulkPermissions"
        item.ImageUrl = "~/images/black-bulk-permissions-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control450() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bulk Update Passwords"
        item.Value = "BulkUpdate"
        item.ImageUrl = "/images/black-bulk-update-16.png"
        Return item
    End Function

    ''' <summary>
    ''' Shares its icon with Bulk Update Passwords; the two are told apart only by Value, BulkUpdate
    ''' versus BulkUpdateReset.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control451() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bulk Update Password Reset Options"
        item.Value = "BulkUpdateReset"
        item.ImageUrl = "/images/black-bulk-update-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control452() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Convert to Shared Password List"
        item.Value = "ConvertShared"
        item.ImageUrl = "/images/black-change-access-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control453() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Delete Password List"
        item.Value = "Delete"
        item.ImageUrl = "/images/black-delete-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control454() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Edit Password List Properties"
        item.Value = "Edit"
        item.ImageUrl = "/images/black-system-settings-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control455() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Import Passwords"
        item.Value = "Import"
        item.ImageUrl = "/images/black-import-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control456() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Password List as Template"
        item.Value = "Template"
        item.ImageUrl = "/images/black-password-list-templates-16.png"
        Return item
    End Function

    ''' <summary>
    ''' Uses the same icon as the Web API item; the Values DeleteCheckboxes and WebAPI are what
    ''' distinguish them on postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control457() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Toggle Visibility of Delete Checkboxes"
        item.Value = "DeleteCheckboxes"
        item.ImageUrl = "/images/black-web-api-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control458() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Toggle Visibility of Web API IDs"
        item.Value = "WebAPI"
        item.ImageUrl = "/images/black-web-api-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control459() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "View Password List Permissions"
        item.Value = "Permissions"
        item.ImageUrl = "/images/black-user-accounts-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control460() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "View Recycle Bin"
        item.Value = "RecycleBin"
        item.ImageUrl = "/images/black-recycle-bin-16.png"
        Return item
    End Function

    ''' <summary>
    ''' Second separator heading. It starts the export group and uses the same non-selectable
    ''' styling as the list-actions heading.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control461() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "EXPORT"
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 16px !important; color: white;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control462() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Password History Report"
        item.Value = "ExportHistory"
        item.ImageUrl = "/images/black-report-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control463() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Passwords Report"
        item.Value = "Export"
        item.ImageUrl = "/images/black-report-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control464() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Enumerated Permissions Report"
        item.Value = "EnumeratedPermissions"
        item.ImageUrl = "/images/black-report-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control465() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Strength Report"
        item.Value = "ExportPasswordStrength"
        item.ImageUrl = "/images/black-report-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control466() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Standard Permissions Report"
        item.Value = "ExportPermissions"
        item.ImageUrl = "/images/black-report-16.png"
        Return item
    End Function

    ''' <summary>
    ''' Adds 21 items, and the order of the Add calls alone sets each index. The scattered Dim lines
    ''' do not change it. The prompt is at 0 and the list-actions heading at 1. The thirteen list
    ''' actions, from BulkDelete to RecycleBin, take 2 to 14. The EXPORT heading is at 15, and the
    ''' five reports occupy 16 to 20. For example, item16 is the eighth-from-last Add, which places
    ''' it at index 15.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control445(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control446()
        __ctrl.Add(item1)
        Dim item10, item11, item12, item13, item14, item15, item16, item17, item18, item19 As RadComboBoxItem
        Dim item2 As RadComboBoxItem = __BuildControl__control447()
        __ctrl.Add(item2)
        Dim item20, item21 As RadComboBoxItem
        Dim item3 As RadComboBoxItem = __BuildControl__control448()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control449()
        __ctrl.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control450()
        __ctrl.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control451()
        __ctrl.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control452()
        __ctrl.Add(item7)
        Dim item8 As RadComboBoxItem = __BuildControl__control453()
        __ctrl.Add(item8)
        Dim item9 As RadComboBoxItem = __BuildControl__control454()
        __ctrl.Add(item9)
        item10 = __BuildControl__control455()
        __ctrl.Add(item10)
        item11 = __BuildControl__control456()
        __ctrl.Add(item11)
        item12 = __BuildControl__control457()
        __ctrl.Add(item12)
        item13 = __BuildControl__control458()
        __ctrl.Add(item13)
        item14 = __BuildControl__control459()
        __ctrl.Add(item14)
        item15 = __BuildControl__control460()
        __ctrl.Add(item15)
        item16 = __BuildControl__control461()
        __ctrl.Add(item16)
        item17 = __BuildControl__control462()
        __ctrl.Add(item17)
        item18 = __BuildControl__control463()
        __ctrl.Add(item18)
        item19 = __BuildControl__control464()
        __ctrl.Add(item19)
        item20 = __BuildControl__control465()
        __ctrl.Add(item20)
        item21 = __BuildControl__control466()
        __ctrl.Add(item21)
    End Sub

    ''' <summary>
    ''' Builds the administrator dropdown and stores it in ListAdminActionsComboBox. It is 290px
    ''' wide, wider than the 160px grid-actions box, to fit its longer labels. Like that box, it
    ''' posts back on selection, runs the client function ListAdminActionsComboBoxIndexChanging
    ''' first, and can flip its dropdown away from the screen edge.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlListAdminActionsComboBox() As RadComboBox
        Dim ctrl As RadComboBox = New RadComboBox()
        ListAdminActionsComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ListAdminActionsComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(290.0R, UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.EnableScreenBoundaryDetection = True
        ctrl.OnClientSelectedIndexChanging = "ListAdminActionsComboBoxIndexChanging"
        __BuildControl__control445(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps the administrator dropdown in an inline div so it sits in line with the other action
    ''' containers. It is built the same way as GridActions, with whitespace literals before and
    ''' after the combo box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlListAdminActions() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        ListAdminActions = ctrl
        ctrl.ID = "ListAdminActions"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: inline;")
        Dim child As RadComboBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("  " & vbCrLf & "                                "))
        child = __BuildControlListAdminActionsComboBox()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl("                                " & vbCrLf & "                            "))
        Return ctrl
    End Function
End Class
End Namespace
