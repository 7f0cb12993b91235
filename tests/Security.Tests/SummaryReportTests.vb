''' <summary>
''' Checks the summary report against data whose counts can each be traced by hand. NewServer builds
''' five clients, six detections around the period edges, seven check-ins around the last 24 hours
''' and three commands, then starts the server. GetReport opens the page for that period in a fresh
''' Browser. Label, Chart and Series rebuild the exact HTML fragments the page must contain, so the
''' whole markup of a chart is compared, not just its numbers. The clients' anti-malware statuses
''' decide between the test1 and test2 layouts. One test uses a server with no clients or data to
''' check zeros and empty output.
''' </summary>
<Collection("Site")>
Public Class SummaryReportTests

    Private ReadOnly site As SiteFixture

    Public Sub New(ByVal site As SiteFixture)
        Me.site = site
    End Sub

    ''' <summary>
    ''' The second title line of the period charts: the sttime and entime given in GetReport, joined
    ''' by " - ".
    ''' </summary>
    Private Const Period As String = "2026-03-01 - 2026-03-10"

    ''' <summary>
    ''' A Management Server for the period 2026-03-01 .. 2026-03-10 (00:00): five clients with the given
    ''' MBAM statuses ("" = not running it), detections inside and just outside the period, check-ins
    ''' inside and just outside the last 24 hours, and two of three commands completed.
    ''' </summary>
    Private Shared Function NewServer(ParamArray antiMalware As String()) As ManagementServer
        ' antiMalware needs at least five entries, read by index 0 to 4, one per client; an empty
        ' string means the client does not run it, and such a client is left out of the
        ' anti-malware status chart.
        Dim server As New ManagementServer()
        server.Data.Tables("Server").Rows.Add("SRV-S", "OS", "SP", "", "", "", "", "", "", "")
        Dim clients As DataTable = server.Data.Tables("Clients")
        ' Columns in order: HostName, Domain, IPAddress, MacAddress, UserName, GroupPath,
        ' PolicyName, PolicyVersion, Status, MBAMStatus, MBAEStatus, two database versions,
        ' LastUpdate, LastSeen. PC1's LastUpdate is the latest, which labelClientLastUpdate
        ' expects. Measured in whole days back from the period end, the LastUpdates give the
        ' signature age buckets: PC1 0, PC2 1, PC5 4, PC4 7 (one minute short of 8) and PC3 8,
        ' hence 1, 1, 2 and 1.
        clients.Rows.Add("PC1", "D", "", "", "u1", "", "", "", "Online", antiMalware(0), "Protected", "", "", At("2026-03-09 12:00"), At("2026-03-09 23:59"))
        clients.Rows.Add("PC2", "D", "", "", "u2", "", "", "", "Online", antiMalware(1), "", "", "", At("2026-03-09 00:00"), At("2026-03-09 13:15"))
        clients.Rows.Add("PC3", "D", "", "", "u3", "", "", "", "Offline", antiMalware(2), "Not protected", "", "", At("2026-03-02 00:00"), At("2026-03-08 23:59"))
        clients.Rows.Add("PC4", "D", "", "", "u4", "", "", "", "Offline", antiMalware(3), "Protected", "", "", At("2026-03-02 00:01"), At("2026-03-09 00:00"))
        clients.Rows.Add("PC5", "D", "", "", "u5", "", "", "", "Online", antiMalware(4), "", "", "", At("2026-03-06 00:00"), At("2026-03-09 00:00"))
        Dim detections As DataTable = server.Data.Tables("Detections")
        ' Only four of these six count for the period: the one a minute before it starts and the
        ' one a minute after it ends drop out, while the one at its exact end instant stays in.
        detections.Rows.Add("PC3", "u3", "Trojan.A", "MBAM", "", At("2026-02-28 23:59"))
        detections.Rows.Add("PC1", "u1", "Trojan.A", "MBAM", "", At("2026-03-01 00:00"))
        detections.Rows.Add("PC1", "u1", "Exploit.B", "MBAE", "Word", At("2026-03-05 10:00"))
        detections.Rows.Add("PC2", "u2", "Exploit.B", "MBAE", "Word", At("2026-03-05 11:00"))
        detections.Rows.Add("PC2", "u2", "Trojan.A", "MBAM", "", At("2026-03-10 00:00"))
        detections.Rows.Add("PC4", "u4", "Exploit.B", "MBAE", "Word", At("2026-03-10 00:01"))
        Dim checkIns As DataTable = server.Data.Tables("CheckIns")
        ' The expected window is the 24 hours ending at the period end. PC3 a minute before it and
        ' PC4 at its end are outside. Hour 00 has PC1 (twice, counted once) and PC2, so 2. Hour 13
        ' has PC2 and hour 23 has PC1, so 1 each.
        For Each checkIn As String In {"PC3 2026-03-08 23:59", "PC1 2026-03-09 00:00", "PC1 2026-03-09 00:30", "PC2 2026-03-09 00:59", "PC2 2026-03-09 13:15", "PC1 2026-03-09 23:59", "PC4 2026-03-10 00:00"}
            checkIns.Rows.Add(checkIn.Substring(0, 3), At(checkIn.Substring(4)))
        Next
        Dim commands As DataTable = server.Data.Tables("Commands")
        ' Commands 1 and 3 are completed; command 1 lies before the period yet still counts in the
        ' expected "2 / 3".
        commands.Rows.Add(1, "PC1", "Threat Scan", True, At("2026-01-01 10:00"))
        commands.Rows.Add(2, "PC2", "Full Scan", False, At("2026-03-02 10:00"))
        commands.Rows.Add(3, "PC3", "Threat Scan", True, At("2026-03-03 10:00"))
        server.Start()
        Return server
    End Function

    ''' <summary>
    ''' Invariant culture keeps "yyyy-MM-dd HH:mm" parsing the same on any machine culture.
    ''' </summary>
    Private Shared Function At(ByVal time As String) As DateTime
        Return DateTime.Parse(time, Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Function GetReport(ByVal server As ManagementServer) As String
        Return New Browser(site).GetPage("SummaryReport.aspx" & server.Query("2026-03-01", "2026-03-10"))
    End Function

    Private Shared Function Label(ByVal id As String, ByVal text As String) As String
        Return "<span id=""ctl00_ContentReportView_" & id & """>" & text & "</span>"
    End Function

    ''' <summary>A chart as the stand-in renders it: its titles, then Series1's points given as "x=y".</summary>
    Private Shared Function Chart(ByVal id As String, ByVal titles As String(), ByVal ParamArray points As String()) As String
        ' Each title becomes its own header row before the Series1 header, and each "x=y" point
        ' becomes a two-cell row.
        Return "<table id=""ctl00_ContentReportView_" & id & """ class=""chart"">" &
            String.Concat(titles.Select(Function(title) "<tr><th colspan=""2"" class=""chartTitle"">" & title & "</th></tr>")) &
            Series("Series1", points) & "</table>"
    End Function

    Private Shared Function Series(ByVal name As String, ByVal points As IEnumerable(Of String)) As String
        Return "<tr><th colspan=""2"" class=""chartSeries"">" & name & "</th></tr>" &
            String.Concat(points.Select(Function(point) "<tr><td>" & point.Replace("=", "</td><td>") & "</td></tr>"))
    End Function

    <Fact>
    Public Sub ShowsTheServerClientsDetectionsUpdatesAndCommands()
        ' The anti-exploit column gets "Protected", "", "Not protected", "Protected", ""; with
        ' these five anti-malware values that gives the expected module charts of 1 Not protected
        ' / 3 Protected and 1 / 2, with empty statuses not counted.
        Using server As ManagementServer = NewServer("Protected", "Protected", "Not protected", "", "Protected")
            Dim html As String = GetReport(server)
            Assert.Contains(Label("labelServer", "SRV-S"), html)
            Assert.Contains(Label("labelClientNumber", "5"), html)
            ' The four in-period detections from NewServer.
            Assert.Contains(Label("label_Total", "4"), html)
            Assert.Contains(Label("label_Criticalt", "2"), html)
            Assert.Contains(Label("labelClientLastUpdate", "2026-03-09 12:00:00"), html)
            Assert.Contains(Label("labelCommandCompleted", "2 / 3"), html)
        End Using
    End Sub

    <Fact>
    Public Sub CountsTheClientsThatCheckedInDuringEachOfTheLast24Hours()
        Using server As ManagementServer = NewServer("Protected", "Protected", "Not protected", "", "Protected")
            Dim hours As IEnumerable(Of String) = Enumerable.Range(0, 24).Select(Function(hour) hour.ToString("00") & ":00")
            ' Hours missing from this map are expected at 0; SeriesTotal is 5 for every hour, the
            ' number of clients.
            Dim online As New Dictionary(Of String, Integer) From {{"00:00", 2}, {"13:00", 1}, {"23:00", 1}}
            Assert.Contains("<table id=""ctl00_ContentReportView_OnlineIn24HoursChart"" class=""chart""><tr><th colspan=""2"" class=""chartTitle"">Clients Online in the Last 24 Hours</th></tr>" &
                Series("SeriesTotal", hours.Select(Function(hour) hour & "=5")) &
                Series("SeriesOnline", hours.Select(Function(hour) hour & "=" & If(online.ContainsKey(hour), online(hour), 0))) & "</table>", GetReport(server))
        End Using
    End Sub

    <Fact>
    Public Sub ChartsDetectionsPerDaySignatureAgesAndModuleStatusWhereClientsRunMBAM()
        Using server As ManagementServer = NewServer("Protected", "Protected", "Not protected", "", "Protected")
            Dim html As String = GetReport(server)
            ' Per-day points appear only for days with detections: one on the first day, the two
            ' on the fifth, and one at the end instant.
            Assert.Contains(Chart("Chart3", {"Detections per Day", Period}, "2026-03-01=1", "2026-03-05=2", "2026-03-10=1"), html)
            Assert.Contains(Chart("computersLastSignaturesChart", {"Clients by Age of Last Signature Update"}, "0 days=1", "1-3 days=1", "4-7 days=2", "More than 7 days=1"), html)
            Assert.Contains(Chart("Chart1", {"Clients by Anti-Malware Module Status", Period}, "Not protected=1", "Protected=3"), html)
            Assert.Contains(Chart("Chart2", {"Clients by Anti-Exploit Module Status", Period}, "Not protected=1", "Protected=2"), html)
            ' "test2" must not occur anywhere in the page, not just as a div id, when some client
            ' runs MBAM.
            Assert.Contains("<div id=""ctl00_ContentReportView_test1"">", html)
            Assert.DoesNotContain("test2", html)
        End Using
    End Sub

    <Fact>
    Public Sub ChartsExploitsPerDayInsteadOfSignatureAgesWhereNoClientRunsMBAM()
        ' With no client running MBAM the page is expected to switch to the test2 layout. The
        ' anti-malware chart keeps its titles but has no points, since every status is empty.
        Using server As ManagementServer = NewServer("", "", "", "", "")
            Dim html As String = GetReport(server)
            Assert.Contains("<div id=""ctl00_ContentReportView_test2"">", html)
            ' Chart4 counts only the two MBAE detections, both on the fifth day; the MBAM ones
            ' drop out.
            Assert.Contains(Chart("Chart4", {"Detections per Day", Period}, "2026-03-05=2"), html)
            Assert.Contains(Chart("Chart1", {"Clients by Anti-Malware Module Status", Period}), html)
            Assert.DoesNotContain("test1", html)
            Assert.DoesNotContain("computersLastSignaturesChart", html)
        End Using
    End Sub

    <Fact>
    Public Sub AManagementServerWithoutClientsOrDataGivesZeros()
        Using server As New ManagementServer()
            ' Only the Server row is added, so the page must cope with empty Clients, Detections,
            ' CheckIns and Commands tables.
            server.Data.Tables("Server").Rows.Add("SRV-E", "OS", "SP", "", "", "", "", "", "", "")
            server.Start()
            Dim html As String = GetReport(server)
            Assert.Contains(Label("labelClientNumber", "0"), html)
            Assert.Contains(Label("label_Total", "0"), html)
            Assert.Contains(Label("label_Criticalt", "0"), html)
            Assert.Contains(Label("labelClientLastUpdate", ""), html)
            Assert.Contains(Label("labelCommandCompleted", "0 / 0"), html)
            ' The 23:00 point closing a table is the last online hour, which must read 0 rather
            ' than be left out.
            Assert.Contains("<tr><td>23:00</td><td>0</td></tr></table>", html)
            Assert.Contains(Chart("Chart3", {"Detections per Day", Period}), html)
        End Using
    End Sub

End Class
