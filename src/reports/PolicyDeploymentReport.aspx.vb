Namespace Global

    Partial Public Class reports_SignatureAndPolicyDeploymentReport
        Inherits System.Web.UI.Page

        ''' <summary>
        ''' Labels, charts and lists, each set from the markup control with the same ID. The lists'
        ''' ItemDataBound handlers below use these same names, so a rename has to reach both.
        ''' </summary>
        Protected WithEvents Label4 As Label
        Protected WithEvents Chart2 As Chart
        Protected WithEvents Chart3 As Chart
        Protected WithEvents Chart_PMStatus As Chart
        Protected WithEvents Chart1 As Chart
        Protected WithEvents Chart_groupclients As Chart
        Protected WithEvents DataList3 As DataList
        Protected WithEvents DataList2 As DataList
        Protected WithEvents DataList_PMStatus As DataList
        Protected WithEvents DataList1 As DataList
        Protected WithEvents DataList_groupclients As DataList
        ''' <summary>
        ''' Page_Load turns these two sections on or off, so each shows only when its module reports
        ''' at least one status row.
        ''' </summary>
        Protected WithEvents MBAMDiv As HtmlGenericControl
        Protected WithEvents MBAEDiv As HtmlGenericControl

        ''' <summary>
        ''' Page_Load never checks IsPostBack, so every request fetches all five tables again and
        ''' binds them again.
        ''' </summary>
        Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs)
            Dim helper As New WebServiceHelper()
            Dim policies As DataTable = helper.GetClientsPerPolicy()
            DataList3.DataSource = policies : DataList3.DataBind()
            For Each row As DataRow In policies.Rows
                ' The policy chart is filled point by point, not through BindChart. Each X label
                ' joins name and version with a space (policy "Default", version "2" gives
                ' "Default 2"), and ClientNumber is the Y value. DataList3 above shows the same
                ' rows.
                Chart2.Series("Series1").Points.AddXY(row("PolicyName") & " " & row("PolicyVersion"), row("ClientNumber"))
            Next
            Show(helper.GetClientsBy("Status"), Chart3, DataList2)
            Dim antiMalware As DataTable = helper.GetModuleStatus("MBAM")
            Show(antiMalware, Chart_PMStatus, DataList_PMStatus)
            ' An empty anti-malware status table hides MBAMDiv. The chart and list have already
            ' been bound by the time this runs.
            MBAMDiv.Visible = antiMalware.Rows.Count > 0
            Dim antiExploit As DataTable = helper.GetModuleStatus("MBAE")
            Show(antiExploit, Chart1, DataList1)
            MBAEDiv.Visible = antiExploit.Rows.Count > 0
            Show(helper.GetClientsBy("GroupPath"), Chart_groupclients, DataList_groupclients)
        End Sub

        ''' <summary>
        ''' The list and the chart share one table, so both show the same rows. The chart reads its
        ''' points from the Name and Number columns.
        ''' </summary>
        Private Sub Show(ByVal table As DataTable, ByVal chart As Chart, ByVal list As DataList)
            list.DataSource = table : list.DataBind()
            AppHelper.BindChart(chart, table, "Name", "Number")
        End Sub

        ' The item templates bind their own labels; the handlers hide the second column's header where there is none.
        Protected Sub DataList3_ItemDataBound(ByVal sender As Object, ByVal e As DataListItemEventArgs)
            AppHelper.ShowSecondHeader(sender, e, "PolicyDistribution2")
        End Sub

        Protected Sub DataList2_ItemDataBound(ByVal sender As Object, ByVal e As DataListItemEventArgs)
            ' DataList2 shows the clients grouped by Status, which the third section of Page_Load
            ' bound.
            AppHelper.ShowSecondHeader(sender, e, "VersusTable2")
        End Sub

        ' DataList_PMStatus and DataList1 (the same templates).
        Protected Sub DataList_PMStatus_ItemDataBound(ByVal sender As Object, ByVal e As DataListItemEventArgs)
            AppHelper.ShowSecondHeader(sender, e, "PMStatusTable2")
        End Sub

        Protected Sub DataList_groupclients_ItemDataBound(ByVal sender As Object, ByVal e As DataListItemEventArgs)
            AppHelper.ShowSecondHeader(sender, e, "GoupClientsTable2")
        End Sub

    End Class

End Namespace
