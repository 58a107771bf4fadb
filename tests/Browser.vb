Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Text
Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>
''' One browser session on the page: GETs and postbacks with its own cookies (a new Browser is a
''' new ASP.NET session). Html holds the last page.
''' </summary>
Public NotInheritable Class Browser
    Private ReadOnly url As String
    Private ReadOnly client As HttpClient
    Public Property Html As String

    Public Sub New(host As PageHost)
        url = host.Url
        client = New HttpClient(New HttpClientHandler() With {.CookieContainer = New CookieContainer()}) With {.Timeout = TimeSpan.FromSeconds(60)}
    End Sub

    Public Function [Get](Optional query As String = "") As String
        Return Read(client.GetAsync(url & query).Result)
    End Function

    ''' <summary>
    ''' Posts the last page's form back: its hidden and text inputs, __EVENTTARGET and
    ''' __EVENTARGUMENT, then the given name, value pairs (which win).
    ''' </summary>
    Public Function PostBack(target As String, argument As String, ParamArray fields As String()) As String
        Dim form As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input\b[^>]*>")
            Dim a As Dictionary(Of String, String) = Attributes(input.Value)
            Dim type As String = If(a.ContainsKey("type"), a("type"), "text")
            If a.ContainsKey("name") AndAlso (type = "hidden" OrElse type = "text") Then form(a("name")) = If(a.ContainsKey("value"), a("value"), "")
        Next
        form("__EVENTTARGET") = target
        form("__EVENTARGUMENT") = argument
        For i As Integer = 0 To fields.Length - 1 Step 2
            form(fields(i)) = fields(i + 1)
        Next
        Dim body As String = String.Join("&", form.Select(Function(f) WebUtility.UrlEncode(f.Key) & "=" & WebUtility.UrlEncode(f.Value)))
        Return Read(client.PostAsync(url, New StringContent(body, Encoding.UTF8, "application/x-www-form-urlencoded")).Result)
    End Function

    ''' <summary>Clicks the item of row N's actions menu that shows this text.</summary>
    Public Function ClickMenu(row As Integer, text As String) As String
        Dim link As Match = Regex.Match(GridRows("RadGrid1")(row),
            "__doPostBack\(&#39;(RadGrid1\$i\d+\$RadMenu1)&#39;,&#39;([^&]*)&#39;\)""[^>]*>(?:<img[^>]*>)?<span class=""rmText"">" & Regex.Escape(text) & "<")
        Assert.True(link.Success, "No menu item " & text & " in row " & row)
        Return PostBack(link.Groups(1).Value, link.Groups(2).Value)
    End Function

    Private Function Read(response As HttpResponseMessage) As String
        Html = response.Content.ReadAsStringAsync().Result
        Assert.True(response.StatusCode = HttpStatusCode.OK, CInt(response.StatusCode) & ": " & Html)
        Return Html
    End Function

    Public Shared Function Attributes(tag As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each a As Match In Regex.Matches(tag, "([\w\-:.]+)\s*=\s*(?:""([^""]*)""|'([^']*)')")
            If Not result.ContainsKey(a.Groups(1).Value) Then result(a.Groups(1).Value) = WebUtility.HtmlDecode(a.Groups(2).Value & a.Groups(3).Value)
        Next
        Return result
    End Function

    ''' <summary>The value attribute of the input with this id.</summary>
    Public Function InputValue(id As String) As String
        Dim a As Dictionary(Of String, String) = Attributes(Regex.Match(Html, "<input\b[^>]*\bid=""" & id & """[^>]*>").Value)
        Return If(a.ContainsKey("value"), a("value"), "")
    End Function

    ''' <summary>The HTML of a grid's data rows (no row when it shows "No records").</summary>
    Public Function GridRows(grid As String) As List(Of String)
        Dim table As String = Regex.Match(Html, "<table id=""" & grid & """.*?</table>", RegexOptions.Singleline).Value
        Dim body As String = table.Substring(Math.Max(0, table.IndexOf("<tbody>")))
        Return Regex.Split(body, "<tr\b").Skip(1).Where(Function(r) Not r.Contains("rgNoRecords")).ToList()
    End Function

    Public Function Headers(grid As String) As List(Of String)
        Dim table As String = Regex.Match(Html, "<table id=""" & grid & """.*?</thead>", RegexOptions.Singleline).Value
        Return Regex.Matches(table, "<th\b[^>]*>(.*?)</th>").Cast(Of Match).Select(Function(m) m.Groups(1).Value).ToList()
    End Function

    ''' <summary>The HTML of row N's cell under this header.</summary>
    Public Function Cell(grid As String, row As Integer, header As String) As String
        Dim column As Integer = Headers(grid).IndexOf(header)
        Assert.True(column >= 0, "No column " & header)
        Return Regex.Split(GridRows(grid)(row), "<td\b").Skip(1)(column)
    End Function

    ''' <summary>The visible text of HTML (or of a row or cell split off at its tag's name), spaces folded.</summary>
    Public Shared Function Text(html As String) As String
        Return Regex.Replace(WebUtility.HtmlDecode(Regex.Replace(html, "^[^<]*?>|<[^>]*>", " ")), "\s+", " ").Trim()
    End Function

    Public Function Titles() As String()
        Return GridRows("RadGrid1").Select(Function(r) Text(Regex.Match(r, "<a id=""RadGrid1_i\d+_LinkButton1_\d+""[^>]*>([^<]*)</a>").Groups(1).Value)).ToArray()
    End Function

    ''' <summary>The visible text of each row of the recent activity (RadGrid2).</summary>
    Public Function Activity() As String()
        Return GridRows("RadGrid2").Select(AddressOf Text).ToArray()
    End Function

    ''' <summary>The indexes of RadGrid1's rows that render the control with this ID.</summary>
    Public Function RowsWith(id As String) As Integer()
        Dim rows As List(Of String) = GridRows("RadGrid1")
        Return Enumerable.Range(0, rows.Count).Where(Function(i) Regex.IsMatch(rows(i), "id=""RadGrid1_i\d+_" & id & "_")).ToArray()
    End Function

    ''' <summary>The content of each script block that fails node --check, with node's message.</summary>
    Public Function ScriptsThatFailNode() As List(Of String)
        Dim failures As New List(Of String)
        Dim file As String = Path.GetTempFileName() & ".js"
        For Each script As Match In Regex.Matches(Html, "<script\b[^>]*>(.*?)</script>", RegexOptions.Singleline)
            IO.File.WriteAllText(file, script.Groups(1).Value)
            Using node As Process = Process.Start(New ProcessStartInfo("/usr/bin/node", "--check " & file) With {.UseShellExecute = False, .RedirectStandardError = True})
                Dim message As String = node.StandardError.ReadToEnd()
                node.WaitForExit()
                If node.ExitCode <> 0 Then failures.Add(message)
            End Using
        Next
        IO.File.Delete(file)
        Return failures
    End Function
End Class
