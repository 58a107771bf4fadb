Imports System.Configuration
Imports System.Data
Imports System.Web
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

''' <summary>
''' Code-behind of the View Passwords page. The compiled page class (ASP.passwords_shared_viewpasswords_aspx)
''' inherits it. It reads the session's password list from the data file, shows its passwords in
''' RadGrid1 and its recent activity in RadGrid2, and handles the page's server events.
''' </summary>
Partial Public Class passwords_Shared_viewpasswords
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ' Every request reads and writes the one data file; the lock keeps two writers apart.
    Private Shared ReadOnly DataFileLock As New Object()

    ' The fields RadGrid1's search looks into.
    Private Shared ReadOnly SearchFields As String() = {"Title", "UserName", "Description", "URL", "Notes",
        "GenericField1", "GenericField2", "GenericField3", "GenericField4", "GenericField5",
        "GenericField6", "GenericField7", "GenericField8", "GenericField9", "GenericField10"}

    Private Data As DataSet
    Private List As DataRow

    ''' <summary>
    ''' Mono's System.Web has no Control.ValidateRequestMode, so the page's setting of it lands here;
    ''' web.config's pages validateRequest="false" turns request validation off for the page there.
    ''' </summary>
    Public Shadows Property ValidateRequestMode As ValidateRequestMode

    ''' <summary>
    ''' Nothing in this page sets the session values it reads: a new session takes them from the
    ''' appSettings entries of the same names.
    ''' </summary>
    Private Sub Page_PreInit(sender As Object, e As EventArgs) Handles Me.PreInit
        For Each key As String In ConfigurationManager.AppSettings.AllKeys
            If Session(key) Is Nothing Then Session(key) = ConfigurationManager.AppSettings(key)
        Next
    End Sub

    ''' <summary>
    ''' Runs on every request, postbacks included, before any event handler.
    ''' </summary>
    Private Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        Data = ReadDataFile()
        List = FindRow(Data.Tables("PasswordLists"), "PasswordListID", Session("PasswordListID"))
        If List Is Nothing Then Throw New HttpException(404, "The password list does not exist.")
        Session("PasswordList") = List("PasswordList")
        Session("Notes_Visible") = List("Notes_Visible")
        ' The list's field settings fill the hidden controls of the same ID.
        For Each column As DataColumn In List.Table.Columns
            Dim control As Control = FindControl(column.ColumnName)
            If TypeOf control Is CheckBox Then CType(control, CheckBox).Checked = CBool(List(column))
            If TypeOf control Is TextBox Then CType(control, TextBox).Text = List(column).ToString()
        Next
        SiteLocationLabel.Text = List("SiteLocation").ToString()
        SharedPrivateLabel.Text = List("SharedPrivate").ToString()
        PermissionsLabel.Text = List("Permissions").ToString()
        ShowColumns()
        BindPasswords()
        BindRecentActivity()
    End Sub

    Private Function ReadDataFile() As DataSet
        Dim dataSet As New DataSet()
        SyncLock DataFileLock
            dataSet.ReadXml(DataFilePath(), XmlReadMode.ReadSchema)
        End SyncLock
        Return dataSet
    End Function

    Private Sub WriteDataFile()
        SyncLock DataFileLock
            Data.WriteXml(DataFilePath(), XmlWriteMode.WriteSchema)
        End SyncLock
    End Sub

    Private Function DataFilePath() As String
        Return Server.MapPath(ConfigurationManager.AppSettings("DataFile"))
    End Function

    Private Shared Function FindRow(table As DataTable, keyColumn As String, key As Object) As DataRow
        For Each row As DataRow In table.Rows
            If row(keyColumn).ToString() = Convert.ToString(key) Then Return row
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' A password of the session's list, or Nothing.
    ''' </summary>
    Private Function FindPassword(passwordId As Object) As DataRow
        Dim password As DataRow = FindRow(Data.Tables("Passwords"), "PasswordID", passwordId)
        If password Is Nothing OrElse password("PasswordListID").ToString() <> List("PasswordListID").ToString() Then Return Nothing
        Return password
    End Function

    ''' <summary>
    ''' Shows RadGrid1's columns as the list's field settings say.
    ''' </summary>
    Private Sub ShowColumns()
        Dim columns As GridColumnCollection = RadGrid1.MasterTableView.Columns
        For Each field As String In {"UserName", "Description", "AccountType", "Password", "PasswordStrength", "ExpiryDate"}
            columns.FindByUniqueName(field).Visible = CType(FindControl(field & "_Visible"), CheckBox).Checked
        Next
        columns.FindByUniqueName("URLColumn2").Visible = URL_Visible.Checked
        ' A generic field shows in the one column of its field type, headed by its label.
        For number As Integer = 1 To 10
            Dim field As String = "GenericField" & number
            For Each suffix As String In {"", "Password", "URL1", "URL2", "Date"}
                columns.FindByUniqueName(field & suffix).Visible = False
            Next
            If Not CType(FindControl(field & "_Visible"), CheckBox).Checked Then Continue For
            Dim shown As GridColumn = Nothing
            Select Case CType(FindControl(field & "FieldType"), TextBox).Text
                Case "Text" : shown = columns.FindByUniqueName(field)
                Case "Password" : shown = columns.FindByUniqueName(field & "Password")
                Case "URL" : shown = columns.FindByUniqueName(field & "URL2")
                Case "Date" : shown = columns.FindByUniqueName(field & "Date")
            End Select
            If shown Is Nothing Then Continue For
            shown.Visible = True
            shown.HeaderText = CType(FindControl(field & "_Label"), TextBox).Text
        Next
    End Sub

    ''' <summary>
    ''' Binds RadGrid1 to the list's passwords that hold the search text, ordered by Title.
    ''' </summary>
    Private Sub BindPasswords()
        Dim search As String = RadComboBox1.Text
        Dim passwords As DataTable = Data.Tables("Passwords").Clone()
        For Each password As DataRow In Data.Tables("Passwords").Select("", "Title")
            If password("PasswordListID").ToString() = List("PasswordListID").ToString() AndAlso Contains(password, search) Then passwords.ImportRow(password)
        Next
        RadGrid1.DataSource = passwords.DefaultView
        RadGrid1.DataBind()
        For Each item As GridItem In RadGrid1.Items
            ShowRowState(item, CType(item.DataItem, DataRowView).Row)
        Next
    End Sub

    Private Shared Function Contains(password As DataRow, search As String) As Boolean
        If search = "" Then Return True
        For Each field As String In SearchFields
            If password(field).ToString().IndexOf(search, StringComparison.OrdinalIgnoreCase) >= 0 Then Return True
        Next
        Return False
    End Function

    Private Shared Function IsSet(password As DataRow, field As String) As Boolean
        Return password(field) IsNot DBNull.Value AndAlso CBool(password(field))
    End Function

    ''' <summary>
    ''' Shows a row's check-out, reset and management state from its own fields.
    ''' </summary>
    Private Shared Sub ShowRowState(item As GridItem, password As DataRow)
        Dim checkedOut As Boolean = password("CheckOutUserID").ToString() <> ""
        item.FindControl("PasswordCheckedOut").Visible = checkedOut
        CType(item.FindControl("CheckedOutToolTip"), RadToolTip).Text = "Checked out by " & password("CheckOutUserName").ToString()
        item.FindControl("PasswordRequiresCheckOut").Visible = IsSet(password, "RequiresCheckOut") AndAlso Not checkedOut
        Dim queued As Boolean = password("QueuedAt").ToString() <> ""
        item.FindControl("PendingReset").Visible = queued
        item.FindControl("NoPendingReset").Visible = Not queued
        Dim unmanaged As Boolean = IsSet(password, "Unmanaged")
        item.FindControl("UnmanagedHostDiv").Visible = unmanaged
        item.FindControl("PasswordResetEnabledDiv").Visible = Not unmanaged
    End Sub

    ''' <summary>
    ''' Binds RadGrid2 to the list's audit entries of the past 30 days, newest first, at most 500,
    ''' and only those of the password in PasswordAuditingFilter when it holds one.
    ''' </summary>
    Private Sub BindRecentActivity()
        Dim since As DateTime = DateTime.Now.AddDays(-30)
        Dim activity As DataTable = Data.Tables("Auditing").Clone()
        For Each entry As DataRow In Data.Tables("Auditing").Select("", "AuditDate DESC")
            If activity.Rows.Count = 500 Then Exit For
            If entry("PasswordListID").ToString() = List("PasswordListID").ToString() AndAlso CDate(entry("AuditDate")) >= since AndAlso
                (PasswordAuditingFilter.Text = "" OrElse entry("PasswordID").ToString() = PasswordAuditingFilter.Text) Then activity.ImportRow(entry)
        Next
        RadGrid2.DataSource = activity.DefaultView
        RadGrid2.DataBind()
    End Sub

    Private Sub AddAuditEntry(passwordId As String, activity As String, description As String)
        Dim entry As DataRow = Data.Tables("Auditing").NewRow()
        entry("AuditDate") = DateTime.Now
        entry("Activity") = activity
        entry("Description") = description
        If passwordId <> "" Then entry("PasswordID") = passwordId
        entry("PasswordListID") = List("PasswordListID")
        entry("UserID") = Session("UserID")
        Data.Tables("Auditing").Rows.Add(entry)
    End Sub

    ''' <summary>
    ''' Records the audit event that the page's script put into the PasswordID, ObjectID and
    ''' ObjectValue boxes (AddAuditLink.ServerClick).
    ''' </summary>
    Protected Sub AddAuditEvent(sender As Object, e As EventArgs)
        AddAuditEntry(PasswordID.Text, ObjectID.Text, ObjectValue.Text)
        WriteDataFile()
        BindPasswords()
        BindRecentActivity()
    End Sub

    ''' <summary>
    ''' The actions menu of a RadGrid1 row: the items that act on this page's own data.
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(sender As Object, e As RadMenuEventArgs)
        Dim item As GridItem = CType(CType(sender, Control).NamingContainer, GridItem)
        Dim password As DataRow = FindPassword(CType(item.DataItem, DataRowView)("PasswordID"))
        If password Is Nothing Then Return
        Dim title As String = password("Title").ToString()
        Dim passwordId As String = password("PasswordID").ToString()
        Select Case e.Item.Text
            Case "Toggle Favorite Status"
                password("FavoritePasswordID") = If(password("FavoritePasswordID").ToString() = "", password("PasswordID"), DBNull.Value)
                AddAuditEntry(passwordId, "Favorite Status Toggled", title)
            Case "Expire Password Now"
                password("ExpiryDate") = DateTime.Today
                AddAuditEntry(passwordId, "Password Expired", title)
            Case "Delete"
                Data.Tables("Passwords").Rows.Remove(password)
                AddAuditEntry(passwordId, "Password Deleted", title)
            Case "Filter Recent Activity on this Record"
                PasswordAuditingFilter.Text = passwordId
                BindRecentActivity()
                Return
            Case Else
                Return
        End Select
        WriteDataFile()
        BindPasswords()
        BindRecentActivity()
    End Sub

    ''' <summary>
    ''' Puts the value of the field named in ObjectID, of the password in PasswordID, into TheValue
    ''' for the page's script.
    ''' </summary>
    Private Sub GetValueButton_Click(sender As Object, e As EventArgs) Handles GetValueButton.Click
        Dim password As DataRow = FindPassword(PasswordID.Text)
        If password IsNot Nothing AndAlso password.Table.Columns.Contains(ObjectID.Text) Then
            TheValue.Text = password(ObjectID.Text).ToString()
        Else
            TheValue.Text = ""
        End If
    End Sub

    Private Sub Search(sender As Object, e As EventArgs) Handles SearchButton.Click, RadComboBox1.TextChanged
        BindPasswords()
    End Sub

    Private Sub ClearSearch(sender As Object, e As EventArgs) Handles EraseButton.Click, ClearFilterButton2.Click
        RadComboBox1.Text = ""
        BindPasswords()
    End Sub

    Private Sub ClearFilterButton_Click(sender As Object, e As EventArgs) Handles ClearFilterButton.Click
        PasswordAuditingFilter.Text = ""
        BindRecentActivity()
    End Sub

    ''' <summary>
    ''' Hides every character of a password; an empty one stays empty.
    ''' </summary>
    Protected Function MaskPassword(password As String) As String
        If String.IsNullOrEmpty(password) Then Return ""
        Return "********"
    End Function

    ''' <summary>
    ''' Rates a password from 0 to 100: 4 points a character up to 60, and 10 for each kind of
    ''' character it holds (lower case, upper case, digits, others). This is the PasswordStrength
    ''' a password stores.
    ''' </summary>
    Public Shared Function RatePassword(password As String) As Integer
        Dim kinds As Integer = 0
        If password.Any(AddressOf Char.IsLower) Then kinds += 1
        If password.Any(AddressOf Char.IsUpper) Then kinds += 1
        If password.Any(AddressOf Char.IsDigit) Then kinds += 1
        If password.Any(Function(c) Not Char.IsLetterOrDigit(c)) Then kinds += 1
        Return Math.Min(60, password.Length * 4) + kinds * 10
    End Function

    Private Shared ReadOnly StrengthLevels As String() = {"Very Weak", "Weak", "Medium", "Strong", "Very Strong"}

    ''' <summary>
    ''' The level (0 to 4) of a PasswordStrength, a level each 20 points; -1 when it is no number.
    ''' </summary>
    Private Shared Function StrengthLevel(strength As String) As Integer
        Dim score As Integer
        If Not Integer.TryParse(strength, score) Then Return -1
        Return Math.Max(0, Math.Min(StrengthLevels.Length - 1, score \ 20))
    End Function

    ''' <summary>
    ''' Names a stored PasswordStrength.
    ''' </summary>
    Protected Function GetPasswordStrengthText(strength As String) As String
        Dim level As Integer = StrengthLevel(strength)
        Return If(level < 0, "", StrengthLevels(level))
    End Function

    ''' <summary>
    ''' Names the strength of a password itself, on the same scale.
    ''' </summary>
    Protected Function GetPasswordStrengthText2(password As String) As String
        If password = "" Then Return ""
        Return GetPasswordStrengthText(RatePassword(password).ToString())
    End Function

    ''' <summary>
    ''' The image of a stored PasswordStrength's level.
    ''' </summary>
    Protected Function GetPasswordStrengthImage(strength As String) As String
        Dim level As Integer = StrengthLevel(strength)
        Return If(level < 0, "/images/spacer.gif", "/images/strength" & (level + 1) & ".png")
    End Function

End Class
