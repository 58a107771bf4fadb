Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds the toolbar div and fills it in a fixed order: modify actions, documents, permalink,
    ''' grid actions, then list admin actions. Each child comes from its own builder. The literals
    ''' between them carry the markup whitespace and the "&amp;nbsp;|&amp;nbsp;" separators, so
    ''' reordering these calls changes both the rendered order and which neighbours get a bar
    ''' between them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlActionsToolbar() As HtmlGenericControl
        Dim toolbar As New HtmlGenericControl("div")
        ' Storing the instance in the page field lets code-behind reach the toolbar once the tree
        ' is built.
        Me.ActionsToolbar = toolbar
        toolbar.ID = "ActionsToolbar"
        ' The style goes out as a raw attribute string rather than through typed properties, so
        ' the margin and minimum width render exactly as written.
        CType(toolbar, IAttributeAccessor).SetAttribute("style", "margin-top: 8px; min-width: 780px;")
        Dim parser As IParserAccessor = toolbar
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlModifyActions())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlDocumentsButton())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlPermalinkButton())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlGridActions())
        ' Only a non-breaking space separates grid actions from list admin actions; no bar is
        ' emitted here, unlike the two earlier gaps.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlListAdminActions())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return toolbar
    End Function

    ''' <summary>
    ''' Wraps the toolbar in a Telerik AJAX panel so postbacks from controls inside it can refresh
    ''' this region alone. The whitespace literals on either side mirror the source markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlActionsToolbarPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        Me.ActionsToolbarPanel = panel
        ' The skin is applied before the ID and render mode are set, so explicit values assigned
        ' afterwards take precedence over the stylesheet theme.
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "ActionsToolbarPanel"
        ' Inline render mode makes the panel render as an inline element instead of a block, so it
        ' adds no line break around the toolbar.
        panel.RenderMode = UpdatePanelRenderMode.Inline
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlActionsToolbar())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                       "))
        Return panel
    End Function

    ''' <summary>
    ''' Builds the recent-activity icon. The "~" in the URL resolves against the application root,
    ''' whereas other builders here use "/images/..." paths that resolve against the site root.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecentyActivityImage() As WebControls.Image
        Dim activityImage As New WebControls.Image()
        Me.RecentyActivityImage = activityImage
        activityImage.ApplyStyleSheetSkin(Me)
        activityImage.ID = "RecentyActivityImage"
        activityImage.ImageUrl = "~/images/black-auditing-16.png"
        activityImage.ImageAlign = ImageAlign.Baseline
        Return activityImage
    End Function

    ''' <summary>
    ''' The icon is given as a raw src attribute, with its 16x16 size in the style string, rather
    ''' than through ImageUrl. The tooltip promises a 30-day, 500-record window, but nothing in
    ''' these builders applies that limit, so keep the text in step with whatever loads the audit
    ''' data.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImageButton1() As ImageButton
        Dim button As New ImageButton()
        Me.ImageButton1 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ImageButton1"
        CType(button, IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")
        button.ToolTip = "Show the past 30 days worth of Auditing data, and a maximum of 500 records."
        ' The negative bottom margin moves the 16px icon 2px lower within its line.
        CType(button, IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; margin-bottom: -2px;")
        Return button
    End Function

    ''' <summary>
    ''' The link starts hidden through display:none, so client script must reveal it.
    ''' CausesValidation is False, so validators elsewhere on the page cannot block this postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlClearFilterButton() As LinkButton
        Dim button As New LinkButton()
        Me.ClearFilterButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ClearFilterButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        ' The script has no "return", so the LinkButton's own postback still runs after
        ' HideClearFilterButton.
        button.OnClientClick = "HideClearFilterButton();"
        CType(button, IAttributeAccessor).SetAttribute("style", "font-size: 14px; display: none;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Clear Filter"))
        Return button
    End Function

    ''' <summary>
    ''' Date column bound to AuditDate. DataField, SortExpression and UniqueName all use the same
    ''' name, which is also the table view's data key. The 150px width is set on both the header and
    ''' the item style so the two stay aligned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control469() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "AuditDate"
        column.HeaderText = "Date"
        column.SortExpression = "AuditDate"
        column.UniqueName = "AuditDate"
        column.DataType = GetType(DateTime)
        column.ItemStyle.Width = New Unit(150.0, UnitType.Pixel)
        column.HeaderStyle.Width = New Unit(150.0, UnitType.Pixel)
        Return column
    End Function

    ''' <summary>
    ''' Creates the literal for an Activity cell, with one static slot and one data-bound slot. The
    ''' static slot is never set, so the cell renders only the bound value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control472() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control472
        Return literal
    End Function

    ''' <summary>
    ''' Runs on each row's DataBinding. Me.Eval reads Activity from the current row, turns it into
    ''' text and HTML-encodes it, so a value of "&lt;b&gt;x" shows on screen as the literal text
    ''' "&lt;b&gt;x" rather than as bold markup.
    ''' </summary>
    Public Sub __DataBind__control472(sender As Object, e As EventArgs)
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Activity").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Called once per grid row when the template is instantiated, so every row gets its own
    ''' literal and its own DataBinding handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control471(container As Control)
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control472()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control473(style As TableItemStyle)
    End Sub

    ''' <summary>
    ''' Activity template column. Passing Nothing as the extract method makes the template one-way:
    ''' no values are read back from the cell. The Contains filter and AutoPostBackOnFilter take
    ''' effect only where column filtering is enabled, and the table view below sets
    ''' AllowFilteringByColumn to False.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control470() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control471), Nothing)
        column.DataField = "Activity"
        column.UniqueName = "Activity"
        column.SortExpression = "Activity"
        column.HeaderText = "Activity"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Me.__BuildControl__control473(column.ItemStyle)
        Return column
    End Function

    ''' <summary>
    ''' Two static strings surround one bound slot and render in the order static 0, bound value,
    ''' static 1. This wraps the description in a word-break div, so long unbroken text such as
    ''' paths can wrap inside the cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control476() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                <div style=""word-break:break-all;"">" & vbCrLf & "                                                ")
        literal.SetStaticString(1, vbCrLf & "                                                </div>" & vbCrLf & "                                                ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control476
        Return literal
    End Function

    Public Sub __DataBind__control476(sender As Object, e As EventArgs)
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(literal.BindingContainer, GridItem)
        ' Description is encoded the same way as Activity, so markup stored in audit text is shown
        ' as text rather than rendered.
        literal.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Description")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' View Password link. Its CommandName travels with the grid's item command, so the command
    ''' handler must tell it apart from ViewHistoryFromAuditing and split its CommandArgument.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control477() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ViewPasswordButtonFromAuditing"
        button.CssClass = "GridHyperlink"
        button.CommandName = "ViewPasswordFromAuditing"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("View Password"))
        AddHandler button.DataBinding, AddressOf Me.__DataBinding__control477
        Return button
    End Function

    Public Sub __DataBinding__control477(sender As Object, e As EventArgs)
        Dim button As LinkButton = CType(sender, LinkButton)
        Dim container As GridItem = CType(button.BindingContainer, GridItem)
        ' The argument joins two fields with the ¿ character: PasswordID 42 and PasswordListID 7
        ' give "42¿7". It is set even on rows where the button ends up hidden.
        button.CommandArgument = Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
        ' IIf yields the string "False" or "True", which CBool then parses. An empty PasswordID,
        ' for example a DBNull whose ToString is empty, therefore hides the link for that row.
        button.Visible = CBool(IIf(DataBinder.Eval(container.DataItem, "PasswordID").ToString() = "", "False", "True"))
    End Sub

    ''' <summary>
    ''' Builds the bar separating the two row links. It is a span with its own DataBinding handler
    ''' so it can be hidden per row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control478() As HtmlGenericControl
        Dim spacer As New HtmlGenericControl("span")
        spacer.TemplateControl = Me
        spacer.ID = "LinkSpacer"
        Dim parser As IParserAccessor = spacer
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;"))
        AddHandler spacer.DataBinding, AddressOf Me.__DataBinding__control478
        Return spacer
    End Function

    Public Sub __DataBinding__control478(sender As Object, e As EventArgs)
        Dim spacer As HtmlGenericControl = CType(sender, HtmlGenericControl)
        Dim container As GridItem = CType(spacer.BindingContainer, GridItem)
        ' Uses the same PasswordID test as both links, so the bar shows exactly when they do. If
        ' one of the three conditions changes without the others, rows show a stray bar or two
        ' links run together.
        spacer.Visible = CBool(IIf(DataBinder.Eval(container.DataItem, "PasswordID").ToString() = "", "False", "True"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control479() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ViewHistoryButtonFromAuditing"
        button.CssClass = "GridHyperlink"
        button.CommandName = "ViewHistoryFromAuditing"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("View History"))
        AddHandler button.DataBinding, AddressOf Me.__DataBinding__control479
        Return button
    End Function

    ''' <summary>
    ''' Mirrors the View Password binding: the same "PasswordID¿PasswordListID" argument and the
    ''' same emptiness test, differing only in the command the grid receives.
    ''' </summary>
    Public Sub __DataBinding__control479(sender As Object, e As EventArgs)
        Dim button As LinkButton = CType(sender, LinkButton)
        Dim container As GridItem = CType(button.BindingContainer, GridItem)
        button.CommandArgument = Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
        button.Visible = CBool(IIf(DataBinder.Eval(container.DataItem, "PasswordID").ToString() = "", "False", "True"))
    End Sub

    ''' <summary>
    ''' Per-row template for the Description cell, filled in this order: wrapped description, View
    ''' Password, separator, View History. The separator's visibility logic assumes it sits between
    ''' the two links.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control475(container As Control)
        Dim descriptionLiteral As DataBoundLiteralControl = Me.__BuildControl__control476()
        Dim viewPasswordButton As LinkButton
        Dim linkSpacer As HtmlGenericControl
        Dim viewHistoryButton As LinkButton
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(descriptionLiteral)
        viewPasswordButton = Me.__BuildControl__control477()
        parser.AddParsedSubObject(viewPasswordButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        linkSpacer = Me.__BuildControl__control478()
        parser.AddParsedSubObject(linkSpacer)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        viewHistoryButton = Me.__BuildControl__control479()
        parser.AddParsedSubObject(viewHistoryButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control480(style As TableItemStyle)
    End Sub

    ''' <summary>
    ''' Description column. Sorting uses the raw Description field, even though the cell also shows
    ''' action links.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control474() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control475), Nothing)
        column.DataField = "Description"
        column.UniqueName = "Description"
        column.SortExpression = "Description"
        column.HeaderText = "Description"
        column.DataType = GetType(String)
        Me.__BuildControl__control480(column.ItemStyle)
        Return column
    End Function

    ''' <summary>
    ''' Columns are added in display order Date, Activity, Description. Client-side column
    ''' reordering can change the order shown afterwards.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control468(columns As GridColumnCollection)
        Dim dateColumn As GridDateTimeColumn = Me.__BuildControl__control469()
        columns.Add(dateColumn)
        Dim activityColumn As GridTemplateColumn = Me.__BuildControl__control470()
        columns.Add(activityColumn)
        Dim descriptionColumn As GridTemplateColumn = Me.__BuildControl__control474()
        columns.Add(descriptionColumn)
    End Sub

    ''' <summary>
    ''' AuditDate is the data key both on the server and, through ClientDataKeyNames, on the client.
    ''' With the NextPrev pager and a page size of 10, 25 rows page as 1–10, 11–20 and 21–25,
    ''' reached only through previous and next buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control467(tableView As GridTableView)
        tableView.DataKeyNames = New String() {"AuditDate"}
        tableView.ClientDataKeyNames = New String() {"AuditDate"}
        tableView.AllowFilteringByColumn = False
        tableView.PagerStyle.Mode = GridPagerMode.NextPrev
        Me.__BuildControl__control468(tableView.Columns)
    End Sub

    ''' <summary>
    ''' With case sensitivity off, a filter of "login" also matches "Login".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control481(settings As GridGroupingSettings)
        settings.CaseSensitive = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control483(selecting As GridSelecting)
        selecting.AllowRowSelect = False
    End Sub

    ''' <summary>
    ''' Columns can be resized and fitted to their content, but rows cannot be resized. Widening a
    ''' column does not grow the grid, and cell content is not clipped. With real-time resize off,
    ''' the new width is applied only when the drag ends.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control484(resizing As GridResizing)
        resizing.AllowResizeToFit = True
        resizing.AllowColumnResize = True
        resizing.AllowRowResize = False
        resizing.ResizeGridOnColumnResize = False
        resizing.ClipCellContentOnResize = False
        resizing.EnableRealTimeResize = False
    End Sub

    ''' <summary>
    ''' Columns can be dragged to a new position. Because ReorderColumnsOnClient is False, each
    ''' reorder is applied on the server. The Reorder method moves the column to the drop position
    ''' rather than swapping it with the target. Rows highlight on hover but cannot be selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control482(settings As GridClientSettings)
        settings.AllowColumnsReorder = True
        settings.ReorderColumnsOnClient = False
        settings.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
        settings.EnableRowHoverStyle = True
        Me.__BuildControl__control483(settings.Selecting)
        Me.__BuildControl__control484(settings.Resizing)
    End Sub

    ''' <summary>
    ''' Builds the audit grid. The skin name is set after ApplyStyleSheetSkin, so Metro wins over
    ''' any theme value. AutoGenerateColumns is False, so only the three columns built below appear.
    ''' EnableLinqExpressions False keeps FilterExpression in the grid's non-LINQ string syntax,
    ''' which any code reading that expression must expect.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid2() As RadGrid
        Dim grid As New RadGrid()
        Me.RadGrid2 = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RadGrid2"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.Skin = "Metro"
        grid.AutoGenerateColumns = False
        grid.PageSize = 10
        grid.EnableLinqExpressions = False
        grid.ShowStatusBar = True
        Me.__BuildControl__control467(grid.MasterTableView)
        Me.__BuildControl__control481(grid.GroupingSettings)
        Me.__BuildControl__control482(grid.ClientSettings)
        Return grid
    End Function

    ''' <summary>
    ''' Refresh link. RefreshGrid() runs on the client first, then the link's own postback follows;
    ''' validation is skipped.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRefreshAuditingButton() As LinkButton
        Dim button As New LinkButton()
        Me.RefreshAuditingButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "RefreshAuditingButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.OnClientClick = "RefreshGrid();"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Refresh Grid"))
        Return button
    End Function

    ''' <summary>
    ''' Italic heading item with no Value. Selecting it gives an empty value, so the client and
    ''' server handlers must treat it as a prompt rather than an action.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control486() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Grid Layout Actions..."
        item.Font.Italic = True
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control487() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Grid Layout"
        item.Value = "Save"
        item.ImageUrl = "/images/black-save-16.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control488() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 10 Records"
        ' Item values are page sizes written as text: choosing this item posts "10", and the 20–50
        ' items work the same way.
        item.Value = "10"
        item.ImageUrl = "/images/black-bars-10-16.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control489() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 20 Records"
        item.Value = "20"
        item.ImageUrl = "/images/black-bars-20-16.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control490() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 30 Records"
        item.Value = "30"
        item.ImageUrl = "/images/black-bars-30-16.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control491() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 40 Records"
        item.Value = "40"
        item.ImageUrl = "/images/black-bars-40-16.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control492() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 50 Records"
        item.Value = "50"
        item.ImageUrl = "/images/black-bars-50-16.png"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control493() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to All Records"
        ' Value "0" comes from the All item; the code that reads the selection decides what zero
        ' means.
        item.Value = "0"
        item.ImageUrl = "/images/black-bars-all-16.png"
        Return item
    End Function

    ''' <summary>
    ''' Items are added in a fixed order, which sets their indexes: heading 0, Save 1, 10 through 50
    ''' at 2–6, All 7. Code that selects by index relies on this order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control485(items As RadComboBoxItemCollection)
        Dim titleItem As RadComboBoxItem = Me.__BuildControl__control486()
        items.Add(titleItem)
        Dim saveItem As RadComboBoxItem = Me.__BuildControl__control487()
        items.Add(saveItem)
        Dim tenItem As RadComboBoxItem = Me.__BuildControl__control488()
        items.Add(tenItem)
        Dim twentyItem As RadComboBoxItem = Me.__BuildControl__control489()
        items.Add(twentyItem)
        Dim thirtyItem As RadComboBoxItem = Me.__BuildControl__control490()
        items.Add(thirtyItem)
        Dim fortyItem As RadComboBoxItem = Me.__BuildControl__control491()
        items.Add(fortyItem)
        Dim fiftyItem As RadComboBoxItem = Me.__BuildControl__control492()
        items.Add(fiftyItem)
        Dim allItem As RadComboBoxItem = Me.__BuildControl__control493()
        items.Add(allItem)
    End Sub

    ''' <summary>
    ''' The client handler named in OnClientSelectedIndexChanging runs before a new selection takes
    ''' effect and can cancel it. AutoPostBack then posts each selection that is accepted. The 160px
    ''' width fits the longest item text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox3() As RadComboBox
        Dim combo As New RadComboBox()
        Me.GridActionsComboBox3 = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "GridActionsComboBox3"
        combo.Skin = "Metro"
        combo.Width = New Unit(160.0, UnitType.Pixel)
        combo.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        combo.AutoPostBack = True
        Me.__BuildControl__control485(combo.Items)
        Return combo
    End Function

    ''' <summary>
    ''' Inline div holding the refresh link and the layout combo, separated by a bar, so both sit on
    ''' the toolbar's line.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridActions3() As HtmlGenericControl
        Dim actions As New HtmlGenericControl("div")
        Me.GridActions3 = actions
        actions.ID = "GridActions3"
        CType(actions, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim refreshButton As LinkButton
        Dim combo As RadComboBox
        Dim parser As IParserAccessor = actions
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        refreshButton = Me.__BuildControlRefreshAuditingButton()
        parser.AddParsedSubObject(refreshButton)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                                "))
        combo = Me.__BuildControlGridActionsComboBox3()
        parser.AddParsedSubObject(combo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return actions
    End Function
End Class
End Namespace
