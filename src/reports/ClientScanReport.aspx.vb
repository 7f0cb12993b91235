Namespace Global

    Partial Public Class reports_ClientScanReport
        Inherits System.Web.UI.Page

        Protected WithEvents Label1 As Label
        Protected WithEvents Label2 As Label
        Protected WithEvents computersLastSignaturesChart As Chart
        Protected WithEvents TopTenThreatsGridView0 As GridView

        Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs)
            Dim helper As New WebServiceHelper()
            Dim commands As DataTable = helper.GetScanCommands()
            TopTenThreatsGridView0.DataSource = commands : TopTenThreatsGridView0.DataBind()
            AppHelper.BindChart(computersLastSignaturesChart, helper.GetCommandTypes(commands), "Name", "Number")
            computersLastSignaturesChart.Titles("Title2").Text = helper.Period()
        End Sub

        ''' <summary>The grid has no alternating row style of its own: every second row gets the theme's "alt" class, as the site's other report tables do.</summary>
        Protected Sub TopTenThreatsGridView0_DataBound(ByVal sender As Object, ByVal e As EventArgs)
            For Each row As GridViewRow In TopTenThreatsGridView0.Rows
                If row.RowIndex Mod 2 = 1 Then row.CssClass = "alt"
            Next
        End Sub

    End Class

End Namespace
