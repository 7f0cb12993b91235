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
            Dim clients As DataTable = GetTable("Clients")
            Dim table As New DataTable()
            For Each name As String In {"ThreatName", "UserName", "Domain", "HostName", "MacAddress", "IPAddress"}
                table.Columns.Add(name, GetType(String))
            Next
            table.Columns.Add("Number", GetType(Integer))
            table.Columns.Add("LastDetectionTime", GetType(DateTime))
            For Each top As DataRow In TopTen(CountByName(detections.Select(Function(d) d(column).ToString())))
                Dim latest As DataRow = detections.Where(Function(d) d(column).ToString() = top("Name")).OrderByDescending(Function(d) CDate(d("DetectionTime"))).First()
                Dim row As DataRow = table.Rows.Add(latest("ThreatName"), latest("UserName"), Nothing, latest("HostName"), Nothing, Nothing, top("Number"), latest("DetectionTime"))
                Dim client As DataRow = clients.Rows.Cast(Of DataRow)().FirstOrDefault(Function(c) c("HostName").ToString() = latest("HostName").ToString())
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

    End Class

End Namespace
