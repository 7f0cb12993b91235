''' <summary>
''' Checks the Client Scan Report page against a ManagementServer seeded with two clients and a list
''' of commands, fetched by a Browser over the shared "Site" fixture. ServerWith fills and starts
''' the server, each test disposes it with Using, and server.Query passes the server and the period
''' to the page. GridRows and Chart cut the grid and the chart table out of the HTML with regular
''' expressions, so the asserts compare plain strings.
''' </summary>
<Collection("Site")>
Public Class ClientScanReportTests

    Private ReadOnly site As SiteFixture

    Public Sub New(ByVal site As SiteFixture)
        Me.site = site
    End Sub

    ''' <summary>A Management Server with two clients and the given commands (CommandID, HostName, CommandType, Time).</summary>
    Private Shared Function ServerWith(ByVal ParamArray commands As Object()()) As ManagementServer
        Dim server As New ManagementServer()
        ' Clients rows are HostName, Domain, IPAddress, MacAddress, but the grid shows the MAC
        ' before the IP.
        server.Data.Tables("Clients").Rows.Add("ENG-PC1", "CORP", "10.0.0.1", "00-11-22-33-44-01")
        server.Data.Tables("Clients").Rows.Add("FIN-PC2", "FIN", "10.0.0.2", "00-11-22-33-44-02")
        For Each command As Object() In commands
            ' The fourth column is True for every command.
            server.Data.Tables("Commands").Rows.Add(command(0), command(1), command(2), True, DateTime.Parse(command(3)))
        Next
        server.Start()
        Return server
    End Function

    ''' <summary>The grid's rows after the header, as "CommandID|HostName|Domain|MacAddress|IPAddress|CommandType", with "alt " before the rows of class "alt".</summary>
    Private Shared Function GridRows(ByVal html As String) As String()
        ' Singleline lets .*? cross the grid's line breaks and stop at the grid's own closing
        ' table tag.
        Dim grid As String = Regex.Match(html, "id=""ctl00_ContentReportView_TopTenThreatsGridView0"".*?</table>", RegexOptions.Singleline).Value
        ' Skip(1) drops the header row. The alt class marks alternate data rows, here the second.
        Return Regex.Matches(grid, "<tr( class=""alt"")?>(.*?)</tr>", RegexOptions.Singleline).Skip(1).Select(Function(row) If(row.Groups(1).Success, "alt ", "") & String.Join("|", Regex.Matches(row.Groups(2).Value, "<td[^>]*>(.*?)</td>").Select(Function(cell) cell.Groups(1).Value))).ToArray()
    End Function

    ''' <summary>The chart's titles and points, as "title" and "Name=Number".</summary>
    Private Shared Function Chart(ByVal html As String) As String()
        ' No Singleline is needed, because the Chart control writes its whole table on one line.
        Dim table As String = Regex.Match(html, "id=""ctl00_ContentReportView_computersLastSignaturesChart"".*?</table>").Value
        Return Regex.Matches(table, "<th colspan=""2"" class=""chartTitle"">(.*?)</th>|<tr><td>(.*?)</td><td>(.*?)</td></tr>").Select(Function(m) If(m.Groups(1).Success, m.Groups(1).Value, m.Groups(2).Value & "=" & m.Groups(3).Value)).ToArray()
    End Function

    <Fact>
    Public Sub ListsTheScanCommandsOfThePeriodWithTheirClientsAndCountsThemByType()
        Using server As ManagementServer = ServerWith(
                {5, "FIN-PC2", "Threat Scan", "2026-11-03T09:00"},
                {2, "ENG-PC1", "Full Scan", "2026-11-01T10:00"},
                {3, "FIN-PC2", "Update Database", "2026-11-02T10:00"},
                {4, "ENG-PC1", "Threat Scan", "2026-10-20T10:00"},
                {6, "ENG-PC1", "Hyper Scan", "2026-12-20T10:00"},
                {7, "OLD-PC9", "Threat Scan", "2026-11-04T10:00"})
            ' Only commands 2, 5 and 7 qualify in November: 4 and 6 lie outside the period, and 3
            ' is not a scan. OLD-PC9 has no client row, so its Domain, MAC and IP cells are
            ' &nbsp;. The chart therefore counts Threat Scan twice, for 5 and 7.
            Dim html As String = New Browser(site).GetPage("ClientScanReport.aspx" & server.Query("2026-11-01", "2026-11-30"))
            Assert.Contains("<span id=""ctl00_ReportTitle_Label1"">Client Scan Report</span>", html)
            Assert.Equal({"2|ENG-PC1|CORP|00-11-22-33-44-01|10.0.0.1|Full Scan",
                          "alt 5|FIN-PC2|FIN|00-11-22-33-44-02|10.0.0.2|Threat Scan",
                          "7|OLD-PC9|&nbsp;|&nbsp;|&nbsp;|Threat Scan"}, GridRows(html))
            Assert.Equal({"Scan Commands by Type", "2026-11-01 - 2026-11-30", "Full Scan=1", "Threat Scan=2"}, Chart(html))
        End Using
    End Sub

    <Fact>
    Public Sub ThePeriodHoldsItsBoundsAndAPeriodWithoutScansShowsNoRows()
        Using server As ManagementServer = ServerWith(
                {1, "ENG-PC1", "Threat Scan", "2026-10-31T23:59"},
                {2, "ENG-PC1", "Threat Scan", "2026-11-01T00:00"},
                {3, "FIN-PC2", "Full Scan", "2026-11-30T00:00"},
                {4, "FIN-PC2", "Full Scan", "2026-11-30T00:01"},
                {5, "ENG-PC1", "Update Database", "2026-12-05T10:00"})
            Dim html As String = New Browser(site).GetPage("ClientScanReport.aspx" & server.Query("2026-11-01", "2026-11-30"))
            ' The end date counts only up to its midnight: 11-01 00:00 and 11-30 00:00 are in,
            ' while 10-31 23:59 and 11-30 00:01 are out.
            Assert.Equal({"2|ENG-PC1|CORP|00-11-22-33-44-01|10.0.0.1|Threat Scan",
                          "alt 3|FIN-PC2|FIN|00-11-22-33-44-02|10.0.0.2|Full Scan"}, GridRows(html))
            html = New Browser(site).GetPage("ClientScanReport.aspx" & server.Query("2026-12-01", "2026-12-31"))
            ' December holds only an Update Database command, so the grid is empty and the chart
            ' keeps just its two titles.
            Assert.Empty(GridRows(html))
            Assert.Equal({"Scan Commands by Type", "2026-12-01 - 2026-12-31"}, Chart(html))
        End Using
    End Sub

End Class
