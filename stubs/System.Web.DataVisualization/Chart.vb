' Stand-in for the chart library System.Web.DataVisualization (Mono has none, no registry serves it).
' It keeps what the pages set on a chart and renders the titles and data points as an HTML table instead of images.

Namespace System.Web.UI.DataVisualization.Charting

    ''' <summary>
    ''' Unlike the library, which draws an image, Render writes one HTML table of the non-empty
    ''' titles and each series with its points' raw X and Y values.
    ''' </summary>
    Public Class Chart
        Inherits DataBoundControl

        Public Property BackGradientStyle As GradientStyle
        Public Property BackImageAlignment As ChartImageAlignmentStyle
        Public Property BorderlineColor As Color
        Public Property BorderlineDashStyle As ChartDashStyle
        Public Property BorderlineWidth As Integer
        Public Property BorderSkin As BorderSkin = New BorderSkin()
        Public Property ImageLocation As String
        Public Property IsSoftShadows As Boolean
        Public ReadOnly Property Legends As New LegendCollection()
        Public ReadOnly Property Titles As New TitleCollection()
        Public ReadOnly Property Series As New SeriesCollection()
        Public ReadOnly Property ChartAreas As New ChartAreaCollection()

        ' One point per data item for each series that names its X and Y fields.
        Protected Overrides Sub PerformDataBinding(data As IEnumerable)
            If data Is Nothing Then Return
            Dim bound As New List(Of Series)
            For Each s As Series In Series
                If Not String.IsNullOrEmpty(s.XValueMember) AndAlso Not String.IsNullOrEmpty(s.YValueMembers) Then
                    s.Points.Clear()
                    bound.Add(s)
                End If
            Next
            For Each item As Object In data
                For Each s As Series In bound
                    ' YValueMembers is taken as one field name here, while the library accepts a
                    ' comma-separated list of them.
                    s.Points.AddXY(DataBinder.GetPropertyValue(item, s.XValueMember), DataBinder.GetPropertyValue(item, s.YValueMembers))
                Next
            Next
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            writer.Write("<table id=""" & HttpUtility.HtmlAttributeEncode(ClientID) & """ class=""chart"">")
            For Each t As Title In Titles
                If Not String.IsNullOrEmpty(t.Text) Then
                    writer.Write("<tr><th colspan=""2"" class=""chartTitle"">" & HttpUtility.HtmlEncode(t.Text) & "</th></tr>")
                End If
            Next
            For Each s As Series In Series
                writer.Write("<tr><th colspan=""2"" class=""chartSeries"">" & HttpUtility.HtmlEncode(s.Name) & "</th></tr>")
                For Each p As DataPoint In s.Points
                    writer.Write("<tr><td>" & HttpUtility.HtmlEncode(Convert.ToString(p.XValue, CultureInfo.InvariantCulture)) &
                                 "</td><td>" & HttpUtility.HtmlEncode(Convert.ToString(p.YValue, CultureInfo.InvariantCulture)) & "</td></tr>")
                Next
            Next
            writer.Write("</table>")
        End Sub

    End Class

End Namespace
