<%@ Page EnableEventValidation="false" Language="vb" AutoEventWireup="false" MasterPageFile="~/default.Master" CodeBehind="viewpasswords.aspx.vb" Inherits="passwords_Shared_viewpasswords" Culture="auto" UICulture="auto" %>

<%@ Register Src="~/console/Navigation.ascx" TagPrefix="uc2" TagName="Navigation" %>
<%@ Register Src="~/passwords/controls/PasswordSharedPage.ascx" TagPrefix="uc1" TagName="PasswordSharedPage" %>
<%@ Register Src="~/passwords/controls/PasswordColumnsListBox.ascx" TagPrefix="uc1" TagName="PasswordColumnsListBox" %>

<asp:Content ID="Content1" ContentPlaceHolderID="MasterHeadContent" runat="server">
    <link href="~/App_Themes/stylesheet-8000.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/Menu.Metro.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/DataViz/2016.3.914/kendo.dataviz.min.css" rel="stylesheet" type="text/css" />

    <title></title>

    <asp:Literal ID="litHead" runat="server" />
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
        <%--START BLOCK detail: handler below handles firing AJAX event on Enter Key--%>
        <%--Both the HTML (asp:*LinkButton) and Javascript code are needed.--%>
        <script type="text/javascript">

            var PasswordListID = '<%=Session("PasswordListID")%>';

            window.addEventListener('keyup', function (e) {

                // check if 'enter' key was pressed and if last activity was keyboard
                if (e.key && e.key != 'enter' || e.sourceCapabilities && e.sourceCapabilities.firesTouchEvents != true) {
                    return;
                }

                var el = e.srcElement || e.target;

                var innerHTML = el.innerHTML;

                if (el.hasAttribute("onclick")) {
                    if (innerHTML == 'Clear Filter') {
                        $find("<%=ClearFilterButton%>").fireEvent("onClick");
                    }
                    if (innerHTML == 'Clear Filter ') {
                        $find("<%=ClearFilterButton2%>").fireEvent("onClick");
                    }

                    if (innerHTML == 'Show Filters' || innerHTML.indexOf('Filters (') > -1) {
                        $find("<%=ShowHideFilterButton%>").fireEvent("onClick");
                    }
                    if (innerHTML == 'Hide Filters') {
                        $find("<%=ShowHideFilterButton3%>").fireEvent("onClick");
                    }
                    if (innerHTML == 'Display Options') {
                        $('#GridOptionsButton').click();

                    }

                    if (innerHTML == 'xGrid1') {
                        alert("I'm the xGrid button!");
                        $('#rebind').click();
                    }
                }
            });
        </script>
        <%--END BLOCK detail--%>
        <script type="text/javascript">

            function UserFilterRadComboBox_Init(sender) {
                //every 100 ms, set focus on the combo when popup is opened
                setInterval(function () {
                    if (sender.get_dropDownVisible()) {
                        sender.get_inputDomElement().focus();
                    }
                }, 100);
            }


            $(document).ready(function () {

                //Set focus on the filter after the popup opens
                setTimeout(function () {

                <% If Request.QueryString("QuickNav") <> "true" Then
                    %> //we only do this if we haven't navigated from the Quick Navigation listbox in /navigation/passwords.aspx
                    var comboBox = $find("<%=RadComboBox1.ClientID%>");
                    comboBox.focus();
                    <%
                End If%>
                    }, 100);
            });

            <% If Request.QueryString("RefreshTree") = "True" Then%>
                //Path is up to /defaultshell.aspx, down to /navshell.aspx, then down to /navigation/passwords.aspx
                window.parent.RefreshPasswordsTree('<%=Session("PasswordListID")%>');
            <% End If%>


        <% If Session("PassiveNode") = False AndAlso Session("ShowTour") = True And Session("DisableGuidedTour") = "False" Then %>
                //Opening the tour popup window
                top.openMyRadWindow('/help/tips/viewtour.aspx', 615, 390);

                <% End If %>


            //If the passed URL is for a Password Permalink, we need to open the Edit Popup screen as appropriate.
            var viewPasswordLink = '<%=HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPassword")) %>';
            if (viewPasswordLink == 'true') {
                var myQueryString = '<%=HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString()) %>';
                var popupURL = '/passwords/shared/editpassword.aspx?' + myQueryString;
                OpenAddEditPasswordWindow(popupURL, 720, 550);
            }

           //Display the popup guide if we need to
           var ShowGuide = '<%=HttpUtility.HtmlEncode(Session("ShowGuide"))%>';
            if (ShowGuide == 'True') {
                //Show the Guide Screen
                ShowGuideWindow();
            }


            $(document).on('keydown', function (e) {
                switch (e.which) {
                    case 116:
                        RefreshGrid(false);
                        return false;
                        break;
                    case 37:
                        if (e.shiftKey) {
                            if (e.ctrlKey) {
                                if (e.altKey) {
                                    //shift+ctrl+alt+left
                                }
                                else {
                                    //shift+ctrl+left
                                    var button = $find("<%=SmallPrevButton.ClientID%>");
                                    button.fireEvent("onClick");
                                }
                            }
                            else if (e.altKey) {
                                //shift+alt+left

                            }
                            else {
                                //shift+left

                            }
                        }
                        else if (e.ctrlKey) {
                            if (e.altKey) {
                                //ctrl+alt+left

                            }
                            else {
                                //ctrl+left

                            }
                        }
                        else if (e.altKey) {
                            //alt+left
                            window.parent.href = 'javascript:history.back();';
                        }
                        else {
                            //left
                        }
                        break;
                    case 38:
                        if (e.shiftKey) {
                            if (e.ctrlKey) {
                                if (e.altKey) {
                                    //shift+ctrl+alt+up

                                }
                                else {
                                    //shift+ctrl+up

                                }
                            }
                            else if (e.altKey) {
                                //shift+alt+up

                            }
                            else {
                                //shift+up

                            }
                        }
                        else if (e.ctrlKey) {
                            if (e.altKey) {
                                //ctrl+alt+up

                            }
                            else {
                                //ctrl+up

                            }
                        }
                        else if (e.altKey) {
                            //alt+up

                        }
                        else {
                            //up

                        }
                        break;
                    case 39:
                        if (e.shiftKey) {
                            if (e.ctrlKey) {
                                if (e.altKey) {
                                    //shift+ctrl+alt+right

                                }
                                else {
                                    //shift+ctrl+right
                                    var button = $find("<%=SmallNextButton.ClientID%>");
                                    button.fireEvent("onClick");
                                }
                            }
                            else if (e.altKey) {
                                // shift+alt+right
                                var button = $find("<%=ShowHideFilterButton3.ClientID%>");
                                button.fireEvent("onClick");
                                if (e.preventDefault) {
                                    e.preventDefault();
                                }
                                return false;
                            }
                            else {
                                //shift+right

                            }
                        }
                        else if (e.ctrlKey) {
                            if (e.altKey) {
                                //ctrl+alt+right

                            }
                            else {
                                //ctrl+right
                                if (e.preventDefault) {
                                    e.preventDefault();
                                }
                                return false;
                            }
                        }
                        else if (e.altKey) {
                            //alt+right
                            var button = $find("<%=ShowHideFilterButton3.ClientID%>");
                            button.fireEvent("onClick");
                            if (e.preventDefault) {
                                e.preventDefault();
                            }
                            return false;
                        }
                        else {
                            //right

                        }
                        break;
                    case 40:
                        if (e.shiftKey) {
                            if (e.ctrlKey) {
                                if (e.altKey) {
                                    //shift+ctrl+alt+down

                                }
                                else {
                                    //shift+ctrl+down

                                }
                            }
                            else if (e.altKey) {
                                //shift+alt+down

                            }
                            else {
                                //shift+down

                            }
                        }
                        else if (e.ctrlKey) {
                            if (e.altKey) {
                                //ctrl+alt+down

                            }
                            else {
                                //ctrl+down

                            }
                        }
                        else if (e.altKey) {
                            //alt+down

                        }
                        else {
                            //down

                        }
                        break;
                    default: return; // exit this handler for other keys
                }
            });

            function filterUserID(UserID) {
                var RecentActivity_Visible = '<%=Session("RecentActivity_Visible")%>';
                var arg3 = UserID + String.fromCharCode(1) + "LoadRecentActivity" + String.fromCharCode(1) + RecentActivity_Visible + String.fromCharCode(1) + "<%=ClearFilterButton.ClientID %>";

                $find("<%=RadAjaxManager1.ClientID%>").ajaxRequest(arg3);
            }

            function filterPasswordList() {
                var UserID = '<%=Session("PasswordListID")%>';
                filterUserID(UserID);
            }

            function FilterParentsChildrenRadio_OnClick() { //This is needed when someone clicks on one of the Filter Parents/Children radio buttons
                //Let's check to see which one is selected!
                if (document.getElementById('<%=FilterParentRadioButton.ClientID%>').checked == true) {
                // Trigger the button
                var button = $find("<%=ChildrenFilter_Toggle_HiddenButton.ClientID%>");
                button.fireEvent("onClick");

            } else if (document.getElementById('<%=FilterChildRadioButton.ClientID%>').checked == true) {
                // Trigger the button
                var button = $find("<%=ChildrenFilter_Toggle_HiddenButton.ClientID%>");
                button.fireEvent("onClick");
                }
            }

            function ManageChildrenCollapsibleTreeRadio_OnClick() { //This is needed when someone clicks on one of the Filter Parents/Children radio buttons
                //Let's check to see which one is selected!

                if (document.getElementById('<%=ManageChildrenCollapsibleTree_RadioButton_1.ClientID%>').checked == true || document.getElementById('<%=ManageChildrenCollapsibleTree_RadioButton_2.ClientID%>').checked == true) {
                // Trigger the button
                var button = $find("<%=ManageChildrenCollapsibleTree_Hidden_Button.ClientID%>");
                button.fireEvent("onClick");

                var userRadComboBox = $find("<%=RadComboBox1.ClientID%>");
                var filterUserID = userRadComboBox.get_value();
                var PasswordListID = '<%=Session("PasswordListID")%>';
                var RecentActivity_Visible = '<%=Session("RecentActivity_Visible")%>';

                var filter = $("#lstCheckBoxList").data('kendoListView').items();
                var filterText = "";
                for (var i = 0; i < filter.length; i++) {
                    if (filter[i].children[0].checked) {
                        if (filterText != "") {
                            filterText += ", ";
                        }
                        filterText += filter[i].children[0].value;
                    }
                }

                var arg = "UpdateColumnFilter" + String.fromCharCode(1) + filterText + String.fromCharCode(1) + filterUserID + String.fromCharCode(1) + "<%=ClearFilterButton.ClientID %>" + String.fromCharCode(1) + "1" + String.fromCharCode(1) + document.getElementById('<%=ManageChildrenCollapsibleTree_RadioButton_1.ClientID%>').value; //Password list filter can't be numeric!
                $find("<%=RadAjaxManager1.ClientID%>").ajaxRequest(arg);
                }
            }

            function ShowFiltersElement() {
                var ReturnValue = '<%=Session("RecentActivity_Visible")%>';
                return ReturnValue;
            }

            var timeOutValue;

            function ShowFiltersMenuItem() {
                var FiltersValue = '<%=Session("ShowFilters")%>';

                var FiltersVisible = document.getElementById("FilterSwitches");

                if (FiltersValue == 'true' && FiltersVisible != null) { return true; }

                return false;
            }

            function ShowRecentActivityMenuItem() {
                var ActivityValue = '<%=Session("ShowActivity")%>';

                var ActivityVisible = document.getElementById("RecentActivitySwitch");

                if (ActivityValue == 'true' && ActivityVisible != null) { return true; }

                return false;
            }

            function ShowPasswordDetailsMenuItem() {
                var PDValue = '<%=Session("ShowPasswordDetails")%>';

                var PDVisible = document.getElementById("PasswordDetailsSwitch");

                if (PDValue == 'true' && PDVisible != null) { return true; }

                return false;
            }

            function ShowMenuItem(MenuID) {
                ReturnValue = false;

                if (MenuID == 'FilterSwitches') {
                    var MenuValue = '<%=Session("ShowFilters")%>';
                }
                else if (MenuID == 'RecentActivitySwitch') {
                    var MenuValue = '<%=Session("ShowActivity")%>';
                }
                else if (MenuID == 'PasswordDetailsSwitch') {
                    var MenuValue = '<%=Session("ShowPasswordDetails")%>';
                }

                var MenuVisible = document.getElementById(MenuID);

                if (MenuValue == 'true' && MenuVisible != null) { ReturnValue = true; }

                return ReturnValue;
            }

            function RefreshRecentActivityPanel() {
                var userRadComboBox = $find("<%=RadComboBox1.ClientID%>");
                var UserComboBoxSelection = userRadComboBox.get_value();

                if (UserComboBoxSelection == '') { //We have multiple users selected at the far level
                    filterUserID('<%=Session("PasswordListID")%>');
                } else {
                    //We have only one user selected
                    filterUserID(userRadComboBox);
                }
            }

            function RefreshPasswordList() {

                var PasswordListCheckComboBox = $find("<%=PasswordListCheckComboBox.ClientID%>");

                var selectedItemTextArray = PasswordListCheckComboBox.get_checkedItems();
                var PasswordListCheckComboBoxArray = new Array();
                if (selectedItemTextArray.length > 0) {
                    for (k = 0; k <= selectedItemTextArray.length - 1; k++) {
                        PasswordListCheckComboBoxArray[k] = selectedItemTextArray[k].get_value();
                    }
                    SaveNewUserFilter('PasswordListFilter', PasswordListCheckComboBoxArray.join());
                }
                else {
                    //This is the way to detect what to do if you clear the filter in a CheckComboBox
                    SaveNewUserFilter('PasswordListFilter', '0');
                }
            }
        </script>
    </telerik:RadCodeBlock>
