''' <summary>
''' Checks the server system report page on the shared running site. Each test builds its own
''' Management Server, optionally starts it, opens the page in a new Browser and asserts on the raw
''' HTML. The first test expects the master page title, the theme and a value label after each
''' caption. The other two expect the connection failure message instead of the report.
''' </summary>
<Collection("Site")>
Public Class ServerSystemReportTests

    ''' <summary>
    ''' Given by xUnit through the "Site" collection, so the site process is started once and shared
    ''' by every test class in it.
    ''' </summary>
    Private ReadOnly site As SiteFixture

    Public Sub New(ByVal site As SiteFixture)
        Me.site = site
    End Sub

    Private Const Message As String = "Report is unable to connect to Management Server."

    <Fact>
    Public Sub ShowsTheServerStatusInTheMasterPageAndTheme()
        Using server As New ManagementServer()
            ' Values follow the Server table's column order (Name, OS, ServicePack, CPUUsage,
            ' ...), so "17%" lands in CPUUsage and "Test OS 11" in OS.
            server.Data.Tables("Server").Rows.Add("SRV-T", "Test OS 11", "SP 7", "17%", "32 GB", "55%", "240 GB", "99 GB", "1 TB", "700 GB")
            server.Start()
            Dim html As String = New Browser(site).GetPage("ServerSystemReport.aspx" & server.Query("", ""))
            Assert.Contains("<span>Server System Report</span>", html)
            Assert.Contains("<link href=""../App_Themes/skyblue/style.css"" type=""text/css"" rel=""stylesheet"" />", html)
            Assert.Contains("<img id=""ctl00_description"" src=""../App_Themes/skyblue/images/book.png""", html)
            ' The three arrays are parallel and indexed 0 to 8, giving one caption, value and
            ' label id per row; index 7, for example, pairs "Operating System:" with "Test OS 11"
            ' in labelOS.
            Dim captions As String() = {"CPU Usage:", "Physical Memory:", "Memory Usage:", "System Disk Space:", "System Disk Free Space:", "Database Disk Space:", "Database Disk Free Space:", "Operating System:", "Service Pack:"}
            Dim values As String() = {"17%", "32 GB", "55%", "240 GB", "99 GB", "1 TB", "700 GB", "Test OS 11", "SP 7"}
            Dim ids As String() = {"labelCpuUsage", "labelPhysicalMemory", "labelMemoryUsage", "labelSystemDiskSpace", "labelSystemDiskFreeSpace", "labelDatabaseDiskSpace", "labelDatabaseDiskFreeSpace", "labelOS", "labelServicePack"}
            For i As Integer = 0 To 8
                Assert.Contains(">" & captions(i) & "</span>", html)
                Assert.Contains("<span id=""ctl00_ContentReportView_" & ids(i) & """>" & values(i) & "</span>", html)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AWrongPasswordGivesTheMessagePage()
        Using server As New ManagementServer()
            server.Start()
            ' The third argument replaces the default password, so the credentials no longer match
            ' the admin/admin row of the Users table.
            Dim html As String = New Browser(site).GetPage("ServerSystemReport.aspx" & server.Query("", "", "wrong"))
            Assert.Contains(Message, html)
            Assert.DoesNotContain("CPU Usage:", html)
        End Using
    End Sub

    <Fact>
    Public Sub AManagementServerThatIsNotRunningGivesTheMessagePage()
        Using server As New ManagementServer()
            ' Start is never called, so nothing listens on the server's port; Dispose then skips
            ' Kill because no process was created.
            Assert.Contains(Message, New Browser(site).GetPage("ServerSystemReport.aspx" & server.Query("", "")))
        End Using
    End Sub

End Class
