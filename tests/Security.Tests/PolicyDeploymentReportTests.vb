''' <summary>
''' Checks the Policy Deployment Report, whose sections each show a chart and a data list of client
''' counts per policy and version, status, module status and group. AddClient seeds one client with
''' a fixed address and database versions, and GetReport starts the ManagementServer and loads the
''' page for a fixed period. Rows and Points read a list's items and a chart's points, so one
''' expectation covers both views of a section.
''' </summary>
<Collection("Site")>
Public Class PolicyDeploymentReportTests

    Private ReadOnly site As SiteFixture

    Public Sub New(ByVal site As SiteFixture)
        Me.site = site
    End Sub

    Private Shared Sub AddClient(ByVal server As ManagementServer, ByVal host As String, ByVal group As String, ByVal policy As String, ByVal version As String, ByVal status As String, ByVal mbam As String, ByVal mbae As String)
        ' mbam and mbae fill the two module status columns; an empty string marks a client that
        ' does not run that module.
        server.Data.Tables("Clients").Rows.Add(host, "TEST", "10.0.0.1", "00-00-00-00-00-01", "user", group, policy, version, status, mbam, mbae, "v1", "v1", New DateTime(2026, 12, 1), New DateTime(2026, 12, 2))
    End Sub

    Private Function GetReport(ByVal server As ManagementServer) As String
        server.Start()
        Return New Browser(site).GetPage("PolicyDeploymentReport.aspx" & server.Query("2026-10-01", "2026-12-14"))
    End Function

    ''' <summary>A list's items in item order, each as its labels' texts joined by "|".</summary>
    Private Shared Function Rows(ByVal html As String, ByVal list As String) As String()
        ' The labels of one item share the trailing _n index of their ids, so grouping by it and
        ' ordering the keys rebuilds each item's texts in item order.
        Return Regex.Matches(html, "id=""ctl00_ContentReportView_" & list & "_ctl\d+_\w+?_(\d+)""[^>]*>([^<]*)</span>").
            GroupBy(Function(m) Integer.Parse(m.Groups(1).Value)).OrderBy(Function(item) item.Key).
            Select(Function(item) String.Join("|", item.Select(Function(m) m.Groups(2).Value))).ToArray()
    End Function

    ''' <summary>A chart's points, each as "X|Y".</summary>
    Private Shared Function Points(ByVal html As String, ByVal chart As String) As String()
        Dim start As Integer = html.IndexOf("<table id=""ctl00_ContentReportView_" & chart & """")
        ' The slice runs from the chart's opening tag to the next closing table tag, since the
        ' Chart control writes no nested tables.
        Dim table As String = html.Substring(start, html.IndexOf("</table>", start) - start)
        Return Regex.Matches(table, "<tr><td>([^<]*)</td><td>([^<]*)</td></tr>").Select(Function(m) m.Groups(1).Value & "|" & m.Groups(2).Value).ToArray()
    End Function

    <Fact>
    Public Sub ShowsTheClientsPerPolicyStatusModuleStatusAndGroup()
        Using server As New ManagementServer()
            AddClient(server, "A", "\G1", "P", "1.0", "Online", "Protected", "Protected")
            AddClient(server, "B", "\G1", "P", "2.0", "Online", "Protected", "")
            AddClient(server, "C", "\G2", "P", "2.0", "Offline", "Not protected", "Not protected")
            AddClient(server, "D", "\G2", "Q", "1.0", "Online", "", "Protected")
            AddClient(server, "E", "\G2\Sub", "Q", "1.0", "Online", "Protected", "Protected")
            Dim html As String = GetReport(server)
            ' Policy and version pairs: A gives P 1.0, B and C give P 2.0, and D and E give Q 1.0.
            Assert.Equal({"P|1.0|1", "P|2.0|2", "Q|1.0|2"}, Rows(html, "DataList3"))
            Assert.Equal({"P 1.0|1", "P 2.0|2", "Q 1.0|2"}, Points(html, "Chart2"))
            ' In each module section, the one client with an empty status is left out, leaving 3
            ' Protected and 1 Not protected. \G2\Sub counts apart from \G2, so \G2 holds only C
            ' and D.
            Dim sections As String()() = {
                New String() {"Chart3", "DataList2", "Offline|1", "Online|4"},
                New String() {"Chart_PMStatus", "DataList_PMStatus", "Not protected|1", "Protected|3"},
                New String() {"Chart1", "DataList1", "Not protected|1", "Protected|3"},
                New String() {"Chart_groupclients", "DataList_groupclients", "\G1|2", "\G2|2", "\G2\Sub|1"}}
            For Each section As String() In sections
                Assert.Equal(section.Skip(2), Rows(html, section(1)))
                Assert.Equal(section.Skip(2), Points(html, section(0)))
            Next
            ' With more than one row, each list also renders a second header id, ending in 2.
            For Each header As String In {"DataList3_ctl00_PolicyDistribution2", "DataList2_ctl00_VersusTable2", "DataList_PMStatus_ctl00_PMStatusTable2", "DataList1_ctl00_PMStatusTable2", "DataList_groupclients_ctl00_GoupClientsTable2"}
                Assert.Contains("id=""ctl00_ContentReportView_" & header & """", html)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AListOfOneRowHasNoSecondColumnHeader()
        Using server As New ManagementServer()
            AddClient(server, "A", "\G1", "P", "1.0", "Online", "Protected", "Protected")
            Dim html As String = GetReport(server)
            ' With a single client, each list renders only the header id ending in 1.
            For Each header As String In {"DataList3_ctl00_PolicyDistribution", "DataList2_ctl00_VersusTable", "DataList_PMStatus_ctl00_PMStatusTable", "DataList1_ctl00_PMStatusTable", "DataList_groupclients_ctl00_GoupClientsTable"}
                Assert.Contains("id=""ctl00_ContentReportView_" & header & "1""", html)
                Assert.DoesNotContain("id=""ctl00_ContentReportView_" & header & "2""", html)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AModuleSectionShowsOnlyWhereClientsRunThatModule()
        ' No client runs MBAE, none runs MBAM, none runs either, and there are no clients.
        For Each modules As String() In {New String() {"Protected", ""}, New String() {"", "Not protected"}, New String() {"", ""}, New String() {}}
            Using server As New ManagementServer()
                ' The empty array adds no client at all.
                If modules.Length > 0 Then AddClient(server, "A", "\G1", "P", "1.0", "Online", modules(0), modules(1))
                Dim html As String = GetReport(server)
                ' The group section appears in every case, even with no clients.
                Assert.Contains("id=""ctl00_ContentReportView_Chart_groupclients""", html)
                Assert.Equal(modules.Length > 0 AndAlso modules(0) <> "", html.Contains("id=""ctl00_ContentReportView_MBAMDiv"""))
                Assert.Equal(modules.Length > 0 AndAlso modules(1) <> "", html.Contains("id=""ctl00_ContentReportView_MBAEDiv"""))
            End Using
        Next
    End Sub

End Class
