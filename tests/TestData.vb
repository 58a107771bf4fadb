Imports System.Data

''' <summary>
''' The tests' data file, built on the shipped schema: list 1 shows GenericField1 … 4 as Text,
''' Password, URL and Date; three passwords (added out of title order) and four audit entries.
''' </summary>
Public Module TestData
    Public ReadOnly Labels As String() = {"Rack", "Backup PIN", "Portal", "Renewal"}

    Public Function Standard() As DataSet
        Dim data As DataSet = PageHost.ShippedData()
        Dim list As DataRow = data.Tables("PasswordLists").Rows(0)
        Dim types As String() = {"Text", "Password", "URL", "Date"}
        For n As Integer = 1 To 4
            list("GenericField" & n & "_Visible") = True
            list("GenericField" & n & "FieldType") = types(n - 1)
            list("GenericField" & n & "_Label") = Labels(n - 1)
        Next
        list("GenericField5_Label") = "Hidden Five" ' its _Visible box stays clear
        ' Empty URL, notes and generic fields; requires check-out, nobody has it (a stale holder's name, no CheckOutUserID).
        Add(data, "Passwords", "PasswordID", 3, "Title", "Charlie Cloud", "UserName", "carl", "Description", "cloud console",
            "Password", "Cc3$cloud", "RequiresCheckOut", True, "CheckOutUserName", "Old Holder")
        ' The favourite, with notes and every generic field.
        Add(data, "Passwords", "PasswordID", 1, "Title", "Alpha Mail", "UserName", "alice", "Description", "mail account",
            "Password", "Secret#One1", "PasswordStrength", 85, "GenericField1", "rack 12", "GenericField2", "GenPw!9x",
            "GenericField3", "https://zebra.example/login", "GenericField4", "2024-01-02", "URL", "https://alpha.example",
            "Notes", "alpha notes", "FavoritePasswordID", 1)
        ' Checked out, queued for reset, unmanaged.
        Add(data, "Passwords", "PasswordID", 2, "Title", "Bravo Bank", "UserName", "bob", "Description", "bank login",
            "Password", "Pw2Bravo", "PasswordStrength", 30, "URL", "https://bravo.example", "Notes", "bank notes",
            "CheckOutUserID", "u7", "CheckOutUserName", "Carol Checkout", "RequiresCheckOut", True,
            "QueuedAt", DateTime.Now.AddHours(-1), "Unmanaged", True)
        Audit(data, 0, "Password Viewed", "viewed today", 1)
        Audit(data, 10, "Password Edited", "edited ten days ago", 2)
        Audit(data, 40, "Password Added", "added forty days ago", 1)
        Audit(data, 0, "Password Viewed", "another list", 9, 2)
        Return data
    End Function

    ''' <summary>Adds a row to a table of the data set from column, value pairs; PasswordListID 1 when none is given.</summary>
    Public Sub Add(data As DataSet, table As String, ParamArray values As Object())
        Dim row As DataRow = data.Tables(table).NewRow()
        row("PasswordListID") = 1
        For i As Integer = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        data.Tables(table).Rows.Add(row)
    End Sub

    ''' <summary>An audit entry dated daysAgo days before now (less five minutes).</summary>
    Public Sub Audit(data As DataSet, daysAgo As Integer, activity As String, description As String, passwordId As Integer, Optional listId As Integer = 1)
        Add(data, "Auditing", "AuditDate", DateTime.Now.AddDays(-daysAgo).AddMinutes(-5), "Activity", activity,
            "Description", description, "PasswordID", passwordId, "PasswordListID", listId, "UserID", "LOCAL\tester")
    End Sub
End Module