</asp:Content>

<asp:Content ID="Content2" ContentPlaceHolderID="MainContent" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600" />


    <div id="GeneralContent" class="SmallTopPadding">

        <telerik:RadFilter runat="server" ID="RadFilter1" ApplyStyleSheetSkin="False" FilterContainerID="RadGrid1" Visible="False" />

        <telerik:RadAjaxManager runat="server" ID="RadAjaxManager1" ClientEvents-OnRequestStart="onRequestStart" EnableOverlay="False" DefaultLoadingPanelID="RadAjaxLoadingPanel1">
            <AjaxSettings>
                <telerik:AjaxSetting AjaxControlID="RadAjaxManager1">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" />
                        <telerik:AjaxUpdatedControl ControlID="RecentActivityPanel" UpdatePanelRenderMode="Inline" />
                        <telerik:AjaxUpdatedControl ControlID="PasswordAuditingFilter" UpdatePanelRenderMode="Inline" />
                        <telerik:AjaxUpdatedControl ControlID="PasswordListTitle" UpdatePanelRenderMode="Inline" />

                        <telerik:AjaxUpdatedControl ControlID="graphStyle" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="RadGrid1">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                        <telerik:AjaxUpdatedControl ControlID="RadGrid2" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>

                <telerik:AjaxSetting AjaxControlID="PasswordColumnsListBox">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="PasswordColumnsListBox" />
                    </UpdatedControls>
                </telerik:AjaxSetting>


                <telerik:AjaxSetting AjaxControlID="ClearFilterButton">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="ClearFilterButton" UpdatePanelRenderMode="Inline" />
                        <telerik:AjaxUpdatedControl ControlID="RadGrid2" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>


                <telerik:AjaxSetting AjaxControlID="ClearFilterButton2">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="ClearFilterButton2" UpdatePanelRenderMode="Inline" />
                        <telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>

                <telerik:AjaxSetting AjaxControlID="PasswordsPanel">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="AddAuditLink">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                        <telerik:AjaxUpdatedControl ControlID="RadGrid2" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="MaskedPasswordButton">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="RadGrid2" />

                        <telerik:AjaxUpdatedControl ControlID="RecentActivityPanel" />


                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="GetValueButton">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="TheValue" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="ExportButton">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="RadGrid1" />

                    </UpdatedControls>
                </telerik:AjaxSetting>
            </AjaxSettings>
        </telerik:RadAjaxManager>

        <telerik:RadAjaxLoadingPanel runat="server" ID="RadAjaxLoadingPanel1"></telerik:RadAjaxLoadingPanel>

        <uc2:Navigation runat="server" ID="Navigation" />
        <uc1:PasswordSharedPage runat="server" ID="PasswordSharedPage" />
        <uc1:PasswordColumnsListBox runat="server" ID="PasswordColumnsListBox" />


    </div>

</asp:Content>

<asp:Content ID="Content3" ContentPlaceHolderID="FullRenderingPlaceHolder" runat="server">
</asp:Content>
