Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds the header area of a password-list page as server controls: a search text box with a
    ''' loading image and search, erase and help icons, a title that shows the current list name
    ''' from session state, a hidden API details block, a row of list attributes with guide and
    ''' strength-policy links, action links, and entries for a grid-layout drop-down. Most builder
    ''' methods create one control, store it in the page field of the same name, apply the page
    ''' theme's skin, set properties and return it. Container builders call the builders of their
    ''' children and append them with AddParsedSubObject in the order they should render,
    ''' interleaved with literal whitespace or raw HTML. Because of this, the order of the
    ''' AddParsedSubObject calls is the rendered order, and calling a builder again replaces its
    ''' field with a fresh instance. The five RadComboBoxItem builders set no ID and no field, so
    ''' those items are reachable only through their return values.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadComboBox1() As Global.Telerik.Web.UI.RadTextBox
        Dim __ctrl As New Global.Telerik.Web.UI.RadTextBox()
        ' The field is assigned before any property is set, so other page code reaches this very
        ' instance through RadComboBox1.
        RadComboBox1 = __ctrl
        ' The skin is applied before the explicit settings below, so each value set afterwards
        ' overrides whatever the theme's skin supplies for that property.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadComboBox1"
        ' The 360 px width pairs with the left: 362px offsets of LoadingAnimation and
        ' SearchButton. If the box starts at the left edge of the same positioned container, those
        ' icons sit 2 px past its right edge.
        __ctrl.Width = New Unit(360.0R, UnitType.Pixel)
        ' Written through IAttributeAccessor, Filter goes into the control's attribute collection
        ' as the plain string "Contains" rather than through a typed property.
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("Filter", "Contains")
        __ctrl.Skin = "Metro"
        ' With AutoPostBack on, a changed value submits the page. The client handler named below
        ' runs in the browser on the same change.
        __ctrl.AutoPostBack = True
        ' This is a JavaScript function name resolved only in the browser, so renaming the script
        ' function means changing this string too.
        __ctrl.ClientEvents.OnValueChanged = "showHideLoadingAnimation"
        ' The S suffix makes 0 a Short literal, which matches the type of TabIndex.
        __ctrl.TabIndex = 0S
        __ctrl.Height = New Unit(24.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLoadingAnimation() As Image
        Dim __ctrl As New Image()
        LoadingAnimation = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LoadingAnimation"
        __ctrl.BorderStyle = BorderStyle.None
        __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/loading.gif"
        ' display: none keeps the spinner hidden until script changes the style. It shares left
        ' 362px with SearchButton, so the two occupy the same spot, with the spinner 1 px lower
        ' (25 px against 24 px).
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute; top: 25px; left: 362px; display: none;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton() As ImageButton
        Dim __ctrl As New ImageButton()
        SearchButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SearchButton"
        __ctrl.BorderStyle = BorderStyle.None
        __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/black-search-16.png"
        ' Same horizontal offset as LoadingAnimation, so the search icon and the spinner overlap
        ' when both are visible.
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute; top: 24px; left: 362px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEraseButton() As ImageButton
        Dim __ctrl As New ImageButton()
        EraseButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EraseButton"
        __ctrl.BorderStyle = BorderStyle.None
        __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/black-clean-16.png"
        __ctrl.ToolTip = "Click to clear the search textbox"
        ' The negative left margin of 40 px pulls the erase icon back over the right part of the
        ' text box. !important keeps other style rules from overriding that margin.
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 4px; position: absolute; margin-left: -40px !important;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImg1() As ImageButton
        Dim __ctrl As New ImageButton()
        Img1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Img1"
        ' The image path is a raw attribute written as given. Unlike the ~/ URLs passed to
        ' ImageUrl elsewhere, it is not resolved against the application root, so it must be valid
        ' from the site root.
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")
        ' return false cancels the button's default submit, so clicking only opens the help and
        ' never posts back.
        __ctrl.OnClientClick = "openSearchHelp(); return false;"
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("alt", "")
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; margin-bottom: -2px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlScreenOptionsIcon() As HtmlImage
        Dim __ctrl As New HtmlImage()
        ScreenOptionsIcon = __ctrl
        __ctrl.ID = "ScreenOptionsIcon"
        __ctrl.Src = "/images/black-screen-options-16.png"
        __ctrl.Alt = ""
        ' Inline sizing shrinks the icon to 14 px square, and the -1 px bottom margin lowers it
        ' slightly to line up with the link text.
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; border-style: none; padding-right: 3px; margin-bottom: -1px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton2() As LinkButton
        Dim __ctrl As New LinkButton()
        LinkButton2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton2"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        ' return false stops the link's postback; the screen options are opened purely
        ' client-side.
        __ctrl.OnClientClick = "OpenScreenOptions(); return false;"
        ' The icon is added before the text literal, so it renders to the left of "Screen Options"
        ' inside the link.
        Dim icon As HtmlImage = __BuildControlScreenOptionsIcon()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(icon)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            Screen Options" & vbCrLf & "                        "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListImage() As Image
        Dim __ctrl As New Image()
        PasswordListImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListImage"
        ' Baseline alignment keeps the list image level with the list name text that
        ' __RenderPasswordListTitle writes after it.
        __ctrl.ImageAlign = ImageAlign.Baseline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListTitle() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        PasswordListTitle = __ctrl
        __ctrl.ID = "PasswordListTitle"
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "title")
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left; padding-right: 10px; white-space: nowrap;")
        Dim listImage As Image = __BuildControlPasswordListImage()
        Dim parser As IParserAccessor = __ctrl
        ' The list image must stay the first child, because __RenderPasswordListTitle renders
        ' Controls(0) by position.
        parser.AddParsedSubObject(listImage)
        ' The render delegate replaces normal child rendering. Only what __RenderPasswordListTitle
        ' writes appears inside this div, and any other child added here would not render.
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderPasswordListTitle))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes indentation, the div's first child (the list image), two non-breaking spaces, then
    ''' the session value "PasswordList" as text. CStr converts a non-string session value to its
    ''' text form, and it throws if the value cannot be converted.
    ''' </summary>
    Private Sub __RenderPasswordListTitle(__w As HtmlTextWriter, parameterContainer As Control)
        __w.Write(vbCrLf & "                                    ")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write("&nbsp;&nbsp;")
        ' HtmlEncode escapes markup characters in the list name, so a name such as A<b> shows
        ' those characters instead of being parsed as a tag.
        __w.Write(Server.HtmlEncode(CStr(Session("PasswordList"))))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlClearFilterButton2() As LinkButton
        Dim __ctrl As New LinkButton()
        ClearFilterButton2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ClearFilterButton2"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        ' There is no return false after HideClearFilterButton2, so the client hides the link and
        ' the click still posts back.
        __ctrl.OnClientClick = "HideClearFilterButton2();"
        ' display: none keeps the link hidden on first render; client script must change the style
        ' to reveal it.
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "font-size: 14px; display: none;")
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl("Clear Filter"))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListIDLabel() As Label
        Dim __ctrl As New Label()
        PasswordListIDLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListIDLabel"
        ' FromArgb(255, 51, 51) gives red 255, green 51 and blue 51, a light red (#FF3333). APIKey
        ' below uses the same color.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        ' The font size is built from a pixel Unit, so it is a fixed 14 px rather than a relative
        ' size.
        __ctrl.Font.Size = New FontUnit(New Unit(14.0R, UnitType.Pixel))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAPIKey() As Label
        Dim __ctrl As New Label()
        APIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIKey"
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        __ctrl.Font.Size = New FontUnit(New Unit(14.0R, UnitType.Pixel))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAPIInformation() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        APIInformation = __ctrl
        __ctrl.ID = "APIInformation"
        ' Visible False means the div and both labels inside it are left out of the HTML entirely.
        ' Only server code setting Visible to True can show them; client script cannot.
        __ctrl.Visible = False
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 13px; white-space: nowrap;")
        Dim idLabel As Label
        Dim keyLabel As Label
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        idLabel = __BuildControlPasswordListIDLabel()
        parser.AddParsedSubObject(idLabel)
        ' A non-breaking space separates the list ID from the key so the two values never run
        ' together.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                    "))
        keyLabel = __BuildControlAPIKey()
        parser.AddParsedSubObject(keyLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFavoritePasswordList() As CheckBox
        Dim __ctrl As New CheckBox()
        FavoritePasswordList = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FavoritePasswordList"
        __ctrl.Text = "Favorite"
        __ctrl.CausesValidation = False
        ' Toggling the box posts back at once. CausesValidation False keeps page validators from
        ' blocking that postback.
        __ctrl.AutoPostBack = True
        __ctrl.ToolTip = "Click to mark Password List as one of your Favorites"
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px; padding-right: 10px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSiteLocationImage() As Image
        Dim __ctrl As New Image()
        SiteLocationImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SiteLocationImage"
        __ctrl.ImageUrl = "~/images/black-building-16.png"
        __ctrl.ImageAlign = ImageAlign.Baseline
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        ' Icons in this row are sized to 14 px and lowered 2 px so they line up with the 14 px
        ' label text.
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; margin-bottom: -2px; padding-right: 1px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSiteLocationLabel() As Label
        Dim __ctrl As New Label()
        SiteLocationLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SiteLocationLabel"
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px; padding-right: 3px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSharedPrivateImage() As Image
        Dim __ctrl As New Image()
        SharedPrivateImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SharedPrivateImage"
        __ctrl.ImageUrl = "~/images/black-administration-16.png"
        __ctrl.ImageAlign = ImageAlign.Baseline
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; margin-bottom: -2px; padding-right: 1px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSharedPrivateLabel() As Label
        Dim __ctrl As New Label()
        SharedPrivateLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SharedPrivateLabel"
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPermissionsLabel() As Label
        Dim __ctrl As New Label()
        PermissionsLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PermissionsLabel"
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlViewGuideImage() As Image
        Dim __ctrl As New Image()
        ViewGuideImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ViewGuideImage"
        __ctrl.ImageUrl = "~/images/black-guide-16.png"
        __ctrl.ImageAlign = ImageAlign.Baseline
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: -3px; border: 0px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlViewGuideButton() As LinkButton
        Dim __ctrl As New LinkButton()
        ViewGuideButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ViewGuideButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        ' return false keeps the Guide link client-only; OpenGuideWindow runs without any
        ' postback.
        __ctrl.OnClientClick = "OpenGuideWindow(); return false;"
        Dim guideImage As Image = __BuildControlViewGuideImage()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(guideImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Guide" & vbCrLf & "                                    "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthImage() As Image
        Dim __ctrl As New Image()
        PasswordStrengthImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordStrengthImage"
        __ctrl.ImageUrl = "~/images/black-strength-policies-16.png"
        __ctrl.ImageAlign = ImageAlign.Baseline
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: -3px; border: 0px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthButton() As LinkButton
        Dim __ctrl As New LinkButton()
        PasswordStrengthButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordStrengthButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        ' The call goes through top, so the dialog opens from the topmost window even when this
        ' page is framed. return false suppresses the postback.
        __ctrl.OnClientClick = "top.openMyRadWindow('/help/passwordstrength.aspx?PasswordStrengthPolicyID=', 700, 710); return false;"
        Dim strengthImage As Image = __BuildControlPasswordStrengthImage()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(strengthImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Strength Policy" & vbCrLf & "                                    "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridHeaderInformation() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        GridHeaderInformation = __ctrl
        __ctrl.ID = "GridHeaderInformation"
        ' Unlike APIInformation, this block renders by default; server code can still hide it by
        ' setting Visible to False.
        __ctrl.Visible = True
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "white-space: nowrap;")
        Dim favoriteCheck As CheckBox
        Dim locationImage As Image
        Dim locationLabel As Label
        Dim sharedImage As Image
        Dim sharedLabel As Label
        Dim permissionLabel As Label
        Dim guideButton As LinkButton
        Dim strengthButton As LinkButton
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        ' The children are appended in display order: favorite checkbox, location icon and label,
        ' shared/private icon and label, permissions label, then the guide and strength links.
        favoriteCheck = __BuildControlFavoritePasswordList()
        parser.AddParsedSubObject(favoriteCheck)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        locationImage = __BuildControlSiteLocationImage()
        parser.AddParsedSubObject(locationImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        locationLabel = __BuildControlSiteLocationLabel()
        parser.AddParsedSubObject(locationLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        sharedImage = __BuildControlSharedPrivateImage()
        parser.AddParsedSubObject(sharedImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        sharedLabel = __BuildControlSharedPrivateLabel()
        parser.AddParsedSubObject(sharedLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        permissionLabel = __BuildControlPermissionsLabel()
        parser.AddParsedSubObject(permissionLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        guideButton = __BuildControlViewGuideButton()
        parser.AddParsedSubObject(guideButton)
        ' A non-breaking space keeps a gap between the Guide and Strength Policy links.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                    "))
        strengthButton = __BuildControlPasswordStrengthButton()
        parser.AddParsedSubObject(strengthButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As New Global.Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock2 = __ctrl
        __ctrl.ID = "RadCodeBlock2"
        Dim titleDiv As HtmlGenericControl
        Dim clearButton As LinkButton
        Dim apiDiv As HtmlGenericControl
        Dim headerDiv As HtmlGenericControl
        Dim parser As IParserAccessor = __ctrl
        ' The table is opened in one literal and closed in a later one, with server controls
        ' between them. Editing any literal here must keep the table, tr and td tags balanced
        ' across the whole sequence.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                         <table cellpadding=""0"" cellspacing=""0"" style=""width: 100%; white-space: nowrap;"">" & vbCrLf & "                         <tr>" & vbCrLf & "                            <td style=""height: 20px;"">" & vbCrLf & "                                "))
        ' The left cell holds the title, the clear-filter wrapper and the API block. The
        ' right-aligned second cell gets GridHeaderInformation.
        titleDiv = __BuildControlPasswordListTitle()
        parser.AddParsedSubObject(titleDiv)
        ' The clearFilter2 div is raw HTML, not a server control, so only the ClearFilterButton2
        ' inside it can be changed from server code.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <div class=""clearFilter2"" style=""float: left; margin: 0; padding: 10px 0 0 0; font-size: 18px; white-space: nowrap;"">" & vbCrLf & "                                    &nbsp;"))
        clearButton = __BuildControlClearFilterButton2()
        parser.AddParsedSubObject(clearButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                                 "))
        apiDiv = __BuildControlAPIInformation()
        parser.AddParsedSubObject(apiDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""padding-top: 9px; text-align: right; white-space: nowrap;"">" & vbCrLf & "                                "))
        headerDiv = __BuildControlGridHeaderInformation()
        parser.AddParsedSubObject(headerDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                         </tr>" & vbCrLf & "                         </table>                       " & vbCrLf & "                        " & vbCrLf & "                        "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAddButton2() As LinkButton
        Dim __ctrl As New LinkButton()
        AddButton2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AddButton2"
        __ctrl.CssClass = "stLink"
        ' With no OnClientClick, clicking Add always posts back, and CausesValidation False lets
        ' that postback go through even when validators fail.
        __ctrl.CausesValidation = False
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl("Add"))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlModifyActions2() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        ModifyActions2 = __ctrl
        __ctrl.ID = "ModifyActions2"
        ' display: inline keeps the Add link and its separator on the same line as the links that
        ' follow.
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim addButton As LinkButton
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        addButton = __BuildControlAddButton2()
        parser.AddParsedSubObject(addButton)
        ' The "|" separator sits inside ModifyActions2, so hiding that div removes Add and its
        ' separator together.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDocumentsButton2() As LinkButton
        Dim __ctrl As New LinkButton()
        DocumentsButton2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DocumentsButton2"
        __ctrl.CssClass = "stLink"
        ' Documents has no client handler either, so a click always posts back without validation.
        __ctrl.CausesValidation = False
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl("Documents"))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPermalinkButton2() As LinkButton
        Dim __ctrl As New LinkButton()
        PermalinkButton2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PermalinkButton2"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        ' return false keeps Permalink client-only, so no postback happens.
        __ctrl.OnClientClick = "openPasswordListPermalink(); return false;"
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl("Permalink"))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem
        ' This item sets text and italics but leaves Value at its default, which makes it a prompt
        ' row distinct from the action items.
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Grid Layout Actions..."
        __ctrl.Font.Italic = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Save Grid Layout"
        ' "Save" is the only non-numeric action value. Code reading the selected value has to tell
        ' it apart from the record counts "10" to "40".
        __ctrl.Value = "Save"
        __ctrl.ImageUrl = "/images/black-save-16.png"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 10 Records"
        ' The value is the record count shown in the text, for example "10" for "Reset to 10
        ' Records". The 20, 30 and 40 items follow the same pattern.
        __ctrl.Value = "10"
        __ctrl.ImageUrl = "/images/black-bars-10-16.png"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 20 Records"
        ' Value "20" matches the count in this item's text.
        __ctrl.Value = "20"
        __ctrl.ImageUrl = "/images/black-bars-20-16.png"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 30 Records"
        ' Value "30" matches the count in this item's text.
        __ctrl.Value = "30"
        __ctrl.ImageUrl = "/images/black-bars-30-16.png"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 40 Records"
        ' Value "40" matches the count in this item's text and is the largest count offered.
        __ctrl.Value = "40"
        __ctrl.ImageUrl = "/images/black-bars-40-16.png"
        Return __ctrl
    End Function

End Class
End Namespace
