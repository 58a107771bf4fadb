Imports Xunit

''' <summary>The recent activity panel (RadGrid2) and AddAuditLink's audit events.</summary>
<Collection("hosts")>
Public Class AuditTests
    Inherits HostTests

    Public Sub New(hosts As Hosts)
        MyBase.New(hosts)
    End Sub

    <Fact>
    Public Sub RecentActivity_ShowsThisListsPast30DaysNewestFirst()
        Dim page As New Browser(Plain)
        page.Get()
        Dim activity As String() = page.Activity()
        Assert.Equal(2, activity.Length) ' not the 40 days old entry, nor the other list's
        Assert.Contains("viewed today", activity(0))
        Assert.Contains("edited ten days ago", activity(1))
    End Sub

    <Fact>
    Public Sub RecentActivity_ShowsAtMost500()
        Dim data = TestData.Standard()
        ' Clearing the standard entries leaves only the generated ones, so the count below
        ' measures the cap alone.
        data.Tables("Auditing").Clear()
        ' This builds 501 entries, one more than the cap. Entry i is dated i+1 minutes ago, so
        ' entry 0 is the newest and entry 500, the oldest, is the one the cap should drop.
        For i As Integer = 0 To 500
            TestData.Audit(data, 0, "Password Viewed", "entry " & i & ".", 1)
            data.Tables("Auditing").Rows(i)("AuditDate") = DateTime.Now.AddMinutes(-i - 1)
        Next
        ' HostTests rewrites the standard data when each test is constructed, so this data does
        ' not reach later tests.
        Plain.WriteData(data)
        Dim page As New Browser(Plain)
        page.Get()
        Dim activity As String() = page.Activity()
        Assert.Equal(500, activity.Length)
        Assert.Contains("entry 0.", activity(0))
        Assert.Contains("entry 499.", activity(499))
    End Sub

    <Fact>
    Public Sub AddAuditLink_PutsTheEventOnTopAndKeepsIt()
        Dim page As New Browser(Plain)
        page.Get()
        ' The name and value pairs override any inputs of the same name on the page.
        page.PostBack("AddAuditLink", "", "PasswordID", "2", "ObjectID", "Password Copied to Clipboard", "ObjectValue", "copied from the grid")
        Dim activity As String() = page.Activity()
        ' The two entries shown on a fresh page plus the new one.
        Assert.Equal(3, activity.Length)
        ' Assert.Matches takes a regular expression, so the pipe between the links is escaped.
        Assert.Matches("Password Copied to Clipboard copied from the grid View Password \| View History", activity(0))
        Dim later As New Browser(Plain) ' a new session, a new read of the data file
        later.Get()
        ' A new session shows the same top row, so the event is written to the data file rather
        ' than held in the session.
        Assert.Equal(activity(0), later.Activity()(0))
    End Sub

    <Fact>
    Public Sub AddAuditLink_WithoutPasswordID_RecordsTheEventWithoutViewLinks()
        Dim page As New Browser(Plain)
        page.Get()
        page.PostBack("AddAuditLink", "", "PasswordID", "", "ObjectID", "Password List Exported", "ObjectValue", "exported the list")
        Dim activity As String() = page.Activity()
        Assert.Contains("Password List Exported exported the list", activity(0))
        ' With an empty PasswordID the new entry has no view links, while the entry below it keeps
        ' its own.
        Assert.DoesNotContain("View", activity(0))
        Assert.Contains("View Password", activity(1))
    End Sub

    <Fact>
    Public Sub FilterOnRecord_ShowsOnlyItsEntries_ClearFilterShowsAll()
        Dim page As New Browser(Plain)
        page.Get()
        ' Row 1 is the second title, Bravo Bank. Its only entry inside the 30-day window is the
        ' edit ten days ago.
        page.ClickMenu(1, "Filter Recent Activity on this Record")
        Assert.Equal(1, page.Activity().Length)
        Assert.Contains("edited ten days ago", page.Activity()(0))
        ' The postback reuses the filtered page's hidden inputs, so clearing starts from the
        ' filtered state.
        page.PostBack("ClearFilterButton", "")
        Assert.Equal(2, page.Activity().Length)
    End Sub
End Class
