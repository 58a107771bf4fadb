' Builds the server control tree for a page that shows stored passwords. The tree is a document
' shell, a head, and a form that holds the Telerik script, filter and ajax managers plus an outer
' container. FrameworkInitialize drives the whole build: it points the page at its shared string
' resource, then calls __BuildControlTree, which builds form1, which builds outerPageContainer,
' which calls one builder per child in the order the children must render. Each builder creates a
' control, stores it in the page field of the same name so page code can reach it, and returns it
' to its parent. Literal controls placed between children carry the markup's whitespace and
' comments, so the rendered HTML keeps the page layout.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Shared by every instance of this page type and passed to SetStringResourcePointer in
        ''' FrameworkInitialize; resource-based literals such as the one added in outerPageContainer
        ''' read their text from it.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Shared across all instances and handed to AddWrappedFileDependencies on each
        ''' FrameworkInitialize call; nothing in this class assigns it.
        ''' </summary>
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' Builds a text box that is present in the form but hidden in the browser. Its value still
        ''' posts back with the form, so client script and server code can exchange data through it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlgraphStyle() As TextBox
            Dim control As New TextBox()
            ' The page field is set before any configuration, so it and the control tree always
            ' refer to the same instance.
            graphStyle = control
            ' The stylesheet skin is applied first so that the ID and attribute set below override
            ' anything the skin supplies.
            control.ApplyStyleSheetSkin(Me)
            control.ID = "graphStyle"
            ' The style goes through IAttributeAccessor, so it is written as a literal inline
            ' attribute rather than a Style property; display: none hides the box but leaves it in
            ' the DOM.
            CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return control
        End Function

        ''' <summary>
        ''' Builds a hidden Export link button that posts back to the server. Validators are skipped
        ''' on click, and a client script check runs before the postback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlExportButton() As LinkButton
            Dim control As New LinkButton()
            ExportButton = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "ExportButton"
            ' With CausesValidation off, any validators on the page do not block this postback.
            control.CausesValidation = False
            ' The browser runs ShowReportLoading first; the postback goes ahead unless that
            ' function returns false.
            control.OnClientClick = "return ShowReportLoading();"
            CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim parser As IParserAccessor = control
            ' On a LinkButton, a parsed literal child becomes the button's Text, so the link
            ' renders with the caption Export.
            parser.AddParsedSubObject(New LiteralControl("Export"))
            Return control
        End Function

        ''' <summary>
        ''' Built the same way as ExportButton (hidden, no validation, ShowReportLoading before
        ''' postback, caption Export); only the ID and the page field differ.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlExportPasswordStrengthButton() As LinkButton
            Dim control As New LinkButton()
            ExportPasswordStrengthButton = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "ExportPasswordStrengthButton"
            control.CausesValidation = False
            control.OnClientClick = "return ShowReportLoading();"
            CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim parser As IParserAccessor = control
            parser.AddParsedSubObject(New LiteralControl("Export"))
            Return control
        End Function

        ''' <summary>
        ''' Built the same way as ExportButton, with its own ID and page field, so a server-side
        ''' click handler can tell the two export requests apart.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlExportHistoryButton() As LinkButton
            Dim control As New LinkButton()
            ExportHistoryButton = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "ExportHistoryButton"
            control.CausesValidation = False
            control.OnClientClick = "return ShowReportLoading();"
            CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim parser As IParserAccessor = control
            parser.AddParsedSubObject(New LiteralControl("Export"))
            Return control
        End Function

        ''' <summary>
        ''' Built the same way as the other export link buttons: hidden, no validation,
        ''' ShowReportLoading before postback, caption Export.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlExportPermissionsButton() As LinkButton
            Dim control As New LinkButton()
            ExportPermissionsButton = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "ExportPermissionsButton"
            control.CausesValidation = False
            control.OnClientClick = "return ShowReportLoading();"
            CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim parser As IParserAccessor = control
            parser.AddParsedSubObject(New LiteralControl("Export"))
            Return control
        End Function

        ''' <summary>
        ''' Built the same way as the other export link buttons; like them, it has no Click handler
        ''' attached here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlEnumeratedPermissionsButton() As LinkButton
            Dim control As New LinkButton()
            EnumeratedPermissionsButton = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "EnumeratedPermissionsButton"
            control.CausesValidation = False
            control.OnClientClick = "return ShowReportLoading();"
            CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim parser As IParserAccessor = control
            parser.AddParsedSubObject(New LiteralControl("Export"))
            Return control
        End Function

        ''' <summary>
        ''' Builds a hidden link button with no caption and no client-side check. Clicking it posts
        ''' back straight away without validation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlOneTimeAccessButton() As LinkButton
            Dim control As New LinkButton()
            OneTimeAccessButton = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "OneTimeAccessButton"
            control.CausesValidation = False
            CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return control
        End Function

        ''' <summary>
        ''' Built the same way as OneTimeAccessButton: hidden, no caption, no validation and no
        ''' client script before the postback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlGetValueButton() As LinkButton
            Dim control As New LinkButton()
            GetValueButton = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "GetValueButton"
            control.CausesValidation = False
            CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return control
        End Function

        ''' <summary>
        ''' Builds a hidden input whose value travels with each postback. Unlike the text boxes, it
        ''' takes no skin.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlhiddenPasswordField() As HtmlInputHidden
            Dim control As New HtmlInputHidden()
            hiddenPasswordField = control
            control.ID = "hiddenPasswordField"
            CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
            Return control
        End Function

        ''' <summary>
        ''' Builds an anchor whose server click runs AddAuditEvent on the page. Because a
        ''' ServerClick handler is attached, the anchor renders a postback reference as its href.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlAddAuditLink() As HtmlAnchor
            Dim control As New HtmlAnchor()
            AddAuditLink = control
            control.ID = "AddAuditLink"
            ' With a ServerClick handler attached, HtmlAnchor writes its own postback href at
            ' render time, so this value does not decide where the click goes.
            control.HRef = "#"
            AddHandler control.ServerClick, AddressOf AddAuditEvent
            Return control
        End Function

        ''' <summary>
        ''' Builds the outer div and fills it in a fixed order: the main panel, a code block, then a
        ''' run of hidden check boxes, label and field-type text boxes, value and ID boxes, export
        ''' and action link buttons, the hidden password field and the audit link. View state is
        ''' matched to children by their position, so reordering these additions can misapply state
        ''' saved on an earlier request.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlouterPageContainer() As HtmlGenericControl
            Dim control As New HtmlGenericControl("div")
            outerPageContainer = control
            control.ID = "outerPageContainer"
            ' The class and style are written as plain attributes; the div stretches to fill its
            ' parent.
            CType(control, IAttributeAccessor).SetAttribute("class", "outerPageContainer")
            CType(control, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
            ' These locals only carry each built child from its builder to AddParsedSubObject; the
            ' page fields set inside each builder are what the rest of the page uses.
            Dim mainPanelControl As Telerik.Web.UI.RadAjaxPanel
            Dim genericField6VisibleCheck, genericField7VisibleCheck, genericField8VisibleCheck, genericField9VisibleCheck, genericField10VisibleCheck, accountTypeVisibleCheck, urlVisibleCheck, passwordVisibleCheck, passwordStrengthVisibleCheck, expiryDateVisibleCheck As CheckBox
            Dim codeBlock4 As Telerik.Web.UI.RadCodeBlock
            Dim notesVisibleCheck As CheckBox
            Dim genericField1LabelBox, genericField2LabelBox, genericField3LabelBox, genericField4LabelBox, genericField5LabelBox, genericField6LabelBox, genericField7LabelBox, genericField8LabelBox, genericField9LabelBox As TextBox
            Dim userNameVisibleCheck As CheckBox
            Dim genericField10LabelBox, genericField1FieldTypeBox, genericField2FieldTypeBox, genericField3FieldTypeBox, genericField4FieldTypeBox, genericField5FieldTypeBox, genericField6FieldTypeBox, genericField7FieldTypeBox, genericField8FieldTypeBox, genericField9FieldTypeBox As TextBox
            Dim descriptionVisibleCheck As CheckBox
            Dim genericField10FieldTypeBox, passwordAuditingFilterBox, theValueBox, objectIdBox, objectValueBox, passwordIdBox, graphStyleBox As TextBox
            Dim exportLink, exportPasswordStrengthLink, exportHistoryLink As LinkButton
            Dim genericField1VisibleCheck As CheckBox
            Dim exportPermissionsLink, enumeratedPermissionsLink, oneTimeAccessLink, getValueLink As LinkButton
            Dim hiddenPasswordInput As HtmlInputHidden
            Dim addAuditAnchor As HtmlAnchor
            Dim genericField2VisibleCheck, genericField3VisibleCheck, genericField4VisibleCheck, genericField5VisibleCheck As CheckBox
            Dim parser As IParserAccessor = control
            ' Whitespace literals keep the rendered HTML spacing the same as the markup. They also
            ' take positions among the children, which counts when controls are found by index.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            ' The main panel is added first, so it renders before every hidden field below it.
            mainPanelControl = __BuildControlMainPanel()
            parser.AddParsedSubObject(mainPanelControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf))
            codeBlock4 = __BuildControlRadCodeBlock4()
            parser.AddParsedSubObject(codeBlock4)
            ' From here on, each hidden control is followed by a whitespace literal, so controls
            ' and literals alternate in the child list.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "         <!-- Beginning Hidden Fields -->" & vbCrLf & vbCrLf & "        "))
            userNameVisibleCheck = __BuildControlUserName_Visible()
            parser.AddParsedSubObject(userNameVisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            descriptionVisibleCheck = __BuildControlDescription_Visible()
            parser.AddParsedSubObject(descriptionVisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField1VisibleCheck = __BuildControlGenericField1_Visible()
            parser.AddParsedSubObject(genericField1VisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField2VisibleCheck = __BuildControlGenericField2_Visible()
            parser.AddParsedSubObject(genericField2VisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField3VisibleCheck = __BuildControlGenericField3_Visible()
            parser.AddParsedSubObject(genericField3VisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField4VisibleCheck = __BuildControlGenericField4_Visible()
            parser.AddParsedSubObject(genericField4VisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField5VisibleCheck = __BuildControlGenericField5_Visible()
            parser.AddParsedSubObject(genericField5VisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField6VisibleCheck = __BuildControlGenericField6_Visible()
            parser.AddParsedSubObject(genericField6VisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField7VisibleCheck = __BuildControlGenericField7_Visible()
            parser.AddParsedSubObject(genericField7VisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField8VisibleCheck = __BuildControlGenericField8_Visible()
            parser.AddParsedSubObject(genericField8VisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField9VisibleCheck = __BuildControlGenericField9_Visible()
            parser.AddParsedSubObject(genericField9VisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField10VisibleCheck = __BuildControlGenericField10_Visible()
            parser.AddParsedSubObject(genericField10VisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            accountTypeVisibleCheck = __BuildControlAccountType_Visible()
            parser.AddParsedSubObject(accountTypeVisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            urlVisibleCheck = __BuildControlURL_Visible()
            parser.AddParsedSubObject(urlVisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            passwordVisibleCheck = __BuildControlPassword_Visible()
            parser.AddParsedSubObject(passwordVisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            passwordStrengthVisibleCheck = __BuildControlPasswordStrength_Visible()
            parser.AddParsedSubObject(passwordStrengthVisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            expiryDateVisibleCheck = __BuildControlExpiryDate_Visible()
            parser.AddParsedSubObject(expiryDateVisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            notesVisibleCheck = __BuildControlNotes_Visible()
            parser.AddParsedSubObject(notesVisibleCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            ' The ten label text boxes come after all the visibility check boxes and before the
            ' ten field-type boxes; this order sets their place in the rendered form.
            genericField1LabelBox = __BuildControlGenericField1_Label()
            parser.AddParsedSubObject(genericField1LabelBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField2LabelBox = __BuildControlGenericField2_Label()
            parser.AddParsedSubObject(genericField2LabelBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField3LabelBox = __BuildControlGenericField3_Label()
            parser.AddParsedSubObject(genericField3LabelBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField4LabelBox = __BuildControlGenericField4_Label()
            parser.AddParsedSubObject(genericField4LabelBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField5LabelBox = __BuildControlGenericField5_Label()
            parser.AddParsedSubObject(genericField5LabelBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField6LabelBox = __BuildControlGenericField6_Label()
            parser.AddParsedSubObject(genericField6LabelBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField7LabelBox = __BuildControlGenericField7_Label()
            parser.AddParsedSubObject(genericField7LabelBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField8LabelBox = __BuildControlGenericField8_Label()
            parser.AddParsedSubObject(genericField8LabelBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField9LabelBox = __BuildControlGenericField9_Label()
            parser.AddParsedSubObject(genericField9LabelBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField10LabelBox = __BuildControlGenericField10_Label()
            parser.AddParsedSubObject(genericField10LabelBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField1FieldTypeBox = __BuildControlGenericField1FieldType()
            parser.AddParsedSubObject(genericField1FieldTypeBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField2FieldTypeBox = __BuildControlGenericField2FieldType()
            parser.AddParsedSubObject(genericField2FieldTypeBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField3FieldTypeBox = __BuildControlGenericField3FieldType()
            parser.AddParsedSubObject(genericField3FieldTypeBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField4FieldTypeBox = __BuildControlGenericField4FieldType()
            parser.AddParsedSubObject(genericField4FieldTypeBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField5FieldTypeBox = __BuildControlGenericField5FieldType()
            parser.AddParsedSubObject(genericField5FieldTypeBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField6FieldTypeBox = __BuildControlGenericField6FieldType()
            parser.AddParsedSubObject(genericField6FieldTypeBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField7FieldTypeBox = __BuildControlGenericField7FieldType()
            parser.AddParsedSubObject(genericField7FieldTypeBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField8FieldTypeBox = __BuildControlGenericField8FieldType()
            parser.AddParsedSubObject(genericField8FieldTypeBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField9FieldTypeBox = __BuildControlGenericField9FieldType()
            parser.AddParsedSubObject(genericField9FieldTypeBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            genericField10FieldTypeBox = __BuildControlGenericField10FieldType()
            parser.AddParsedSubObject(genericField10FieldTypeBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            ' The filter, value, object and password ID boxes come next and, like the boxes above,
            ' hold values that post back with the form.
            passwordAuditingFilterBox = __BuildControlPasswordAuditingFilter()
            parser.AddParsedSubObject(passwordAuditingFilterBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            theValueBox = __BuildControlTheValue()
            parser.AddParsedSubObject(theValueBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            objectIdBox = __BuildControlObjectID()
            parser.AddParsedSubObject(objectIdBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            objectValueBox = __BuildControlObjectValue()
            parser.AddParsedSubObject(objectValueBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            passwordIdBox = __BuildControlPasswordID()
            parser.AddParsedSubObject(passwordIdBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            ' graphStyle is built by the builder at the top of this class, which also sets the
            ' page field of the same name.
            graphStyleBox = __BuildControlgraphStyle()
            parser.AddParsedSubObject(graphStyleBox)
            ' Instead of an inline string, this literal takes a span of markup from the string
            ' resource set in FrameworkInitialize; the trailing flag is passed straight to the
            ' framework.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35004, 292, True))
            ' The five export buttons are added next to each other; each one shows the same Export
            ' caption, so they are told apart only by ID.
            exportLink = __BuildControlExportButton()
            parser.AddParsedSubObject(exportLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            exportPasswordStrengthLink = __BuildControlExportPasswordStrengthButton()
            parser.AddParsedSubObject(exportPasswordStrengthLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            exportHistoryLink = __BuildControlExportHistoryButton()
            parser.AddParsedSubObject(exportHistoryLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            exportPermissionsLink = __BuildControlExportPermissionsButton()
            parser.AddParsedSubObject(exportPermissionsLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            enumeratedPermissionsLink = __BuildControlEnumeratedPermissionsButton()
            parser.AddParsedSubObject(enumeratedPermissionsLink)
            ' These separators start with extra spaces, so the markup between the permission,
            ' one-time and value buttons keeps its own indentation.
            parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "        "))
            oneTimeAccessLink = __BuildControlOneTimeAccessButton()
            parser.AddParsedSubObject(oneTimeAccessLink)
            parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "        "))
            getValueLink = __BuildControlGetValueButton()
            parser.AddParsedSubObject(getValueLink)
            parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "        "))
            hiddenPasswordInput = __BuildControlhiddenPasswordField()
            parser.AddParsedSubObject(hiddenPasswordInput)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            ' The audit anchor is the last interactive child, so it renders at the end of the
            ' container.
            addAuditAnchor = __BuildControlAddAuditLink()
            parser.AddParsedSubObject(addAuditAnchor)
            ' The closing literal ends the container's content, so the div's end tag follows this
            ' whitespace.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "    "))
            Return control
        End Function

        ''' <summary>
        ''' Builds the page's single server form and adds the script manager, the filter, the ajax
        ''' manager and the outer container, in that order. The script manager comes before the
        ''' Telerik controls that depend on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlform1() As HtmlForm
            Dim control As New HtmlForm()
            form1 = control
            control.ID = "form1"
            ' The ID and the Name are both set, so the rendered form has matching id and name
            ' attributes.
            control.Name = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim filter As Telerik.Web.UI.RadFilter
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim pageContainer As HtmlGenericControl
            Dim parser As IParserAccessor = control
            parser.AddParsedSubObject(New LiteralControl("    " & vbCrLf & "    "))
            ' RadScriptManager is built and added first, so it is in the tree before the filter
            ' and ajax controls that register scripts through it.
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            filter = __BuildControlRadFilter1()
            parser.AddParsedSubObject(filter)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- onRequestStart Client Event is required to cancel the ajax request when the Export option is selected -->" & vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            ' The whole visible page, including every hidden field, sits inside this container, so
            ' it all posts back as part of form1.
            pageContainer = __BuildControlouterPageContainer()
            parser.AddParsedSubObject(pageContainer)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return control
        End Function

        ''' <summary>
        ''' Fills the page itself: settings first, then culture, then the doctype and html opening
        ''' text, the head, the body opening tag, the form, and the closing tags as literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_viewpasswords_aspx)
            ' Always encrypts the view state for this page, whatever the site default is.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' The culture is set before any child is built, so controls created below see the
            ' page's culture from the start.
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            ' The doctype and the opening html tag are literal text, so the head control is the
            ' first server control in the page's child list.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html>" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            ' The body tag is plain text, so its id and class cannot be reached from server code.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body id=""body"" class=""PageBackground"">" & vbCrLf & "    "))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        ''' <summary>
        ''' Called by the framework before the page lifecycle starts. The order matters: the string
        ''' resource pointer must be set before __BuildControlTree, because the resource-based
        ''' literal in outerPageContainer reads from it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            ' The base initialization runs first, so base-class setup is in place before controls
            ' are added.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' The file dependencies are registered after the tree is built, using the shared
            ' field.
            AddWrappedFileDependencies(__fileDependencies)
            ' Sets the request validation mode for the page after the tree is built.
            Me.ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
        End Sub

        ''' <summary>
        ''' Returns a fixed hash that the framework uses to check posted view state against this
        ''' page type. Changing it makes view state from pages already rendered fail validation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 2060296520
        End Function

        ''' <summary>
        ''' Forwards to the base handler, which runs the whole page lifecycle, including
        ''' FrameworkInitialize, for this request.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
