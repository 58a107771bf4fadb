Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Binding handler for the account-type image of each RadGrid1 row. It reads ImageFileName
        ''' and AccountType from the row being bound and sets the picture and its hover title from
        ''' them.
        ''' </summary>
        Public Sub __DataBinding__control369(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As Image = CType(sender, Image)
            ' BindingContainer is the grid row the template was instantiated in. Its DataItem is a
            ' DataRowView from the DefaultView that BindPasswords binds, and DataBinder.Eval reads
            ' the fields from it. The binding handlers below fetch their row the same way.
            container = CType(target.BindingContainer, GridItem)
            ' An empty ImageFileName falls back to the spacer image. Otherwise the encoded file
            ' name is appended to the lookup folder, so "win.png" gives
            ' "~/images/LookupImages/win.png".
            target.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" + HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ImageFileName").ToString())), CultureInfo.CurrentCulture)
            ' The HTML-encoded account type becomes the image's title attribute, so the name still
            ' shows on hover when the text label is not rendered.
            CType(target, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "AccountType").ToString()), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the text that follows the account-type image. It has two static slots and one
        ''' bound slot, so it renders bound string 0 and then the line-break whitespace set in
        ''' static slot 1; slot 0 is left unset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control370() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(1, " " & vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control370
            Return literal
        End Function

        Public Sub __DataBind__control370(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            ' An empty AccountType writes a non-breaking space so the cell is not empty. Otherwise
            ' the encoded type is written, e.g. "Linux" renders as "Linux".
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "AccountType").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "AccountType").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("AccountType"))), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Template body of the AccountType column, run once per grid row. It adds the image and
        ''' then the literal as the cell's children and hands rendering to __Render__control368.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control368(ByVal parentControl As Control)
            Dim accountTypeImage As Image = __BuildControl__control369()
            Dim accountTypeLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = parentControl
            ' The order of these two AddParsedSubObject calls fixes the indexes the render method
            ' relies on: the image is Controls(0) and the literal is Controls(1). Swapping them
            ' would render the wrong control under the session check.
            parser.AddParsedSubObject(accountTypeImage)
            accountTypeLiteral = __BuildControl__control370()
            parser.AddParsedSubObject(accountTypeLiteral)
            ' With a render delegate set, the container renders through __Render__control368
            ' instead of its children in turn. That lets the method write its own whitespace and
            ' skip the literal.
            parentControl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control368))
        End Sub

        ''' <summary>
        ''' Writes the cell in this order: whitespace, the image, more whitespace, then the
        ''' account-type text, but only when the session condition below holds.
        ''' </summary>
        Private Sub __Render__control368(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
            writer.Write(vbCrLf & "                                            ")
            parameterContainer.Controls(0).RenderControl(writer)
            writer.Write(vbCrLf & "                                            ")
            ' Page_PreInit copies ShowAccountTypeLabel from the appSettings entry of the same name
            ' when the session has none. When it does not compare equal to True, only the image
            ' and its hover title convey the account type.
            If Session("ShowAccountTypeLabel") = True Then
                parameterContainer.Controls(1).RenderControl(writer)
            End If
        End Sub

        ''' <summary>
        ''' Defines RadGrid1's Account Type template column. ShowColumns looks up the UniqueName
        ''' "AccountType" to set visibility from AccountType_Visible, so the two names must stay the
        ''' same.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control367() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control368), Nothing)
            column.DataField = "AccountType"
            column.UniqueName = "AccountType"
            column.SortExpression = "AccountType"
            column.HeaderText = "Account Type"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            column.CurrentFilterFunction = GridKnownFunction.Contains
            ' Filtering is turned off for this column, so the Contains filter function and
            ' AutoPostBackOnFilter set above only matter if AllowFiltering is switched on.
            column.AllowFiltering = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control373() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
            literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control373
            Return literal
        End Function

        Public Sub __DataBind__control373(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            ' Bound slot 0 sits inside a single-quoted script argument in the href, so the URL
            ' goes through EncodeForScriptHref here rather than HtmlEncode.
            target.SetDataBoundString(0, Convert.ToString(EncodeForScriptHref(Eval("URL")), CultureInfo.CurrentCulture))
            ' An empty URL gives "none", which hides the anchor and its launch icon; any other URL
            ' gives "block". __DataBinding__control375 applies the opposite rule to the filler
            ' image.
            target.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Launch icon that sits inside the anchor, between the opening literal and the
        ''' "&lt;/a&gt;" literal that __BuildControl__control372 adds after it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control374() As Image
            Dim launchImage As New Image()
            launchImage.TemplateControl = Me
            launchImage.ApplyStyleSheetSkin(Me)
            launchImage.ID = "LaunchURLImage"
            launchImage.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            launchImage.ImageUrl = "/images/black-internet-16.png"
            CType(launchImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler launchImage.DataBinding, AddressOf __DataBinding__control374
            Return launchImage
        End Function

        Public Sub __DataBinding__control374(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As Image = CType(sender, Image)
            container = CType(target.BindingContainer, GridItem)
            ' The encoded URL becomes the icon's hover title, so the link target can be read
            ' without opening it.
            CType(target, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Spacer image that takes the link's place when a row has no URL.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control375() As Image
            Dim fillerImage As New Image()
            fillerImage.TemplateControl = Me
            fillerImage.ApplyStyleSheetSkin(Me)
            fillerImage.ID = "URLFiller"
            fillerImage.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            fillerImage.ImageUrl = "~/images/spacer.gif"
            CType(fillerImage, IAttributeAccessor).SetAttribute("title", "")
            AddHandler fillerImage.DataBinding, AddressOf __DataBinding__control375
            Return fillerImage
        End Function

        Public Sub __DataBinding__control375(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As Image = CType(sender, Image)
            container = CType(target.BindingContainer, GridItem)
            ' IIf yields the string "True" or "False", and CBool turns it into the Boolean that
            ' Visible needs. With URL "" the anchor is display:none and this filler shows. With
            ' any URL the anchor shows and the filler is not rendered.
            target.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "True", "False"))
        End Sub

        ''' <summary>
        ''' Template body of URLColumn. Children are appended in render order: opening anchor,
        ''' launch icon, closing "&lt;/a&gt;", filler image, trailing whitespace. Unlike the
        ''' AccountType template it sets no render delegate, so the children simply render in that
        ''' order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control372(ByVal parentControl As Control)
            Dim linkLiteral As DataBoundLiteralControl = __BuildControl__control373()
            Dim launchImage, fillerImage As Image
            Dim parser As IParserAccessor = parentControl
            parser.AddParsedSubObject(linkLiteral)
            launchImage = __BuildControl__control374()
            parser.AddParsedSubObject(launchImage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        "))
            fillerImage = __BuildControl__control375()
            parser.AddParsedSubObject(fillerImage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        End Sub

        ''' <summary>
        ''' ShowColumns sets only URLColumn2 from URL_Visible and never looks up "URLColumn", so
        ''' this icon column keeps the Visible = False given here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control371() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control372), Nothing)
            column.UniqueName = "URLColumn"
            column.DataField = "URL"
            column.SortExpression = "URL"
            column.HeaderText = "URL"
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            column.AutoPostBackOnFilter = True
            column.CurrentFilterFunction = GridKnownFunction.Contains
            column.Visible = False
            Return column
        End Function

        ''' <summary>
        ''' Builds the whole URLColumn2 cell as one literal. Bound 0 is the script-encoded URL
        ''' inside the href, bound 1 is the link text, and static 2 closes the anchor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control378() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"" style=""word-break:break-all;"">" & vbCrLf & "                                                ")
            literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control378
            Return literal
        End Function

        Public Sub __DataBind__control378(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(EncodeForScriptHref(Eval("URL")), CultureInfo.CurrentCulture))
            ' An empty URL gives a non-breaking space as the link text. Otherwise the link shows
            ' the HTML-encoded URL.
            target.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("URL"))), CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control377(ByVal parentControl As Control)
            Dim linkLiteral As DataBoundLiteralControl = __BuildControl__control378()
            Dim parser As IParserAccessor = parentControl
            parser.AddParsedSubObject(linkLiteral)
        End Sub

        ''' <summary>
        ''' URLColumn2 is the URL column that ShowColumns shows or hides from URL_Visible. It starts
        ''' hidden here, and Page_Load calls ShowColumns on each request before binding.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control376() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control377), Nothing)
            column.UniqueName = "URLColumn2"
            column.DataField = "URL"
            column.SortExpression = "URL"
            column.HeaderText = "URL"
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            column.AutoPostBackOnFilter = True
            column.CurrentFilterFunction = GridKnownFunction.Contains
            column.Visible = False
            Return column
        End Function

        ''' <summary>
        ''' With one bound slot and no static ones, the literal is just the masked password. That is
        ''' "********" for any non-empty password and empty text for an empty one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control383() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control383
            Return literal
        End Function

        Public Sub __DataBind__control383(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(MaskPassword(CStr(Eval("Password"))), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' The link that shows the masked password in the Password column. Its OnClientClick passes
        ''' the link's id and current inner HTML to initiateShowHidePassword and returns false, so
        ''' the click causes no postback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control382() As LinkButton
            Dim maskedButton As New LinkButton()
            maskedButton.ApplyStyleSheetSkin(Me)
            maskedButton.ID = "MaskedPasswordButton"
            maskedButton.CssClass = "wordwrap"
            maskedButton.ToolTip = "Click to Show or Hide Password"
            maskedButton.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            CType(maskedButton, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim maskedLiteral As DataBoundLiteralControl = __BuildControl__control383()
            Dim parser As IParserAccessor = maskedButton
            parser.AddParsedSubObject(maskedLiteral)
            AddHandler maskedButton.DataBinding, AddressOf __DataBinding__control382
            Return maskedButton
        End Function

        Public Sub __DataBinding__control382(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As LinkButton = CType(sender, LinkButton)
            container = CType(target.BindingContainer, GridItem)
            ' hiddenValues holds seven fields joined by "¿": PasswordID, encoded Title, an empty
            ' slot, the masked password, the strength name, encoded UserName and encoded
            ' Description. A stored PasswordStrength of "75" gives level 75 \ 20 = 3, which names
            ' "Strong".
            CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(CStr(Eval("Password"))), GetPasswordStrengthText(Eval("PasswordStrength").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the copy-to-clipboard div. Bound 0 goes into the id attribute and bound 1 into
        ''' commandargument, while clipValue is written empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control384() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.SetStaticString(0, vbCrLf & "                                                <div class=""multiple"" id=""")
            literal.SetStaticString(1, """ clipValue="""" commandargument=""")
            literal.SetStaticString(2, """ title=""Copy password to clipboard"">")
            AddHandler literal.DataBinding, AddressOf __DataBind__control384
            Return literal
        End Function

        Public Sub __DataBind__control384(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            ' The id holds the password run through Crypto.XOREncryption with the fixed key given
            ' here. Each UTF-8 byte becomes two hex digits, so an eight-character ASCII password
            ' yields a sixteen-character id.
            target.SetDataBoundString(0, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", CStr(Eval("Password"))), CultureInfo.CurrentCulture))
            ' commandargument carries five "¿"-joined fields: the literal "Password", encoded
            ' Title, encoded Description, PasswordID and encoded UserName.
            target.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Container for the masked link and copy div used when no access reason is asked for.
        ''' __DataBinding__control381 sets its visibility per row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control381() As HtmlGenericControl
            Dim reasonDiv As New HtmlGenericControl("div")
            reasonDiv.TemplateControl = Me
            reasonDiv.ID = "ProvideAccessReasonFalseDiv"
            CType(reasonDiv, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim maskedButton As LinkButton
            Dim copyLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = reasonDiv
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            maskedButton = __BuildControl__control382()
            parser.AddParsedSubObject(maskedButton)
            copyLiteral = __BuildControl__control384()
            parser.AddParsedSubObject(copyLiteral)
            AddHandler reasonDiv.DataBinding, AddressOf __DataBinding__control381
            Return reasonDiv
        End Function

        Public Sub __DataBinding__control381(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As HtmlGenericControl = CType(sender, HtmlGenericControl)
            container = CType(target.BindingContainer, GridItem)
            ' Visible only when Session("ProvideAccessReason") is not "True". The value "True"
            ' picks the string "False", which CBool turns into False; any other value, such as
            ' "False", shows the div.
            target.Visible = CBool(IIf(Session("ProvideAccessReason") = "True", "False", "True"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control387() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control387
            Return literal
        End Function

        Public Sub __DataBind__control387(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(MaskPassword(CStr(Eval("Password"))), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Same masked link as MaskedPasswordButton, but with its own ID and a click that calls
        ''' ProvideAccessReason with 'View'. It returns false, so no postback happens.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control386() As LinkButton
            Dim maskedButton As New LinkButton()
            maskedButton.ApplyStyleSheetSkin(Me)
            maskedButton.ID = "MaskedPasswordButton2"
            maskedButton.CssClass = "wordwrap"
            maskedButton.ToolTip = "Click to Show or Hide Password"
            maskedButton.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
            CType(maskedButton, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim maskedLiteral As DataBoundLiteralControl = __BuildControl__control387()
            Dim parser As IParserAccessor = maskedButton
            parser.AddParsedSubObject(maskedLiteral)
            AddHandler maskedButton.DataBinding, AddressOf __DataBinding__control386
            Return maskedButton
        End Function

        Public Sub __DataBinding__control386(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As LinkButton = CType(sender, LinkButton)
            container = CType(target.BindingContainer, GridItem)
            ' Fills hiddenValues with the same seven fields, in the same order, as
            ' MaskedPasswordButton, so the page's script can read either link the same way.
            CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(CStr(Eval("Password"))), GetPasswordStrengthText(Eval("PasswordStrength").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Copy div of the access-reason variant. Its id is the encoded PasswordID instead of the
        ''' XOR-encoded password, and its click runs ProvideAccessReason with 'Copy' and returns
        ''' false.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control388() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.SetStaticString(0, vbCrLf & "                                                <div class=""multiple2"" id=""")
            literal.SetStaticString(1, """ hiddenValues=""")
            literal.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;"">")
            AddHandler literal.DataBinding, AddressOf __DataBind__control388
            Return literal
        End Function

        Public Sub __DataBind__control388(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Eval("PasswordID")), CultureInfo.CurrentCulture))
            ' hiddenValues takes the same five "¿"-joined fields that the other copy div puts in
            ' commandargument.
            target.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Counterpart of ProvideAccessReasonFalseDiv, holding MaskedPasswordButton2 and the
        ''' multiple2 copy div. __DataBinding__control385 is attached to decide its visibility per
        ''' row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control385() As HtmlGenericControl
            Dim reasonDiv As New HtmlGenericControl("div")
            reasonDiv.TemplateControl = Me
            reasonDiv.ID = "ProvideAccessReasonTrueDiv"
            CType(reasonDiv, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim maskedButton As LinkButton
            Dim copyLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = reasonDiv
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            maskedButton = __BuildControl__control386()
            parser.AddParsedSubObject(maskedButton)
            copyLiteral = __BuildControl__control388()
            parser.AddParsedSubObject(copyLiteral)
            AddHandler reasonDiv.DataBinding, AddressOf __DataBinding__control385
            Return reasonDiv
        End Function

    End Class
End Namespace
