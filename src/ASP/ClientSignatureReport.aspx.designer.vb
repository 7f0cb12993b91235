Option Strict On
Option Explicit On

Imports Resources
Imports System.Drawing
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.DataVisualization.Charting
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace Global.ASP
Public Class reports_clientsignaturereport_aspx
    Inherits reports_ClientSignatureReport
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler

    Private Shared __initialized As Boolean

    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.AppRelativeVirtualPath = "~/reports/ClientSignatureReport.aspx"
        If Not __initialized Then
            Dim dependencies As String() = New String(1) {}
            dependencies(0) = "~/reports/ClientSignatureReport.aspx"
            dependencies(1) = "~/ReportMasterPage.master"
            __fileDependencies = MyBase.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As Label
        Dim lbl As Label = New Label()
        lbl.TemplateControl = Me
        lbl.ApplyStyleSheetSkin(Me)
        lbl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ClientSignatureReport.aspx", "ReportTitle"), CultureInfo.CurrentCulture)
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim titleLabel As Label = __BuildControl__control2()
        parser.AddParsedSubObject(titleLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Label
        Dim lbl As Label = New Label()
        Label3 = lbl
        lbl.TemplateControl = Me
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label3"
        lbl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ClientSignatureReport.aspx", "ContentDescription"), CultureInfo.CurrentCulture)
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent2(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim descriptionLabel As Label = __BuildControlLabel3()
        parser.AddParsedSubObject(descriptionLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Legend
        Dim legend As Legend = New Legend()
        legend.BackColor = Color.Transparent
        legend.Font = New Font("Trebuchet MS", 8.0F, FontStyle.Bold)
        legend.IsEquallySpacedItems = True
        legend.IsTextAutoFit = False
        legend.Name = "Legend1"
        legend.Alignment = StringAlignment.Center
        legend.Docking = Docking.Bottom
        Return legend
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal __ctrl As LegendCollection)
        Dim legend As Legend = __BuildControl__control8()
        __ctrl.Add(legend)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Title
        Dim chartTitle As Title = New Title()
        chartTitle.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
        chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
        chartTitle.Name = "Title1"
        chartTitle.Alignment = ContentAlignment.TopCenter
        chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        chartTitle.ShadowOffset = 3
        chartTitle.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ClientSignatureReport.aspx", "Chart1Title"), CultureInfo.CurrentCulture)
        Return chartTitle
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As TitleCollection)
        Dim chartTitle As Title = __BuildControl__control10()
        __ctrl.Add(chartTitle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As DataPointCustomProperties
        Dim emptyPointStyle As DataPointCustomProperties = New DataPointCustomProperties()
        emptyPointStyle.BackImageAlignment = ChartImageAlignmentStyle.Top
        Return emptyPointStyle
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As SmartLabelStyle
        Dim smartLabel As SmartLabelStyle = New SmartLabelStyle()
        smartLabel.AllowOutsidePlotArea = LabelOutsidePlotAreaStyle.Yes
        smartLabel.CalloutLineDashStyle = ChartDashStyle.Dash
        smartLabel.CalloutStyle = LabelCalloutStyle.None
        smartLabel.IsMarkerOverlappingAllowed = True
        Return smartLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Series
        Dim chartSeries As Series = New Series()
        chartSeries.BorderColor = Color.FromArgb(64, 64, 64, 64)
        chartSeries.ChartArea = "Area1"
        chartSeries.ChartType = SeriesChartType.Pie
        chartSeries.Color = Color.FromArgb(180, 65, 140, 240)
        chartSeries.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, CollectedLegendText=, CollectedLabel=Other, MinimumRelativePieSize=20"
        chartSeries.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        chartSeries.Label = "#VAL"
        chartSeries.MarkerStyle = MarkerStyle.Circle
        chartSeries.Name = "Series1"
        chartSeries.YValuesPerPoint = 2
        chartSeries.Palette = ChartColorPalette.BrightPastel
        chartSeries.IsValueShownAsLabel = True
        chartSeries.LabelBorderDashStyle = ChartDashStyle.DashDot
        chartSeries.XValueType = ChartValueType.Double
        chartSeries.Legend = "Legend1"
        chartSeries.LegendText = "#PERCENT"
        Dim emptyPointStyle As DataPointCustomProperties = __BuildControl__control13()
        chartSeries.EmptyPointStyle = emptyPointStyle
        Dim smartLabel As SmartLabelStyle = __BuildControl__control14()
        chartSeries.SmartLabelStyle = smartLabel
        Return chartSeries
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As SeriesCollection)
        Dim chartSeries As Series = __BuildControl__control12()
        __ctrl.Add(chartSeries)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As LabelStyle
        Dim axisLabelStyle As LabelStyle = New LabelStyle()
        axisLabelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return axisLabelStyle
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Grid
        Dim majorGrid As Grid = New Grid()
        majorGrid.Enabled = False
        majorGrid.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return majorGrid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As TickMark
        Dim majorTickMark As TickMark = New TickMark()
        majorTickMark.Enabled = False
        Return majorTickMark
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Axis
        Dim axisItem As Axis = New Axis()
        axisItem.LineColor = Color.FromArgb(64, 64, 64, 64)
        Dim axisLabelStyle As LabelStyle = __BuildControl__control18()
        axisItem.LabelStyle = axisLabelStyle
        Dim majorGrid As Grid = __BuildControl__control19()
        axisItem.MajorGrid = majorGrid
        Dim majorTickMark As TickMark = __BuildControl__control20()
        axisItem.MajorTickMark = majorTickMark
        Return axisItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As LabelStyle
        Dim axisLabelStyle As LabelStyle = New LabelStyle()
        axisLabelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return axisLabelStyle
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Grid
        Dim majorGrid As Grid = New Grid()
        majorGrid.Enabled = False
        majorGrid.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return majorGrid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As TickMark
        Dim majorTickMark As TickMark = New TickMark()
        majorTickMark.Enabled = False
        Return majorTickMark
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Axis
        Dim axisItem As Axis = New Axis()
        axisItem.LineColor = Color.FromArgb(64, 64, 64, 64)
        Dim axisLabelStyle As LabelStyle = __BuildControl__control22()
        axisItem.LabelStyle = axisLabelStyle
        Dim majorGrid As Grid = __BuildControl__control23()
        axisItem.MajorGrid = majorGrid
        Dim majorTickMark As TickMark = __BuildControl__control24()
        axisItem.MajorTickMark = majorTickMark
        Return axisItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Grid
        Dim majorGrid As Grid = New Grid()
        majorGrid.Enabled = False
        Return majorGrid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As TickMark
        Dim majorTickMark As TickMark = New TickMark()
        majorTickMark.Enabled = False
        Return majorTickMark
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Axis
        Dim axisItem As Axis = New Axis()
        Dim majorGrid As Grid = __BuildControl__control26()
        axisItem.MajorGrid = majorGrid
        Dim majorTickMark As TickMark = __BuildControl__control27()
        axisItem.MajorTickMark = majorTickMark
        Return axisItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Grid
        Dim majorGrid As Grid = New Grid()
        majorGrid.Enabled = False
        Return majorGrid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As TickMark
        Dim majorTickMark As TickMark = New TickMark()
        majorTickMark.Enabled = False
        Return majorTickMark
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Axis
        Dim axisItem As Axis = New Axis()
        Dim majorGrid As Grid = __BuildControl__control29()
        axisItem.MajorGrid = majorGrid
        Dim majorTickMark As TickMark = __BuildControl__control30()
        axisItem.MajorTickMark = majorTickMark
        Return axisItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As ChartArea3DStyle
        Dim area3D As ChartArea3DStyle = New ChartArea3DStyle()
        area3D.IsRightAngleAxes = False
        area3D.PointGapDepth = 900
        area3D.Rotation = 162
        area3D.WallWidth = 25
        area3D.Enable3D = True
        area3D.Inclination = 20
        Return area3D
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As ChartArea
        Dim area As ChartArea = New ChartArea()
        area.BackColor = Color.Transparent
        area.BackGradientStyle = GradientStyle.TopBottom
        area.BackSecondaryColor = Color.Transparent
        area.BorderColor = Color.FromArgb(64, 64, 64, 64)
        area.Name = "Area1"
        area.ShadowColor = Color.Transparent
        Dim axisX As Axis = __BuildControl__control17()
        area.AxisX = axisX
        Dim axisY As Axis = __BuildControl__control21()
        area.AxisY = axisY
        Dim axisX2 As Axis = __BuildControl__control25()
        area.AxisX2 = axisX2
        Dim axisY2 As Axis = __BuildControl__control28()
        area.AxisY2 = axisY2
        Dim area3D As ChartArea3DStyle = __BuildControl__control31()
        area.Area3DStyle = area3D
        Return area
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As ChartAreaCollection)
        Dim area As ChartArea = __BuildControl__control16()
        __ctrl.Add(area)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlChart2() As Chart
        Dim chartCtrl As Chart = New Chart()
        Chart2 = chartCtrl
        chartCtrl.ApplyStyleSheetSkin(Me)
        chartCtrl.ID = "Chart2"
        chartCtrl.BackColor = Color.LightSkyBlue
        chartCtrl.BackGradientStyle = GradientStyle.TopBottom
        chartCtrl.BorderColor = Color.FromArgb(26, 59, 105)
        CType(chartCtrl, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
        chartCtrl.BorderWidth = New Unit(2.0R, UnitType.Pixel)
        chartCtrl.Height = New Unit(323.0R, UnitType.Pixel)
        chartCtrl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
        chartCtrl.IsSoftShadows = False
        chartCtrl.Width = New Unit(427.0R, UnitType.Pixel)
        chartCtrl.BorderlineWidth = 0
        __BuildControl__control7(chartCtrl.Legends)
        __BuildControl__control9(chartCtrl.Titles)
        __BuildControl__control11(chartCtrl.Series)
        __BuildControl__control15(chartCtrl.ChartAreas)
        Return chartCtrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "left"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim chartCtrl As Chart = __BuildControlChart2()
        parser.AddParsedSubObject(chartCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Legend
        Dim legend As Legend = New Legend()
        legend.BackColor = Color.Transparent
        legend.Font = New Font("Trebuchet MS", 8.0F, FontStyle.Bold)
        legend.IsEquallySpacedItems = True
        legend.IsTextAutoFit = False
        legend.Name = "Legend1"
        legend.Alignment = StringAlignment.Center
        legend.Docking = Docking.Bottom
        Return legend
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control33(ByVal __ctrl As LegendCollection)
        Dim legend As Legend = __BuildControl__control34()
        __ctrl.Add(legend)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Title
        Dim chartTitle As Title = New Title()
        chartTitle.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
        chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
        chartTitle.Name = "Title1"
        chartTitle.Alignment = ContentAlignment.TopCenter
        chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        chartTitle.ShadowOffset = 3
        chartTitle.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ClientSignatureReport.aspx", "Chart2Title"), CultureInfo.CurrentCulture)
        Return chartTitle
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control35(ByVal __ctrl As TitleCollection)
        Dim chartTitle As Title = __BuildControl__control36()
        __ctrl.Add(chartTitle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As DataPointCustomProperties
        Dim emptyPointStyle As DataPointCustomProperties = New DataPointCustomProperties()
        emptyPointStyle.BackImageAlignment = ChartImageAlignmentStyle.Top
        Return emptyPointStyle
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As SmartLabelStyle
        Dim smartLabel As SmartLabelStyle = New SmartLabelStyle()
        smartLabel.AllowOutsidePlotArea = LabelOutsidePlotAreaStyle.Yes
        smartLabel.CalloutLineDashStyle = ChartDashStyle.Dash
        smartLabel.CalloutStyle = LabelCalloutStyle.None
        smartLabel.IsMarkerOverlappingAllowed = True
        Return smartLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As Series
        Dim chartSeries As Series = New Series()
        chartSeries.BorderColor = Color.FromArgb(64, 64, 64, 64)
        chartSeries.ChartArea = "Area1"
        chartSeries.ChartType = SeriesChartType.Pie
        chartSeries.Color = Color.FromArgb(180, 65, 140, 240)
        chartSeries.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, CollectedLegendText=, CollectedLabel=Other, MinimumRelativePieSize=20"
        chartSeries.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        chartSeries.Label = "#VAL"
        chartSeries.MarkerStyle = MarkerStyle.Circle
        chartSeries.Name = "Series1"
        chartSeries.YValuesPerPoint = 2
        chartSeries.Palette = ChartColorPalette.BrightPastel
        chartSeries.IsValueShownAsLabel = True
        chartSeries.LabelBorderDashStyle = ChartDashStyle.DashDot
        chartSeries.XValueType = ChartValueType.Double
        chartSeries.Legend = "Legend1"
        chartSeries.LegendText = "#PERCENT"
        Dim emptyPointStyle As DataPointCustomProperties = __BuildControl__control39()
        chartSeries.EmptyPointStyle = emptyPointStyle
        Dim smartLabel As SmartLabelStyle = __BuildControl__control40()
        chartSeries.SmartLabelStyle = smartLabel
        Return chartSeries
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control37(ByVal __ctrl As SeriesCollection)
        Dim chartSeries As Series = __BuildControl__control38()
        __ctrl.Add(chartSeries)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As LabelStyle
        Dim axisLabelStyle As LabelStyle = New LabelStyle()
        axisLabelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return axisLabelStyle
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Grid
        Dim majorGrid As Grid = New Grid()
        majorGrid.Enabled = False
        majorGrid.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return majorGrid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As TickMark
        Dim majorTickMark As TickMark = New TickMark()
        majorTickMark.Enabled = False
        Return majorTickMark
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Axis
        Dim axisItem As Axis = New Axis()
        axisItem.LineColor = Color.FromArgb(64, 64, 64, 64)
        Dim axisLabelStyle As LabelStyle = __BuildControl__control44()
        axisItem.LabelStyle = axisLabelStyle
        Dim majorGrid As Grid = __BuildControl__control45()
        axisItem.MajorGrid = majorGrid
        Dim majorTickMark As TickMark = __BuildControl__control46()
        axisItem.MajorTickMark = majorTickMark
        Return axisItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As LabelStyle
        Dim axisLabelStyle As LabelStyle = New LabelStyle()
        axisLabelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return axisLabelStyle
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Grid
        Dim majorGrid As Grid = New Grid()
        majorGrid.Enabled = False
        majorGrid.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return majorGrid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As TickMark
        Dim majorTickMark As TickMark = New TickMark()
        majorTickMark.Enabled = False
        Return majorTickMark
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Axis
        Dim axisItem As Axis = New Axis()
        axisItem.LineColor = Color.FromArgb(64, 64, 64, 64)
        Dim axisLabelStyle As LabelStyle = __BuildControl__control48()
        axisItem.LabelStyle = axisLabelStyle
        Dim majorGrid As Grid = __BuildControl__control49()
        axisItem.MajorGrid = majorGrid
        Dim majorTickMark As TickMark = __BuildControl__control50()
        axisItem.MajorTickMark = majorTickMark
        Return axisItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As Grid
        Dim majorGrid As Grid = New Grid()
        majorGrid.Enabled = False
        Return majorGrid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As TickMark
        Dim majorTickMark As TickMark = New TickMark()
        majorTickMark.Enabled = False
        Return majorTickMark
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Axis
        Dim axisItem As Axis = New Axis()
        Dim majorGrid As Grid = __BuildControl__control52()
        axisItem.MajorGrid = majorGrid
        Dim majorTickMark As TickMark = __BuildControl__control53()
        axisItem.MajorTickMark = majorTickMark
        Return axisItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Grid
        Dim majorGrid As Grid = New Grid()
        majorGrid.Enabled = False
        Return majorGrid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As TickMark
        Dim majorTickMark As TickMark = New TickMark()
        majorTickMark.Enabled = False
        Return majorTickMark
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Axis
        Dim axisItem As Axis = New Axis()
        Dim majorGrid As Grid = __BuildControl__control55()
        axisItem.MajorGrid = majorGrid
        Dim majorTickMark As TickMark = __BuildControl__control56()
        axisItem.MajorTickMark = majorTickMark
        Return axisItem
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As ChartArea3DStyle
        Dim area3D As ChartArea3DStyle = New ChartArea3DStyle()
        area3D.IsRightAngleAxes = False
        area3D.PointGapDepth = 900
        area3D.Rotation = 162
        area3D.WallWidth = 25
        area3D.Enable3D = True
        area3D.Inclination = 20
        Return area3D
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As ChartArea
        Dim area As ChartArea = New ChartArea()
        area.BackColor = Color.Transparent
        area.BackGradientStyle = GradientStyle.TopBottom
        area.BackSecondaryColor = Color.Transparent
        area.BorderColor = Color.FromArgb(64, 64, 64, 64)
        area.Name = "Area1"
        area.ShadowColor = Color.Transparent
        Dim axisX As Axis = __BuildControl__control43()
        area.AxisX = axisX
        Dim axisY As Axis = __BuildControl__control47()
        area.AxisY = axisY
        Dim axisX2 As Axis = __BuildControl__control51()
        area.AxisX2 = axisX2
        Dim axisY2 As Axis = __BuildControl__control54()
        area.AxisY2 = axisY2
        Dim area3D As ChartArea3DStyle = __BuildControl__control57()
        area.Area3DStyle = area3D
        Return area
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal __ctrl As ChartAreaCollection)
        Dim area As ChartArea = __BuildControl__control42()
        __ctrl.Add(area)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlChart1() As Chart
        Dim chartCtrl As Chart = New Chart()
        Chart1 = chartCtrl
        chartCtrl.ApplyStyleSheetSkin(Me)
        chartCtrl.ID = "Chart1"
        chartCtrl.BackColor = Color.LightSkyBlue
        chartCtrl.BackGradientStyle = GradientStyle.TopBottom
        chartCtrl.BorderColor = Color.FromArgb(26, 59, 105)
        CType(chartCtrl, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
        chartCtrl.BorderWidth = New Unit(2.0R, UnitType.Pixel)
        chartCtrl.Height = New Unit(323.0R, UnitType.Pixel)
        chartCtrl.Width = New Unit(427.0R, UnitType.Pixel)
        chartCtrl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
        chartCtrl.IsSoftShadows = False
        chartCtrl.BorderlineWidth = 0
        __BuildControl__control33(chartCtrl.Legends)
        __BuildControl__control35(chartCtrl.Titles)
        __BuildControl__control37(chartCtrl.Series)
        __BuildControl__control41(chartCtrl.ChartAreas)
        Return chartCtrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "left"
        CType(cell, IAttributeAccessor).SetAttribute("style", "margin-left: 4px;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim chartCtrl As Chart = __BuildControlChart1()
        parser.AddParsedSubObject(chartCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control6()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control32()
        __ctrl.Add(secondCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control5(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal __ctrl As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control4()
        __ctrl.Add(row)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControltab1() As HtmlTable
        Dim table As HtmlTable = New HtmlTable()
        tab1 = table
        table.TemplateControl = Me
        table.ID = "tab1"
        table.Border = 0
        CType(table, IAttributeAccessor).SetAttribute("style", "border-style: 0; border-color: 0;" & vbCrLf & "            border-width: 0px; border-collapse: collapse; border-spacing: 0px; empty-cells: 0;" & vbCrLf & "            caption-side: 0; table-layout: fixed;")
        table.Width = "860px"
        __BuildControl__control3(table.Rows)
        Return table
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As Label
        Dim lbl As Label = New Label()
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label4"
        lbl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ClientSignatureReport.aspx", "DatabaseVersion"), CultureInfo.CurrentCulture)
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim lbl As Label = __BuildControl__control64()
        parser.AddParsedSubObject(lbl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As Label
        Dim lbl As Label = New Label()
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label5"
        lbl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ClientSignatureReport.aspx", "ClientNumber"), CultureInfo.CurrentCulture)
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim lbl As Label = __BuildControl__control66()
        parser.AddParsedSubObject(lbl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control62(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control63()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control65()
        __ctrl.Add(secondCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control62(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control60(ByVal __ctrl As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control61()
        __ctrl.Add(row)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As HtmlTable
        Dim table As HtmlTable = New HtmlTable()
        table.TemplateControl = Me
        table.ID = "tab2"
        CType(table, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        table.Width = "427px"
        CType(table, IAttributeAccessor).SetAttribute("style", "height: 40px;" & vbCrLf & "                        font-size: 12px; font-family: Tahoma; border-collapse: collapse; text-align: center;" & vbCrLf & "                        border-top: 1px solid #666666 !important;")
        table.BgColor = "#7ec9f9"
        __BuildControl__control60(table.Rows)
        Return table
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control58(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim table As HtmlTable = __BuildControl__control59()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As Label
        Dim lbl As Label = New Label()
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label1"
        AddHandler lbl.DataBinding, AddressOf Me.__DataBinding__control73
        Return lbl
    End Function

    Public Sub __DataBinding__control73(ByVal sender As Object, ByVal e As EventArgs)
        Dim lbl As Label = CType(sender, Label)
        Dim container As DataListItem = CType(lbl.BindingContainer, DataListItem)
        lbl.Text = Convert.ToString(If(Eval("Name").ToString() = "" OrElse Eval("Name").ToString() = "0", "No database", Eval("Name")), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 50%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim lbl As Label = __BuildControl__control73()
        parser.AddParsedSubObject(lbl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As Label
        Dim lbl As Label = New Label()
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label2"
        AddHandler lbl.DataBinding, AddressOf Me.__DataBinding__control75
        Return lbl
    End Function

    Public Sub __DataBinding__control75(ByVal sender As Object, ByVal e As EventArgs)
        Dim lbl As Label = CType(sender, Label)
        Dim container As DataListItem = CType(lbl.BindingContainer, DataListItem)
        lbl.Text = Convert.ToString(Eval("Number"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 50%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim lbl As Label = __BuildControl__control75()
        parser.AddParsedSubObject(lbl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control71(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control72()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control74()
        __ctrl.Add(secondCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control71(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control69(ByVal __ctrl As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control70()
        __ctrl.Add(row)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As HtmlTable
        Dim table As HtmlTable = New HtmlTable()
        table.TemplateControl = Me
        table.ID = "tab3"
        CType(table, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        table.Width = "427px"
        CType(table, IAttributeAccessor).SetAttribute("style", "border-collapse: collapse;" & vbCrLf & "                        text-align: center; height: 40px;")
        table.Align = "left"
        __BuildControl__control69(table.Rows)
        Return table
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control67(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim table As HtmlTable = __BuildControl__control68()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control76(ByVal __ctrl As TableItemStyle)
        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.VerticalAlign = VerticalAlign.Middle
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDataList1() As DataList
        Dim list As DataList = New DataList()
        DataList1 = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control58))
        list.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control67))
        list.ID = "DataList1"
        list.RepeatColumns = 1
        list.Width = New Unit(427.0R, UnitType.Pixel)
        list.BorderColor = Color.Black
        list.CellPadding = 0
        list.ForeColor = Color.Black
        list.UseAccessibleHeader = True
        list.CssClass = "reportTableTitleRight"
        __BuildControl__control76(list.HeaderStyle)
        RemoveHandler list.ItemDataBound, AddressOf Me.DataList1_ItemDataBound
        AddHandler list.ItemDataBound, AddressOf Me.DataList1_ItemDataBound
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As Label
        Dim lbl As Label = New Label()
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label4"
        lbl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ClientSignatureReport.aspx", "DatabaseVersion"), CultureInfo.CurrentCulture)
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim lbl As Label = __BuildControl__control83()
        parser.AddParsedSubObject(lbl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As Label
        Dim lbl As Label = New Label()
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label5"
        lbl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ClientSignatureReport.aspx", "ClientNumber"), CultureInfo.CurrentCulture)
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim lbl As Label = __BuildControl__control85()
        parser.AddParsedSubObject(lbl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control81(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control82()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control84()
        __ctrl.Add(secondCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control81(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control79(ByVal __ctrl As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control80()
        __ctrl.Add(row)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As HtmlTable
        Dim table As HtmlTable = New HtmlTable()
        table.TemplateControl = Me
        table.ID = "tab4"
        CType(table, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        table.Width = "427px"
        CType(table, IAttributeAccessor).SetAttribute("style", "height: 40px;" & vbCrLf & "                        font-size: 12px; font-family: Tahoma; border-collapse: collapse; text-align: center;" & vbCrLf & "                        border-top: 1px solid #666666 !important;")
        table.BgColor = "#7ec9f9"
        __BuildControl__control79(table.Rows)
        Return table
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control77(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim table As HtmlTable = __BuildControl__control78()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As Label
        Dim lbl As Label = New Label()
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label1"
        AddHandler lbl.DataBinding, AddressOf Me.__DataBinding__control92
        Return lbl
    End Function

    Public Sub __DataBinding__control92(ByVal sender As Object, ByVal e As EventArgs)
        Dim lbl As Label = CType(sender, Label)
        Dim container As DataListItem = CType(lbl.BindingContainer, DataListItem)
        lbl.Text = Convert.ToString(If(Eval("Name").ToString() = "" OrElse Eval("Name").ToString() = "0", "No database", Eval("Name")), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim lbl As Label = __BuildControl__control92()
        parser.AddParsedSubObject(lbl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As Label
        Dim lbl As Label = New Label()
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label2"
        AddHandler lbl.DataBinding, AddressOf Me.__DataBinding__control94
        Return lbl
    End Function

    Public Sub __DataBinding__control94(ByVal sender As Object, ByVal e As EventArgs)
        Dim lbl As Label = CType(sender, Label)
        Dim container As DataListItem = CType(lbl.BindingContainer, DataListItem)
        lbl.Text = Convert.ToString(Eval("Number"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim lbl As Label = __BuildControl__control94()
        parser.AddParsedSubObject(lbl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control90(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control91()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control93()
        __ctrl.Add(secondCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control90(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control88(ByVal __ctrl As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control89()
        __ctrl.Add(row)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As HtmlTable
        Dim table As HtmlTable = New HtmlTable()
        table.TemplateControl = Me
        table.ID = "tab5"
        CType(table, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        table.Width = "427px"
        CType(table, IAttributeAccessor).SetAttribute("style", "border-collapse: collapse;" & vbCrLf & "                        text-align: center; height: 40px;")
        table.Align = "left"
        __BuildControl__control88(table.Rows)
        Return table
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control86(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim table As HtmlTable = __BuildControl__control87()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control95(ByVal __ctrl As TableItemStyle)
        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.VerticalAlign = VerticalAlign.Middle
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDataList2() As DataList
        Dim list As DataList = New DataList()
        DataList2 = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control77))
        list.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control86))
        list.ID = "DataList2"
        list.RepeatColumns = 1
        list.Width = New Unit(427.0R, UnitType.Pixel)
        list.BorderColor = Color.Black
        list.CellPadding = 0
        list.ForeColor = Color.Black
        list.UseAccessibleHeader = True
        list.CssClass = "reportTableTitleRight"
        __BuildControl__control95(list.HeaderStyle)
        RemoveHandler list.ItemDataBound, AddressOf Me.DataList2_ItemDataBound
        AddHandler list.ItemDataBound, AddressOf Me.DataList2_ItemDataBound
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent3(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <body>" & vbCrLf & "        <div align=""left"" style=""text-align: left"">" & vbCrLf & "        "))
        Dim chartsTable As HtmlTable = __BuildControltab1()
        parser.AddParsedSubObject(chartsTable)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div align=""left"" style=""text-align: left; float: left"">" & vbCrLf & "            "))
        Dim firstList As DataList = __BuildControlDataList1()
        parser.AddParsedSubObject(firstList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div align=""left"" style=""text-align: left; float: left; margin-left: 5px;"">" & vbCrLf & "            "))
        Dim secondList As DataList = __BuildControlDataList2()
        parser.AddParsedSubObject(secondList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        </div>" & vbCrLf & "    </body>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As reports_clientsignaturereport_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/ReportMasterPage.master"
        __ctrl.Theme = "skyblue"
        Me.InitializeCulture()
        MyBase.AddContentTemplate("ReportTitle", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        MyBase.AddContentTemplate("ContentDescription", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent2)))
        MyBase.AddContentTemplate("ContentReportView", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent3)))
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
        MyBase.AddWrappedFileDependencies(__fileDependencies)
        MyBase.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -554596375
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
