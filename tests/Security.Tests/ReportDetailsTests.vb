''' <summary>
''' Threat Worm.Test (MBAM) met by 45 computers in November 2026: PC-01 … PC-44 and one with a long
''' name, last in the order of names. PC-01 also has detections that must not count.
''' </summary>
Public Class ThreatData
    Inherits ManagementServer

    ''' <summary>
    ''' Seeds 45 MBAM detections of Worm.Test, one minute apart on 10 Nov 2026, then five more rows.
    ''' Only the 20 Nov MBAM row adds to PC-01, giving it 2 detections and that last time. The MBAE
    ''' row, Worm.Other and the two December rows fall outside the report.
    ''' </summary>
    Public Sub New()
        Dim detections As DataTable = Data.Tables("Detections")
        For i As Integer = 1 To 45
            Dim name As String = If(i = 45, "PC-45-WITH-A-VERY-LONG-COMPUTER-NAME", "PC-" & i.ToString("00"))
            detections.Rows.Add(name, "user", "Worm.Test", "MBAM", "", New DateTime(2026, 11, 10, 8, 0, 0).AddMinutes(i))
        Next
        detections.Rows.Add("PC-01", "user", "Worm.Test", "MBAM", "", #11/20/2026 9:30:00 AM#)
        detections.Rows.Add("PC-01", "user", "Worm.Test", "MBAE", "", #11/25/2026#)
        detections.Rows.Add("PC-01", "user", "Worm.Other", "MBAM", "", #11/25/2026#)
        detections.Rows.Add("PC-01", "user", "Worm.Test", "MBAM", "", #12/5/2026#)
        detections.Rows.Add("PC-99", "user", "Worm.Test", "MBAM", "", #12/5/2026#)
        ' Start runs last, so the server serves the filled table.
        Start()
    End Sub

End Class

''' <summary>
''' IClassFixture shares one ThreatData across the class, while xUnit builds a new instance per
''' test, so each test starts from a fresh Browser on the first page.
''' </summary>
<Collection("Site")>
Public Class ReportDetailsTests
    Implements IClassFixture(Of ThreatData)

    Private ReadOnly browser As Browser
    Private ReadOnly first As String

    Public Sub New(ByVal site As SiteFixture, ByVal data As ThreatData)
        browser = New Browser(site)
        first = browser.GetPage("ReportDetails.aspx" & data.Query("2026-11-01", "2026-11-30") & "&threatName=Worm.Test&type=MBAM")
    End Sub

    ''' <summary>An async postback from the control, with the form values given ("name=value").</summary>
    Private Function Click(ByVal control As String, ByVal ParamArray values As String()) As String
        ' The ScriptManager1 value names the update panel and the control that raised the async
        ' postback.
        Return browser.PostBack({"ScriptManager1=UpdatePanel1|" & control}.Concat(values).ToArray())
    End Function

    ''' <summary>The computer names listed (their tooltips), and the paging labels.</summary>
    Private Shared Function Listed(ByVal html As String) As String
        ' Names come from the title attribute, which holds the full name even where the cell text
        ' is shortened.
        Dim names = Regex.Matches(html, "_NameLabel[^""]*"" title=""([^""]*)""").Select(Function(m) m.Groups(1).Value)
        Dim labels = Regex.Matches(html, "<span id=""lb_\w+""[^>]*>([^<]*)<").Select(Function(m) m.Groups(1).Value)
        Return String.Join(" ", names.Concat(labels))
    End Function

    Private Shared Function Range(ByVal first As Integer, ByVal last As Integer) As String
        ' Builds the expected names for positions first to last; for example, Range(41, 45) gives
        ' PC-41 to PC-44 and then the long name.
        Return String.Join(" ", Enumerable.Range(first, last - first + 1).Select(Function(i) If(i = 45, "PC-45-WITH-A-VERY-LONG-COMPUTER-NAME", "PC-" & i.ToString("00"))))
    End Function

    <Fact>
    Public Sub ListsTheFirst20ComputersOfTheThreat()
        Assert.Contains("<span id=""ThreatName"">Worm.Test</span>", first)
        ' 45 records at 20 per page make 3 pages: 1-20, 21-40 and 41-45.
        Assert.Equal(Range(1, 20) & " Total Pages: 3 Total Records: 45 ,1-20 listed", Listed(first))
        ' PC-01 shows 2 detections and the later 20 Nov time, not its first one on 10 Nov.
        Assert.Matches("title=""PC-01"">PC-01</span>\s*</td>\s*<td[^>]*>\s*<span[^>]*title=""2"">2</span>\s*</td>\s*<td[^>]*>\s*<span[^>]*>2026-11-20 09:30:00</span>", first)
    End Sub

    <Fact>
    Public Sub PagesThroughAsyncPostbacks()
        Dim delta As String = Click("NextBtn", "NextBtn=")
        Assert.Matches("^\d+\|updatePanel\|UpdatePanel1\|", delta)
        Assert.Equal(Range(21, 40) & " Total Pages: 3 Total Records: 45 ,21-40 listed", Listed(delta))
        Assert.Equal(Range(41, 45) & " Total Pages: 3 Total Records: 45 ,41-45 listed", Listed(Click("LastBtn", "LastBtn=")))
        ' Next on the last page, and Previous on the first, leave the page as it is.
        Assert.Equal(Range(41, 45) & " Total Pages: 3 Total Records: 45 ,41-45 listed", Listed(Click("NextBtn", "NextBtn=")))
        Assert.Equal(Range(21, 40) & " Total Pages: 3 Total Records: 45 ,21-40 listed", Listed(Click("PreviousBtn", "PreviousBtn=")))
        Assert.Equal(Range(1, 20) & " Total Pages: 3 Total Records: 45 ,1-20 listed", Listed(Click("HomeBtn", "HomeBtn=")))
        Assert.Equal(Range(1, 20) & " Total Pages: 3 Total Records: 45 ,1-20 listed", Listed(Click("PreviousBtn", "PreviousBtn=")))
        Assert.Equal(Range(21, 40) & " Total Pages: 3 Total Records: 45 ,21-40 listed", Listed(Click("indexBox", "__EVENTTARGET=indexBox", "indexBox=2")))
    End Sub

    <Fact>
    Public Sub FiltersByComputerName()
        Click("LastBtn", "LastBtn=")
        Assert.Equal(Range(1, 20) & " Total Pages: 3 Total Records: 45 ,1-20 listed", Listed(Click("Search", "__EVENTTARGET=Search", "FilterBox=PC-")))
        Click("NextBtn", "NextBtn=")
        ' A Search postback after LastBtn returns to page 1, while the image button with the same
        ' filter after NextBtn keeps page 2. The .x and .y fields are the click point that an
        ' image input submits.
        Assert.Equal(Range(21, 40) & " Total Pages: 3 Total Records: 45 ,21-40 listed", Listed(Click("searchButton", "searchButton.x=4", "searchButton.y=7", "FilterBox=PC-")))
        ' "pc-1" matches PC-10 to PC-19 regardless of case; PC-01 holds "PC-0", not "PC-1".
        Assert.Equal(Range(10, 19) & " Total Pages: 1 Total Records: 10 ,1-10 listed", Listed(Click("Search", "__EVENTTARGET=Search", "FilterBox=pc-1")))
        Assert.Equal("Total Pages: 0 Total Records: 0 ,0-0 listed", Listed(Click("searchButton", "searchButton.x=4", "searchButton.y=7", "FilterBox=PC-7")))
    End Sub

    <Fact>
    Public Sub AJumpOutOfRangeGoesToTheNearestPage()
        ' Page 99 clamps to the last page, and page 0 to the first.
        Assert.Equal(Range(41, 45) & " Total Pages: 3 Total Records: 45 ,41-45 listed", Listed(Click("indexBox", "__EVENTTARGET=indexBox", "indexBox=99")))
        Assert.Equal(Range(1, 20) & " Total Pages: 3 Total Records: 45 ,1-20 listed", Listed(Click("indexBox", "__EVENTTARGET=indexBox", "indexBox=0")))
    End Sub

    <Fact>
    Public Sub ShortensALongNameAndKeepsItInTheTooltip()
        ' The long name keeps its first 28 characters plus "..." in the cell text.
        Assert.Contains("title=""PC-45-WITH-A-VERY-LONG-COMPUTER-NAME"">PC-45-WITH-A-VERY-LONG-COMPU...</span>", Click("LastBtn", "LastBtn="))
    End Sub

End Class
