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

        Public Sub New()
            console = AppHelper.GetConsoleData()
        End Sub

        ''' <summary>One table of the Management Server, as GET /Table?un=..&amp;up=.. answers it.</summary>
        Private Function GetTable(ByVal name As String) As DataTable
            Dim url As String = String.Format("http://{0}/{1}?un={2}&up={3}", console("reportAddress"), name, HttpUtility.UrlEncode(console("un")), HttpUtility.UrlEncode(console("up")))
            Dim data As New DataSet()
            Using client As New WebClient(), stream As Stream = client.OpenRead(url)
                data.ReadXml(stream)
            End Using
            Return data.Tables(name)
        End Function

        ''' <summary>The report period, as the charts' second titles show it.</summary>
        Public Function Period() As String
            Return console("sttime") & " - " & console("entime")
        End Function

        ''' <summary>The Management Server's detections of one type (MBAM threats, MBAE exploits) in the report period.</summary>
        Private Function GetDetections(ByVal type As String) As List(Of DataRow)
            Dim startTime As DateTime = DateTime.Parse(console("sttime"), CultureInfo.InvariantCulture)
            Dim endTime As DateTime = DateTime.Parse(console("entime"), CultureInfo.InvariantCulture)
            Return GetTable("Detections").Rows.Cast(Of DataRow)().Where(Function(row) row("Type") = type AndAlso row("DetectionTime") >= startTime AndAlso row("DetectionTime") <= endTime).ToList()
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
            Dim startTime As DateTime = DateTime.Parse(console("sttime"), CultureInfo.InvariantCulture)
            Dim endTime As DateTime = DateTime.Parse(console("entime"), CultureInfo.InvariantCulture)
            Dim clients As List(Of DataRow) = GetTable("Clients").Rows.Cast(Of DataRow)().ToList()
            Dim table As New DataTable()
            For Each column As String In {"CommandID", "HostName", "Domain", "MacAddress", "IPAddress", "CommandType"}
                table.Columns.Add(column)
            Next
            For Each command As DataRow In GetTable("Commands").Rows.Cast(Of DataRow)().Where(Function(row) CStr(row("CommandType")).EndsWith("Scan") AndAlso row("Time") >= startTime AndAlso row("Time") <= endTime).OrderBy(Function(row) row("CommandID"))
                Dim client As DataRow = clients.FirstOrDefault(Function(row) row("HostName") = command("HostName"))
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

        ''' <summary>Detections of one type in the report period per day: Name "yyyy-MM-dd", Number.</summary>
        Public Function GetDailyDetections(ByVal type As String) As DataTable
            Return CountByName(GetDetections(type).Select(Function(row) CDate(row("DetectionTime")).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)))
        End Function

    End Class

End Namespace
