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

        ''' <summary>The clients by the status of one protection module (MBAM, MBAE): Name/Number, without the clients that don't run it ("").</summary>
        Public Function GetClientsByModuleStatus(ByVal moduleName As String) As DataTable
            Return CountByName(GetTable("Clients").Rows.Cast(Of DataRow)().Select(Function(row) row(moduleName & "Status").ToString()).Where(Function(status) status <> ""))
        End Function

    End Class

End Namespace
