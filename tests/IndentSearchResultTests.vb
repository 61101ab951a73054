Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions
Imports Xunit

' Requests the Indent Wise Search page from the site that start.sh runs on 127.0.0.1:8080,
' with the sample data of src/App_Data/SampleData.sql.
Public Class IndentSearchResultTests

    Private Const Site As String = "http://127.0.0.1:8080/"
    Private Const Page As String = Site & "PharmacyStore/IndentSearchResult.aspx"

    Private Shared Function Fetch(ByVal url As String) As String
        ' GetResponse throws for error statuses, so any non-OK answer fails the test.
        Using response = CType(WebRequest.Create(url).GetResponse(), HttpWebResponse),
              reader As New StreamReader(response.GetResponseStream())
            Assert.Equal(HttpStatusCode.OK, response.StatusCode)
            Return reader.ReadToEnd()
        End Using
    End Function

    ' The cells of each item row, with the quantity and rate labels' text.
    Private Shared Function ItemRows(ByVal html As String) As List(Of String())
        Dim rows As New List(Of String())
        For Each row As Match In Regex.Matches(html, "<tr>(.*?)</tr>", RegexOptions.Singleline)
            ' Takes each cell's inner text and drops one optional span wrapper, so label values
            ' read like plain cells.
            Dim cells = Regex.Matches(row.Value, "<td[^>]*>\s*(?:<span[^>]*>)?(.*?)(?:</span>)?\s*</td>", RegexOptions.Singleline)
            ' Rows with no td cells, such as the th header row, are skipped.
            If cells.Count > 0 Then rows.Add(cells.Cast(Of Match)().Select(Function(c) c.Groups(1).Value).ToArray())
        Next
        Return rows
    End Function

    ' The rendered text of the header's indent, date and outlet labels; Nothing where a label is missing.
    Private Shared Function HeaderLabels(ByVal html As String) As String()
        Return {"intdisplay", "datedisply", "otldisply"}.Select(
            Function(id) Regex.Match(html, "<span id=""" & id & """>(.*?)</span>")).Select(
            Function(m) If(m.Success, m.Groups(1).Value, Nothing)).ToArray()
    End Function

    <Fact>
    Public Sub ShowsTheIndentsItemsAndTheEncodedHeader()
        ' inno=A%261 reaches the page as "A&1".
        Dim html = Fetch(Page & "?slno=1&inno=A%261&intdate=01/12/2026&desc=Main%20Pharmacy")

        Assert.Equal({
            New String() {"Paracetamol 500mg Tablet", "100", "1.25", "PO-1001", "QU-501"},
            New String() {"Amoxicillin 250mg Capsule", "50", "3.40", "PO-1001", "QU-502"},
            New String() {"Normal Saline 500ml", "20", "1,234.50", "PO-1002", "QU-503"}}, ItemRows(html))
        ' The indent label must show "A&amp;1", which proves the header text is HTML-encoded.
        Assert.Equal({"A&amp;1", "01/12/2026", "Main Pharmacy"}, HeaderLabels(html))
    End Sub

    <Fact>
    Public Sub SerialNumberWithoutItemsGivesNoRowsAndEmptyHeader()
        Dim html = Fetch(Page & "?slno=4&inno=IND-0004&intdate=04/12/2026&desc=Main")

        Assert.Empty(ItemRows(html))
        Assert.Contains("</table>", html)
        ' With no item rows, all three header labels render empty even though the query supplies
        ' inno, date and outlet.
        Assert.Equal({"", "", ""}, HeaderLabels(html))
    End Sub

    <Fact>
    Public Sub FailedDataAccessIsLoggedAndThePageStillRenders()
        ' Climbs four levels from the test output folder to the site's App_Data log.
        Dim logFile = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "App_Data", "Logs", "ErrorLog.txt")
        ' Takes a snapshot so that only the text appended by this request is checked.
        Dim before = If(File.Exists(logFile), File.ReadAllText(logFile), "")
        ' A new GUID makes the query string unique, so the escaped path in the expected entry can
        ' match this request only.
        Dim query = "?slno=abc&inno=" & Guid.NewGuid().ToString("N")

        Dim html = Fetch(Page & query)

        Assert.Contains("Indent Wise Search", html)
        Assert.Contains("<span id=""intdisplay""></span>", html)
        Assert.Empty(ItemRows(html))
        ' Assumes the log is only appended to, so the new entry starts at the old length.
        Dim entry = File.ReadAllText(logFile).Substring(before.Length)
        ' Exactly one Page_Load entry must carry the integer cast error and the full request path.
        Assert.Single(Regex.Matches(entry, "Method : Page_Load , Exception: .*invalid input syntax for type integer: ""abc"" Exception Path : " &
                                           Regex.Escape("/PharmacyStore/IndentSearchResult.aspx" & query) & "\n"))
    End Sub

    <Fact>
    Public Sub PagedTableIsWholeAndEveryLinkedFileAnswers()
        Dim html = Fetch(Page & "?slno=3&inno=IND-0003&intdate=03/12/2026&desc=Ward%20Store")
        Dim head = html.Substring(0, html.IndexOf("</head>"))

        Assert.Contains("function setPageNation()", head)
        Assert.Contains("jquery.min.js", head)
        Assert.Contains("jquery.dataTables.min.js", head)
        ' Limits the checks to the paged table, so other markup cannot add rows.
        Dim table = Regex.Match(html, "<table id=""tblINTWiseSearch"".*?</table>", RegexOptions.Singleline).Value
        ' Five th cells match the five columns of each item row.
        Assert.Equal(5, Regex.Matches(table, "<th>").Count)
        Dim rows = ItemRows(table)
        ' Indent 3 has fifteen items in the sample data, enough to be paged.
        Assert.Equal(15, rows.Count)
        Assert.All(rows, Sub(row) Assert.Equal(5, row.Length))
        For Each link As Match In Regex.Matches(html, "(?:href|src)=""([^""]+)""")
            ' Each link is HTML-decoded and stripped of leading "./" and "/" before it is resolved
            ' against the site root, and Fetch requires every one to answer OK.
            Fetch(Site & WebUtility.HtmlDecode(link.Groups(1).Value).TrimStart("."c, "/"c))
        Next
    End Sub

End Class
