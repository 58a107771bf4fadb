Imports System.Data
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>The list's passwords in RadGrid1.</summary>
<Collection("hosts")>
Public Class GridTests
    Inherits HostTests

    Public Sub New(hosts As Hosts)
        MyBase.New(hosts)
    End Sub

    <Fact>
    Public Sub Get_ShowsOneRowPerPasswordByTitle()
        Dim page As New Browser(Plain)
        page.Get()
        ' Titles come back in row order, which follows the titles alphabetically.
        Assert.Equal({"Alpha Mail", "Bravo Bank", "Charlie Cloud"}, page.Titles())
        Assert.Equal("alice", Browser.Text(page.Cell("RadGrid1", 0, "User Name")))
        Assert.Equal("mail account", Browser.Text(page.Cell("RadGrid1", 0, "Description")))
        Dim password As String = page.Cell("RadGrid1", 0, "Password")
        Assert.Contains(">********</a>", password)
        ' StrengthText reads the fifth ¿-separated field of the masked button's hiddenValues.
        Assert.Equal("Very Strong", StrengthText(password))
        Assert.Contains("src=""/images/strength5.png""", page.Cell("RadGrid1", 0, "Password Strength"))
    End Sub

    <Fact>
    Public Sub GenericFields_ShowInTheColumnOfTheirTypeUnderTheirLabel_HiddenColumnsAbsent()
        Dim page As New Browser(Plain)
        page.Get()
        Dim headers As List(Of String) = page.Headers("RadGrid1")
        For Each label As String In TestData.Labels
            ' Assert.Single with a value requires each label to appear exactly once among the
            ' headers.
            Assert.Single(headers, label)
        Next
        Assert.Equal("rack 12", Browser.Text(page.Cell("RadGrid1", 0, "Rack")))
        Assert.Contains("MaskedGenericField2Button", page.Cell("RadGrid1", 0, "Backup PIN"))
        Assert.Contains("MM_openBrWindow('https://zebra.example/login')", page.Cell("RadGrid1", 0, "Portal"))
        ' ToShortDateString uses the test process's culture, so this check holds only while the
        ' host formats dates the same way.
        Assert.Equal(New DateTime(2024, 1, 2).ToShortDateString(), Browser.Text(page.Cell("RadGrid1", 0, "Renewal")))
        Assert.DoesNotContain("Hidden Five", headers) ' GenericField5_Visible clear
        Assert.DoesNotContain("Account Type", headers) ' AccountType_Visible clear
        Assert.Contains("Expiry Date", headers)
    End Sub

    <Fact>
    Public Sub Passwords_NeverInClearText_ClipboardIdDecodesWithKey9119()
        Dim page As New Browser(Plain)
        ' The page is decoded first so that an entity-encoded secret cannot slip past
        ' DoesNotContain.
        Dim html As String = WebUtility.HtmlDecode(page.Get())
        For Each secret As String In {"Secret#One1", "GenPw!9x", "Pw2Bravo", "Cc3$cloud"}
            Assert.DoesNotContain(secret, html)
        Next
        ' The clear value is recoverable only through the clipboard div's hex id and the key.
        Assert.Equal("Secret#One1", Unxor(page.Cell("RadGrid1", 0, "Password")))
        Assert.Equal("GenPw!9x", Unxor(page.Cell("RadGrid1", 0, "Backup PIN")))
    End Sub

    <Fact>
    Public Sub FavoriteStarAndNotesImage_OnlyWhereTheyApply()
        Dim page As New Browser(Plain)
        page.Get()
        ' RowsWith matches control IDs inside each row's rendered IDs, so only rows that render
        ' the control count.
        Assert.Equal({0}, page.RowsWith("Favorite"))
        Assert.Equal({0, 1}, page.RowsWith("NotesImage"))
    End Sub

    <Fact>
    Public Sub RowStates_FollowTheRowsOwnFields()
        Dim page As New Browser(Plain)
        page.Get()
        Assert.Equal({1}, page.RowsWith("PasswordCheckedOut"))
        Assert.Contains("Checked out by Carol Checkout", Browser.Text(page.GridRows("RadGrid1")(1)))
        Assert.DoesNotContain("Old Holder", page.Html)
        Assert.Equal({2}, page.RowsWith("PasswordRequiresCheckOut")) ' row 1 requires it too, but is checked out
        Assert.Equal({1}, page.RowsWith("PendingReset"))
        Assert.Equal({0, 2}, page.RowsWith("NoPendingReset"))
        Assert.Equal({1}, page.RowsWith("UnmanagedHostDiv"))
        Assert.Equal({0, 2}, page.RowsWith("PasswordResetEnabledDiv"))
    End Sub

    <Fact>
    Public Sub HidePasswords_ShowsPasswordHiddenInsteadOfTheButtons()
        ' The Hidden host runs with HidePasswords set, and its data is never changed by any test.
        Dim page As New Browser(Hidden)
        page.Get()
        Assert.Equal({0, 1, 2}, page.RowsWith("PasswordHidden"))
        For row As Integer = 0 To 2
            Dim cell As String = page.Cell("RadGrid1", row, "Password")
            Assert.DoesNotContain("MaskedPasswordButton", cell)
            Assert.DoesNotContain("class=""multiple""", cell)
        Next
        ' The Plain host's rows show the buttons, which ties the difference to the setting alone.
        page = New Browser(Plain)
        page.Get()
        Assert.Empty(page.RowsWith("PasswordHidden"))
        Assert.Equal({0, 1, 2}, page.RowsWith("MaskedPasswordButton"))
    End Sub

    <Fact>
    Public Sub ProvideAccessReason_ShowsTheTrueDivInsteadOfTheFalseOne()
        ' The Options host sets ProvideAccessReason to True.
        Dim page As New Browser(Options)
        page.Get()
        Assert.Equal({0, 1, 2}, page.RowsWith("ProvideAccessReasonTrueDiv"))
        Assert.Empty(page.RowsWith("ProvideAccessReasonFalseDiv"))
        page = New Browser(Plain)
        page.Get()
        Assert.Empty(page.RowsWith("ProvideAccessReasonTrueDiv"))
        Assert.Equal({0, 1, 2}, page.RowsWith("ProvideAccessReasonFalseDiv"))
    End Sub

    <Fact>
    Public Sub EmptyFields_ShowNbspOrTheSpacer()
        Dim page As New Browser(Plain)
        page.Get()
        ' Cell splits rows at "<td", so each fragment starts with the rest of the td tag. "^>"
        ' therefore requires a td with no attributes whose only content is &nbsp;.
        Assert.Matches("^>\s*&nbsp;\s*</td>", page.Cell("RadGrid1", 2, "Rack"))
        Assert.Matches("&nbsp;\s*</a>", page.Cell("RadGrid1", 2, "Portal"))
        Assert.Matches("&nbsp;\s*</a>", page.Cell("RadGrid1", 2, "URL"))
        Assert.Contains("images/spacer.gif", page.Cell("RadGrid1", 2, "Password Strength"))
        ' Browser.Text folds an empty cell to "", so the Renewal cell holds no visible text at
        ' all.
        Assert.Equal("", Browser.Text(page.Cell("RadGrid1", 2, "Renewal")))
    End Sub

    ''' <summary>
    ''' A stored PasswordStrength and a Password-type generic field's own rating use one scale: the
    ''' weakest and strongest ends name the same levels, with different images.
    ''' </summary>
    <Fact>
    Public Sub PasswordStrength_StoredAndRatedOnOneScale()
        Dim data = TestData.Standard()
        ' "Low End" and "Top End" sort after Charlie Cloud and become rows 3 and 4.
        ' PasswordStrength 0 and 100 are the two ends of the stored scale. GenericField2, shown
        ' under Backup PIN, holds the same password so that its own rating can be compared.
        TestData.Add(data, "Passwords", "PasswordID", 4, "Title", "Low End", "Password", "a", "PasswordStrength", 0, "GenericField2", "a")
        TestData.Add(data, "Passwords", "PasswordID", 5, "Title", "Top End", "Password", "Xy7!Xy7!Xy7!Xy7!Xy7!", "PasswordStrength", 100, "GenericField2", "Xy7!Xy7!Xy7!Xy7!Xy7!")
        Plain.WriteData(data)
        Dim page As New Browser(Plain)
        page.Get()
        Dim low As String = StrengthText(page.Cell("RadGrid1", 3, "Password")), high As String = StrengthText(page.Cell("RadGrid1", 4, "Password"))
        Assert.NotEqual(low, high)
        Assert.Equal(low, StrengthText(page.Cell("RadGrid1", 3, "Backup PIN")))
        Assert.Equal(high, StrengthText(page.Cell("RadGrid1", 4, "Backup PIN")))
        Dim image As Func(Of Integer, String) = Function(row) Regex.Match(page.Cell("RadGrid1", row, "Password Strength"), "src=""([^""]*)""").Groups(1).Value
        Assert.NotEqual(image(3), image(4))
        ' Even the weakest rating gets a real image. The spacer appears only where there is no
        ' value, as in EmptyFields_ShowNbspOrTheSpacer.
        Assert.DoesNotContain("spacer", image(3))
    End Sub

    ''' <summary>
    ''' Every URL field's link, the URL column's and each generic field's, opens the stored address
    ''' as it is: its quote ends no script string and its escaped slash stays escaped.
    ''' </summary>
    <Fact>
    Public Sub UrlLinks_OpenTheStoredAddress()
        ' The single quote could end a script string, and %2F tests whether percent-escapes
        ' survive the link.
        Const address As String = "https://example.com/find?q=O'Brien&path=a%2Fb"
        Dim data = TestData.Standard()
        Dim list As DataRow = data.Tables("PasswordLists").Rows(0)
        TestData.Add(data, "Passwords", "PasswordID", 4, "Title", "Delta Docs", "Password", "Dd4docs", "URL", address)
        Dim delta As DataRow = data.Tables("Passwords").Select("PasswordID = 4")(0)
        ' This makes all ten generic fields visible URL fields holding the address. With the URL
        ' column that gives the 11 links counted below.
        For n As Integer = 1 To 10
            list("GenericField" & n & "_Visible") = True
            list("GenericField" & n & "FieldType") = "URL"
            delta("GenericField" & n) = address
        Next
        Plain.WriteData(data)
        Dim page As New Browser(Plain)
        page.Get()
        ' Delta Docs sorts after Charlie Cloud, so it is row 3.
        Dim links = Regex.Matches(page.GridRows("RadGrid1")(3), "href=""javascript: (MM_openBrWindow[^""]*)""").Cast(Of Match).ToList()
        Assert.Equal(11, links.Count)
        For Each link As Match In links
            Assert.Equal(address, Opened(link.Groups(1).Value))
        Next
    End Sub

    ''' <summary>
    ''' The address that a javascript: link's MM_openBrWindow call is given, run by node as a browser
    ''' runs the link: the attribute's text, percent-decoded.
    ''' </summary>
    Private Shared Function Opened(href As String) As String
        Dim file As String = IO.Path.GetTempFileName() & ".js"
        ' HtmlDecode reads the attribute's text, and UnescapeDataString does the percent-decoding
        ' a browser applies to a javascript: URL before running it. Because of that step, a stored
        ' a%2Fb must appear in the href as a%252Fb to reach MM_openBrWindow as a%2Fb. The defined
        ' MM_openBrWindow prints its first argument.
        IO.File.WriteAllText(file, "function MM_openBrWindow(url) { process.stdout.write(url); }" & vbLf & Uri.UnescapeDataString(WebUtility.HtmlDecode(href)))
        Using node As Process = Process.Start(New ProcessStartInfo("/usr/bin/node", file) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            ' Standard output holds only what MM_openBrWindow printed. If the script fails, the
            ' output is empty and the equality check fails.
            Dim output As String = node.StandardOutput.ReadToEnd()
            node.WaitForExit()
            IO.File.Delete(file)
            Return output
        End Using
    End Function

    ''' <summary>The strength text in the hiddenValues of a cell's masked button.</summary>
    Private Shared Function StrengthText(cell As String) As String
        ' A cell without hiddenValues yields a single empty field, so indexing field 4 throws and
        ' the test fails there.
        Return WebUtility.HtmlDecode(Regex.Match(cell, "hiddenValues=""([^""]*)""").Groups(1).Value).Split("¿"c)(4)
    End Function

    ''' <summary>The value behind a cell's clipboard element id: hex bytes XOR'd with "9119" in turn.</summary>
    Private Shared Function Unxor(cell As String) As String
        ' The hex digits come from the id of the cell's div of class "multiple", in either quote
        ' style.
        Dim hex As String = Regex.Match(cell, "<div class=""multiple""[^>]*\bid=[""']([0-9a-fA-F]+)[""']").Groups(1).Value
        Dim key As Byte() = Encoding.UTF8.GetBytes("9119")
        ' Each pair of hex digits is one byte, XOR'd with key byte i Mod 4. Bytes 0 to 3 use "9",
        ' "1", "1", "9", and byte 4 starts again at "9". Integer division drops a trailing odd
        ' digit.
        Dim bytes As Byte() = Enumerable.Range(0, hex.Length \ 2).Select(Function(i) CByte(Convert.ToByte(hex.Substring(2 * i, 2), 16) Xor key(i Mod key.Length))).ToArray()
        Return Encoding.UTF8.GetString(bytes)
    End Function
End Class
