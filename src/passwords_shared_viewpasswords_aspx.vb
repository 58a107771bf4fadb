' Builds the control tree for the shared password-list page: a head with stylesheets, a title, a
' literal the page code can fill, and two script blocks, followed by a script manager, a hidden
' filter tied to RadGrid1 and an ajax manager. The script text is stitched together at render time
' from fixed segments of the page's UTF-8 string resource and from per-request session and
' query-string values, so those values are read when the page renders, not when the tree is built.
' Each builder that creates a named control assigns it to the matching page field before returning
' it, which is how the code-behind reaches these controls. The ajax manager's settings map each
' control that starts a partial postback, by its string ID, to the controls redrawn afterwards.
' The constructor loads the shared resource and the dependency list on the first construction
' only, guarded by a shared flag.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP

    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Shared across every instance of the page class, so the resource read and dependency
        ''' setup below run once per application domain rather than once per request.
        ''' </summary>
        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' Set on every construction, unlike the guarded block, because the virtual path is
            ' per-instance state.
            Me.AppRelativeVirtualPath = "~/passwords/shared/viewpasswords.aspx"
            If Not __initialized Then
                ' Loads the string resource that every WriteUTF8ResourceString and
                ' CreateResourceBasedLiteralControl call below slices by offset and length; those
                ' calls rely on this having run first.
                __stringResource = Me.ReadStringResource()
                ' A VB array bound of 1 gives two slots, one for the markup file and one for its
                ' code-behind.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/viewpasswords.aspx"
                dependencies(1) = "~/passwords/shared/viewpasswords.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ' Set only after both shared values are assigned, so a later construction skips
                ' straight past this block.
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False stops methods such as Page_Load from being hooked up by name, so any
        ''' page event handler must be wired explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Stylesheet link whose "~/" href is resolved against the application root when the link
        ''' renders; rel and type go through IAttributeAccessor because HtmlLink has no typed
        ''' properties for them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim __ctrl As HtmlLink
            __ctrl = New HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheet-8000.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim __ctrl As HtmlLink
            __ctrl = New HtmlLink()
            __ctrl.Href = "~/App_Themes/Menu.Metro.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Dim __ctrl As HtmlLink
            __ctrl = New HtmlLink()
            __ctrl.Href = "~/App_Themes/DataViz/2016.3.914/kendo.dataviz.min.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Empty title element; it renders with no text unless other code sets one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlTitle
            Dim __ctrl As HtmlTitle
            __ctrl = New HtmlTitle()
            Return __ctrl
        End Function

        ''' <summary>
        ''' Assigning litHead before the ID lets the code-behind write raw markup into the head
        ''' through that field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
            Dim __ctrl As System.Web.UI.WebControls.Literal
            __ctrl = New System.Web.UI.WebControls.Literal()
            Me.litHead = __ctrl
            __ctrl.ID = "litHead"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The code block renders through the delegate below instead of through child controls, so
        ''' its output is exactly what that method writes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As RadCodeBlock
            Dim __ctrl As RadCodeBlock
            __ctrl = New RadCodeBlock()
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control6))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Writes resource bytes 0 to 349, the Metro skin sprite URL, then bytes 349 to 789 (349 +
        ''' 440); the sprite URL comes from the Telerik assembly's embedded resource, so it changes
        ''' with the loaded skin assembly, not with a file path.
        ''' </summary>
        Private Sub __Render__control6(ByVal __w As HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.WriteUTF8ResourceString(__w, 0, 349, True)
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.WriteUTF8ResourceString(__w, 349, 440, True)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim __ctrl As RadCodeBlock
            __ctrl = New RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Emits the page's main script. The resource segments are contiguous: each offset equals
        ''' the previous offset plus its length, for example 789 + 2440 = 3229 and 3229 + 6130 =
        ''' 9359, continuing to 26604 + 587 = 27191. Segments inside an If are written only when
        ''' that condition holds, so skipped branches drop their slice from the output.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & vbCrLf & "    var PasswordListID = '")
            ' The session value goes straight into a single-quoted JavaScript literal, with no
            ' encoding applied.
            __w.Write(Session("PasswordListID"))
            Me.WriteUTF8ResourceString(__w, 789, 2440, False)
            ' An absent QuickNav parameter yields Nothing, which VB compares as an empty string,
            ' so "" <> "true" holds and the combo-box focus script is written; only the exact
            ' value "true" suppresses it.
            If Request.QueryString("QuickNav") <> "true" Then
                __w.Write(" //we only do this if we haven't navigated from the Quick Navigation listbox in /navigation/passwords.aspx" & vbCrLf & "                    var comboBox = $find(""")
                ' ClientID is read at render time, after the control tree is complete, so the
                ' emitted ID matches the ID that actually renders on the page.
                __w.Write(RadComboBox1.ClientID)
                __w.Write(""");" & vbCrLf & "                    comboBox.focus();" & vbCrLf & "                    ")
            End If
            ' Written whichever branch ran, so the script text stays balanced with or without the
            ' focus lines.
            __w.Write(vbCrLf & "                    }, 100);" & vbCrLf & "            }" & vbCrLf & vbCrLf & "            ")
            ' Only the exact string "True" emits the call that asks the parent window to refresh
            ' the password tree for the current list; a missing parameter writes nothing.
            If Request.QueryString("RefreshTree") = "True" Then
                __w.Write(vbCrLf & "                //Path is up to /defaultshell.aspx, down to /navshell.aspx, then down to /navigation/passwords.aspx" & vbCrLf & "                window.parent.RefreshPasswordsTree('")
                __w.Write(Session("PasswordListID"))
                __w.Write("');" & vbCrLf & "            ")
            End If
            ' All three session flags must agree before the tour popup script is written:
            ' PassiveNode False, ShowTour True, and DisableGuidedTour holding the string "False"
            ' rather than a Boolean.
            If Session("PassiveNode") = False AndAlso Session("ShowTour") = True And Session("DisableGuidedTour") = "False" Then
                __w.Write(vbCrLf & "                //Opening the tour popup window" & vbCrLf & "                top.openMyRadWindow('/help/tips/viewtour.aspx', 615, 390);" & vbCrLf & vbCrLf & "                ")
            End If
            __w.Write(vbCrLf & vbCrLf & "            //If the passed URL is for a Password Permalink, we need to open the Edit Popup screen as appropriate." & vbCrLf & "            var viewPasswordLink = '")
            ' JavaScriptStringEncode escapes quotes and control characters so the value stays
            ' inside its single-quoted literal; the client opens the edit popup only when it
            ' equals 'true'.
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPassword")))
            __w.Write("';" & vbCrLf & "            if (viewPasswordLink == 'true') {" & vbCrLf & "                var myQueryString = '")
            ' The whole incoming query string, encoded the same way, is appended to the edit-page
            ' URL, so every parameter of a permalink is forwarded to the popup unchanged.
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString()))
            __w.Write("';" & vbCrLf & "                var popupURL = '/passwords/shared/editpassword.aspx?' + myQueryString;" & vbCrLf & "                OpenAddEditPasswordWindow(popupURL, 720, 550);" & vbCrLf & "            }" & vbCrLf & vbCrLf & "           //Display the popup guide if we need to" & vbCrLf & "           var ShowGuide = '")
            ' HtmlEncode is applied here, whereas the two values above use JavaScriptStringEncode.
            __w.Write(HttpUtility.HtmlEncode(Session("ShowGuide")))
            Me.WriteUTF8ResourceString(__w, 3229, 6130, False)
            ' The same session value is written twice, once in each of the two consecutive
            ' resource gaps that follow.
            __w.Write(Session("NavigatedFromAdministration"))
            Me.WriteUTF8ResourceString(__w, 9359, 1693, True)
            __w.Write(Session("NavigatedFromAdministration"))
            Me.WriteUTF8ResourceString(__w, 11052, 2714, True)
            ' The ajax manager's client ID is emitted three times so the client can $find it; the
            ' line after the third use calls ajaxRequest on it, which posts back through the
            ' setting whose initiator is RadAjaxManager1.
            __w.Write(RadAjaxManager1.ClientID)
            Me.WriteUTF8ResourceString(__w, 13766, 495, True)
            __w.Write(RadAjaxManager1.ClientID)
            Me.WriteUTF8ResourceString(__w, 14261, 412, True)
            __w.Write(RadAjaxManager1.ClientID)
            __w.Write(""").ajaxRequest(arg3);" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function filterUserID(UserID) {" & vbCrLf & "        var RecentActivity_Visible = '")
            __w.Write(Session("RecentActivity_Visible"))
            Me.WriteUTF8ResourceString(__w, 14673, 373, True)
            __w.Write(RadAjaxManager1.ClientID)
            Me.WriteUTF8ResourceString(__w, 15046, 881, False)
            __w.Write(Session("PasswordListID"))
            Me.WriteUTF8ResourceString(__w, 15927, 4626, False)
            ' ToString is called on the session value directly, so the key must hold a value; an
            ' empty string skips the timeout assignment. With "30" stored, the client computes
            ' timeOutValue = parseInt(30) * 1000 = 30000.
            If Session("AutoHidePasswords").ToString() <> "" Then
                __w.Write(vbCrLf & "                timeOutValue = parseInt(")
                __w.Write(Session("AutoHidePasswords"))
                __w.Write(") * 1000;" & vbCrLf & "            ")
            End If
            ' Same pattern as above: the complexity value is spliced between resource bytes 20553
            ' to 20896 and 20896 to 21842 only when it is non-empty.
            If Session("AutoHidePasswordsComplexity").ToString() <> "" Then
                Me.WriteUTF8ResourceString(__w, 20553, 343, True)
                __w.Write(Session("AutoHidePasswordsComplexity"))
                Me.WriteUTF8ResourceString(__w, 20896, 946, True)
            End If
            ' Length value follows the same rule, filling the gap between 21842 to 22179 and 22179
            ' to 22856.
            If Session("AutoHidePasswordsLength").ToString() <> "" Then
                Me.WriteUTF8ResourceString(__w, 21842, 337, True)
                __w.Write(Session("AutoHidePasswordsLength"))
                Me.WriteUTF8ResourceString(__w, 22179, 677, True)
            End If
            ' Unconditional closing segments; their offsets pick up at 22856 whether or not the
            ' three optional blocks above were written.
            Me.WriteUTF8ResourceString(__w, 22856, 3748, True)
            __w.Write(Session("PasswordListID"))
            Me.WriteUTF8ResourceString(__w, 26604, 587, True)
        End Sub

        ''' <summary>
        ''' Head children render in the order they are added to the parser: three stylesheets, a
        ''' resource literal, the title, litHead, the sprite code block, a second literal, then the
        ''' main script block. Reordering these calls reorders the emitted head markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As HtmlHead
            __ctrl = New HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __ctrl1 As HtmlLink = Me.__BuildControl__control2()
            Dim __ctrl2 As HtmlLink
            Dim __ctrl3 As HtmlLink
            Dim __ctrl4 As HtmlTitle
            Dim __ctrl5 As System.Web.UI.WebControls.Literal
            Dim __ctrl6 As RadCodeBlock
            Dim __ctrl7 As RadCodeBlock
            ' AddParsedSubObject is the same path the page parser uses to attach child controls,
            ' so the head receives these controls as if they came from markup.
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControl__control3()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__ctrl3)
            ' Static markup from resource bytes 27191 to 27694 (27191 + 503); its offset continues
            ' directly from where the main script's last segment ends.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27191, 503, True))
            __ctrl4 = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(__ctrl4)
            __ctrl5 = Me.__BuildControllitHead()
            __parser.AddParsedSubObject(__ctrl5)
            __ctrl6 = Me.__BuildControl__control6()
            __parser.AddParsedSubObject(__ctrl6)
            ' Bytes 27694 to 28208 (27694 + 514), placed between the sprite block and the main
            ' script block.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27694, 514, True))
            __ctrl7 = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(__ctrl7)
            Return __ctrl
        End Function

        ''' <summary>
        ''' AsyncPostBackTimeout is measured in seconds, so 3600 gives each partial postback up to
        ''' an hour before the client reports a timeout.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim __ctrl As RadScriptManager
            __ctrl = New RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            __ctrl.AsyncPostBackTimeout = 3600
            Return __ctrl
        End Function

        ''' <summary>
        ''' ApplyStyleSheetSkin runs before the ID and other properties are set, so values assigned
        ''' explicitly afterwards override anything the skin supplies. The filter targets RadGrid1
        ''' by ID and is created hidden.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadFilter1() As RadFilter
            Dim __ctrl As RadFilter
            __ctrl = New RadFilter()
            Me.RadFilter1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadFilter1"
            __ctrl.FilterContainerID = "RadGrid1"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        ''' <summary>
        ''' Names a client-side function that the ajax manager calls before each request; that
        ''' function must exist in the page script or the request start fails on the client.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As AjaxClientEvents)
            __ctrl.OnRequestStart = "onRequestStart"
        End Sub

        ''' <summary>
        ''' Inline render mode wraps the refreshed control in a span rather than a div, which keeps
        ''' it from breaking the surrounding layout; updated controls built without this setting
        ''' keep the default block wrapper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RecentActivityPanel"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "PasswordAuditingFilter"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "PasswordListTitle"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "graphStyle"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The five targets redrawn when the client calls ajaxRequest on the manager: the grid,
        ''' recent-activity panel, audit filter, list title and graph style.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control11()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control12()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As AjaxUpdatedControl = Me.__BuildControl__control13()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As AjaxUpdatedControl = Me.__BuildControl__control14()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As AjaxUpdatedControl = Me.__BuildControl__control15()
            __ctrl.Add(__ctrl5)
        End Sub

        ''' <summary>
        ''' A setting pairs one initiating control ID with the controls redrawn after its partial
        ''' postback; IDs are plain strings resolved at run time, so renaming a control in markup
        ''' also means updating the ID here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "RadAjaxManager1"
            Me.__BuildControl__control10(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid2"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control18()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control19()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' Postbacks from the main grid redraw the grid itself and the second grid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "RadGrid1"
            Me.__BuildControl__control17(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "PasswordColumnsListBox"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control22()
            __ctrl.Add(__ctrl1)
        End Sub

        ''' <summary>
        ''' The column list box redraws only itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "PasswordColumnsListBox"
            Me.__BuildControl__control21(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "ClearFilterButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid2"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control25()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control26()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' ClearFilterButton refreshes itself and RadGrid2, while ClearFilterButton2 below
        ''' refreshes itself and RadGrid1; each button is paired with a different grid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "ClearFilterButton"
            Me.__BuildControl__control24(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "ClearFilterButton2"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control29()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control30()
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "ClearFilterButton2"
            Me.__BuildControl__control28(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control33()
            __ctrl.Add(__ctrl1)
        End Sub

        ''' <summary>
        ''' Any postback from inside the passwords panel redraws RadGrid1 only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "PasswordsPanel"
            Me.__BuildControl__control32(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid2"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control35(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control36()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control37()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' The audit link redraws both grids, without inline render mode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "AddAuditLink"
            Me.__BuildControl__control35(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid2"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RecentActivityPanel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control40()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control41()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' The masked-password button redraws the second grid and the recent-activity panel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "MaskedPasswordButton"
            Me.__BuildControl__control39(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "TheValue"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control43(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control44()
            __ctrl.Add(__ctrl1)
        End Sub

        ''' <summary>
        ''' GetValueButton updates only the TheValue control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "GetValueButton"
            Me.__BuildControl__control43(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control46(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control47()
            __ctrl.Add(__ctrl1)
        End Sub

        ''' <summary>
        ''' The export button's postback redraws only RadGrid1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As AjaxSetting
            Dim __ctrl As AjaxSetting
            __ctrl = New AjaxSetting()
            __ctrl.AjaxControlID = "ExportButton"
            Me.__BuildControl__control46(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Settings are added in a fixed order: the manager itself first, then the main grid,
        ''' column list, both clear-filter buttons, passwords panel, audit link, masked-password
        ''' button, value button and export button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As AjaxSettingsCollection)
            Dim __ctrl1 As AjaxSetting = Me.__BuildControl__control9()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxSetting = Me.__BuildControl__control16()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As AjaxSetting = Me.__BuildControl__control20()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As AjaxSetting = Me.__BuildControl__control23()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As AjaxSetting = Me.__BuildControl__control27()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As AjaxSetting = Me.__BuildControl__control31()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As AjaxSetting = Me.__BuildControl__control34()
            __ctrl.Add(__ctrl7)
            Dim __ctrl8 As AjaxSetting = Me.__BuildControl__control38()
            __ctrl.Add(__ctrl8)
            Dim __ctrl9 As AjaxSetting = Me.__BuildControl__control42()
            __ctrl.Add(__ctrl9)
            Dim __ctrl10 As AjaxSetting = Me.__BuildControl__control45()
            __ctrl.Add(__ctrl10)
        End Sub

        ''' <summary>
        ''' The manager is stored in its page field before configuration, since the script renderer
        ''' reads RadAjaxManager1.ClientID from that field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim __ctrl As RadAjaxManager
            __ctrl = New RadAjaxManager()
            Me.RadAjaxManager1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxManager1"
            Me.__BuildControl__control7(__ctrl.ClientEvents)
            ' With the overlay off, the loading panel named next is the only visual cue while a
            ' request runs; that panel ID must exist on the page.
            __ctrl.EnableOverlay = False
            __ctrl.DefaultLoadingPanelID = "RadAjaxLoadingPanel1"
            Me.__BuildControl__control8(__ctrl.AjaxSettings)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl
            __ctrl = New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the given collection with a single RadGrid1 target, using the default block render
        ''' mode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control49(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control50()
            __ctrl.Add(__ctrl1)
        End Sub

    End Class

End Namespace
