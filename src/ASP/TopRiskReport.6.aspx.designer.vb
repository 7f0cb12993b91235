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
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler

    <DebuggerNonUserCode()>
    Private Function __BuildControltop10usersthreats() As HtmlGenericControl
        Dim container As New HtmlGenericControl("div")
        top10usersthreats = container
        container.TemplateControl = Me
        container.ID = "top10usersthreats"
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
        Dim chartControl As Chart = __BuildControlChart3()
        parser.AddParsedSubObject(chartControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
        Dim dataListControl As DataList = __BuildControlDataList3()
        parser.AddParsedSubObject(dataListControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "    "))
        Return container
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control309() As Title
        Dim chartTitle As New Title()
        chartTitle.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
        chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
        chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        chartTitle.ShadowOffset = 3
        chartTitle.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "Chart6Title"), CultureInfo.CurrentCulture)
        Return chartTitle
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control311() As ElementPosition
        Dim position As New ElementPosition()
        position.Height = 6.428416F
        position.Width = 94.0F
        position.X = 3.0F
        position.Y = 9.633743F
        Return position
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control310() As Title
        Dim chartTitle As New Title()
        chartTitle.Font = New Font("Trebuchet MS", 12.0F, FontStyle.Bold)
        chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
        chartTitle.Name = "Title2"
        chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        chartTitle.ShadowOffset = 3
        Dim titlePosition As ElementPosition = __BuildControl__control311()
        chartTitle.Position = titlePosition
        Return chartTitle
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control308(ByVal titles As TitleCollection)
        Dim mainTitle As Title = __BuildControl__control309()
        titles.Add(mainTitle)
        Dim secondTitle As Title = __BuildControl__control310()
        titles.Add(secondTitle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control313() As Legend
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
    Private Sub __BuildControl__control312(ByVal legends As LegendCollection)
        Dim chartLegend As Legend = __BuildControl__control313()
        legends.Add(chartLegend)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control315() As Series
        Dim chartSeries As New Series()
        chartSeries.BorderColor = Color.FromArgb(64, 64, 64, 64)
        chartSeries.ChartArea = "ChartArea1"
        chartSeries.ChartType = SeriesChartType.Pie
        chartSeries.Color = Color.FromArgb(220, 65, 140, 240)
        chartSeries.IsXValueIndexed = True
        chartSeries.LabelBackColor = Color.Transparent
        chartSeries.Legend = "Default"
        chartSeries.Name = "Series1"
        chartSeries.LegendMapAreaAttributes = "#PERCENT"
        chartSeries.LegendText = "#PERCENT"
        chartSeries.IsValueShownAsLabel = True
        chartSeries.Label = "#PERCENT"
        chartSeries.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return chartSeries
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control314(ByVal seriesList As SeriesCollection)
        Dim chartSeries As Series = __BuildControl__control315()
        seriesList.Add(chartSeries)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As LabelStyle
        Dim axisLabelStyle As New LabelStyle()
        axisLabelStyle.Enabled = False
        axisLabelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return axisLabelStyle
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control320() As Grid
        Dim majorGrid As New Grid()
        majorGrid.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return majorGrid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control318() As Axis
        Dim xAxis As New Axis()
        Dim axisLabelStyle As LabelStyle = __BuildControl__control319()
        xAxis.LabelStyle = axisLabelStyle
        Dim majorGrid As Grid = __BuildControl__control320()
        xAxis.MajorGrid = majorGrid
        Return xAxis
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control321() As ElementPosition
        Dim position As New ElementPosition()
        position.Height = 70.71574F
        position.Width = 94.0F
        position.X = 3.0F
        position.Y = 15.63374F
        Return position
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control322() As ChartArea3DStyle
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
    Private Function __BuildControl__control324() As LabelStyle
        Dim axisLabelStyle As New LabelStyle()
        axisLabelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return axisLabelStyle
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control325() As Grid
        Dim majorGrid As New Grid()
        majorGrid.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return majorGrid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control323() As Axis
        Dim yAxis As New Axis()
        yAxis.LineColor = Color.FromArgb(64, 64, 64, 64)
        Dim axisLabelStyle As LabelStyle = __BuildControl__control324()
        yAxis.LabelStyle = axisLabelStyle
        Dim majorGrid As Grid = __BuildControl__control325()
        yAxis.MajorGrid = majorGrid
        Return yAxis
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control317() As ChartArea
        Dim area As New ChartArea()
        area.BackColor = Color.Transparent
        area.BackGradientStyle = GradientStyle.TopBottom
        area.BackSecondaryColor = Color.Transparent
        area.BorderColor = Color.FromArgb(64, 64, 64, 64)
        area.Name = "ChartArea1"
        area.ShadowColor = Color.Transparent
        Dim xAxis As Axis = __BuildControl__control318()
        area.AxisX = xAxis
        Dim areaPosition As ElementPosition = __BuildControl__control321()
        area.Position = areaPosition
        Dim style3D As ChartArea3DStyle = __BuildControl__control322()
        area.Area3DStyle = style3D
        Dim yAxis As Axis = __BuildControl__control323()
        area.AxisY = yAxis
        Return area
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control316(ByVal areas As ChartAreaCollection)
        Dim area As ChartArea = __BuildControl__control317()
        areas.Add(area)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlChart6() As Chart
        Dim chartControl As New Chart()
        Chart6 = chartControl
        chartControl.ApplyStyleSheetSkin(Me)
        chartControl.ID = "Chart6"
        chartControl.BackColor = Color.LightSkyBlue
        chartControl.BackGradientStyle = GradientStyle.TopBottom
        chartControl.BorderColor = Color.FromArgb(26, 59, 105)
        CType(chartControl, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
        chartControl.BorderWidth = New Unit(2.0, UnitType.Pixel)
        chartControl.Height = New Unit(370.0, UnitType.Pixel)
        chartControl.Width = New Unit(860.0, UnitType.Pixel)
        chartControl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
        CType(chartControl, IAttributeAccessor).SetAttribute("Style", "margin-left: 0px;" & vbCrLf & "                margin-right: 0px;")
        chartControl.IsSoftShadows = False
        chartControl.BorderlineWidth = 0
        __BuildControl__control308(chartControl.Titles)
        __BuildControl__control312(chartControl.Legends)
        __BuildControl__control314(chartControl.Series)
        __BuildControl__control316(chartControl.ChartAreas)
        Return chartControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label21"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "UserName"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control331() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 17%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control332()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control334() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label20"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "Domain"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control333() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control334()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control336() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label19"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "HostName"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 18%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control336()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control338() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label18"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "MacAddress"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control337() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control338()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control340() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label17"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "IPAddress"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control339() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 12%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control340()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control342() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label8"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "Number"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control341() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 6%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control342()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control344() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label16"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "LastDetectionTime"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control343() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 17%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control344()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control330(ByVal cells As HtmlTableCellCollection)
        Dim userNameCell As HtmlTableCell = __BuildControl__control331()
        cells.Add(userNameCell)
        Dim domainCell As HtmlTableCell = __BuildControl__control333()
        cells.Add(domainCell)
        Dim hostNameCell As HtmlTableCell = __BuildControl__control335()
        cells.Add(hostNameCell)
        Dim macAddressCell As HtmlTableCell = __BuildControl__control337()
        cells.Add(macAddressCell)
        Dim ipAddressCell As HtmlTableCell = __BuildControl__control339()
        cells.Add(ipAddressCell)
        Dim numberCell As HtmlTableCell = __BuildControl__control341()
        cells.Add(numberCell)
        Dim lastDetectionCell As HtmlTableCell = __BuildControl__control343()
        cells.Add(lastDetectionCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control329() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control330(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control328(ByVal rows As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control329()
        rows.Add(row)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control327() As HtmlTable
        Dim headerTable As New HtmlTable()
        headerTable.TemplateControl = Me
        headerTable.ID = "TopUsersTable"
        CType(headerTable, IAttributeAccessor).SetAttribute("class", "reportTableTitle")
        headerTable.Width = "860px"
        CType(headerTable, IAttributeAccessor).SetAttribute("style", "height: 45px;" & vbCrLf & "                        font-size: 12px; font-family: Tahoma; border-collapse: collapse; text-align: center;")
        headerTable.BgColor = "#7ec9f9"
        __BuildControl__control328(headerTable.Rows)
        Return headerTable
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control326(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim headerTable As HtmlTable = __BuildControl__control327()
        parser.AddParsedSubObject(headerTable)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control351() As Label
        Dim valueLabel As New Label()
        valueLabel.ApplyStyleSheetSkin(Me)
        valueLabel.ID = "UserNameLabel"
        AddHandler valueLabel.DataBinding, AddressOf __DataBinding__control351
        Return valueLabel
    End Function

    Public Sub __DataBinding__control351(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(DataBinder.Eval(container.DataItem, "UserName").ToString(), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control350() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 17%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim valueLabel As Label = __BuildControl__control351()
        parser.AddParsedSubObject(valueLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control353() As Label
        Dim valueLabel As New Label()
        valueLabel.ApplyStyleSheetSkin(Me)
        valueLabel.ID = "DomainLabel"
        AddHandler valueLabel.DataBinding, AddressOf __DataBinding__control353
        Return valueLabel
    End Function

    Public Sub __DataBinding__control353(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(DataBinder.Eval(container.DataItem, "Domain").ToString(), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control352() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim valueLabel As Label = __BuildControl__control353()
        parser.AddParsedSubObject(valueLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control355() As Label
        Dim valueLabel As New Label()
        valueLabel.ApplyStyleSheetSkin(Me)
        valueLabel.ID = "HostNameLabel"
        AddHandler valueLabel.DataBinding, AddressOf __DataBinding__control355
        Return valueLabel
    End Function

    Public Sub __DataBinding__control355(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(DataBinder.Eval(container.DataItem, "HostName").ToString(), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control354() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 18%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim valueLabel As Label = __BuildControl__control355()
        parser.AddParsedSubObject(valueLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control357() As Label
        Dim valueLabel As New Label()
        valueLabel.ApplyStyleSheetSkin(Me)
        valueLabel.ID = "MacAddressLabel"
        AddHandler valueLabel.DataBinding, AddressOf __DataBinding__control357
        Return valueLabel
    End Function

    Public Sub __DataBinding__control357(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(MyBase.Eval("MacAddress"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control356() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim valueLabel As Label = __BuildControl__control357()
        parser.AddParsedSubObject(valueLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control359() As Label
        Dim valueLabel As New Label()
        valueLabel.ApplyStyleSheetSkin(Me)
        valueLabel.ID = "IPAddressLabel"
        AddHandler valueLabel.DataBinding, AddressOf __DataBinding__control359
        Return valueLabel
    End Function

End Class
End Namespace
