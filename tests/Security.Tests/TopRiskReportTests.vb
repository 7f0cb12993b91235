''' <summary>
''' Checks the top risk report. The first test loads clients and detections where counts tie, fall
''' on the period edges or exceed ten rows. It then checks seven sections, each a list with its
''' chart, through AssertSection. The second test checks that the query comes back as hidden fields,
''' and that the click script builds a ReportDetails.aspx link from them. ListRows turns each list
''' item's span texts into a "|" joined row. AssertSection compares those rows in order, then
''' rebuilds the chart points from each row's first field and count field.
''' </summary>
<Collection("Site")>
Public Class TopRiskReportTests

    Private ReadOnly site As SiteFixture

    Public Sub New(ByVal site As SiteFixture)
        Me.site = site
    End Sub

    ''' <summary>
    ''' Arguments follow the Detections columns: HostName, UserName, ThreatName, Type, Application
    ''' and DetectionTime.
    ''' </summary>
    Private Shared Sub AddDetection(ByVal server As ManagementServer, ByVal host As String, ByVal user As String, ByVal threat As String, ByVal type As String, ByVal application As String, ByVal time As String)
        server.Data.Tables("Detections").Rows.Add(host, user, threat, type, application, DateTime.Parse(time, Globalization.CultureInfo.InvariantCulture))
    End Sub

    ''' <summary>The rows of a list as the page shows them: each item's label texts, joined with "|".</summary>
    Private Shared Function ListRows(ByVal html As String, ByVal list As String) As String()
        ' Each item is a table whose id is list_ctlNN_tabN, optionally with a further _N. Group 2
        ' takes everything after that id up to </table>, and the spans inside it become the row's
        ' fields.
        Return Regex.Matches(html, "<table id=""ctl00_ContentReportView_" & list & "_ctl\d+_tab\d(_\d+)?""(.*?)</table>", RegexOptions.Singleline) _
            .Select(Function(item) String.Join("|", Regex.Matches(item.Groups(2).Value, "<span[^>]*>(.*?)</span>").Select(Function(label) label.Groups(1).Value))).ToArray()
    End Function

    ''' <summary>Checks a list's rows, and that its chart has the same rows as points (name and the field number) under the period.</summary>
    Private Shared Sub AssertSection(ByVal html As String, ByVal chart As String, ByVal list As String, ByVal number As Integer, ByVal ParamArray rows As String())
        ' Assert.Equal on arrays checks count and order, so an eleventh row or a swapped tie fails
        ' here.
        Assert.Equal(rows, ListRows(html, list))
        ' number is the index of the count in a row: 6 for threat rows (name, user, domain, host,
        ' MAC, IP, count, time), 5 for client and user rows, 1 for "Reader|3".
        Dim points As String = String.Concat(rows.Select(Function(row) "<tr><td>" & row.Split("|"c)(0) & "</td><td>" & row.Split("|"c)(number) & "</td></tr>"))
        Assert.Contains("<table id=""ctl00_ContentReportView_" & chart & """ class=""chart"">", html)
        ' The points must follow Series1 directly and end the table, so the chart has exactly the
        ' list's rows.
        Assert.Contains("<th colspan=""2"" class=""chartTitle"">2026-03-01 - 2026-03-31</th></tr><tr><th colspan=""2"" class=""chartSeries"">Series1</th></tr>" & points & "</table>", html)
    End Sub

    <Fact>
    Public Sub ShowsTheTopTenOfEachSectionForThePeriod()
        Using server As New ManagementServer()
            For k As Integer = 1 To 13
                ' H10 is skipped, so its rows show empty domain, MAC and IP. H04 alone is in
                ' domain LAB, and the row columns are HostName, Domain, IPAddress, MacAddress.
                If k <> 10 Then server.Data.Tables("Clients").Rows.Add("H" & k.ToString("00"), If(k = 4, "LAB", "CORP"), "10.0.0." & k, "00-00-00-00-00-" & k.ToString("00"))
            Next
            ' Threats: Trojan.C 4, Adware.A 3 and Worm.B 3 (a tie, Worm.B added first), and ten threats
            ' seen once, added in the reverse order of their names; the first and the last instant of the
            ' period count, Zero.X just outside it does not.
            For i As Integer = 10 To 13
                ' Four Trojan.C detections on H04, the latest at 12:30 on the 13th, which its row
                ' shows.
                AddDetection(server, "H04", "dan", "Trojan.C", "MBAM", "", "2026-03-" & i & " 12:30:00")
            Next
            ' Worm.B is added before Adware.A, yet the expected list puts Adware.A first: ties at
            ' 3 are ordered by name. Its row shows cal and H03, from the latest detection rather
            ' than the first.
            AddDetection(server, "H02", "ben", "Worm.B", "MBAM", "", "2026-03-02 10:00:00")
            AddDetection(server, "H03", "cal", "Worm.B", "MBAM", "", "2026-03-25 10:00:00")
            AddDetection(server, "H02", "ben", "Worm.B", "MBAM", "", "2026-03-04 10:00:00")
            AddDetection(server, "H01", "amy", "Adware.A", "MBAM", "", "2026-03-05 10:00:00")
            AddDetection(server, "H01", "amy", "Adware.A", "MBAM", "", "2026-03-06 10:00:00")
            ' gus's later detection makes the Adware.A row show gus, not amy, though amy has two
            ' of the three.
            AddDetection(server, "H01", "gus", "Adware.A", "MBAM", "", "2026-03-07 08:00:00")
            Dim users As String() = {"eve", "fay", "gus", "hal", "ida", "jon", "kim", "lee", "max", "ned"}
            ' Single.10 down to Single.01 go to hosts H14 down to H05. Single.01 is at the first
            ' instant of the period and Single.02 at its end instant. With three larger threats,
            ' only the names Single.01 to Single.07 fit in the top ten.
            For k As Integer = 10 To 1 Step -1
                Dim time As String = If(k = 1, "2026-03-01 00:00:00", If(k = 2, "2026-03-31 00:00:00", "2026-03-" & (14 + k) & " 09:00:00"))
                AddDetection(server, "H" & (k + 4).ToString("00"), users(k - 1), "Single." & k.ToString("00"), "MBAM", "", time)
            Next
            ' Five Zero.X detections would top the threat list if counted. They fall one second
            ' before the start and one second after the end, so no row for Zero.X is expected.
            For Each time As String In {"2026-02-28 23:59:59", "2026-02-28 23:59:59", "2026-03-31 00:00:01", "2026-03-31 00:00:01", "2026-03-31 00:00:01"}
                AddDetection(server, "H20", "zed", "Zero.X", "MBAM", "", time)
            Next
            ' Exploits: Exploit.Y 2 and Exploit.X 2 (a tie), Exploit.Z 1; Exploit.Old is before the period.
            AddDetection(server, "H02", "ben", "Exploit.Y", "MBAE", "Word", "2026-03-03 10:00:00")
            AddDetection(server, "H01", "amy", "Exploit.Y", "MBAE", "Reader", "2026-03-20 10:00:00")
            AddDetection(server, "H01", "amy", "Exploit.X", "MBAE", "Reader", "2026-03-04 10:00:00")
            AddDetection(server, "H01", "amy", "Exploit.X", "MBAE", "Reader", "2026-03-05 10:00:00")
            AddDetection(server, "H03", "cal", "Exploit.Z", "MBAE", "Browser", "2026-03-06 10:00:00")
            ' Exploit.Old is before the period, so neither H09, ida nor the Java application gains
            ' any count from it.
            For i As Integer = 1 To 3
                AddDetection(server, "H09", "ida", "Exploit.Old", "MBAE", "Java", "2026-02-15 10:00:00")
            Next
            server.Start()
            Dim html As String = New Browser(site).GetPage("TopRiskReport.aspx" & server.Query("2026-03-01", "2026-03-31"))

            ' Each row shows the user and client of the latest detection (clients from the Clients table;
            ' H10 is not there), and the lists are in the order of Number, then of the name.
            AssertSection(html, "Chart1", "DataList2", 6,
                "Trojan.C|dan|LAB|H04|00-00-00-00-00-04|10.0.0.4|4|2026-03-13 12:30:00",
                "Adware.A|gus|CORP|H01|00-00-00-00-00-01|10.0.0.1|3|2026-03-07 08:00:00",
                "Worm.B|cal|CORP|H03|00-00-00-00-00-03|10.0.0.3|3|2026-03-25 10:00:00",
                "Single.01|eve|CORP|H05|00-00-00-00-00-05|10.0.0.5|1|2026-03-01 00:00:00",
                "Single.02|fay|CORP|H06|00-00-00-00-00-06|10.0.0.6|1|2026-03-31 00:00:00",
                "Single.03|gus|CORP|H07|00-00-00-00-00-07|10.0.0.7|1|2026-03-17 09:00:00",
                "Single.04|hal|CORP|H08|00-00-00-00-00-08|10.0.0.8|1|2026-03-18 09:00:00",
                "Single.05|ida|CORP|H09|00-00-00-00-00-09|10.0.0.9|1|2026-03-19 09:00:00",
                "Single.06|jon||H10|||1|2026-03-20 09:00:00",
                "Single.07|kim|CORP|H11|00-00-00-00-00-11|10.0.0.11|1|2026-03-21 09:00:00")
            ' H01 has 3 from Adware.A, and its exploits count only in the exploit sections. H02
            ' has 2 from Worm.B. Ties at 1 are ordered by host name, which cuts off H11 to H14.
            AssertSection(html, "Chart2", "DataList1", 5,
                "H04|dan|LAB|00-00-00-00-00-04|10.0.0.4|4|2026-03-13 12:30:00",
                "H01|gus|CORP|00-00-00-00-00-01|10.0.0.1|3|2026-03-07 08:00:00",
                "H02|ben|CORP|00-00-00-00-00-02|10.0.0.2|2|2026-03-04 10:00:00",
                "H03|cal|CORP|00-00-00-00-00-03|10.0.0.3|1|2026-03-25 10:00:00",
                "H05|eve|CORP|00-00-00-00-00-05|10.0.0.5|1|2026-03-01 00:00:00",
                "H06|fay|CORP|00-00-00-00-00-06|10.0.0.6|1|2026-03-31 00:00:00",
                "H07|gus|CORP|00-00-00-00-00-07|10.0.0.7|1|2026-03-17 09:00:00",
                "H08|hal|CORP|00-00-00-00-00-08|10.0.0.8|1|2026-03-18 09:00:00",
                "H09|ida|CORP|00-00-00-00-00-09|10.0.0.9|1|2026-03-19 09:00:00",
                "H10|jon||||1|2026-03-20 09:00:00")
            ' gus has 2, Adware.A on H01 and Single.03 on H07, and the row shows H07 from his
            ' latest detection. amy, ben and gus tie at 2 in name order.
            AssertSection(html, "Chart3", "DataList3", 5,
                "dan|LAB|H04|00-00-00-00-00-04|10.0.0.4|4|2026-03-13 12:30:00",
                "amy|CORP|H01|00-00-00-00-00-01|10.0.0.1|2|2026-03-06 10:00:00",
                "ben|CORP|H02|00-00-00-00-00-02|10.0.0.2|2|2026-03-04 10:00:00",
                "gus|CORP|H07|00-00-00-00-00-07|10.0.0.7|2|2026-03-17 09:00:00",
                "cal|CORP|H03|00-00-00-00-00-03|10.0.0.3|1|2026-03-25 10:00:00",
                "eve|CORP|H05|00-00-00-00-00-05|10.0.0.5|1|2026-03-01 00:00:00",
                "fay|CORP|H06|00-00-00-00-00-06|10.0.0.6|1|2026-03-31 00:00:00",
                "hal|CORP|H08|00-00-00-00-00-08|10.0.0.8|1|2026-03-18 09:00:00",
                "ida|CORP|H09|00-00-00-00-00-09|10.0.0.9|1|2026-03-19 09:00:00",
                "jon||H10|||1|2026-03-20 09:00:00")
            ' Exploit.X and Exploit.Y tie at 2 and are ordered by name. Exploit.Y shows amy on
            ' H01, its latest detection, though it first appeared for ben on H02.
            AssertSection(html, "Chart4", "DataList4", 6,
                "Exploit.X|amy|CORP|H01|00-00-00-00-00-01|10.0.0.1|2|2026-03-05 10:00:00",
                "Exploit.Y|amy|CORP|H01|00-00-00-00-00-01|10.0.0.1|2|2026-03-20 10:00:00",
                "Exploit.Z|cal|CORP|H03|00-00-00-00-00-03|10.0.0.3|1|2026-03-06 10:00:00")
            AssertSection(html, "Chart5", "DataList5", 5,
                "H01|amy|CORP|00-00-00-00-00-01|10.0.0.1|3|2026-03-20 10:00:00",
                "H02|ben|CORP|00-00-00-00-00-02|10.0.0.2|1|2026-03-03 10:00:00",
                "H03|cal|CORP|00-00-00-00-00-03|10.0.0.3|1|2026-03-06 10:00:00")
            AssertSection(html, "Chart6", "DataList6", 5,
                "amy|CORP|H01|00-00-00-00-00-01|10.0.0.1|3|2026-03-20 10:00:00",
                "ben|CORP|H02|00-00-00-00-00-02|10.0.0.2|1|2026-03-03 10:00:00",
                "cal|CORP|H03|00-00-00-00-00-03|10.0.0.3|1|2026-03-06 10:00:00")
            ' Reader has 3 detections, one Exploit.Y and two Exploit.X; Browser and Word tie at 1
            ' in name order, and Java is absent.
            AssertSection(html, "Chart7", "DataList7", 1,
                "Reader|3",
                "Browser|1",
                "Word|1")
        End Using
    End Sub

    <Fact>
    Public Sub TheHiddenFieldsCarryTheRequestAndAClickOnANameOpensItsDetails()
        Using server As New ManagementServer()
            AddDetection(server, "H01", "amy", "Trojan.C", "MBAM", "", "2026-03-10 10:00:00")
            AddDetection(server, "H01", "amy", "Exploit.X", "MBAE", "Reader", "2026-03-10 11:00:00")
            server.Start()
            Dim query As String = server.Query("2026-03-01", "2026-03-31")
            Dim html As String = New Browser(site).GetPage("TopRiskReport.aspx" & query)
            ' Every query field must come back as a hidden input with the same id and value, which
            ' the click script below reads.
            For Each pair As String In query.TrimStart("?"c).Split("&"c)
                Dim field As String() = pair.Split("="c)
                Assert.Contains("id=""ctl00_ContentReportView_" & field(0) & """ type=""hidden"" value=""" & field(1) & """", html)
            Next
            ' The names are labels with the name (aaa) and the type (bbb) in tables of class "bind";
            ' the script opens ReportDetails.aspx for the clicked one with the period and connection.
            Assert.Contains("class=""reportTableTitlenoTop bind""", html)
            ' The attribute names aaa and bbb are used as they stand: bbb carries the detection
            ' type and aaa the threat name.
            Assert.Matches("<span id=""[^""]*ThreatNameLabel[^""]*"" bbb=""MBAM"" aaa=""Trojan.C""", html)
            Assert.Matches("<span id=""[^""]*ThreatNameLabel[^""]*"" bbb=""MBAE"" aaa=""Exploit.X""", html)
            Assert.Contains("<script type=""text/javascript"" src=""../jquery-1.4.2.min.js""></script>", html)
            Assert.Contains("$(""table.bind span[aaa]"").click(function () {", html)
            Dim script As String = "
            var stime = document.getElementById('ctl00_ContentReportView_sttime').value;
            var etime = document.getElementById('ctl00_ContentReportView_entime').value;
            var cid = document.getElementById('ctl00_ContentReportView_cid').value;
            var un = document.getElementById('ctl00_ContentReportView_un').value;
            var up = document.getElementById('ctl00_ContentReportView_up').value;
            var reportaddress = document.getElementById('ctl00_ContentReportView_reportAddress').value;
            var url = ""ReportDetails.aspx?threatName="" + encodeURIComponent($(this).attr(""aaa"")) +
                ""&type="" + encodeURIComponent($(this).attr(""bbb"")) +
                ""&sttime="" + encodeURIComponent(stime) +
                ""&entime="" + encodeURIComponent(etime) +
                ""&cid="" + encodeURIComponent(cid) +
                ""&un="" + encodeURIComponent(un) +
                ""&up="" + encodeURIComponent(up) +
                ""&reportAddress="" + encodeURIComponent(reportaddress);
            window.open(url, ""_blank"","
            ' Replacing CRLF with LF and then LF with CRLF makes the expected script use CRLF line
            ' ends whatever the line ends of this source file, and the page must match that text
            ' exactly, indentation included.
            Assert.Contains(script.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf), html)
        End Using
    End Sub

End Class
