Namespace Global

    ''' <summary>
    ''' The computers that met one threat (or exploit) in the report period, 20 a page, with a
    ''' filter by computer name. TopRisk opens it with threatName and type in the query; they, the
    ''' applied filter and the current page are kept in ViewState. The handlers only change the
    ''' filter or the page; the list is bound once per request, in Page_PreRender.
    ''' </summary>
    Partial Public Class reports_ReportDetails
        Inherits System.Web.UI.Page

        Protected WithEvents form1 As HtmlForm
        Protected WithEvents ScriptManager1 As ScriptManager
        Protected WithEvents ReportTitle As Label
        Protected WithEvents ThreatName As Label
        Protected WithEvents UpdatePanel1 As UpdatePanel
        Protected WithEvents FilterLabel As Label
        Protected WithEvents FilterBox As TextBox
        Protected WithEvents hdBox As HiddenField
        Protected WithEvents searchButton As ImageButton
        Protected WithEvents Search As LinkButton
        Protected WithEvents DataList4 As DataList
        Protected WithEvents HomeBtn As Button
        Protected WithEvents PreviousBtn As Button
        Protected WithEvents NextBtn As Button
        Protected WithEvents LastBtn As Button
        Protected WithEvents Label2 As Label
        Protected WithEvents indexBox As TextBox
        Protected WithEvents lb_totalPage As Label
        Protected WithEvents lb_ListInfo As Label
        Protected WithEvents hfBox As HiddenField

        Private Const PageSize As Integer = 20

        ''' <summary>The page shown, from 1; 0 while the list is empty.</summary>
        Private Property PageNumber() As Integer
            Get
                Return If(ViewState("PageNumber"), 1)
            End Get
            Set(ByVal value As Integer)
                ViewState("PageNumber") = value
            End Set
        End Property

        Private Property Filter() As String
            Get
                Return If(ViewState("Filter"), "")
            End Get
            Set(ByVal value As String)
                ViewState("Filter") = value
            End Set
        End Property

        Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs)
            If Not IsPostBack Then
                ViewState("ThreatName") = Request.QueryString("threatName")
                ViewState("Type") = Request.QueryString("type")
                ThreatName.Text = Request.QueryString("threatName")
            End If
        End Sub

        Protected Sub Page_PreRender(ByVal sender As Object, ByVal e As EventArgs)
            Dim table As DataTable = New WebServiceHelper().GetReportDetails(ViewState("ThreatName"), ViewState("Type"), Filter)
            Dim pages As Integer = (table.Rows.Count + PageSize - 1) \ PageSize
            PageNumber = Math.Min(Math.Max(PageNumber, 1), pages)
            Dim first As Integer = Math.Max(PageNumber - 1, 0) * PageSize
            DataList4.DataSource = New PagedDataSource() With {.DataSource = table.DefaultView, .AllowPaging = True, .PageSize = PageSize, .CurrentPageIndex = Math.Max(PageNumber - 1, 0)}
            DataList4.DataBind()
            lb_totalPage.Text = "Total Pages: " & pages
            lb_ListInfo.Text = String.Format("Total Records: {0} ,{1}-{2} listed", table.Rows.Count, If(table.Rows.Count = 0, 0, first + 1), Math.Min(first + PageSize, table.Rows.Count))
            indexBox.Text = PageNumber.ToString()
            hfBox.Value = indexBox.Text
        End Sub

        ''' <summary>The text, cut to its first length characters and "..." when it is longer.</summary>
        Protected Function SubString(ByVal text As String, ByVal length As Integer) As String
            If text.Length <= length Then Return text
            Return text.Substring(0, length) & "..."
        End Function

        Protected Sub FilterBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
            hdBox.Value = FilterBox.Text
        End Sub

        ''' <summary>The jump: to the page typed (the nearest page when out of range); text that is no number is ignored.</summary>
        Protected Sub indexBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim number As Integer
            If Integer.TryParse(indexBox.Text, number) Then PageNumber = number
        End Sub

        Protected Sub searchButton_Click(ByVal sender As Object, ByVal e As ImageClickEventArgs)
            ApplyFilter()
        End Sub

        Protected Sub Search_Click(ByVal sender As Object, ByVal e As EventArgs)
            ApplyFilter()
        End Sub

        ''' <summary>A new filter starts at the first page; the same filter again keeps the page (Enter in the jump box submits through searchButton).</summary>
        Private Sub ApplyFilter()
            If FilterBox.Text.Trim() <> Filter Then
                Filter = FilterBox.Text.Trim()
                PageNumber = 1
            End If
        End Sub

        Protected Sub HomeBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
            PageNumber = 1
        End Sub

        Protected Sub PreviousBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
            PageNumber -= 1
        End Sub

        Protected Sub NextBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
            PageNumber += 1
        End Sub

        Protected Sub LastBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
            PageNumber = Integer.MaxValue
        End Sub

    End Class

End Namespace
