''' <summary>
''' Checks that the Client Signature Report counts clients per database version for each module, in
''' both its charts and its data lists. Rows turns either kind of element into "Name=Number"
''' strings, so one expectation serves the chart and the list of the same module.
''' </summary>
<Collection("Site")>
Public Class ClientSignatureReportTests

    Private ReadOnly site As SiteFixture

    Public Sub New(ByVal site As SiteFixture)
        Me.site = site
    End Sub

    ''' <summary>"Name=Number" for each point of a chart, or each item of a list, as the page shows them.</summary>
    Private Shared Function Rows(ByVal html As String, ByVal id As String) As String()
        ' Chart ids read the one-line chart table up to the line end. List ids read up to the
        ' first closing div and pair each Label1 span with the next Label2 span; the _n suffix
        ' covers repeated items.
        Dim chart As Boolean = id.StartsWith("Chart")
        Dim part As String = Regex.Match(html, "id=""ctl00_ContentReportView_" & id & If(chart, """[^\n]*", """[\s\S]*?</div>")).Value
        Dim pattern As String = If(chart, "<tr><td>([^<]*)</td><td>([^<]*)</td></tr>", "_Label1(?:_\d+)?"">([^<]*)</span>[\s\S]*?_Label2(?:_\d+)?"">([^<]*)</span>")
        Return Regex.Matches(part, pattern).Select(Function(m) m.Groups(1).Value & "=" & m.Groups(2).Value).ToArray()
    End Function

    <Fact>
    Public Sub CountsTheClientsOfEachModuleByDatabaseVersion()
        Using server As New ManagementServer()
            ' MBAMStatus, DatabaseVersion, MBAEStatus, MBAEDatabaseVersion; "" and "0" are no database,
            ' and a client with an empty status doesn't run that module.
            For Each line As String In {"Protected|v2|Protected|e1", "Protected|v2|Not protected|0", "Not protected|v1|Protected|0",
                                        "Protected|||", "Protected|0||e9", "|v9|Protected|", "||Protected|e1"}
                Dim client As String() = line.Split("|"c)
                ' The Clients row takes both module statuses before the two database versions,
                ' hence the reordered indexes.
                server.Data.Tables("Clients").Rows.Add("PC", "EXAMPLE", "192.0.2.1", "00-00-00-00-00-01", "user", "\Root", "Default Policy", "1.0", "Online",
                                                       client(0), client(2), client(1), client(3), New DateTime(2026, 12, 1), New DateTime(2026, 12, 2))
            Next
            server.Start()
            Dim html As String = New Browser(site).GetPage("ClientSignatureReport.aspx" & server.Query("2026-10-01", "2026-12-14"))
            ' Only the first five lines have an MBAM status, with versions v2, v2, v1, "" and "0".
            ' So v9 drops out, and two clients count as no database.
            Dim malware As String() = {"No database=2", "v1=1", "v2=2"}
            Dim exploit As String() = {"No database=3", "e1=2"}
            Assert.Contains("<table id=""ctl00_ContentReportView_Chart2"" class=""chart""><tr><th colspan=""2"" class=""chartTitle"">Clients by Anti-Malware Database Version</th>", html)
            Assert.Contains("<table id=""ctl00_ContentReportView_Chart1"" class=""chart""><tr><th colspan=""2"" class=""chartTitle"">Clients by Anti-Exploit Database Version</th>", html)
            Assert.Equal(malware, Rows(html, "Chart2"))
            Assert.Equal(malware, Rows(html, "DataList1"))
            Assert.Equal(exploit, Rows(html, "Chart1"))
            Assert.Equal(exploit, Rows(html, "DataList2"))
        End Using
    End Sub

End Class
