Imports System.Collections.Specialized

Namespace Global

    ''' <summary>
    ''' The console data that a report is opened with: the Management Server's address, the user
    ''' name and password, the console's id and the report period. The console passes them in the
    ''' query; they are kept in Application(cid), with Session("Console") = cid, so postbacks and
    ''' later pages of the session find them (Global.asax removes them when the session ends).
    ''' </summary>
    Public Class AppHelper

        Private Shared ReadOnly ConsoleKeys As String() = {"reportAddress", "un", "up", "cid", "sttime", "entime"}

        Public Shared Function GetConsoleData() As NameValueCollection
            Dim context As HttpContext = HttpContext.Current
            Dim cid As String = context.Request.QueryString("cid")
            If String.IsNullOrEmpty(cid) Then
                cid = TryCast(context.Session("Console"), String)
                If String.IsNullOrEmpty(cid) Then Return Nothing
                Return TryCast(context.Application(cid), NameValueCollection)
            End If
            Dim data As New NameValueCollection()
            For Each key As String In ConsoleKeys
                data(key) = context.Request.QueryString(key)
            Next
            context.Application(cid) = data
            context.Session("Console") = cid
            Return data
        End Function

        ''' <summary>
        ''' A list of two columns (RepeatColumns 2) has a header table over each column; where the list has
        ''' fewer than two rows there is no second column, so the header table with this id is hidden.
        ''' </summary>
        Public Shared Sub ShowSecondHeader(ByVal list As DataList, ByVal e As DataListItemEventArgs, ByVal id As String)
            If e.Item.ItemType = ListItemType.Header Then e.Item.FindControl(id).Visible = CType(list.DataSource, DataTable).Rows.Count > 1
        End Sub

        ''' <summary>Binds a chart's Series1 to a table: one point (x, y) for each row, from the columns named.</summary>
        Public Shared Sub BindChart(ByVal chart As Chart, ByVal table As DataTable, ByVal x As String, ByVal y As String)
            chart.Series("Series1").XValueMember = x
            chart.Series("Series1").YValueMembers = y
            chart.DataSource = table
            chart.DataBind()
        End Sub

        Public Shared Function OutputReport(ByVal message As String) As String
            Return "<html><head><title>Report</title></head><body><p>" & HttpUtility.HtmlEncode(message) & "</p></body></html>"
        End Function

    End Class

End Namespace
