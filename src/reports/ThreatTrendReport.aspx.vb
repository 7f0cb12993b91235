Namespace Global

    Partial Public Class reports_ThreatTrendReport
        Inherits System.Web.UI.Page

        Protected WithEvents Label1 As Label
        Protected WithEvents Chart1 As Chart
        Protected WithEvents Chart2 As Chart
        Protected WithEvents Chart3 As Chart
        Protected WithEvents Chart4 As Chart
        Protected WithEvents DataList1 As DataList
        Protected WithEvents DataList2 As DataList
        Protected WithEvents DataList3 As DataList
        Protected WithEvents DataList4 As DataList
        Protected WithEvents weeklythreat As HtmlGenericControl
        Protected WithEvents weeklyexploit As HtmlGenericControl
        Protected WithEvents dailythreat As HtmlGenericControl
        Protected WithEvents dialyexploit As HtmlGenericControl

        ''' <summary>
        ''' The page fetches one weekly and one daily table for each module, and each table feeds
        ''' both a chart and the list beside it.
        ''' </summary>
        Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs)
            Dim helper As New WebServiceHelper()
            Dim weeklyThreats As DataTable = helper.GetWeeklyDetections("MBAM")
            ' The weekly charts bind through the chart's own DataBind, so which columns they plot
            ' is set on their series in the markup. The daily charts go through
            ' AppHelper.BindChart with Name and Number.
            Chart1.DataSource = weeklyThreats : Chart1.DataBind()
            DataList1.DataSource = weeklyThreats : DataList1.DataBind()
            Dim weeklyExploits As DataTable = helper.GetWeeklyDetections("MBAE")
            Chart3.DataSource = weeklyExploits : Chart3.DataBind()
            DataList2.DataSource = weeklyExploits : DataList2.DataBind()
            ' If the daily column names change, both the BindChart arguments and DataList3's
            ' template have to follow.
            Dim dailyThreats As DataTable = helper.GetDailyDetections("MBAM")
            AppHelper.BindChart(Chart2, dailyThreats, "Name", "Number")
            DataList3.DataSource = dailyThreats : DataList3.DataBind()
            Dim dailyExploits As DataTable = helper.GetDailyDetections("MBAE")
            AppHelper.BindChart(Chart4, dailyExploits, "Name", "Number")
            DataList4.DataSource = dailyExploits : DataList4.DataBind()
            ' Period() is called once for each chart, and every one of the four charts needs a
            ' title named Title2.
            For Each chart As Chart In {Chart1, Chart2, Chart3, Chart4}
                chart.Titles("Title2").Text = helper.Period()
            Next
        End Sub

        ''' <summary>
        ''' Only the two threat lists, DataList1 and DataList3, have handlers here. DataList2 and
        ''' DataList4 render just what their templates bind.
        ''' </summary>
        Protected Sub DataList1_ItemDataBound(ByVal sender As Object, ByVal e As DataListItemEventArgs)
            AppHelper.ShowSecondHeader(sender, e, "WeeklyThreatTable2")
        End Sub

        Protected Sub DataList3_ItemDataBound(ByVal sender As Object, ByVal e As DataListItemEventArgs)
            AppHelper.ShowSecondHeader(sender, e, "DailyThreatTable2")
        End Sub

    End Class

End Namespace
