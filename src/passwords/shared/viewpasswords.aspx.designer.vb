'------------------------------------------------------------------------------
' The control fields of the View Passwords page, as a web application project keeps
' them beside its code-behind. The compiled page class assigns each one as it builds
' the control of that ID.
'------------------------------------------------------------------------------

Option Strict On
Option Explicit On

Partial Public Class passwords_Shared_viewpasswords

    Protected WithEvents UserName_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Description_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField1_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField2_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField3_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField4_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField5_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField6_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField7_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField8_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField9_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField10_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents AccountType_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents URL_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Password_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PasswordStrength_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ExpiryDate_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Notes_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents FavoritePasswordList As Global.System.Web.UI.WebControls.CheckBox

    Protected WithEvents GenericField1_Label As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2_Label As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3_Label As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField4_Label As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField5_Label As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField6_Label As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField7_Label As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField8_Label As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField9_Label As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField10_Label As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField1FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField4FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField5FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField6FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField7FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField8FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField9FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField10FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PasswordAuditingFilter As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents TheValue As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ObjectID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ObjectValue As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PasswordID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents graphStyle As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents AddButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents DocumentsButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents PermalinkButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents AddButton2 As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents DocumentsButton2 As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents PermalinkButton2 As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ClearFilterButton2 As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents LinkButton2 As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents PasswordStrengthButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ViewGuideButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ClearFilterButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RefreshAuditingButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ExportButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ExportPasswordStrengthButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ExportHistoryButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ExportPermissionsButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents EnumeratedPermissionsButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents OneTimeAccessButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents GetValueButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents ModifyActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GridActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ListAdminActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ActionsToolbar As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GridActions3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GridActions2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ListAdminActions2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ActionsToolbar2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents APIInformation As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GridHeaderInformation As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ModifyActions2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PasswordListTitle As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents outerPageContainer As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    Protected WithEvents LoadingAnimation As Global.System.Web.UI.WebControls.Image
    Protected WithEvents PasswordListImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents PasswordStrengthImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents SharedPrivateImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents SiteLocationImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ViewGuideImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RecentyActivityImage As Global.System.Web.UI.WebControls.Image

    Protected WithEvents SearchButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents EraseButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents Img1 As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents ImageButton1 As Global.System.Web.UI.WebControls.ImageButton

    Protected WithEvents APIKey As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PasswordListIDLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PermissionsLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents SharedPrivateLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents SiteLocationLabel As Global.System.Web.UI.WebControls.Label

    Protected WithEvents ScreenOptionsIcon As Global.System.Web.UI.HtmlControls.HtmlImage

    Protected WithEvents AddAuditLink As Global.System.Web.UI.HtmlControls.HtmlAnchor

    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected WithEvents hiddenPasswordField As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal

    Protected WithEvents PasswordsPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents ActionsToolbarPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents ActionsToolbarPanel2 As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents RecentActivityPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents ChartPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel

    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadCodeBlock4 As Global.Telerik.Web.UI.RadCodeBlock

    Protected WithEvents GridActionsComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents ListAdminActionsComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GridActionsComboBox2 As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents ListAdminActionsComboBox2 As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GridActionsComboBox3 As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents RadGrid2 As Global.Telerik.Web.UI.RadGrid

    Protected WithEvents RadFilter1 As Global.Telerik.Web.UI.RadFilter

    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager

    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager

    Protected WithEvents RadComboBox1 As Global.Telerik.Web.UI.RadTextBox

End Class
