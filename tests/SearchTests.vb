Imports Xunit

''' <summary>The search box filters RadGrid1.</summary>
<Collection("hosts")>
Public Class SearchTests
    Inherits HostTests

    Public Sub New(hosts As Hosts)
        MyBase.New(hosts)
    End Sub

    ''' <summary>Types the text and clicks the search button.</summary>
    Private Function Search(text As String) As Browser
        ' The page is loaded before posting back, as every postback test here does.
        Dim page As New Browser(Plain)
        page.Get()
        ' An image button click is submitted as name.x and name.y coordinates with no event
        ' target. The values 5, 5 are just a point inside the button.
        page.PostBack("", "", "RadComboBox1", text, "SearchButton.x", "5", "SearchButton.y", "5")
        Return page
    End Function

    <Fact>
    Public Sub SearchButton_ShowsOnlyTheRowWhoseTitleHoldsTheWord()
        Dim page As Browser = Search("Alpha")
        Assert.Equal({"Alpha Mail"}, page.Titles())
        ' The box keeps the typed text after the search.
        Assert.Equal("Alpha", page.InputValue("RadComboBox1"))
    End Sub

    <Fact>
    Public Sub TextInAGenericField_FindsItsRow()
        Assert.Equal({"Alpha Mail"}, Search("zebra").Titles()) ' only in Alpha's GenericField3
    End Sub

    <Fact>
    Public Sub EnterInTheBox_IgnoresCase()
        Dim page As New Browser(Plain)
        page.Get()
        ' Posting with the box as the event target stands in for pressing Enter in it. Both "bank"
        ' and "BANK" match only "Bravo Bank".
        page.PostBack("RadComboBox1", "", "RadComboBox1", "bank")
        Assert.Equal({"Bravo Bank"}, page.Titles())
        page.PostBack("RadComboBox1", "", "RadComboBox1", "BANK")
        Assert.Equal({"Bravo Bank"}, page.Titles())
    End Sub

    <Fact>
    Public Sub TextFoundNowhere_ShowsNoRows()
        Dim page As Browser = Search("no such text")
        Assert.Empty(page.GridRows("RadGrid1"))
        ' The grid table is still rendered when nothing matches, just with no rows.
        Assert.Contains("<table id=""RadGrid1""", page.Html)
    End Sub

    <Theory>
    <InlineData("", "EraseButton.x")>
    <InlineData("ClearFilterButton2", "")>
    Public Sub EraseAndClearFilter_ShowAllRowsAndEmptyTheBox(target As String, imageButton As String)
        Dim page As Browser = Search("Alpha")
        Dim fields As New List(Of String)
        ' The image button case builds its coordinate pair, for example "EraseButton.x" and
        ' "EraseButton.y". ClearFilterButton2 is posted as the event target with no fields.
        If imageButton <> "" Then fields.AddRange({imageButton, "5", imageButton.Replace(".x", ".y"), "5"})
        page.PostBack(target, "", fields.ToArray())
        ' All three rows come back in title order, whichever control cleared the filter.
        Assert.Equal({"Alpha Mail", "Bravo Bank", "Charlie Cloud"}, page.Titles())
        Assert.Equal("", page.InputValue("RadComboBox1"))
    End Sub
End Class
