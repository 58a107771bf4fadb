Imports Xunit

''' <summary>The row actions menu (RadMenu1) and the GetValue button.</summary>
<Collection("hosts")>
Public Class MenuTests
    Inherits HostTests

    ''' <summary>
    ''' xUnit hands in the shared fixture of the "hosts" collection, and classes in that collection
    ''' do not run in parallel with each other.
    ''' </summary>
    Public Sub New(hosts As Hosts)
        MyBase.New(hosts)
    End Sub

    ''' <summary>The newest recent activity entry names the password, after the two standard ones and the ones before.</summary>
    Private Shared Sub AssertRecorded(page As Browser, title As String, entries As Integer)
        ' The entry count covers the whole activity list. Each menu action on the same page adds
        ' one entry, so callers pass 3 after the first action and 4 after the second.
        Assert.Equal(entries, page.Activity().Length)
        Assert.Contains(title, page.Activity()(0))
    End Sub

    <Fact>
    Public Sub ToggleFavoriteStatus_OnTheSecondRow_ShowsThenTakesAwayTheStar()
        Dim page As New Browser(Plain)
        page.Get()
        ' Row 1 is Bravo Bank (PasswordID 2). TestData adds IDs 3, 1, 2, but the grid lists the
        ' rows by title, so a row index does not match an ID.
        page.ClickMenu(1, "Toggle Favorite Status")
        Assert.Equal({0, 1}, page.RowsWith("Favorite")) ' row 0 was a favourite already
        AssertRecorded(page, "Bravo Bank", 3)
        ' The second click on the same page undoes the first, and it also leaves its own activity
        ' entry.
        page.ClickMenu(1, "Toggle Favorite Status")
        Assert.Equal({0}, page.RowsWith("Favorite"))
        AssertRecorded(page, "Bravo Bank", 4)
    End Sub

    <Fact>
    Public Sub ExpirePasswordNow_ShowsTodayAsExpiryDate()
        Dim page As New Browser(Plain)
        page.Get()
        Assert.Equal("", Browser.Text(page.Cell("RadGrid1", 1, "Expiry Date")))
        page.ClickMenu(1, "Expire Password Now")
        ' The expected date uses the test process's short date format, so the page must render
        ' dates in the same culture.
        Assert.Equal(DateTime.Today.ToShortDateString(), Browser.Text(page.Cell("RadGrid1", 1, "Expiry Date")))
        AssertRecorded(page, "Bravo Bank", 3)
    End Sub

    <Fact>
    Public Sub Delete_RemovesThePasswordFromTheListAndTheDataFile()
        Dim page As New Browser(Plain)
        page.Get()
        page.ClickMenu(1, "Delete")
        Assert.Equal({"Alpha Mail", "Charlie Cloud"}, page.Titles())
        AssertRecorded(page, "Bravo Bank", 3)
        ' A fresh browser and a new GET prove the deletion outlived the page that made it.
        Dim later As New Browser(Plain)
        later.Get()
        Assert.Equal({"Alpha Mail", "Charlie Cloud"}, later.Titles())
        ' This reads the data file directly, bypassing the page, so a row left in the file fails
        ' even if the grid hides it.
        Assert.Empty(Plain.ReadData().Tables("Passwords").Select("PasswordID = 2"))
    End Sub

    <Theory>
    <InlineData("2", "Pw2Bravo")>
    <InlineData("99", "")>
    Public Sub GetValue_PutsThePasswordsFieldIntoTheValue(passwordId As String, expected As String)
        Dim page As New Browser(Plain)
        page.Get()
        ' The name and value pairs are form fields. ObjectID names the column to read: Password,
        ' which for ID 2 is "Pw2Bravo". ID 99 has no row, so TheValue comes back empty.
        page.PostBack("GetValueButton", "", "PasswordID", passwordId, "ObjectID", "Password")
        Assert.Equal(expected, page.InputValue("TheValue"))
    End Sub
End Class
