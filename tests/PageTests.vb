Imports Xunit

''' <summary>The page renders, and the head script's branches.</summary>
<Collection("hosts")>
Public Class PageTests
    Inherits HostTests

    Public Sub New(hosts As Hosts)
        MyBase.New(hosts)
    End Sub

    <Fact>
    Public Sub Get_RendersTheWholePage()
        ' Each fragment is an ordinal substring check. Quotes and attribute order must match the
        ' rendered markup exactly, and the list ID of 1 comes from TestData's only list.
        Dim html As String = New Browser(Plain).Get()
        For Each part As String In {
                "<link href=""../../App_Themes/stylesheet-8000.css"" rel=""stylesheet""", "<link href=""../../App_Themes/Menu.Metro.css"" rel=""stylesheet""",
                "<link href=""../../App_Themes/DataViz/2016.3.914/kendo.dataviz.min.css"" rel=""stylesheet""", "var PasswordListID = '1';",
                "<input type=""text"" name=""RadComboBox1""", "id=""SearchButton""", "id=""EraseButton""",
                "id=""ActionsToolbar""", "id=""ActionsToolbar2""", "id=""GridActionsComboBox""", "id=""ListAdminActionsComboBox2""", "id=""GridActionsComboBox3""",
                "<table id=""RadGrid1""", ">Title</th>", ">Password</th>", "<table id=""RadGrid2""", ">Date</th>", ">Activity</th>", "Recent Activity",
                "id=""TheValue""", "id=""ObjectID""", "id=""ObjectValue""", "id=""PasswordID""", "id=""graphStyle""", "name=""__VIEWSTATE"""}
            Assert.Contains(part, html)
        Next
    End Sub

    <Fact>
    Public Sub RefreshTree_CallsRefreshPasswordsTree()
        Assert.DoesNotContain("RefreshPasswordsTree('1')", New Browser(Plain).Get())
        Assert.Contains("RefreshPasswordsTree('1')", New Browser(Plain).Get("?RefreshTree=True"))
    End Sub

    <Fact>
    Public Sub QuickNav_LeavesOutTheFocusLines()
        Assert.Contains("comboBox.focus();", New Browser(Plain).Get())
        ' This checks the shorter "comboBox.focus" rather than "comboBox.focus();", so any
        ' remaining focus call fails it.
        Assert.DoesNotContain("comboBox.focus", New Browser(Plain).Get("?QuickNav=true"))
    End Sub

    <Fact>
    Public Sub ViewPassword_WritesThePermalinkQueryString()
        Dim html As String = New Browser(Plain).Get("?ViewPassword=true&PasswordID=5")
        Assert.Contains("var viewPasswordLink = 'true';", html)
        Assert.Contains("var myQueryString = 'ViewPassword=true&PasswordID=5';", html.Replace("\u0026", "&"))
    End Sub

    <Fact>
    Public Sub ShowTour_OpensTheTour()
        ' The tour script must be present for the Options host and absent for Plain. Only the way
        ' the two hosts are set up separates the cases.
        Const tour As String = "top.openMyRadWindow('/help/tips/viewtour.aspx'"
        Assert.Contains(tour, New Browser(Options).Get())
        Assert.DoesNotContain(tour, New Browser(Plain).Get())
    End Sub

    <Fact>
    Public Sub AutoHidePasswords_SetsTheTimeOutOnlyWhenGiven()
        ' 30 seconds becomes 30000 ms in the script. Plain is checked only up to "parseInt(", so
        ' no timeout line of any value may appear.
        Assert.Contains("timeOutValue = parseInt(30) * 1000;", New Browser(Options).Get())
        Assert.DoesNotContain("timeOutValue = parseInt(", New Browser(Plain).Get())
    End Sub

    <Fact>
    Public Sub EveryScriptBlock_PassesNodeCheck()
        ' Every host is loaded with all query flags at once, so each conditional script branch is
        ' rendered. An empty result means none of the rendered script blocks failed.
        For Each host As PageHost In {Plain, Options, Hidden}
            Dim browser As New Browser(host)
            browser.Get("?RefreshTree=True&ViewPassword=true&PasswordID=5")
            Assert.Empty(browser.ScriptsThatFailNode())
        Next
    End Sub
End Class
