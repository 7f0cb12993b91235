Namespace Global

    Partial Public Class reports_TopRiskReport
        Inherits System.Web.UI.Page

        ''' <summary>
        ''' The numbers in these names do not pair up in order. Page_Load pairs Chart1 with
        ''' DataList2 and Chart2 with DataList1, while the other charts match their list by number.
        ''' </summary>
        Protected WithEvents Label1 As Label
        Protected WithEvents Chart1 As Chart
        Protected WithEvents Chart2 As Chart
        Protected WithEvents Chart3 As Chart
        Protected WithEvents Chart4 As Chart
        Protected WithEvents Chart5 As Chart
        Protected WithEvents Chart6 As Chart
        Protected WithEvents Chart7 As Chart
        Protected WithEvents DataList1 As DataList
        Protected WithEvents DataList2 As DataList
        Protected WithEvents DataList3 As DataList
        Protected WithEvents DataList4 As DataList
        Protected WithEvents DataList5 As DataList
        Protected WithEvents DataList6 As DataList
        Protected WithEvents DataList7 As DataList
        Protected WithEvents top10threats As HtmlGenericControl
        Protected WithEvents top10exploit As HtmlGenericControl
        Protected WithEvents top10clinetsthreats As HtmlGenericControl
        Protected WithEvents top10clinetsexploits As HtmlGenericControl
        Protected WithEvents top10usersthreats As HtmlGenericControl
        Protected WithEvents top10usersexploits As HtmlGenericControl
        Protected WithEvents top10applications As HtmlGenericControl
        Protected WithEvents panel1 As Panel
        ''' <summary>
        ''' Each hidden field takes the console value whose key is the field's own ID, such as
        ''' "sttime". Renaming one of these controls therefore changes the key that is looked up.
        ''' </summary>
        Protected WithEvents sttime As HtmlInputHidden
        Protected WithEvents entime As HtmlInputHidden
        Protected WithEvents cid As HtmlInputHidden
        Protected WithEvents un As HtmlInputHidden
        Protected WithEvents up As HtmlInputHidden
        Protected WithEvents reportAddress As HtmlInputHidden

        Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs)
            ' The console data is indexed by string, so a missing key depends on what
            ' GetConsoleData returns. This code does not check for one.
            Dim console = AppHelper.GetConsoleData()
            For Each field As HtmlInputHidden In {sttime, entime, cid, un, up, reportAddress}
                field.Value = console(field.ID)
            Next
            Dim helper As New WebServiceHelper()
            ' The period is fetched once and shared by all seven charts, unlike the other report
            ' pages, which ask for it again for each chart.
            Dim period As String = helper.Period()
            ' The column passed to GetTopDetections is passed again as the chart's X column. The
            ' table is grouped by that column, so its values label the points. For example,
            ' "HostName" groups by host and labels each point with a host name.
            Show(Chart1, DataList2, helper.GetTopDetections("MBAM", "ThreatName"), "ThreatName", period)
            Show(Chart4, DataList4, helper.GetTopDetections("MBAE", "ThreatName"), "ThreatName", period)
            Show(Chart2, DataList1, helper.GetTopDetections("MBAM", "HostName"), "HostName", period)
            Show(Chart5, DataList5, helper.GetTopDetections("MBAE", "HostName"), "HostName", period)
            Show(Chart3, DataList3, helper.GetTopDetections("MBAM", "UserName"), "UserName", period)
            Show(Chart6, DataList6, helper.GetTopDetections("MBAE", "UserName"), "UserName", period)
            ' The application table has no grouping argument, and its chart reads the Name column.
            Show(Chart7, DataList7, helper.GetTopApplications(), "Name", period)
        End Sub

        ''' <summary>One section: the rows in the list, and as the chart's points (name, number) under the period.</summary>
        Private Shared Sub Show(ByVal chart As Chart, ByVal list As DataList, ByVal table As DataTable, ByVal name As String, ByVal period As String)
            ' Show only touches its arguments, which is why it can be Shared.
            list.DataSource = table : list.DataBind()
            AppHelper.BindChart(chart, table, name, "Number")
            chart.Titles("Title2").Text = period
        End Sub

        ' The lists of clients (DataList1, DataList5), threats and exploits (DataList2, DataList4) and
        ' users (DataList3, DataList6): their templates bind LastDetectionTime in the request's culture;
        ' the handlers show it as the period is written instead (yyyy-MM-dd HH:mm:ss).

        Protected Sub DataList1_ItemDataBound(ByVal sender As Object, ByVal e As DataListItemEventArgs)
            ' Each handler passes only its item. The label lookup and the formatting are the same
            ' for every list.
            ShowDetectionTime(e.Item)
        End Sub

        Protected Sub DataList2_ItemDataBound(ByVal sender As Object, ByVal e As DataListItemEventArgs)
            ShowDetectionTime(e.Item)
        End Sub

        Protected Sub DataList3_ItemDataBound(ByVal sender As Object, ByVal e As DataListItemEventArgs)
            ShowDetectionTime(e.Item)
        End Sub

        ''' <summary>Sets an item's "lastdetectiontime" label; the header has none.</summary>
        Private Shared Sub ShowDetectionTime(ByVal item As DataListItem)
            ' Items without a "lastdetectiontime" label, such as the header, give Nothing here and
            ' are left as they are.
            Dim label As Label = TryCast(item.FindControl("lastdetectiontime"), Label)
            ' The invariant culture and the fixed pattern give the same text for every request
            ' culture. HH is the 24-hour clock, so 2 pm prints as 14. CDate needs a value it can
            ' convert, and DBNull would throw.
            If label IsNot Nothing Then label.Text = CDate(DataBinder.Eval(item.DataItem, "LastDetectionTime")).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Sub

    End Class

End Namespace
