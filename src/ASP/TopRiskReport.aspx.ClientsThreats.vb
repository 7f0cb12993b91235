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

    ''' <summary>
    ''' Fills the row collection of the tab2 table with its single row, built by
    ''' __BuildControl__control119. The caller passes table.Rows, so the row belongs to that table
    ''' as soon as it is added.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control118(ByVal __ctrl As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control119()
        __ctrl.Add(row)
    End Sub

    ''' <summary>
    ''' Builds the tab2 table placed inside each DataList4 item. TemplateControl is set to the page
    ''' so that lookups made by the table resolve against this page. Class and style go through
    ''' IAttributeAccessor, so they render as plain HTML attributes. The style string keeps the
    ''' markup's line breaks and indentation, which browsers treat as whitespace inside the
    ''' attribute.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As HtmlTable
        Dim table As New HtmlTable()
        table.TemplateControl = Me
        table.ID = "tab2"
        CType(table, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoTop bind")
        ' word-break and word-wrap let long unbroken values wrap inside the cells, so they do not
        ' widen the table.
        CType(table, IAttributeAccessor).SetAttribute("style", "height: 40px;" & vbCrLf & "                        font-size: 12px; font-family: Tahoma; border-collapse: collapse; text-align: center;" & vbCrLf & "                        word-break: break-all; word-wrap: break-word;")
        __BuildControl__control118(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' Item template body for DataList4. The DataList calls it once per item, with the new
    ''' DataListItem as __ctrl, so each item gets its own tab2 table. The repeated ID does not clash
    ''' because each DataListItem is a naming container. The literals keep the whitespace around the
    ''' table, so rendered spacing matches the page markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control116(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim table As HtmlTable = __BuildControl__control117()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' Header style for DataList4. It switches every font decoration off explicitly and centres
    ''' header content both horizontally and vertically.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control137(ByVal __ctrl As TableItemStyle)
        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False
        __ctrl.HorizontalAlign = HorizontalAlign.Center
        __ctrl.VerticalAlign = VerticalAlign.Middle
    End Sub

    ''' <summary>
    ''' Item style for DataList4: each item cell gets 13% of the list width. This runs after the
    ''' same value is set directly in __BuildControlDataList4, so this later assignment decides the
    ''' final width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control138(ByVal __ctrl As TableItemStyle)
        __ctrl.Width = New Unit(13.0R, UnitType.Percentage)
    End Sub

    ''' <summary>
    ''' Builds DataList4 and stores it in the page field of the same name before configuring it, so
    ''' page code and handlers can reach it. Header and item content are not created here. The
    ''' DataList calls the template delegates (control95 for the header, control116 for items) when
    ''' it binds or re-creates its items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDataList4() As DataList
        Dim dataList As New DataList()
        DataList4 = dataList
        ' The skin is applied first, so the explicit property values set below override whatever
        ' the stylesheet theme supplies.
        dataList.ApplyStyleSheetSkin(Me)
        dataList.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control95))
        dataList.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control116))
        dataList.ItemStyle.Width = New Unit(13.0R, UnitType.Percentage)
        dataList.ID = "DataList4"
        ' With one repeat column, the items stack vertically, one per table row.
        dataList.RepeatColumns = 1
        dataList.BorderColor = Color.Black
        ' A zero-pixel border combined with vertical grid lines means only the black cell
        ' separators are drawn.
        dataList.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        dataList.CellPadding = 0
        dataList.ForeColor = Color.Black
        dataList.UseAccessibleHeader = True
        dataList.EnableTheming = True
        dataList.GridLines = GridLines.Vertical
        __BuildControl__control137(dataList.HeaderStyle)
        __BuildControl__control138(dataList.ItemStyle)
        ' Removing before adding keeps at most one subscription of the base-class handler; on a
        ' freshly created list the removal does nothing. The handler is the one named for
        ' DataList2, so it also receives DataList4 items, and the sender tells which list raised
        ' the event.
        RemoveHandler dataList.ItemDataBound, AddressOf MyBase.DataList2_ItemDataBound
        AddHandler dataList.ItemDataBound, AddressOf MyBase.DataList2_ItemDataBound
        Return dataList
    End Function

    ''' <summary>
    ''' Builds the top10exploit div, stores it in the field of that name, and fills it in markup
    ''' order. First comes a left-aligned wrapper holding Chart4, then a second wrapper holding
    ''' DataList4 followed by two line breaks. Both controls are children of this div, so showing or
    ''' hiding it affects the chart and the list together.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltop10exploit() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        top10exploit = div
        div.TemplateControl = Me
        div.ID = "top10exploit"
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""text-align: left;"" align=""left"">" & vbCrLf & "            "))
        ' Chart4 is built before DataList4 so that the chart renders above the list.
        Dim riskChart As Chart = __BuildControlChart4()
        parser.AddParsedSubObject(riskChart)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
        Dim dataList As DataList = __BuildControlDataList4()
        parser.AddParsedSubObject(dataList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "    "))
        Return div
    End Function

    ''' <summary>
    ''' Main chart title. Its text comes from the global resource class TopRiskReport.aspx under key
    ''' Chart2Title; the lookup follows the current UI culture, and the conversion uses the current
    ''' culture. The shadow colour has alpha 32 of 255, giving a faint black shadow offset by 3
    ''' pixels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As Title
        Dim chartTitle As New Title()
        chartTitle.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
        chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
        chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        chartTitle.ShadowOffset = 3
        chartTitle.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "Chart2Title"), CultureInfo.CurrentCulture)
        Return chartTitle
    End Function

    ''' <summary>
    ''' Position of Title2 in percent of the chart size. X 3 with width 94 leaves a 3% margin on
    ''' each side. The title spans Y 9.53 to about 15.96 (9.533743 + 6.428416), which meets the
    ''' chart area starting at 15.83, so it sits directly above the plot.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As ElementPosition
        Dim position As New ElementPosition()
        position.Height = 6.428416F
        position.Width = 94.0F
        position.X = 3.0F
        position.Y = 9.533743F
        Return position
    End Function

    ''' <summary>
    ''' Secondary title named Title2, at 12pt instead of 14.25pt. It has an explicit position, so
    ''' automatic layout does not move it. No text is assigned in this builder.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As Title
        Dim chartTitle As New Title()
        chartTitle.Font = New Font("Trebuchet MS", 12.0F, FontStyle.Bold)
        chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
        chartTitle.Name = "Title2"
        chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        chartTitle.ShadowOffset = 3
        Dim position As ElementPosition = __BuildControl__control142()
        chartTitle.Position = position
        Return chartTitle
    End Function

    ''' <summary>
    ''' Adds the main title first, then Title2, to the chart's title collection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control139(ByVal __ctrl As TitleCollection)
        Dim firstTitle As Title = __BuildControl__control140()
        __ctrl.Add(firstTitle)
        Dim secondTitle As Title = __BuildControl__control141()
        __ctrl.Add(secondTitle)
    End Sub

    ''' <summary>
    ''' Legend named Default, which the series refers to by that name. It is docked at the bottom,
    ''' centred, and transparent so the chart's gradient shows through. IsTextAutoFit is off, which
    ''' keeps the 8.25pt bold font rather than shrinking text to fit.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Legend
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
    Private Sub __BuildControl__control143(ByVal __ctrl As LegendCollection)
        Dim chartLegend As Legend = __BuildControl__control144()
        __ctrl.Add(chartLegend)
    End Sub

    ''' <summary>
    ''' The single pie series. It is linked to ChartArea1 and to the legend Default by name only, so
    ''' those strings must match the names set in control148 and control144 exactly.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As Series
        Dim chartSeries As New Series()
        chartSeries.BorderColor = Color.FromArgb(64, 64, 64, 64)
        chartSeries.ChartArea = "ChartArea1"
        chartSeries.ChartType = SeriesChartType.Pie
        chartSeries.Color = Color.FromArgb(220, 65, 140, 240)
        chartSeries.IsValueShownAsLabel = True
        ' Points are placed by their order of addition rather than by their X values.
        chartSeries.IsXValueIndexed = True
        ' Slice labels show each point's value (#VAL), while the legend text and legend map-area
        ' attribute show its share of the total (#PERCENT). For points 30, 10 and 60, the slices
        ' read 30, 10 and 60, and the legend shows 30, 10 and 60 percent.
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
    Private Sub __BuildControl__control145(ByVal __ctrl As SeriesCollection)
        Dim chartSeries As Series = __BuildControl__control146()
        __ctrl.Add(chartSeries)
    End Sub

    ''' <summary>
    ''' X-axis label style with labels disabled; the font only takes effect if the labels are
    ''' enabled again.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As LabelStyle
        Dim axisLabelStyle As New LabelStyle()
        axisLabelStyle.Enabled = False
        axisLabelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return axisLabelStyle
    End Function

    ''' <summary>
    ''' Alpha 64 over 64,64,64 gives a light, translucent grey. The same colour is used for both
    ''' major grids, the Y-axis line, the area border and the slice borders.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As Grid
        Dim majorGrid As New Grid()
        majorGrid.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return majorGrid
    End Function

    ''' <summary>
    ''' X axis: hidden labels plus the translucent major grid from control151.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As Axis
        Dim chartAxis As New Axis()
        Dim axisLabelStyle As LabelStyle = __BuildControl__control150()
        chartAxis.LabelStyle = axisLabelStyle
        Dim majorGrid As Grid = __BuildControl__control151()
        chartAxis.MajorGrid = majorGrid
        Return chartAxis
    End Function

    ''' <summary>
    ''' Plot area in percent of the chart: X 3, width 94, Y 15.83, height 70.72. It therefore ends
    ''' near 86.55%, leaving the bottom band free for the docked legend. On the 860 by 370 pixel
    ''' chart, that is about 808 by 262 pixels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As ElementPosition
        Dim position As New ElementPosition()
        position.Height = 70.71574F
        position.Width = 94.0F
        position.X = 3.0F
        position.Y = 15.83374F
        Return position
    End Function

    ''' <summary>
    ''' 3D style for the pie: tilted 15 degrees, rotated 10 degrees, with 10% perspective.
    ''' IsRightAngleAxes is off, because perspective only takes effect when the axes are not forced
    ''' to right angles. WallWidth 0 draws no walls.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As ChartArea3DStyle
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

    ''' <summary>
    ''' Y-axis labels stay enabled, in the same bold Trebuchet font as the rest of the chart.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As LabelStyle
        Dim axisLabelStyle As New LabelStyle()
        axisLabelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return axisLabelStyle
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Grid
        Dim majorGrid As New Grid()
        majorGrid.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return majorGrid
    End Function

    ''' <summary>
    ''' Y axis: uses the same translucent grey for its line and major grid as the X-axis grid.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As Axis
        Dim chartAxis As New Axis()
        chartAxis.LineColor = Color.FromArgb(64, 64, 64, 64)
        Dim axisLabelStyle As LabelStyle = __BuildControl__control155()
        chartAxis.LabelStyle = axisLabelStyle
        Dim majorGrid As Grid = __BuildControl__control156()
        chartAxis.MajorGrid = majorGrid
        Return chartAxis
    End Function

    ''' <summary>
    ''' ChartArea1, the area the series names. The background and secondary colours are both
    ''' transparent, so the TopBottom gradient shows nothing and the chart's own sky-blue gradient
    ''' shows behind the pie.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As ChartArea
        Dim area As New ChartArea()
        area.BackColor = Color.Transparent
        area.BackGradientStyle = GradientStyle.TopBottom
        area.BackSecondaryColor = Color.Transparent
        area.BorderColor = Color.FromArgb(64, 64, 64, 64)
        area.Name = "ChartArea1"
        area.ShadowColor = Color.Transparent
        Dim axisX As Axis = __BuildControl__control149()
        area.AxisX = axisX
        Dim position As ElementPosition = __BuildControl__control152()
        area.Position = position
        Dim style3D As ChartArea3DStyle = __BuildControl__control153()
        area.Area3DStyle = style3D
        Dim axisY As Axis = __BuildControl__control154()
        area.AxisY = axisY
        Return area
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control147(ByVal __ctrl As ChartAreaCollection)
        Dim area As ChartArea = __BuildControl__control148()
        __ctrl.Add(area)
    End Sub

    ''' <summary>
    ''' Builds Chart2 and stores it in the page field before configuring it. Scalar properties are
    ''' set first. The titles, legends, series and chart areas collections are then filled in that
    ''' order by their builders.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlChart2() As Chart
        Dim riskChart As New Chart()
        Chart2 = riskChart
        riskChart.ApplyStyleSheetSkin(Me)
        riskChart.ID = "Chart2"
        riskChart.BackColor = Color.LightSkyBlue
        riskChart.BackGradientStyle = GradientStyle.TopBottom
        riskChart.BorderColor = Color.FromArgb(26, 59, 105)
        ' BorderDashStyle is written as a plain rendered attribute through IAttributeAccessor. The
        ' chart's own border style is set separately through BorderlineDashStyle.
        CType(riskChart, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
        riskChart.BorderWidth = New Unit(2.0R, UnitType.Pixel)
        riskChart.Height = New Unit(370.0R, UnitType.Pixel)
        ' This 860px width matches the width of TopClientTable.
        riskChart.Width = New Unit(860.0R, UnitType.Pixel)
        ' With the #SEQ(300,3) keyword, the chart names its image files in a rotating sequence of
        ' at most 300 names, and keeps each file for at least 3 minutes before its name is reused.
        ' The TempImages folder must exist and be writable by the application.
        riskChart.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
        CType(riskChart, IAttributeAccessor).SetAttribute("Style", "margin-left: 0px")
        riskChart.BorderlineDashStyle = ChartDashStyle.Solid
        riskChart.BorderlineWidth = 0
        riskChart.IsSoftShadows = False
        __BuildControl__control139(riskChart.Titles)
        __BuildControl__control143(riskChart.Legends)
        __BuildControl__control145(riskChart.Series)
        __BuildControl__control147(riskChart.ChartAreas)
        Return riskChart
    End Function

    ''' <summary>
    ''' Header label Label15 showing the localized HostName text. Each header label below follows
    ''' the same pattern with its own ID and resource key, so changing a key affects only that
    ''' builder.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label15"
        headerLabel.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "HostName"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    ''' <summary>
    ''' Host name header cell, 18% wide. The seven header widths (18, 17, 15, 15, 12, 6 and 17) add
    ''' up to 100%, so widening one column requires narrowing another. In the 860px table, 18% is
    ''' about 155px.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 18%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control163()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label14"
        headerLabel.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "UserName"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 17%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control165()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label13"
        headerLabel.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "Domain"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control167()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label12"
        headerLabel.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "MacAddress"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control169()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label11"
        headerLabel.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "IPAddress"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 12%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control171()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label8"
        headerLabel.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "Number"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' 6% of 860px is about 52px, the narrowest column, used for the Number header.
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 6%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control173()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label10"
        headerLabel.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "LastDetectionTime"), CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 17%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control175()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the seven header cells left to right: host name, user name, domain, MAC address, IP
    ''' address, number and last detection time. Any rows meant to line up under this header need
    ''' the same order and widths.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control161(ByVal __ctrl As HtmlTableCellCollection)
        Dim hostNameCell As HtmlTableCell = __BuildControl__control162()
        __ctrl.Add(hostNameCell)
        Dim userNameCell As HtmlTableCell = __BuildControl__control164()
        __ctrl.Add(userNameCell)
        Dim domainCell As HtmlTableCell = __BuildControl__control166()
        __ctrl.Add(domainCell)
        Dim macAddressCell As HtmlTableCell = __BuildControl__control168()
        __ctrl.Add(macAddressCell)
        Dim ipAddressCell As HtmlTableCell = __BuildControl__control170()
        __ctrl.Add(ipAddressCell)
        Dim numberCell As HtmlTableCell = __BuildControl__control172()
        __ctrl.Add(numberCell)
        Dim lastDetectionCell As HtmlTableCell = __BuildControl__control174()
        __ctrl.Add(lastDetectionCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control161(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control159(ByVal __ctrl As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control160()
        __ctrl.Add(row)
    End Sub

    ''' <summary>
    ''' Builds TopClientTable, a one-row header table with a light-blue background. Width and
    ''' BgColor are HtmlTable properties, while class and style are written as raw attributes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As HtmlTable
        Dim table As New HtmlTable()
        table.TemplateControl = Me
        table.ID = "TopClientTable"
        CType(table, IAttributeAccessor).SetAttribute("class", "reportTableTitle")
        table.Width = "860px"
        CType(table, IAttributeAccessor).SetAttribute("style", "height: 45px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center;")
        table.BgColor = "#7ec9f9"
        __BuildControl__control159(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' Fills the template container passed as __ctrl with a new TopClientTable, surrounded by
    ''' whitespace literals; every time this template runs, it creates a separate table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control157(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim table As HtmlTable = __BuildControl__control158()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' Value label HostNameLabel. Its text is set only when data binding reaches it, through
    ''' __DataBinding__control182, so it has no text until DataBind runs on its container.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As Label
        Dim valueLabel As New Label()
        valueLabel.ApplyStyleSheetSkin(Me)
        valueLabel.ID = "HostNameLabel"
        AddHandler valueLabel.DataBinding, AddressOf __DataBinding__control182
        Return valueLabel
    End Function

    ''' <summary>
    ''' Runs when the label data-binds. The label's BindingContainer must be a DataListItem, or the
    ''' cast throws InvalidCastException. DataBinder.Eval looks up the HostName property or column
    ''' of the item's data object by name and raises an exception if no such member exists. The
    ''' value is then formatted with its own ToString, so a database null becomes blank text.
    ''' </summary>
    Public Sub __DataBinding__control182(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(DataBinder.Eval(container.DataItem, "HostName").ToString(), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Value label UserNameLabel. Like HostNameLabel, it gets its text only during data binding.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As Label
        Dim valueLabel As New Label()
        valueLabel.ApplyStyleSheetSkin(Me)
        valueLabel.ID = "UserNameLabel"
        AddHandler valueLabel.DataBinding, AddressOf __DataBinding__control183
        Return valueLabel
    End Function

    ''' <summary>
    ''' Same binding pattern as __DataBinding__control182, reading the UserName field of the current
    ''' DataListItem's data object.
    ''' </summary>
    Public Sub __DataBinding__control183(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(DataBinder.Eval(container.DataItem, "UserName").ToString(), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Value label DomainLabel. Its text is filled by __DataBinding__control184 when the containing
    ''' item binds.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As Label
        Dim valueLabel As New Label()
        valueLabel.ApplyStyleSheetSkin(Me)
        valueLabel.ID = "DomainLabel"
        AddHandler valueLabel.DataBinding, AddressOf __DataBinding__control184
        Return valueLabel
    End Function

    ''' <summary>
    ''' Same binding pattern, reading the Domain field. It also requires a DataListItem as the
    ''' binding container and a data object that exposes Domain.
    ''' </summary>
    Public Sub __DataBinding__control184(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(DataBinder.Eval(container.DataItem, "Domain").ToString(), CultureInfo.CurrentCulture)
    End Sub
End Class
End Namespace
