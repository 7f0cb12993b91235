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
