' Builds the controls of the top-risk report page in code: a title label, a description label, a
' 3D pie chart and the header row of a threat table. All visible text comes from the global
' resource class "TopRiskReport.aspx" in the current culture. Each Private builder creates one
' object and sets its properties, then either returns it to its caller or adds children to a
' collection passed in. The call chain therefore mirrors the page nesting: chart, then legends,
' titles, series and chart area, then axes, position and 3D style. The series finds its chart area
' and legend only by the names "Area1" and "Default". The constructor fills shared resource and
' dependency fields once, guarded by a shared flag.
Imports Resources
#Region " Imports "
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.DataVisualization.Charting
#End Region

Namespace Global.ASP
Partial Public Class reports_topriskreport_aspx
    Inherits reports_TopRiskReport
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler

    ''' <summary>
    ''' Shared by every instance of this page class. It is False until the first constructor run has
    ''' filled __stringResource and __fileDependencies, and later instances then skip that work.
    ''' </summary>
    Private Shared __initialized As Boolean

    <DebuggerNonUserCode()>
    Public Sub New()
        ' Set on every instance before the shared check, so each page object knows its own virtual
        ' path even when the one-time setup is skipped.
        MyBase.AppRelativeVirtualPath = "~/reports/TopRiskReport.aspx"
        If Not __initialized Then
            __stringResource = MyBase.ReadStringResource()
            ' VB array bounds are upper bounds, so dependencies(1) holds two entries, indices 0
            ' and 1: the page itself and its master page.
            Dim dependencies(1) As String
            dependencies(0) = "~/reports/TopRiskReport.aspx"
            dependencies(1) = "~/ReportMasterPage.master"
            ' The wrapped list goes into a shared field, so all instances report the same file
            ' dependencies.
            __fileDependencies = MyBase.GetWrappedFileDependencies(dependencies)
            ' Set last, so the flag turns True only after both shared fields have been assigned.
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Casts the request's profile to DefaultProfile. CType throws InvalidCastException if
    ''' Context.Profile holds an unrelated type.
    ''' </summary>
    Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Same pattern for the application object. The cast fails with InvalidCastException if the
    ''' running application instance is not a global_asax.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As Label
        ' The title label gets no ID and no page field, so it can only be reached through its
        ' parent's control collection.
        Dim titleLabel As New Label()
        titleLabel.TemplateControl = Me
        titleLabel.ApplyStyleSheetSkin(Me)
        ' Reads key "ReportTitle" from the global resource "TopRiskReport.aspx" using the current
        ' culture. If the lookup returns Nothing, Convert.ToString gives an empty string instead
        ' of throwing.
        titleLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "ReportTitle"), Globalization.CultureInfo.CurrentCulture)
        Return titleLabel
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlReportTitle(ByVal __ctrl As Control)
        ' Casting to IParserAccessor lets children be appended in render order. The literal before
        ' the label and the one after it keep the line break and indentation in the emitted HTML.
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim titleLabel As Label = __BuildControl__control2()
        parser.AddParsedSubObject(titleLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim descriptionLabel As New Label()
        ' Assigned to the page field Label1 before any property is set, so code using Label1 works
        ' with this same instance.
        Label1 = descriptionLabel
        descriptionLabel.TemplateControl = Me
        descriptionLabel.ApplyStyleSheetSkin(Me)
        ' The explicit ID lets FindControl("Label1") locate this label within its naming
        ' container.
        descriptionLabel.ID = "Label1"
        descriptionLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "ContentDescription"), Globalization.CultureInfo.CurrentCulture)
        Return descriptionLabel
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContentDescription(ByVal __ctrl As Control)
        ' Same layout as __BuildControlReportTitle: an indenting literal, then the label from
        ' __BuildControlLabel1, then a closing line break.
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim descriptionLabel As Label = __BuildControlLabel1()
        parser.AddParsedSubObject(descriptionLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Legend
        ' Named "Default". The series built in __BuildControl__control10 refers to this name,
        ' which is how its entries appear in this legend.
        Dim legend As New Legend()
        legend.BackColor = System.Drawing.Color.Transparent
        legend.Font = New System.Drawing.Font("Trebuchet MS", 8.25F)
        legend.IsTextAutoFit = False
        legend.Name = "Default"
        legend.Alignment = System.Drawing.StringAlignment.Center
        ' Docked at the bottom and centred. MaximumAutoSize 25 caps the legend at a quarter of the
        ' chart, about 92 px of the 370 px height.
        legend.Docking = Docking.Bottom
        legend.AutoFitMinFontSize = 5
        legend.ItemColumnSpacing = 1
        legend.MaximumAutoSize = 25.0F
        Return legend
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal __ctrl As LegendCollection)
        Dim legend As Legend = __BuildControl__control4()
        __ctrl.Add(legend)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Title
        ' Main chart title. It has no Position set, so it keeps the default top docking and
        ' automatic layout.
        Dim chartTitle As New Title()
        chartTitle.Font = New System.Drawing.Font("Trebuchet MS", 14.25F, System.Drawing.FontStyle.Bold)
        ' Three-argument FromArgb gives a fully opaque colour. The same dark blue is used for the
        ' second title and the chart border.
        chartTitle.ForeColor = System.Drawing.Color.FromArgb(26, 59, 105)
        chartTitle.Name = "Title1"
        ' Alpha 32 of 255 makes the shadow black at about 12.5% opacity, offset by 3 pixels.
        chartTitle.ShadowColor = System.Drawing.Color.FromArgb(32, 0, 0, 0)
        chartTitle.ShadowOffset = 3
        chartTitle.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "Chart1Title"), Globalization.CultureInfo.CurrentCulture)
        Return chartTitle
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As ElementPosition
        ' ElementPosition values are percentages of the chart, not pixels. With the 860 × 370 px
        ' chart size from __BuildControlChart1, X 3 becomes 25.8 px, Width 94 becomes 808.4 px, Y
        ' 9.579114 becomes about 35.4 px and Height 6.635044 becomes about 24.5 px.
        Dim position As New ElementPosition()
        position.Height = 6.635044F
        position.Width = 94.0F
        position.X = 3.0F
        position.Y = 9.579114F
        Return position
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Title
        ' No Text is assigned to this second title here. Its fixed Position takes it out of
        ' automatic layout and sets it just below the main title.
        Dim chartTitle As New Title()
        chartTitle.Font = New System.Drawing.Font("Trebuchet MS", 12.0F, System.Drawing.FontStyle.Bold)
        chartTitle.ForeColor = System.Drawing.Color.FromArgb(26, 59, 105)
        chartTitle.Name = "Title2"
        chartTitle.ShadowColor = System.Drawing.Color.FromArgb(32, 0, 0, 0)
        chartTitle.ShadowOffset = 3
        Dim position As ElementPosition = __BuildControl__control8()
        chartTitle.Position = position
        Return chartTitle
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(ByVal __ctrl As TitleCollection)
        ' The main title is added first and Title2 second, and the collection keeps this order.
        Dim mainTitle As Title = __BuildControl__control6()
        __ctrl.Add(mainTitle)
        Dim subTitle As Title = __BuildControl__control7()
        __ctrl.Add(subTitle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Series
        ' The chart's only series is drawn as a pie.
        Dim chartSeries As New Series()
        ' Alpha 64 of 255 gives a grey at about 25% opacity. The same colour is reused for the
        ' area border, the axis lines and both major grids.
        chartSeries.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64, 64)
        ' "Area1" must equal the Name set in __BuildControl__control12, and Legend "Default" must
        ' equal the name from __BuildControl__control4. Renaming only one side breaks the link.
        chartSeries.ChartArea = "Area1"
        chartSeries.ChartType = SeriesChartType.Pie
        ' Alpha 180 of 255 is roughly 71% opacity for the series base colour.
        chartSeries.Color = System.Drawing.Color.FromArgb(180, 65, 140, 240)
        ' CustomProperties is a single comma-separated Name=Value string parsed by the chart. Keys
        ' such as DoughnutRadius, PieDrawingStyle and the Collected* entries are matched by exact
        ' name, so spelling matters.
        chartSeries.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, CollectedLegendText=, CollectedSliceExploded=True, CollectedLabel=Other, MinimumRelativePieSize=20"
        chartSeries.Font = New System.Drawing.Font("Trebuchet MS", 8.25F, System.Drawing.FontStyle.Bold)
        ' "#VAL" and "#PERCENT" are chart keywords. Each slice label shows its point's Y value,
        ' and each legend entry shows its share of the total. For example, points 30 and 10 are
        ' labelled 30 and 10, with legend shares of 75% and 25%.
        chartSeries.Label = "#VAL"
        chartSeries.Legend = "Default"
        chartSeries.LegendText = "#PERCENT"
        chartSeries.MarkerStyle = MarkerStyle.Circle
        chartSeries.Name = "Series1"
        chartSeries.Palette = ChartColorPalette.BrightPastel
        ' With IsXValueIndexed, each point is placed by its index in the series rather than by its
        ' X value.
        chartSeries.IsXValueIndexed = True
        Return chartSeries
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As SeriesCollection)
        Dim chartSeries As Series = __BuildControl__control10()
        __ctrl.Add(chartSeries)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As LabelStyle
        ' Labels on the primary X axis are switched off, even though a bold font is still assigned
        ' to them.
        Dim axisLabels As New LabelStyle()
        axisLabels.Font = New System.Drawing.Font("Trebuchet MS", 8.25F, System.Drawing.FontStyle.Bold)
        axisLabels.Enabled = False
        Return axisLabels
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Grid
        Dim gridLines As New Grid()
        gridLines.LineColor = System.Drawing.Color.FromArgb(64, 64, 64, 64)
        Return gridLines
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Axis
        ' The primary X axis keeps a faint line and grid but shows no labels, because it uses the
        ' disabled LabelStyle from __BuildControl__control14.
        Dim chartAxis As New Axis()
        chartAxis.LineColor = System.Drawing.Color.FromArgb(64, 64, 64, 64)
        Dim axisLabels As LabelStyle = __BuildControl__control14()
        chartAxis.LabelStyle = axisLabels
        Dim gridLines As Grid = __BuildControl__control15()
        chartAxis.MajorGrid = gridLines
        Return chartAxis
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As LabelStyle
        Dim axisLabels As New LabelStyle()
        axisLabels.Font = New System.Drawing.Font("Trebuchet MS", 8.25F, System.Drawing.FontStyle.Bold)
        Return axisLabels
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Grid
        Dim gridLines As New Grid()
        gridLines.LineColor = System.Drawing.Color.FromArgb(64, 64, 64, 64)
        Return gridLines
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Axis
        ' The primary Y axis uses the same line and grid colours as X, but its labels stay enabled
        ' in bold 8.25 pt.
        Dim chartAxis As New Axis()
        chartAxis.LineColor = System.Drawing.Color.FromArgb(64, 64, 64, 64)
        Dim axisLabels As LabelStyle = __BuildControl__control17()
        chartAxis.LabelStyle = axisLabels
        Dim gridLines As Grid = __BuildControl__control18()
        chartAxis.MajorGrid = gridLines
        Return chartAxis
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Grid
        Dim gridLines As New Grid()
        ' Disabling the grid here removes the major grid lines of the secondary X axis.
        gridLines.Enabled = False
        Return gridLines
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As TickMark
        Dim tickMarks As New TickMark()
        tickMarks.Enabled = False
        Return tickMarks
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Axis
        ' The secondary X axis gets neither a major grid nor major tick marks. The secondary Y
        ' axis from __BuildControl__control22 is set up the same way.
        Dim chartAxis As New Axis()
        Dim gridLines As Grid = __BuildControl__control20()
        chartAxis.MajorGrid = gridLines
        Dim tickMarks As TickMark = __BuildControl__control21()
        chartAxis.MajorTickMark = tickMarks
        Return chartAxis
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Grid
        Dim gridLines As New Grid()
        gridLines.Enabled = False
        Return gridLines
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As TickMark
        Dim tickMarks As New TickMark()
        tickMarks.Enabled = False
        Return tickMarks
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Axis
        ' The secondary Y axis is built exactly like the secondary X axis, with its grid and tick
        ' marks off.
        Dim chartAxis As New Axis()
        Dim gridLines As Grid = __BuildControl__control23()
        chartAxis.MajorGrid = gridLines
        Dim tickMarks As TickMark = __BuildControl__control24()
        chartAxis.MajorTickMark = tickMarks
        Return chartAxis
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As ElementPosition
        ' Uses the same percentage scheme as __BuildControl__control8, and X 3 with Width 94 lines
        ' the area up with the second title. Y 15.87911 is about 58.8 px and Height 70.71574 is
        ' about 261.6 px, so the area ends near 86.6% (about 320 px). That leaves the lower band
        ' of the 370 px chart to the bottom-docked legend.
        Dim position As New ElementPosition()
        position.Height = 70.71574F
        position.Width = 94.0F
        position.X = 3.0F
        position.Y = 15.87911F
        Return position
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As ChartArea3DStyle
        Dim style3D As New ChartArea3DStyle()
        ' Enables 3D drawing. Inclination 15 and Rotation 10 are angles in degrees, and
        ' Perspective 10 is a percentage that takes effect only because IsRightAngleAxes is False.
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
    Private Function __BuildControl__control12() As ChartArea
        Dim area As New ChartArea()
        ' The transparent back colour and secondary colour let the chart's own LightSkyBlue
        ' gradient show through behind the plot.
        area.BackColor = System.Drawing.Color.Transparent
        area.BackGradientStyle = GradientStyle.TopBottom
        area.BackSecondaryColor = System.Drawing.Color.Transparent
        area.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64, 64)
        ' "Area1" is the key that the series in __BuildControl__control10 uses to place itself in
        ' this area.
        area.Name = "Area1"
        area.ShadowColor = System.Drawing.Color.Transparent
        ' Each of the four axes comes from its own builder. Assigning them replaces the axis
        ' objects the new area started with.
        Dim axisX As Axis = __BuildControl__control13()
        area.AxisX = axisX
        Dim axisY As Axis = __BuildControl__control16()
        area.AxisY = axisY
        Dim axisX2 As Axis = __BuildControl__control19()
        area.AxisX2 = axisX2
        Dim axisY2 As Axis = __BuildControl__control22()
        area.AxisY2 = axisY2
        Dim position As ElementPosition = __BuildControl__control25()
        area.Position = position
        Dim style3D As ChartArea3DStyle = __BuildControl__control26()
        area.Area3DStyle = style3D
        Return area
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As ChartAreaCollection)
        Dim area As ChartArea = __BuildControl__control12()
        __ctrl.Add(area)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlChart1() As Chart
        Dim chartControl As New Chart()
        ' Stored in the page field Chart1 before configuration, so the field and the control tree
        ' hold the same instance.
        Chart1 = chartControl
        chartControl.ApplyStyleSheetSkin(Me)
        chartControl.ID = "Chart1"
        chartControl.BackColor = System.Drawing.Color.LightSkyBlue
        chartControl.BackGradientStyle = GradientStyle.TopBottom
        chartControl.BorderColor = System.Drawing.Color.FromArgb(26, 59, 105)
        ' BorderDashStyle is written as a raw attribute through IAttributeAccessor. The typed
        ' border dash setting is BorderlineDashStyle, set further down.
        CType(chartControl, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
        chartControl.BorderWidth = New Unit(2.0, UnitType.Pixel)
        chartControl.Height = New Unit(370.0, UnitType.Pixel)
        ' The 860 px width matches the header table width. It is also the base for the percentage
        ' positions of the titles and the area.
        chartControl.Width = New Unit(860.0, UnitType.Pixel)
        ' "~" resolves to the application root. #SEQ(300,3) makes the chart name its image files
        ' by sequence number, up to 300 files, with a name reused once its file is older than 3
        ' minutes.
        chartControl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
        chartControl.IsSoftShadows = False
        CType(chartControl, IAttributeAccessor).SetAttribute("Style", "margin-right: 0px")
        chartControl.BorderlineDashStyle = ChartDashStyle.Solid
        chartControl.BorderlineWidth = 0
        ' Fills the legends, titles, series and chart areas in that order. Each builder adds its
        ' objects to the collection of this chart passed to it.
        __BuildControl__control3(chartControl.Legends)
        __BuildControl__control5(chartControl.Titles)
        __BuildControl__control9(chartControl.Series)
        __BuildControl__control11(chartControl.ChartAreas)
        Return chartControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Label
        ' Column header labels get an ID and a skin but, unlike Label1, no TemplateControl and no
        ' page field.
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label2"
        ' The header text comes from resource key "ThreatName". Each following header label uses
        ' the same lookup with its own key.
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "ThreatName"), Globalization.CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' Cell widths are percentages of the 860 px table, so 12% is about 103 px. The other
        ' header cells follow this same pattern with their own widths.
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 12%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control33()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label3"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "UserName"), Globalization.CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' 11% of 860 px is about 95 px for the user name column.
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 11%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control35()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label4"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "Domain"), Globalization.CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' This style string has no trailing semicolon. It is still a valid single CSS declaration.
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 14%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control37()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label5"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "HostName"), Globalization.CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 13%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control39()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label6"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "MacAddress"), Globalization.CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control41()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label7"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "IPAddress"), Globalization.CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 12%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control43()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label8"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "Number"), Globalization.CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 6%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control45()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Label
        Dim headerLabel As New Label()
        headerLabel.ApplyStyleSheetSkin(Me)
        headerLabel.ID = "Label9"
        headerLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "LastDetectionTime"), Globalization.CultureInfo.CurrentCulture)
        Return headerLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' At 19%, or about 163 px, the last detection time column is the widest header cell.
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 19%")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim headerLabel As Label = __BuildControl__control47()
        parser.AddParsedSubObject(headerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control31(ByVal __ctrl As HtmlTableCellCollection)
        ' Adds the eight header cells in fixed left-to-right order: threat name, user, domain,
        ' host, MAC address, IP address, number and last detection time.
        Dim threatCell As HtmlTableCell = __BuildControl__control32()
        __ctrl.Add(threatCell)
        Dim userCell As HtmlTableCell = __BuildControl__control34()
        __ctrl.Add(userCell)
        Dim domainCell As HtmlTableCell = __BuildControl__control36()
        __ctrl.Add(domainCell)
        Dim hostCell As HtmlTableCell = __BuildControl__control38()
        __ctrl.Add(hostCell)
        Dim macCell As HtmlTableCell = __BuildControl__control40()
        __ctrl.Add(macCell)
        Dim ipCell As HtmlTableCell = __BuildControl__control42()
        __ctrl.Add(ipCell)
        Dim numberCell As HtmlTableCell = __BuildControl__control44()
        __ctrl.Add(numberCell)
        Dim detectionCell As HtmlTableCell = __BuildControl__control46()
        __ctrl.Add(detectionCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As HtmlTableRow
        ' The header table has a single row, whose cells are filled by __BuildControl__control31.
        Dim row As New HtmlTableRow()
        __BuildControl__control31(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control29(ByVal __ctrl As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control30()
        __ctrl.Add(row)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As HtmlTable
        ' The table gets TemplateControl and the ID "TopThreatTable", but no page field is
        ' assigned here.
        Dim table As New HtmlTable()
        table.TemplateControl = Me
        table.ID = "TopThreatTable"
        CType(table, IAttributeAccessor).SetAttribute("class", "reportTableTitle")
        ' The 860px width matches the chart width, so the header lines up under the chart.
        table.Width = "860px"
        ' The style value contains a line break and spaces. CSS treats these as whitespace, so
        ' text-align still applies.
        CType(table, IAttributeAccessor).SetAttribute("style", "height: 45px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center;")
        table.BgColor = "#7ec9f9"
        __BuildControl__control29(table.Rows)
        Return table
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control27(ByVal __ctrl As Control)
        ' Places the header table inside the given container, wrapped in whitespace literals that
        ' keep the markup indentation.
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim table As HtmlTable = __BuildControl__control28()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Label
        ' No Text is set in this builder. The underline and hand cursor make the label look
        ' clickable.
        Dim threatNameLabel As New Label()
        threatNameLabel.ApplyStyleSheetSkin(Me)
        threatNameLabel.ID = "ThreatNameLabel"
        threatNameLabel.Font.Underline = True
        CType(threatNameLabel, IAttributeAccessor).SetAttribute("Style", "cursor: hand")
        ' Adds attribute "bbb" with its value verbatim to the label's rendered markup.
        CType(threatNameLabel, IAttributeAccessor).SetAttribute("bbb", "MBAM")
        ' Hooks the label's DataBinding event, so __DataBinding__control54 runs whenever DataBind
        ' reaches this label.
        AddHandler threatNameLabel.DataBinding, AddressOf __DataBinding__control54
        Return threatNameLabel
    End Function

End Class
End Namespace
