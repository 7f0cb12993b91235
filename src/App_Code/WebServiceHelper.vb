Imports System.Collections.Specialized
Imports System.IO
Imports System.Net

Namespace Global

    ''' <summary>
    ''' The site's gateway to the Management Server: it asks the server for its tables over HTTP
    ''' with the console data, and shapes them into the DataTables that the reports bind.
    ''' Failures are left to Global.asax's Application_Error.
    ''' </summary>
    Public Class WebServiceHelper

        Private ReadOnly console As NameValueCollection
        Private ReadOnly tables As New Dictionary(Of String, DataTable)

        Public Sub New()
            console = AppHelper.GetConsoleData()
        End Sub

        ''' <summary>One table of the Management Server, as GET /Table?un=..&amp;up=.. answers it; asked once for each helper.</summary>
        Private Function GetTable(ByVal name As String) As DataTable
            If Not tables.ContainsKey(name) Then
                Dim url As String = String.Format("http://{0}/{1}?un={2}&up={3}", console("reportAddress"), name, HttpUtility.UrlEncode(console("un")), HttpUtility.UrlEncode(console("up")))
                Dim data As New DataSet()
                Using client As New WebClient(), stream As Stream = client.OpenRead(url)
                    data.ReadXml(stream)
                End Using
                tables(name) = data.Tables(name)
            End If
            Return tables(name)
        End Function

        ''' <summary>The report period, as the charts' second titles show it.</summary>
        Public Function Period() As String
            Return console("sttime") & " - " & console("entime")
        End Function

        ''' <summary>The end of the report period.</summary>
        Private Function PeriodEnd() As DateTime
            Return DateTime.Parse(console("entime"), CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Whether a time falls in the report period, both ends included.</summary>
        Private Function InPeriod(ByVal time As DateTime) As Boolean
            Return time >= DateTime.Parse(console("sttime"), CultureInfo.InvariantCulture) AndAlso time <= PeriodEnd()
        End Function

        ''' <summary>The Management Server's detections of one type (MBAM threats, MBAE exploits) in the report period.</summary>
        Private Function GetDetections(ByVal type As String) As List(Of DataRow)
            Return GetTable("Detections").Rows.Cast(Of DataRow)().Where(Function(row) row("Type") = type AndAlso InPeriod(row("DetectionTime"))).ToList()
        End Function

        ''' <summary>The Clients row of a host, or Nothing where the Management Server doesn't list it.</summary>
        Private Function FindClient(ByVal hostName As String) As DataRow
            Return GetTable("Clients").Rows.Cast(Of DataRow)().FirstOrDefault(Function(row) row("HostName").ToString() = hostName)
        End Function

        ''' <summary>A Name/Number table: how many of the names there are of each, in the order of the names.</summary>
        Private Shared Function CountByName(ByVal names As IEnumerable(Of String)) As DataTable
            Dim table As New DataTable()
            table.Columns.Add("Name", GetType(String))
            table.Columns.Add("Number", GetType(Integer))
            For Each name In names.GroupBy(Function(n) n).OrderBy(Function(n) n.Key, StringComparer.Ordinal)
                table.Rows.Add(name.Key, name.Count())
            Next
            Return table
        End Function

        Public Function GetServerSystemStatus() As DataTable
            Return GetTable("Server")
        End Function

        ''' <summary>
        ''' Clients by the database version of one protection module (MBAM, MBAE). Only the clients that run
        ''' the module count; "" and "0" (no database) are counted together, as "".
        ''' </summary>
        Public Function GetClientsByDatabaseVersion(ByVal type As String) As DataTable
            Dim column As String = If(type = "MBAM", "DatabaseVersion", "MBAEDatabaseVersion")
            Dim clients = GetTable("Clients").Rows.Cast(Of DataRow)().Where(Function(row) row(type & "Status").ToString() <> "")
            Return CountByName(clients.Select(Function(row) If(row(column).ToString() = "0", "", row(column).ToString())))
        End Function

        ''' <summary>
        ''' The scan commands (CommandType ending in "Scan", completed or not) sent in the report period, by CommandID,
        ''' with the Domain, MacAddress and IPAddress of the client they were sent to (empty when the client is not listed).
        ''' </summary>
        Public Function GetScanCommands() As DataTable
            Dim table As New DataTable()
            For Each column As String In {"CommandID", "HostName", "Domain", "MacAddress", "IPAddress", "CommandType"}
                table.Columns.Add(column)
            Next
            For Each command As DataRow In GetTable("Commands").Rows.Cast(Of DataRow)().Where(Function(row) CStr(row("CommandType")).EndsWith("Scan") AndAlso InPeriod(row("Time"))).OrderBy(Function(row) row("CommandID"))
                Dim client As DataRow = FindClient(command("HostName"))
                If client Is Nothing Then
                    table.Rows.Add(command("CommandID"), command("HostName"), "", "", "", command("CommandType"))
                Else
                    table.Rows.Add(command("CommandID"), command("HostName"), client("Domain"), client("MacAddress"), client("IPAddress"), command("CommandType"))
                End If
            Next
            Return table
        End Function

        ''' <summary>How many of the commands there are of each CommandType (Name/Number).</summary>
        Public Function GetCommandTypes(ByVal commands As DataTable) As DataTable
            Return CountByName(commands.Rows.Cast(Of DataRow)().Select(Function(row) CStr(row("CommandType"))))
        End Function

        ''' <summary>Detections of one type in the report period per week: Name (the week, see WeekOf), Number.</summary>
        Public Function GetWeeklyDetections(ByVal type As String) As DataTable
            Return CountByName(GetDetections(type).Select(Function(row) WeekOf(row("DetectionTime"))))
        End Function

        ''' <summary>The week, Monday to Sunday, that a time falls in: "yyyy-MM-dd - yyyy-MM-dd".</summary>
        Private Shared Function WeekOf(ByVal time As Date) As String
            Dim monday As Date = time.Date.AddDays(-((time.DayOfWeek + 6) Mod 7))
            Return monday.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture) & " - " & monday.AddDays(6).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Detections of the given types (MBAM, MBAE) in the report period per day: Name "yyyy-MM-dd", Number.</summary>
        Public Function GetDailyDetections(ByVal ParamArray types As String()) As DataTable
            Return CountByName(types.SelectMany(Function(type) GetDetections(type)).Select(Function(row) CDate(row("DetectionTime")).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)))
        End Function

        ''' <summary>
        ''' The summary in one row: the Management Server's name, the number of clients, the detections
        ''' (threats and exploits) in the period, the clients at risk (the clients with those detections),
        ''' the latest update of a client, and the completed commands of all ("completed / all").
        ''' </summary>
        Public Function GetSummary() As DataTable
            Dim clients As DataTable = GetTable("Clients")
            Dim commands As DataTable = GetTable("Commands")
            Dim detections As List(Of DataRow) = GetDetections("MBAM").Concat(GetDetections("MBAE")).ToList()
            Dim lastUpdate As String = ""
            If clients.Rows.Count > 0 Then lastUpdate = clients.Rows.Cast(Of DataRow)().Max(Function(row) CDate(row("LastUpdate"))).ToString("yyyy-MM-dd HH:mm:ss")
            Dim completed As Integer = commands.Rows.Cast(Of DataRow)().Count(Function(row) CBool(row("Completed")))
            Dim table As New DataTable()
            For Each column As String In {"Server", "Clients", "Detections", "ClientsAtRisk", "LastUpdate", "CommandsCompleted"}
                table.Columns.Add(column, GetType(String))
            Next
            table.Rows.Add(GetTable("Server").Rows(0)("Name"), clients.Rows.Count, detections.Count, detections.Select(Function(row) CStr(row("HostName"))).Distinct().Count(), lastUpdate, completed & " / " & commands.Rows.Count)
            Return table
        End Function

        ''' <summary>
        ''' For each of the 24 hours before the period's end: the hour's start (Hour, "HH:mm"), the number
        ''' of clients (Total) and the number of clients that checked in during that hour (Online).
        ''' </summary>
        Public Function GetClientsOnline() As DataTable
            Dim endTime As DateTime = PeriodEnd()
            Dim total As Integer = GetTable("Clients").Rows.Count
            Dim checkIns As List(Of DataRow) = GetTable("CheckIns").Rows.Cast(Of DataRow)().ToList()
            Dim table As New DataTable()
            table.Columns.Add("Hour", GetType(String))
            table.Columns.Add("Total", GetType(Integer))
            table.Columns.Add("Online", GetType(Integer))
            For hours As Integer = 24 To 1 Step -1
                Dim start As DateTime = endTime.AddHours(-hours)
                Dim online As Integer = checkIns.Where(Function(row) row("Time") >= start AndAlso row("Time") < start.AddHours(1)).Select(Function(row) CStr(row("HostName"))).Distinct().Count()
                table.Rows.Add(start.ToString("HH:mm"), total, online)
            Next
            Return table
        End Function

        ''' <summary>The clients by the whole days from their last signature update to the period's end: "0 days", "1-3 days", "4-7 days", "More than 7 days".</summary>
        Public Function GetSignatureAges() As DataTable
            Dim endTime As DateTime = PeriodEnd()
            Return CountByName(GetTable("Clients").Rows.Cast(Of DataRow)().Select(
                Function(row)
                    Dim days As Double = (endTime - CDate(row("LastUpdate"))).TotalDays
                    If days < 1 Then Return "0 days"
                    If days < 4 Then Return "1-3 days"
                    If days < 8 Then Return "4-7 days"
                    Return "More than 7 days"
                End Function))
        End Function

        ''' <summary>The clients by the status of one protection module (MBAM, MBAE); clients that don't run it are left out.</summary>
        Public Function GetModuleStatus(ByVal protection As String) As DataTable
            Return CountByName(GetTable("Clients").Rows.Cast(Of DataRow)().Select(Function(row) row(protection & "Status").ToString()).Where(Function(status) status <> ""))
        End Function

        ''' <summary>The clients per policy: one row per policy name and version (PolicyName, PolicyVersion, ClientNumber), in that order.</summary>
        Public Function GetClientsPerPolicy() As DataTable
            Dim table As New DataTable()
            table.Columns.Add("PolicyName", GetType(String))
            table.Columns.Add("PolicyVersion", GetType(String))
            table.Columns.Add("ClientNumber", GetType(Integer))
            Dim policies = GetTable("Clients").Rows.Cast(Of DataRow)().GroupBy(Function(row) New With {Key .Name = row("PolicyName").ToString(), Key .Version = row("PolicyVersion").ToString()})
            For Each policy In policies.OrderBy(Function(p) p.Key.Name, StringComparer.Ordinal).ThenBy(Function(p) p.Key.Version, StringComparer.Ordinal)
                table.Rows.Add(policy.Key.Name, policy.Key.Version, policy.Count())
            Next
            Return table
        End Function

        ''' <summary>The clients by the value of one of their columns (Status, GroupPath): Name/Number.</summary>
        Public Function GetClientsBy(ByVal column As String) As DataTable
            Return CountByName(GetTable("Clients").Rows.Cast(Of DataRow)().Select(Function(row) row(column).ToString()))
        End Function

        ''' <summary>The first ten rows of a Name/Number table (CountByName): the highest numbers first, equal numbers in the order of the names.</summary>
        Private Shared Function TopTen(ByVal table As DataTable) As IEnumerable(Of DataRow)
            Return table.Rows.Cast(Of DataRow)().OrderByDescending(Function(row) CInt(row("Number"))).Take(10)
        End Function

        ''' <summary>
        ''' The top 10 of the period's detections of one type (MBAM threats, MBAE exploits) by one of their
        ''' columns (ThreatName, HostName or UserName): how many each has, and the threat, user and client of
        ''' its latest detection, with the client's Domain, MacAddress and IPAddress from the Clients table.
        ''' </summary>
        Public Function GetTopDetections(ByVal type As String, ByVal column As String) As DataTable
            Dim detections As List(Of DataRow) = GetDetections(type)
            Dim table As New DataTable()
            For Each name As String In {"ThreatName", "UserName", "Domain", "HostName", "MacAddress", "IPAddress"}
                table.Columns.Add(name, GetType(String))
            Next
            table.Columns.Add("Number", GetType(Integer))
            table.Columns.Add("LastDetectionTime", GetType(DateTime))
            For Each top As DataRow In TopTen(CountByName(detections.Select(Function(d) d(column).ToString())))
                Dim latest As DataRow = detections.Where(Function(d) d(column).ToString() = top("Name")).OrderByDescending(Function(d) CDate(d("DetectionTime"))).First()
                Dim row As DataRow = table.Rows.Add(latest("ThreatName"), latest("UserName"), Nothing, latest("HostName"), Nothing, Nothing, top("Number"), latest("DetectionTime"))
                Dim client As DataRow = FindClient(latest("HostName"))
                If client IsNot Nothing Then row("Domain") = client("Domain") : row("MacAddress") = client("MacAddress") : row("IPAddress") = client("IPAddress")
            Next
            Return table
        End Function

        ''' <summary>The top 10 of the applications that the period's exploits (MBAE) were detected in, as Name/Number.</summary>
        Public Function GetTopApplications() As DataTable
            Dim table As DataTable = CountByName(GetDetections("MBAE").Select(Function(d) d("Application").ToString()))
            Dim top As DataTable = table.Clone()
            For Each row As DataRow In TopTen(table)
                top.ImportRow(row)
            Next
            Return top
        End Function

        ''' <summary>
        ''' The computers that met one threat (type MBAM) or exploit (MBAE) in the report period, those
        ''' whose name contains the filter (any case): HostName, ThreatNumber (detections), LastDetectionTime,
        ''' in the order of the names.
        ''' </summary>
        Public Function GetReportDetails(ByVal threatName As String, ByVal type As String, ByVal filter As String) As DataTable
            Dim table As New DataTable()
            table.Columns.Add("HostName", GetType(String))
            table.Columns.Add("ThreatNumber", GetType(Integer))
            table.Columns.Add("LastDetectionTime", GetType(String))
            Dim detections = GetDetections(type).Where(Function(row) row("ThreatName").ToString() = threatName AndAlso row("HostName").ToString().IndexOf(filter, StringComparison.OrdinalIgnoreCase) >= 0)
            For Each host In detections.GroupBy(Function(row) row("HostName").ToString()).OrderBy(Function(g) g.Key, StringComparer.Ordinal)
                Dim last As DateTime = host.Max(Function(row) CDate(row("DetectionTime")))
                table.Rows.Add(host.Key, host.Count(), last.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture))
            Next
            Return table
        End Function

    End Class

End Namespace
