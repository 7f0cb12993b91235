''' <summary>
''' Checks the threat trend report for a fixed two-week period. Open loads detections written as
''' "Type time" into a fresh server and returns the page. Chart and List turn a chart table and a
''' data list back into "X=Y, ..." strings. Each chart can then be compared with its list, and both
''' with one expected string. The weekly and daily counts are checked separately for the two
''' detection types.
''' </summary>
<Collection("Site")>
Public Class ThreatTrendReportTests

    Private ReadOnly site As SiteFixture

    Public Sub New(ByVal site As SiteFixture)
        Me.site = site
    End Sub

    <Fact>
    Public Sub ShowsThreatsAndExploitsPerWeekAndPerDayOfThePeriod()
        ' Edge cases: one second before the start and one second after the end instant are left
        ' out, while the end instant itself and the last second of a day stay in. Two MBAE
        ' detections after the period are dropped too.
        Dim html As String = Open("MBAM 2026-10-06T23:59:59",
                                  "MBAM 2026-10-07T00:00:00", "MBAM 2026-10-07T15:00:00",
                                  "MBAM 2026-10-11T23:59:59", "MBAM 2026-10-12T00:00:00",
                                  "MBAM 2026-10-14T09:00:00", "MBAM 2026-10-14T10:00:00", "MBAM 2026-10-14T11:00:00",
                                  "MBAM 2026-10-20T00:00:00", "MBAM 2026-10-20T00:00:01",
                                  "MBAE 2026-10-08T12:00:00", "MBAE 2026-10-19T08:00:00", "MBAE 2026-10-19T17:00:00", "MBAE 2026-10-21T08:00:00")
        ' The weeks run Monday to Sunday and keep full-week labels where the period cuts them. The
        ' first week holds the two on the 7th and the last second of the 11th, so 3. The second
        ' holds one on the 12th and three on the 14th, so 4.
        Dim weeklyThreats As String = "2026-10-05 - 2026-10-11=3, 2026-10-12 - 2026-10-18=4, 2026-10-19 - 2026-10-25=1"
        Dim dailyThreats As String = "2026-10-07=2, 2026-10-11=1, 2026-10-12=1, 2026-10-14=3, 2026-10-20=1"
        Dim weeklyExploits As String = "2026-10-05 - 2026-10-11=1, 2026-10-19 - 2026-10-25=2"
        ' Days without detections get no point.
        Dim dailyExploits As String = "2026-10-08=1, 2026-10-19=2"
        Assert.Equal(weeklyThreats, Chart(html, "Chart1"))
        Assert.Equal(weeklyThreats, List(html, "DataList1"))
        Assert.Equal(weeklyExploits, Chart(html, "Chart3"))
        Assert.Equal(weeklyExploits, List(html, "DataList2"))
        Assert.Equal(dailyThreats, Chart(html, "Chart2"))
        Assert.Equal(dailyThreats, List(html, "DataList3"))
        Assert.Equal(dailyExploits, Chart(html, "Chart4"))
        Assert.Equal(dailyExploits, List(html, "DataList4"))
        ' All four charts carry the period as a title.
        Assert.Equal(4, Regex.Matches(html, "class=""chartTitle"">2026-10-07 - 2026-10-20</th>").Count)
    End Sub

    <Fact>
    Public Sub ShowsTheSecondColumnHeaderOnlyForListsOfTwoRowsOrMore()
        ' The two MBAM detections fall in one week but on two days, so only the daily threat list
        ' has two rows.
        Dim html As String = Open("MBAM 2026-10-13T10:00:00", "MBAM 2026-10-14T10:00:00", "MBAE 2026-10-15T10:00:00")
        Assert.DoesNotContain("DataList1_ctl00_WeeklyThreatTable2", html)
        Assert.DoesNotContain("DataList2_ctl00_WeeklyThreatTable2", html)
        Assert.Contains("DataList3_ctl00_DailyThreatTable2", html)
        Assert.DoesNotContain("DataList4_ctl00_DailyThreatTable2", html)
        Assert.Contains("DataList1_ctl00_WeeklyThreatTable1", html)
    End Sub

    ''' <summary>The report for 2026-10-07..2026-10-20 on detections written as "Type time".</summary>
    Private Function Open(ByVal ParamArray detections As String()) As String
        ' The page text is returned before Using disposes the server, so killing the process
        ' afterwards does not affect the result.
        Using server As New ManagementServer()
            For Each detection As String In detections
                Dim parts As String() = detection.Split(" "c)
                server.Data.Tables("Detections").Rows.Add("PC-1", "user1", "Threat.A", parts(0), "", DateTime.Parse(parts(1)))
            Next
            server.Start()
            Return New Browser(site).GetPage("ThreatTrendReport.aspx" & server.Query("2026-10-07", "2026-10-20"))
        End Using
    End Function

    ''' <summary>A chart's points as "X=Y, ...".</summary>
    Private Shared Function Chart(ByVal html As String, ByVal id As String) As String
        ' Without Singleline, "." does not cross line breaks, so the chart table must be on one
        ' line. Only the first table with that id is read, and a missing table yields an empty
        ' string.
        Dim table As String = Regex.Match(html, "<table id=""ctl00_ContentReportView_" & id & """.*?</table>").Value
        Return String.Join(", ", Regex.Matches(table, "<td>(.*?)</td><td>(.*?)</td>").Select(Function(m) m.Groups(1).Value & "=" & m.Groups(2).Value))
    End Function

    ''' <summary>A list's rows as "Name=Number, ...", in the order of its items (its two columns interleave them on the page).</summary>
    Private Shared Function List(ByVal html As String, ByVal id As String) As String
        ' Singleline lets a name label and its number label lie on different lines; group 1 is the
        ' ctl item index.
        Dim items = Regex.Matches(html, id & "_ctl(\d+)_NameLabel\w*"">(.*?)</span>.*?_NumberLabel\w*"">(.*?)</span>", RegexOptions.Singleline)
        ' Sorting on the index as an integer keeps ctl10 after ctl09, undoing the interleaving of
        ' the list's two columns.
        Return String.Join(", ", items.OrderBy(Function(m) CInt(m.Groups(1).Value)).Select(Function(m) m.Groups(2).Value & "=" & m.Groups(3).Value))
    End Function

End Class
