Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecentActivityPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        ' The page field is assigned before any configuration, so other page code that reads
        ' RecentActivityPanel gets the same instance that ends up in the control tree.
        RecentActivityPanel = panel
        ' The skin is applied before the ID and other properties are set, so anything set
        ' explicitly afterwards overrides what the theme supplies.
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "RecentActivityPanel"
        ' Children are added through IParserAccessor.AddParsedSubObject, the same path used for
        ' parsed markup. Each call appends a child, so the order of the calls below is the order
        ' in which they render.
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""title"" style=""padding-top: 25px;"">"))
        ' The image goes inside the title div, because that div is closed only in a later literal.
        ' The caption text and both buttons follow it on the same heading line.
        parser.AddParsedSubObject(__BuildControlRecentyActivityImage())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;Recent Activity&nbsp;"))
        parser.AddParsedSubObject(__BuildControlImageButton1())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        ' ClearFilterButton comes after ImageButton1, with a single non-breaking space between
        ' them. Both belong to the heading rather than to the grid.
        parser.AddParsedSubObject(__BuildControlClearFilterButton())
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                            "))
        ' The grid is added after the title div has closed, so it renders below the heading and
        ' not inline with it.
        parser.AddParsedSubObject(__BuildControlRadGrid2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div style=""margin-top: 8px;"">" & vbCrLf & "                           "))
        ' GridActions3 sits in its own div with an 8px top margin, which keeps the actions
        ' visually separate from the grid above them.
        parser.AddParsedSubObject(__BuildControlGridActions3())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        "))
        Return panel
    End Function

    ''' <summary>
    ''' Builds the 350-pixel chart container and assigns it to ChartPanel. MainPanel's builder adds
    ''' it as a child near the end of that panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlChartPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        ChartPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "ChartPanel"
        ' "Scrolling" is set as a plain string attribute through IAttributeAccessor rather than as
        ' a typed property. The value is passed exactly as written.
        CType(panel, IAttributeAccessor).SetAttribute("Scrolling", "None")
        ' With view state off, neither the panel nor its content keeps state between postbacks.
        ' Anything changed on the server must be set again on each request.
        panel.EnableViewState = False
        panel.Width = New Unit(350.0R, UnitType.Pixel)
        Dim parser As IParserAccessor = panel
        ' The panel's entire content is one resource-based literal rather than an inline string.
        ' Its markup therefore cannot be changed from this method.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28208, 1335, True))
        Return panel
    End Function

    ''' <summary>
    ''' Builds the outer AJAX panel that holds the page body: search controls, the passwords grid
    ''' with two toolbars, the recent-activity panel and the chart panel. Each nested builder runs
    ''' at the point where its result is added. One call therefore creates, assigns and attaches
    ''' every page field for those controls, in render order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        ' With 100% width and height the panel fills its container. The mainPanel CSS class is
        ' emitted on the rendered element.
        panel.Width = New Unit(100.0R, UnitType.Percentage)
        panel.Height = New Unit(100.0R, UnitType.Percentage)
        panel.CssClass = "mainPanel"
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29543, 333, True))
        ' The combo box, loading animation, search button and erase button render in one row,
        ' separated only by whitespace literals. Putting block markup between them would break
        ' that row.
        parser.AddParsedSubObject(__BuildControlRadComboBox1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlLoadingAnimation())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlSearchButton())
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlEraseButton())
        ' Opens an inline, vertically centred div that wraps Img1 and LinkButton2, so these two
        ' stay on the same line as the buttons before them.
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                        <div style=""display: inline; vertical-align: middle;"">" & vbCrLf & "                            &nbsp;"))
        parser.AddParsedSubObject(__BuildControlImg1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlLinkButton2())
        ' The first closing div ends the inline wrapper that holds Img1 and LinkButton2. The HTML
        ' comment markers are sent to the browser as part of the literal.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        </div>" & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                        <!-- Beginning of Passwords Grid -->" & vbCrLf & vbCrLf & "                        "))
        ' RadCodeBlock2 is placed ahead of the grid section, so whatever it renders appears before
        ' the toolbars and the grid.
        parser.AddParsedSubObject(__BuildControlRadCodeBlock2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        "))
        ' ActionsToolbarPanel2 renders above PasswordsPanel and ActionsToolbarPanel below it, so
        ' the grid has a toolbar on each side. Swapping these calls moves the toolbars.
        parser.AddParsedSubObject(__BuildControlActionsToolbarPanel2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlPasswordsPanel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlActionsToolbarPanel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <!-- End of Passwords Grid -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Recent Activity Grid -->" & vbCrLf & "                        "))
        ' Calling the builder here makes the recent-activity panel a child of MainPanel. The
        ' resource literal and the chart panel that follow also become children, in that order.
        parser.AddParsedSubObject(__BuildControlRecentActivityPanel())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29876, 578, True))
        parser.AddParsedSubObject(__BuildControlChartPanel())
        ' These closing td, tr, table and div tags pair with opening tags emitted elsewhere in the
        ' page output. Any change to them must be made together with the matching openings, or the
        ' layout nesting breaks.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        " & vbCrLf & "                    </td>" & vbCrLf & "                    <!-- End of Chart Column -->" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        "))
        Return panel
    End Function

    ''' <summary>
    ''' Builds an AJAX code block with no child controls of its own. All of its output comes from
    ''' the render delegate that is registered below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock4() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock4 = codeBlock
        codeBlock.ID = "RadCodeBlock4"
        ' The delegate runs at render time, not when the tree is built. The session values it
        ' writes are therefore read during rendering.
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock4))
        Return codeBlock
    End Function

    ''' <summary>
    ''' Writes a client script that defines createCharts, with the session's UserID and WebCharts
    ''' values embedded as single-quoted JavaScript string literals. The writes produce one
    ''' continuous text. The first opens the UserID literal, the next ones supply and close it and
    ''' open the WebCharts literal, and the resource string continues from there, so no step can be
    ''' moved.
    ''' </summary>
    Private Sub __RenderRadCodeBlock4(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "    <script>" & vbCrLf & vbCrLf & "    function createCharts() {" & vbCrLf & vbCrLf & "        var UserID = '")
        __w.Write(Session("UserID").Replace("\", "¿"))
        __w.Write("';" & vbCrLf & "        var WebCharts = '")
        ' WebCharts is written without any character replacement, directly inside its opened
        ' string literal.
        __w.Write(Session("WebCharts"))
        ' The rest of the script is written from the page resource as UTF-8. It starts right after
        ' the opened WebCharts literal.
        Me.WriteUTF8ResourceString(__w, 30454, 4550, True)
    End Sub

    ''' <summary>
    ''' Creates a checkbox and stores it in UserName_Visible. Because Visible is False, the control
    ''' is not rendered to HTML at all. Its Checked state can therefore be set and read only by
    ''' server code during a request, never by the browser.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserName_Visible() As CheckBox
        Dim box As New CheckBox()
        UserName_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "UserName_Visible"
        box.Visible = False
        Return box
    End Function

    ''' <summary>
    ''' Follows the UserName box exactly; only the page field and ID differ. Each ID must stay
    ''' unique within the page's naming container.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription_Visible() As CheckBox
        Dim box As New CheckBox()
        Description_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "Description_Visible"
        box.Visible = False
        Return box
    End Function

    ''' <summary>
    ''' GenericField1 through GenericField10 each get their own checkbox builder with this same
    ''' shape. Each builder differs only in the field it assigns and the ID it sets.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField1_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField1_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField2_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField2_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField3_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField3_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField4_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField4_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField5_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField5_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField6_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField6_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField7_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField7_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField8_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField8_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField9_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField9_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField10_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField10_Visible"
        box.Visible = False
        Return box
    End Function

    ''' <summary>
    ''' AccountType, URL, Password, PasswordStrength, ExpiryDate and Notes follow the same pattern.
    ''' Every one of these checkboxes is server-only because none is rendered.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountType_Visible() As CheckBox
        Dim box As New CheckBox()
        AccountType_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "AccountType_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURL_Visible() As CheckBox
        Dim box As New CheckBox()
        URL_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "URL_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword_Visible() As CheckBox
        Dim box As New CheckBox()
        Password_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "Password_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrength_Visible() As CheckBox
        Dim box As New CheckBox()
        PasswordStrength_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PasswordStrength_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDate_Visible() As CheckBox
        Dim box As New CheckBox()
        ExpiryDate_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ExpiryDate_Visible"
        box.Visible = False
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotes_Visible() As CheckBox
        Dim box As New CheckBox()
        Notes_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "Notes_Visible"
        box.Visible = False
        Return box
    End Function

    ''' <summary>
    ''' Creates a text box whose Text starts as the literal "GenericField1", a default caption that
    ''' remains until server code assigns another value. Like the checkboxes, it is not rendered, so
    ''' the browser never sees or edits it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Label() As TextBox
        Dim box As New TextBox()
        GenericField1_Label = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField1_Label"
        box.Visible = False
        box.Text = "GenericField1"
        Return box
    End Function

    ''' <summary>
    ''' Each GenericField label box starts with its own field name as its Text. For example, box 2
    ''' holds "GenericField2" and box 10 holds "GenericField10".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Label() As TextBox
        Dim box As New TextBox()
        GenericField2_Label = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField2_Label"
        box.Visible = False
        box.Text = "GenericField2"
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Label() As TextBox
        Dim box As New TextBox()
        GenericField3_Label = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField3_Label"
        box.Visible = False
        box.Text = "GenericField3"
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Label() As TextBox
        Dim box As New TextBox()
        GenericField4_Label = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField4_Label"
        box.Visible = False
        box.Text = "GenericField4"
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Label() As TextBox
        Dim box As New TextBox()
        GenericField5_Label = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField5_Label"
        box.Visible = False
        box.Text = "GenericField5"
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_Label() As TextBox
        Dim box As New TextBox()
        GenericField6_Label = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField6_Label"
        box.Visible = False
        box.Text = "GenericField6"
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Label() As TextBox
        Dim box As New TextBox()
        GenericField7_Label = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField7_Label"
        box.Visible = False
        box.Text = "GenericField7"
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Label() As TextBox
        Dim box As New TextBox()
        GenericField8_Label = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField8_Label"
        box.Visible = False
        box.Text = "GenericField8"
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Label() As TextBox
        Dim box As New TextBox()
        GenericField9_Label = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField9_Label"
        box.Visible = False
        box.Text = "GenericField9"
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Label() As TextBox
        Dim box As New TextBox()
        GenericField10_Label = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField10_Label"
        box.Visible = False
        box.Text = "GenericField10"
        Return box
    End Function

    ''' <summary>
    ''' The field-type boxes start with empty Text rather than a caption, so a type that was never
    ''' assigned reads as an empty string. Server code must treat "" as the unassigned case.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1FieldType() As TextBox
        Dim box As New TextBox()
        GenericField1FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField1FieldType"
        box.Visible = False
        box.Text = ""
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2FieldType() As TextBox
        Dim box As New TextBox()
        GenericField2FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField2FieldType"
        box.Visible = False
        box.Text = ""
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3FieldType() As TextBox
        Dim box As New TextBox()
        GenericField3FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField3FieldType"
        box.Visible = False
        box.Text = ""
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4FieldType() As TextBox
        Dim box As New TextBox()
        GenericField4FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField4FieldType"
        box.Visible = False
        box.Text = ""
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5FieldType() As TextBox
        Dim box As New TextBox()
        GenericField5FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField5FieldType"
        box.Visible = False
        box.Text = ""
        Return box
    End Function

    ''' <summary>
    ''' Boxes 6 through 10 repeat this shape; only the field and ID change.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6FieldType() As TextBox
        Dim box As New TextBox()
        GenericField6FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField6FieldType"
        box.Visible = False
        box.Text = ""
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7FieldType() As TextBox
        Dim box As New TextBox()
        GenericField7FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField7FieldType"
        box.Visible = False
        box.Text = ""
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8FieldType() As TextBox
        Dim box As New TextBox()
        GenericField8FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField8FieldType"
        box.Visible = False
        box.Text = ""
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FieldType() As TextBox
        Dim box As New TextBox()
        GenericField9FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField9FieldType"
        box.Visible = False
        box.Text = ""
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10FieldType() As TextBox
        Dim box As New TextBox()
        GenericField10FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField10FieldType"
        box.Visible = False
        box.Text = ""
        Return box
    End Function

    ''' <summary>
    ''' PasswordAuditingFilter is another text box that is never rendered and starts empty. Its Text
    ''' can be read or set only by server code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordAuditingFilter() As TextBox
        Dim box As New TextBox()
        PasswordAuditingFilter = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PasswordAuditingFilter"
        box.Visible = False
        box.Text = ""
        Return box
    End Function

    ''' <summary>
    ''' Unlike the boxes above, this one leaves Visible at its default and is hidden with an inline
    ''' display:none style instead. It therefore renders as an input that client script can fill and
    ''' that posts back with the form, which the Visible=False boxes cannot do.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTheValue() As TextBox
        Dim box As New TextBox()
        TheValue = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "TheValue"
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return box
    End Function

    ''' <summary>
    ''' ObjectID uses the same display:none approach as TheValue, so client script can read and
    ''' write it and its value reaches the server on postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlObjectID() As TextBox
        Dim box As New TextBox()
        ObjectID = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ObjectID"
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return box
    End Function

    ''' <summary>
    ''' ObjectValue is hidden the same way, so it is rendered and submitted along with ObjectID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlObjectValue() As TextBox
        Dim box As New TextBox()
        ObjectValue = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ObjectValue"
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return box
    End Function

    ''' <summary>
    ''' PasswordID is the last rendered but hidden input. Setting Visible to False here instead
    ''' would stop it from reaching the browser and would break any client-side use of it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordID() As TextBox
        Dim box As New TextBox()
        PasswordID = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PasswordID"
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return box
    End Function
End Class
End Namespace
