Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Serves the site as start.sh does (fastcgi-mono-server4 behind nginx) on free loopback ports,
''' for all the tests of the "Site" collection.
''' </summary>
Public Class SiteFixture
    Implements IDisposable

    Public Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppContext.BaseDirectory, "../../../../.."))
    Public ReadOnly BaseUrl As String
    Private ReadOnly server As Process

    Public Sub New()
        Dim port As Integer = FreePort()
        BaseUrl = "http://127.0.0.1:" & port & "/reports/"
        Dim start As New ProcessStartInfo("bash", Path.Combine(Root, "start.sh")) With {.RedirectStandardOutput = True}
        start.Environment("PORT") = port.ToString()
        start.Environment("FCGI_PORT") = FreePort().ToString()
        start.Environment("MS_PORT") = FreePort().ToString()
        server = Process.Start(start)
        Using client As New HttpClient()
            For attempt As Integer = 1 To 120
                Try
                    If client.GetAsync(BaseUrl & "ServerSystemReport.aspx").Result.IsSuccessStatusCode Then Return
                Catch ex As AggregateException
                End Try
                Threading.Thread.Sleep(500)
            Next
        End Using
        Throw New TimeoutException("The site did not start.")
    End Sub

    Public Shared Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill(True)
        server.WaitForExit()
    End Sub

End Class

<CollectionDefinition("Site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of SiteFixture)
End Class

''' <summary>
''' A test's own Management Server: its data file (Users admin/admin and empty tables with the
''' stand-in's columns) and the stand-in serving it on a free port.
''' </summary>
Public Class ManagementServer
    Implements IDisposable

    Public ReadOnly Data As New DataSet("ManagementServer")
    Public ReadOnly Address As String = "127.0.0.1:" & SiteFixture.FreePort()
    Private server As Process

    Public Sub New()
        AddTable("Users", "UserName", "Password")
        AddTable("Server", "Name", "OS", "ServicePack", "CPUUsage", "PhysicalMemory", "MemoryUsage", "SystemDiskSpace", "SystemDiskFreeSpace", "DatabaseDiskSpace", "DatabaseDiskFreeSpace")
        AddTable("Clients", "HostName", "Domain", "IPAddress", "MacAddress", "UserName", "GroupPath", "PolicyName", "PolicyVersion", "Status", "MBAMStatus", "MBAEStatus", "DatabaseVersion", "MBAEDatabaseVersion", "LastUpdate:", "LastSeen:")
        AddTable("CheckIns", "HostName", "Time:")
        AddTable("Detections", "HostName", "UserName", "ThreatName", "Type", "Application", "DetectionTime:")
        AddTable("Commands", "CommandID#", "HostName", "CommandType", "Completed?", "Time:")
        Data.Tables("Users").Rows.Add("admin", "admin")
    End Sub

    ''' <summary>Columns are strings, but "Name:" is a date and time, "Name#" a number, "Name?" a flag.</summary>
    Private Sub AddTable(ByVal name As String, ByVal ParamArray columns As String())
        Dim table As DataTable = Data.Tables.Add(name)
        For Each column As String In columns
            Select Case column.Last()
                Case ":"c : table.Columns.Add(column.TrimEnd(":"c), GetType(DateTime)).DateTimeMode = DataSetDateTime.Unspecified
                Case "#"c : table.Columns.Add(column.TrimEnd("#"c), GetType(Integer))
                Case "?"c : table.Columns.Add(column.TrimEnd("?"c), GetType(Boolean))
                Case Else : table.Columns.Add(column, GetType(String))
            End Select
        Next
    End Sub

    ''' <summary>Writes the data file and starts the stand-in on it.</summary>
    Public Sub Start()
        Dim file As String = Path.GetTempFileName()
        Data.WriteXml(file, XmlWriteMode.WriteSchema)
        server = Process.Start(New ProcessStartInfo("mono", {Path.Combine(SiteFixture.Root, "stubs/ManagementServer/bin/ManagementServer.exe"), Address.Split(":"c)(1), file}) With {.RedirectStandardOutput = True})
        server.StandardOutput.ReadLine()
    End Sub

    ''' <summary>The query that opens a report for this server as the console does.</summary>
    Public Function Query(ByVal sttime As String, ByVal entime As String, Optional ByVal password As String = "admin") As String
        Return "?reportAddress=" & Address & "&un=admin&up=" & password & "&cid=" & Guid.NewGuid().ToString("N") & "&sttime=" & sttime & "&entime=" & entime
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If server IsNot Nothing Then server.Kill() : server.WaitForExit()
    End Sub

End Class

''' <summary>A browser's session with the site: it keeps the session cookie between requests.</summary>
Public Class Browser

    Private ReadOnly client As New HttpClient(New HttpClientHandler() With {.CookieContainer = New CookieContainer()})
    Private ReadOnly site As SiteFixture
    Private url As String
    Private ReadOnly fields As New Dictionary(Of String, String)

    Public Sub New(ByVal site As SiteFixture)
        Me.site = site
    End Sub

    Public Function GetPage(ByVal page As String) As String
        url = site.BaseUrl & page
        Return Keep(client.GetStringAsync(url).Result)
    End Function

    ''' <summary>
    ''' An async postback to the last page, as the UpdatePanel's script sends it: the hidden fields of the
    ''' last answer, then the values given as "name=value" (ScriptManager1=panel|control, the button's
    ''' name or __EVENTTARGET, text boxes). It answers the delta.
    ''' </summary>
    Public Function PostBack(ByVal ParamArray values As String()) As String
        Dim form As New Dictionary(Of String, String)(fields)
        For Each value As String In values
            Dim pair As String() = value.Split("="c, 2)
            form(pair(0)) = pair(1)
        Next
        form("__ASYNCPOST") = "true"
        Dim request As New HttpRequestMessage(HttpMethod.Post, url) With {.Content = New FormUrlEncodedContent(form)}
        request.Headers.Add("X-MicrosoftAjax", "Delta=true")
        Return Keep(client.SendAsync(request).Result.EnsureSuccessStatusCode().Content.ReadAsStringAsync().Result)
    End Function

    ''' <summary>Keeps the hidden fields of a page (its hidden inputs) or of a delta (its hiddenField parts too).</summary>
    Private Function Keep(ByVal text As String) As String
        For Each input As Match In Regex.Matches(text, "<input type=""hidden""[^>]*>")
            fields(Regex.Match(input.Value, "name=""([^""]*)""").Groups(1).Value) = WebUtility.HtmlDecode(Regex.Match(input.Value, "value=""([^""]*)""").Groups(1).Value)
        Next
        For Each field As Match In Regex.Matches(text, "\|hiddenField\|([^|]*)\|([^|]*)\|")
            fields(field.Groups(1).Value) = field.Groups(2).Value
        Next
        Return text
    End Function

End Class
