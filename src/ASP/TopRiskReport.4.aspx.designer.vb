Imports Resources
Imports System.Drawing
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.DataVisualization.Charting
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace Global.ASP
    Partial Public Class reports_topriskreport_aspx
        Inherits reports_TopRiskReport

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control181() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 18%;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim hostLabel As Label = __BuildControl__control182()
            parser.AddParsedSubObject(hostLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <td style=""width: 17%;"">" & vbCrLf & "                                    "))
            Dim userLabel As Label = __BuildControl__control183()
            parser.AddParsedSubObject(userLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 15%;"">" & vbCrLf & "                                    "))
            Dim domainLabel As Label = __BuildControl__control184()
            parser.AddParsedSubObject(domainLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control186() As Label
            Dim macLabel As New Label()
            macLabel.ApplyStyleSheetSkin(Me)
            macLabel.ID = "MacAddressLabel"
            AddHandler macLabel.DataBinding, AddressOf __DataBinding__control186
            Return macLabel
        End Function

        Public Sub __DataBinding__control186(ByVal sender As Object, ByVal e As EventArgs)
            Dim boundLabel As Label = CType(sender, Label)
            Dim container As DataListItem = CType(boundLabel.BindingContainer, DataListItem)
            boundLabel.Text = Convert.ToString(Eval("MacAddress"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control185() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim macLabel As Label = __BuildControl__control186()
            parser.AddParsedSubObject(macLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control188() As Label
            Dim ipLabel As New Label()
            ipLabel.ApplyStyleSheetSkin(Me)
            ipLabel.ID = "IPAddressLabel"
            AddHandler ipLabel.DataBinding, AddressOf __DataBinding__control188
            Return ipLabel
        End Function

        Public Sub __DataBinding__control188(ByVal sender As Object, ByVal e As EventArgs)
            Dim boundLabel As Label = CType(sender, Label)
            Dim container As DataListItem = CType(boundLabel.BindingContainer, DataListItem)
            boundLabel.Text = Convert.ToString(Eval("IPAddress"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control187() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 12%;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim ipLabel As Label = __BuildControl__control188()
            parser.AddParsedSubObject(ipLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control190() As Label
            Dim numberLabel As New Label()
            numberLabel.ApplyStyleSheetSkin(Me)
            numberLabel.ID = "NumberLabel"
            AddHandler numberLabel.DataBinding, AddressOf __DataBinding__control190
            Return numberLabel
        End Function

        Public Sub __DataBinding__control190(ByVal sender As Object, ByVal e As EventArgs)
            Dim boundLabel As Label = CType(sender, Label)
            Dim container As DataListItem = CType(boundLabel.BindingContainer, DataListItem)
            boundLabel.Text = Convert.ToString(Eval("Number"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control189() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 6%;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim numberLabel As Label = __BuildControl__control190()
            parser.AddParsedSubObject(numberLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control192() As Label
            Dim timeLabel As New Label()
            timeLabel.ApplyStyleSheetSkin(Me)
            timeLabel.ID = "lastdetectiontime"
            AddHandler timeLabel.DataBinding, AddressOf __DataBinding__control192
            Return timeLabel
        End Function

        Public Sub __DataBinding__control192(ByVal sender As Object, ByVal e As EventArgs)
            Dim boundLabel As Label = CType(sender, Label)
            Dim container As DataListItem = CType(boundLabel.BindingContainer, DataListItem)
            boundLabel.Text = Convert.ToString(Eval("LastDetectionTime"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control191() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 17%;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim timeLabel As Label = __BuildControl__control192()
            parser.AddParsedSubObject(timeLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control180(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control181()
            __ctrl.Add(firstCell)
            Dim macCell As HtmlTableCell = __BuildControl__control185()
            __ctrl.Add(macCell)
            Dim ipCell As HtmlTableCell = __BuildControl__control187()
            __ctrl.Add(ipCell)
            Dim numberCell As HtmlTableCell = __BuildControl__control189()
            __ctrl.Add(numberCell)
            Dim timeCell As HtmlTableCell = __BuildControl__control191()
            __ctrl.Add(timeCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control179() As HtmlTableRow
            Dim row As New HtmlTableRow()
            __BuildControl__control180(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control178(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control179()
            __ctrl.Add(row)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control177() As HtmlTable
            Dim table As New HtmlTable()
            table.TemplateControl = Me
            table.ID = "tab1"
            CType(table, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoTop")
            table.Width = "860px"
            CType(table, IAttributeAccessor).SetAttribute("style", "height: 40px;" & vbCrLf & "                        font-size: 12px; font-family: Tahoma; border-collapse: collapse; text-align: center;" & vbCrLf & "                        word-break: break-all; word-wrap: break-word;")
            __BuildControl__control178(table.Rows)
            Return table
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control176(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim table As HtmlTable = __BuildControl__control177()
            parser.AddParsedSubObject(table)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control193(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Bold = False
            __ctrl.Font.Italic = False
            __ctrl.Font.Overline = False
            __ctrl.Font.Strikeout = False
            __ctrl.Font.Underline = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control194(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Bold = False
            __ctrl.Font.Italic = False
            __ctrl.Font.Overline = False
            __ctrl.Font.Strikeout = False
            __ctrl.Font.Underline = False
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.VerticalAlign = VerticalAlign.Middle
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlDataList1() As DataList
            Dim list As New DataList()
            DataList1 = list
            list.ApplyStyleSheetSkin(Me)
            list.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control157))
            list.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control176))
            list.ID = "DataList1"
            list.RepeatColumns = 1
            list.BorderColor = Color.Black
            list.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            list.CellPadding = 0
            list.ForeColor = Color.Black
            list.UseAccessibleHeader = True
            __BuildControl__control193(list.FooterStyle)
            __BuildControl__control194(list.HeaderStyle)
            RemoveHandler list.ItemDataBound, AddressOf MyBase.DataList1_ItemDataBound
            AddHandler list.ItemDataBound, AddressOf MyBase.DataList1_ItemDataBound
            Return list
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltop10clinetsthreats() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            top10clinetsthreats = div
            div.TemplateControl = Me
            div.ID = "top10clinetsthreats"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
            Dim pieChart As Chart = __BuildControlChart2()
            parser.AddParsedSubObject(pieChart)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
            Dim list As DataList = __BuildControlDataList1()
            parser.AddParsedSubObject(list)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "    "))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control196() As System.Web.UI.DataVisualization.Charting.Title
            Dim chartTitle As New System.Web.UI.DataVisualization.Charting.Title()
            chartTitle.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
            chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
            chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            chartTitle.ShadowOffset = 3
            chartTitle.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "Chart5Title"), CultureInfo.CurrentCulture)
            Return chartTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control198() As ElementPosition
            Dim position As New ElementPosition()
            position.Height = 6.428416F
            position.Width = 94.0F
            position.X = 3.0F
            position.Y = 9.533743F
            Return position
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control197() As System.Web.UI.DataVisualization.Charting.Title
            Dim chartTitle As New System.Web.UI.DataVisualization.Charting.Title()
            chartTitle.Font = New Font("Trebuchet MS", 12.0F, FontStyle.Bold)
            chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
            chartTitle.Name = "Title2"
            chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            chartTitle.ShadowOffset = 3
            Dim position As ElementPosition = __BuildControl__control198()
            chartTitle.Position = position
            Return chartTitle
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control195(ByVal __ctrl As TitleCollection)
            Dim mainTitle As System.Web.UI.DataVisualization.Charting.Title = __BuildControl__control196()
            __ctrl.Add(mainTitle)
            Dim subTitle As System.Web.UI.DataVisualization.Charting.Title = __BuildControl__control197()
            __ctrl.Add(subTitle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control200() As Legend
            Dim chartLegend As New Legend()
            chartLegend.BackColor = Color.Transparent
            chartLegend.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            chartLegend.IsTextAutoFit = False
            chartLegend.Name = "Default"
            chartLegend.Alignment = StringAlignment.Center
            chartLegend.Docking = Docking.Bottom
            Return chartLegend
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control199(ByVal __ctrl As LegendCollection)
            Dim chartLegend As Legend = __BuildControl__control200()
            __ctrl.Add(chartLegend)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control202() As Series
            Dim chartSeries As New Series()
            chartSeries.BorderColor = Color.FromArgb(64, 64, 64, 64)
            chartSeries.ChartArea = "ChartArea1"
            chartSeries.ChartType = SeriesChartType.Pie
            chartSeries.Color = Color.FromArgb(220, 65, 140, 240)
            chartSeries.IsValueShownAsLabel = True
            chartSeries.IsXValueIndexed = True
            chartSeries.Label = "#VAL"
            chartSeries.LabelBackColor = Color.Transparent
            chartSeries.Legend = "Default"
            chartSeries.Name = "Series1"
            chartSeries.LegendMapAreaAttributes = "#PERCENT"
            chartSeries.LegendText = "#PERCENT"
            chartSeries.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return chartSeries
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control201(ByVal __ctrl As SeriesCollection)
            Dim chartSeries As Series = __BuildControl__control202()
            __ctrl.Add(chartSeries)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control206() As LabelStyle
            Dim axisLabels As New LabelStyle()
            axisLabels.Enabled = False
            axisLabels.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return axisLabels
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control207() As Grid
            Dim majorGrid As New Grid()
            majorGrid.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return majorGrid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control205() As Axis
            Dim xAxis As New Axis()
            Dim axisLabels As LabelStyle = __BuildControl__control206()
            xAxis.LabelStyle = axisLabels
            Dim majorGrid As Grid = __BuildControl__control207()
            xAxis.MajorGrid = majorGrid
            Return xAxis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control208() As ElementPosition
            Dim position As New ElementPosition()
            position.Height = 70.71574F
            position.Width = 94.0F
            position.X = 3.0F
            position.Y = 15.83374F
            Return position
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control209() As ChartArea3DStyle
            Dim style3D As New ChartArea3DStyle()
            style3D.Enable3D = True
            style3D.Inclination = 15
            style3D.IsClustered = False
            style3D.IsRightAngleAxes = False
            style3D.Perspective = 10
            style3D.Rotation = 10
            style3D.WallWidth = 0
            Return style3D
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control211() As LabelStyle
            Dim axisLabels As New LabelStyle()
            axisLabels.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return axisLabels
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control212() As Grid
            Dim majorGrid As New Grid()
            majorGrid.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return majorGrid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control210() As Axis
            Dim yAxis As New Axis()
            yAxis.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim axisLabels As LabelStyle = __BuildControl__control211()
            yAxis.LabelStyle = axisLabels
            Dim majorGrid As Grid = __BuildControl__control212()
            yAxis.MajorGrid = majorGrid
            Return yAxis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control204() As ChartArea
            Dim area As New ChartArea()
            area.BackColor = Color.Transparent
            area.BackGradientStyle = GradientStyle.TopBottom
            area.BackSecondaryColor = Color.Transparent
            area.BorderColor = Color.FromArgb(64, 64, 64, 64)
            area.Name = "ChartArea1"
            area.ShadowColor = Color.Transparent
            Dim xAxis As Axis = __BuildControl__control205()
            area.AxisX = xAxis
            Dim position As ElementPosition = __BuildControl__control208()
            area.Position = position
            Dim style3D As ChartArea3DStyle = __BuildControl__control209()
            area.Area3DStyle = style3D
            Dim yAxis As Axis = __BuildControl__control210()
            area.AxisY = yAxis
            Return area
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control203(ByVal __ctrl As ChartAreaCollection)
            Dim area As ChartArea = __BuildControl__control204()
            __ctrl.Add(area)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlChart5() As Chart
            Dim riskChart As New Chart()
            Chart5 = riskChart
            riskChart.ApplyStyleSheetSkin(Me)
            riskChart.ID = "Chart5"
            riskChart.BackColor = Color.LightSkyBlue
            riskChart.BackGradientStyle = GradientStyle.TopBottom
            riskChart.BorderColor = Color.FromArgb(26, 59, 105)
            CType(riskChart, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
            riskChart.BorderWidth = New Unit(2.0R, UnitType.Pixel)
            riskChart.Height = New Unit(370.0R, UnitType.Pixel)
            riskChart.Width = New Unit(860.0R, UnitType.Pixel)
            riskChart.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
            CType(riskChart, IAttributeAccessor).SetAttribute("Style", "margin-left: 0px")
            riskChart.BorderlineDashStyle = ChartDashStyle.Solid
            riskChart.BorderlineWidth = 0
            riskChart.IsSoftShadows = False
            __BuildControl__control195(riskChart.Titles)
            __BuildControl__control199(riskChart.Legends)
            __BuildControl__control201(riskChart.Series)
            __BuildControl__control203(riskChart.ChartAreas)
            Return riskChart
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control219() As Label
            Dim hostHeader As New Label()
            hostHeader.ApplyStyleSheetSkin(Me)
            hostHeader.ID = "Label15"
            hostHeader.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "HostName"), CultureInfo.CurrentCulture)
            Return hostHeader
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control218() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 18%;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim hostHeader As Label = __BuildControl__control219()
            parser.AddParsedSubObject(hostHeader)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control221() As Label
            Dim userHeader As New Label()
            userHeader.ApplyStyleSheetSkin(Me)
            userHeader.ID = "Label14"
            userHeader.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "UserName"), CultureInfo.CurrentCulture)
            Return userHeader
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control220() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 17%;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim userHeader As Label = __BuildControl__control221()
            parser.AddParsedSubObject(userHeader)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control223() As Label
            Dim domainHeader As New Label()
            domainHeader.ApplyStyleSheetSkin(Me)
            domainHeader.ID = "Label13"
            domainHeader.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "Domain"), CultureInfo.CurrentCulture)
            Return domainHeader
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control222() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim domainHeader As Label = __BuildControl__control223()
            parser.AddParsedSubObject(domainHeader)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control225() As Label
            Dim macHeader As New Label()
            macHeader.ApplyStyleSheetSkin(Me)
            macHeader.ID = "Label12"
            macHeader.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "MacAddress"), CultureInfo.CurrentCulture)
            Return macHeader
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control224() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim macHeader As Label = __BuildControl__control225()
            parser.AddParsedSubObject(macHeader)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control227() As Label
            Dim ipHeader As New Label()
            ipHeader.ApplyStyleSheetSkin(Me)
            ipHeader.ID = "Label11"
            ipHeader.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "IPAddress"), CultureInfo.CurrentCulture)
            Return ipHeader
        End Function
    End Class
End Namespace
