Namespace Global

    Partial Public Class reports_ClientSignatureReport
        Inherits System.Web.UI.Page

        Protected WithEvents Label3 As Label
        Protected WithEvents Chart2 As Chart
        Protected WithEvents Chart1 As Chart
        Protected WithEvents tab1 As HtmlTable
        Protected WithEvents DataList1 As DataList
        Protected WithEvents DataList2 As DataList

        ' The IDs and title keys are crossed: Chart2 (left, title Chart1Title) and DataList1 below it
        ' show the anti-malware module (MBAM), Chart1 (right, title Chart2Title) and DataList2 the anti-exploit module (MBAE).
        Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs)
            Dim helper As New WebServiceHelper()
            Show(helper.GetClientsByDatabaseVersion("MBAM"), Chart2, DataList1)
            Show(helper.GetClientsByDatabaseVersion("MBAE"), Chart1, DataList2)
        End Sub

        Private Sub Show(ByVal table As DataTable, ByVal chart As Chart, ByVal list As DataList)
            list.DataSource = table : list.DataBind()
            For Each row As DataRow In table.Rows
                chart.Series("Series1").Points.AddXY(If(row("Name") = "", "No database", row("Name")), row("Number"))
            Next
        End Sub

        ' The item templates bind their own labels (Name, "No database" where there is none, and Number).
        Protected Sub DataList1_ItemDataBound(ByVal sender As Object, ByVal e As DataListItemEventArgs)
        End Sub

        Protected Sub DataList2_ItemDataBound(ByVal sender As Object, ByVal e As DataListItemEventArgs)
        End Sub

    End Class

End Namespace
