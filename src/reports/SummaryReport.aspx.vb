Namespace Global

    Partial Public Class reports_SummaryReport
        Inherits System.Web.UI.Page

        Protected WithEvents Label1 As Label
        Protected WithEvents Label2 As Label
        Protected WithEvents Label3 As Label
        Protected WithEvents Label4 As Label
        Protected WithEvents Label5 As Label
        Protected WithEvents Label6 As Label
        Protected WithEvents Label7 As Label
        Protected WithEvents Label8 As Label
        ''' <summary>
        ''' These six labels show the columns of the first summary row that Page_Load fetches.
        ''' </summary>
        Protected WithEvents labelServer As Label
        Protected WithEvents labelClientNumber As Label
        Protected WithEvents label_Total As Label
        Protected WithEvents labelClientLastUpdate As Label
        Protected WithEvents label_Criticalt As Label
        Protected WithEvents labelCommandCompleted As Label
        Protected WithEvents tab1 As HtmlTable
        Protected WithEvents tab2 As HtmlTable
        Protected WithEvents OnlineIn24HoursChart As Chart
        Protected WithEvents Chart3 As Chart
        Protected WithEvents computersLastSignaturesChart As Chart
        Protected WithEvents Chart4 As Chart
        Protected WithEvents Chart1 As Chart
        Protected WithEvents Chart2 As Chart
        Protected WithEvents test1 As HtmlGenericControl
        Protected WithEvents test2 As HtmlGenericControl

        Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs)
            Dim helper As New WebServiceHelper()
            ' Only the first row is read, so the summary table needs at least one row: an empty
            ' table makes Rows(0) throw.
            Dim summary As DataRow = helper.GetSummary().Rows(0)
            ' Each column value is an Object and is converted to text when it is assigned.
            labelServer.Text = summary("Server")
            labelClientNumber.Text = summary("Clients")
            label_Total.Text = summary("Detections")
            label_Criticalt.Text = summary("ClientsAtRisk")
            labelClientLastUpdate.Text = summary("LastUpdate")
            labelCommandCompleted.Text = summary("CommandsCompleted")
            ' Each hour row adds one point to each of the two series, with the same X value. This
            ' keeps Total and Online lined up hour by hour, and there are as many points as there
            ' are rows.
            For Each hour As DataRow In helper.GetClientsOnline().Rows
                OnlineIn24HoursChart.Series("SeriesTotal").Points.AddXY(hour("Hour"), hour("Total"))
                OnlineIn24HoursChart.Series("SeriesOnline").Points.AddXY(hour("Hour"), hour("Online"))
            Next
            ' Chart3 gets detections from both modules together, while Chart4 gets only the
            ' anti-exploit ones.
            AppHelper.BindChart(Chart3, helper.GetDailyDetections("MBAM", "MBAE"), "Name", "Number")
            AppHelper.BindChart(Chart4, helper.GetDailyDetections("MBAE"), "Name", "Number")
            AppHelper.BindChart(computersLastSignaturesChart, helper.GetSignatureAges(), "Name", "Number")
            ' This table is kept in a variable because its row count also decides which section is
            ' shown beside Chart3.
            Dim antiMalware As DataTable = helper.GetModuleStatus("MBAM")
            AppHelper.BindChart(Chart1, antiMalware, "Name", "Number")
            AppHelper.BindChart(Chart2, helper.GetModuleStatus("MBAE"), "Name", "Number")
            ' Beside Chart3: the signature ages (test1) where some client runs the anti-malware module (MBAM), else the exploits per day (test2).
            test1.Visible = antiMalware.Rows.Count > 0
            ' test2 always takes the opposite of test1, so exactly one of the two sections
            ' renders.
            test2.Visible = Not test1.Visible
            ' Only these four charts get the period as their second title, and each must have a
            ' title named Title2. The online chart and the signature-age chart keep their markup
            ' titles.
            For Each chart As Chart In {Chart3, Chart4, Chart1, Chart2}
                chart.Titles("Title2").Text = helper.Period()
            Next
        End Sub

        ' The generated code asks this for tab1's xml:lang; Mono's System.Web lacks it. No browser matches a
        ' device filter named "xml", so ASP.NET answers False here too.
        Public Shadows Function TestDeviceFilter(ByVal filterName As String) As Boolean
            ' This returns False whatever filterName is.
            Return False
        End Function

    End Class

End Namespace
