' Builds the control tree of a policy deployment report page that fills three placeholders of a
' report master page: a title, a description, and a body of five 3D pie charts, each followed by a
' two-column DataList of the rows behind it. Small builder methods each hand one configured object
' to a parent, which adds it to a collection or to its children in render order. The constructor
' caches a string resource and two file dependencies once, in shared fields. FrameworkInitialize
' must set the resource pointer before the tree is built, because the body's last literal is read
' from that resource. List rows are filled during data binding by label handlers here and by
' base-class ItemDataBound handlers.
Imports Resources
Imports System.Drawing
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.DataVisualization.Charting
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace Global.ASP
    ''' <summary>
    ''' The page type that ASP.NET runs as the HTTP handler for the report URL.
    ''' IRequiresSessionState is a marker interface that tells the runtime to give this request read
    ''' and write access to session state. The base report class supplies the members this class
    ''' assigns, such as Chart2, DataList3 and MBAMDiv, and the ItemDataBound handlers that are
    ''' wired to each list. This class adds only layout, styling, resource text and per-label
    ''' binding.
    ''' </summary>
    Public Class reports_policydeploymentreport_aspx
        Inherits reports_SignatureAndPolicyDeploymentReport
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler

        ''' <summary>
        ''' Shared across every instance in the application domain. It is set only after both cached
        ''' values below are stored, so only the first construction reads the resource and wraps the
        ''' dependencies, and later pages reuse them.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Opaque handle from ReadStringResource. FrameworkInitialize hands it to
        ''' SetStringResourcePointer, and CreateResourceBasedLiteralControl in the body builder
        ''' reads a slice of it. If that pointer is not set first, that slice cannot be produced.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped form of the page's own path and its master page path, built once in the
        ''' constructor and registered on each response in FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' Sets the page's app-relative path on every instance. Only the first instance fills the
        ''' shared caches, because the flag is raised only after both are assigned.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            ' Set before the shared block runs, because the base helpers it calls may resolve
            ' files relative to this page's own virtual path.
            MyBase.AppRelativeVirtualPath = "~/reports/PolicyDeploymentReport.aspx"
            If Not __initialized Then
                __stringResource = MyBase.ReadStringResource()
                ' VB array bounds are inclusive, so an upper bound of 1 gives exactly two slots:
                ' index 0 for the page and index 1 for its master.
                Dim dependencies(1) As String
                dependencies(0) = "~/reports/PolicyDeploymentReport.aspx"
                ' Listing the master page makes a change to the layout file count as a change to
                ' this page, not only edits to the .aspx itself.
                dependencies(1) = "~/ReportMasterPage.master"
                __fileDependencies = MyBase.GetWrappedFileDependencies(dependencies)
                ' Raised last, so the shared fields are never seen as ready while either of them
                ' is still unset.
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Typed view of the request's profile. The CType raises InvalidCastException if the
        ''' profile object is not a DefaultProfile, and it returns Nothing when the context has no
        ''' profile.
        ''' </summary>
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Typed view of the running application object. The cast needs the application instance to
        ''' be of the global_asax type, or it throws InvalidCastException.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        ''' <summary>
        ''' Builds the title label placed in the ReportTitle placeholder. It has no ID, so page code
        ''' cannot find it by FindControl; its text comes only from the resource lookup below.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As Label
            Dim ctrl As New Label()
            ctrl.TemplateControl = Me
            ' Applies any stylesheet-theme skin first, so the explicit Text assigned afterward
            ' wins over a skin value.
            ctrl.ApplyStyleSheetSkin(Me)
            ' Looks up key ReportTitle in the global resource class named
            ' PolicyDeploymentReport.aspx, using the current UI culture. Convert.ToString turns a
            ' Nothing result into an empty string, so a missing entry leaves the label blank.
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ReportTitle"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the ReportTitle placeholder. It runs when the master page instantiates that
        ''' content template, and it receives the container that the three children are added to, in
        ''' order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            ' Each AddParsedSubObject call appends a child, so the calls fix the render order:
            ' whitespace, then the label, then a line break.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim titleLabel As Label = __BuildControl__control2()
            parser.AddParsedSubObject(titleLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        ''' <summary>
        ''' Builds the description label shown in the ContentDescription placeholder and keeps it in
        ''' the page's Label4 member, so page code can change its text after the tree is built.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel4() As Label
            Dim ctrl As New Label()
            ' The member is assigned before any property is set, so it refers to the same object
            ' that ends up in the tree.
            Label4 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ' The ID makes the label findable inside its content container and sets the base of
            ' its rendered client ID.
            ctrl.ID = "Label4"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ContentDescription"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the ContentDescription placeholder with the Label4 description label between two
        ''' whitespace literals.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlContent2(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim descriptionLabel As Label = __BuildControlLabel4()
            parser.AddParsedSubObject(descriptionLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        ''' <summary>
        ''' Builds the single legend of Chart2. Its Name "Default" is the key that the series'
        ''' Legend property refers to, so renaming one side without the other breaks the link
        ''' between the pie slices and this legend.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As Legend
            Dim ctrl As New Legend()
            ctrl.BackColor = Color.Transparent
            ctrl.Font = New Font("Trebuchet MS", 8.0F, FontStyle.Bold)
            ' Equal spacing gives every legend entry the same width, so the percentage texts line
            ' up across the bottom of the chart.
            ctrl.IsEquallySpacedItems = True
            ' With auto-fit off, the text stays at the 8-point bold font above instead of
            ' shrinking when entries crowd.
            ctrl.IsTextAutoFit = False
            ctrl.Name = "Default"
            ctrl.Alignment = StringAlignment.Center
            ' Docked below the plot and centred, so the pie keeps the upper part of the 860 by 287
            ' pixel image.
            ctrl.Docking = Docking.Bottom
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the one legend to the chart's legend collection. The chart passes its own
        ''' collection in, so the legend belongs to Chart2 only.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control3(ByVal __ctrl As LegendCollection)
            Dim chartLegend As Legend = __BuildControl__control4()
            __ctrl.Add(chartLegend)
        End Sub

        ''' <summary>
        ''' Border skin for Chart2 with only the background image alignment set. Every other skin
        ''' property keeps the chart library's default.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As BorderSkin
            Dim ctrl As New BorderSkin()
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the chart's heading. The text comes from resource key Chart1Title, so it follows
        ''' the current UI culture like the labels.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Title
            Dim ctrl As New Title()
            ctrl.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
            ' Same dark blue RGB (26, 59, 105) as the chart border set in the chart builder, so
            ' heading and frame match.
            ctrl.ForeColor = Color.FromArgb(26, 59, 105)
            ctrl.Name = "Title1"
            ' Alpha 32 of 255 is about 12.5 percent opacity, a faint black shadow drawn 3 pixels
            ' offset from the text.
            ctrl.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            ctrl.ShadowOffset = 3
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "Chart1Title"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As TitleCollection)
            Dim chartTitle As Title = __BuildControl__control7()
            __ctrl.Add(chartTitle)
        End Sub

        ''' <summary>
        ''' Builds the single data series of Chart2. No points are added here, so the pie stays
        ''' empty until page code fills this series.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Series
            Dim ctrl As New Series()
            ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
            ' Must equal the Name of the chart area built for this chart ("Area1"). The series is
            ' added before the area, so the two are linked by name only.
            ctrl.ChartArea = "Area1"
            ctrl.ChartType = SeriesChartType.Pie
            ' Alpha 180 of 255 is about 71 percent opacity for the base slice colour over the
            ' sky-blue gradient background.
            ctrl.Color = Color.FromArgb(180, 65, 140, 240)
            ' Comma-separated name=value pairs read by the chart library as pie options, among
            ' them a concave drawing style, the label "Other" for a collected slice, and a minimum
            ' pie size of 20 percent of the area.
            ctrl.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, PieLineColor=ActiveBorder, CollectedLegendText=, CollectedLabel=Other, MinimumRelativePieSize=20"
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            ' Chart keywords: #VAL labels each slice with its own value, and #PERCENT gives each
            ' legend entry its share of the total. For points 30 and 10, the slices read 30 and 10
            ' and the legend entries show 75 and 25 percent.
            ctrl.Label = "#VAL"
            ' Names the legend "Default" built above. This name and the legend's Name must stay
            ' equal.
            ctrl.Legend = "Default"
            ctrl.LegendText = "#PERCENT"
            ctrl.MarkerStyle = MarkerStyle.Circle
            ctrl.Name = "Series1"
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As SeriesCollection)
            Dim chartSeries As Series = __BuildControl__control9()
            __ctrl.Add(chartSeries)
        End Sub

        ''' <summary>
        ''' Major grid lines on the primary X axis, switched off. The grey line colour (alpha 64)
        ''' only matters if the grid is switched back on.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return ctrl
        End Function

        ''' <summary>
        ''' Major tick marks switched off, so the axis draws no ticks even if the axis line shows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Bold 8.25-point axis label font, matching the series font.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As LabelStyle
            Dim ctrl As New LabelStyle()
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return ctrl
        End Function

        ''' <summary>
        ''' Primary X axis: a semi-transparent grey line (alpha 64 of 255, 25 percent opacity), with
        ''' no grid and no ticks. A pie series does not plot against axes, so these settings only
        ''' matter if the series type changes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Axis
            Dim ctrl As New Axis()
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim majorGrid As Grid = __BuildControl__control13()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control14()
            ctrl.MajorTickMark = majorTickMark
            Dim axisLabelStyle As LabelStyle = __BuildControl__control15()
            ctrl.LabelStyle = axisLabelStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return ctrl
        End Function

        ''' <summary>
        ''' Tick marks for the primary Y axis, also switched off.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Label font for the primary Y axis, the same bold 8.25 point as the X axis.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As LabelStyle
            Dim ctrl As New LabelStyle()
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return ctrl
        End Function

        ''' <summary>
        ''' Primary Y axis, built the same way as the primary X axis from its own grid, tick mark
        ''' and label style. Each axis gets fresh objects rather than shared ones.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Axis
            Dim ctrl As New Axis()
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim majorGrid As Grid = __BuildControl__control17()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control18()
            ctrl.MajorTickMark = majorTickMark
            Dim axisLabelStyle As LabelStyle = __BuildControl__control19()
            ctrl.LabelStyle = axisLabelStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Axis
            Dim ctrl As New Axis()
            Dim majorGrid As Grid = __BuildControl__control21()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control22()
            ctrl.MajorTickMark = majorTickMark
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As Axis
            Dim ctrl As New Axis()
            Dim majorGrid As Grid = __BuildControl__control24()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control25()
            ctrl.MajorTickMark = majorTickMark
            Return ctrl
        End Function

        ''' <summary>
        ''' 3D settings that give the pie its tilted look. Enable3D turns the effect on, and
        ''' Rotation 162 turns the view about the vertical axis. IsRightAngleAxes False lets the
        ''' view be drawn in perspective.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As ChartArea3DStyle
            Dim ctrl As New ChartArea3DStyle()
            ctrl.IsRightAngleAxes = False
            ' Gap depth and wall width are kept at the same values in all five charts, so the pies
            ' render alike.
            ctrl.PointGapDepth = 900
            ctrl.Rotation = 162
            ctrl.WallWidth = 25
            ctrl.Enable3D = True
            Return ctrl
        End Function

        ''' <summary>
        ''' The single plot area of Chart2. Its Name "Area1" is what the series' ChartArea property
        ''' refers to. With a transparent background, shadow and secondary colour, the chart's own
        ''' sky-blue gradient shows through behind the pie.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As ChartArea
            Dim ctrl As New ChartArea()
            ctrl.BackColor = Color.Transparent
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BackSecondaryColor = Color.Transparent
            ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
            ctrl.Name = "Area1"
            ctrl.ShadowColor = Color.Transparent
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            ' Each of the four axes gets its own freshly built axis object before the 3D style is
            ' attached.
            Dim axisX As Axis = __BuildControl__control12()
            ctrl.AxisX = axisX
            Dim axisY As Axis = __BuildControl__control16()
            ctrl.AxisY = axisY
            Dim axisX2 As Axis = __BuildControl__control20()
            ctrl.AxisX2 = axisX2
            Dim axisY2 As Axis = __BuildControl__control23()
            ctrl.AxisY2 = axisY2
            Dim area3DStyle As ChartArea3DStyle = __BuildControl__control26()
            ctrl.Area3DStyle = area3DStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As ChartAreaCollection)
            Dim chartArea As ChartArea = __BuildControl__control11()
            __ctrl.Add(chartArea)
        End Sub

        ''' <summary>
        ''' Builds Chart2, the first chart in the report body, and keeps it in the page's Chart2
        ''' member so page code can fill its series. The rendered image is 860 by 287 pixels, the
        ''' same width as the DataList below it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlChart2() As Chart
            Dim ctrl As New Chart()
            ' Stored before configuration, so the member and the tree refer to the same chart
            ' object.
            Chart2 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Chart2"
            ctrl.BackColor = Color.LightSkyBlue
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BorderColor = Color.FromArgb(26, 59, 105)
            ' Stored through the attribute accessor as a plain name/value text pair in the
            ' control's attribute collection, not through a typed property.
            CType(ctrl, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
            ' Two different borders: BorderWidth is the 2-pixel border of the web control, while
            ' BorderlineWidth below is the line drawn inside the chart image, here 0.
            ctrl.BorderWidth = New Unit(2, UnitType.Pixel)
            ctrl.Height = New Unit(287, UnitType.Pixel)
            ctrl.Width = New Unit(860, UnitType.Pixel)
            ' The chart library expands #SEQ(300,3) into a rolling sequence number, so rendered
            ' images are written under ~/TempImages with at most 300 file names, each reused after
            ' 3 minutes. That folder must exist and be writable by the application.
            ctrl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
            ctrl.IsSoftShadows = False
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            ctrl.BorderlineWidth = 0
            ' Legends, border skin, titles, series and areas are filled in that order. The series
            ' names the area and the legend only by string, so those names must match whatever
            ' these calls add.
            __BuildControl__control3(ctrl.Legends)
            Dim chartBorderSkin As BorderSkin = __BuildControl__control5()
            ctrl.BorderSkin = chartBorderSkin
            __BuildControl__control6(ctrl.Titles)
            __BuildControl__control8(ctrl.Series)
            __BuildControl__control10(ctrl.ChartAreas)
            Return ctrl
        End Function

        ''' <summary>
        ''' Header label for the policy name column. No page member keeps it, because the header
        ''' template makes a new copy of it each time it is instantiated.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label5"
            ' Text comes from resource key PolicyName, read in the current UI culture.
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "PolicyName"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' First header cell, 48 percent of the 430-pixel table, about 206 pixels. The !important
        ''' top border is meant to win over any table rule from the stylesheet class.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 48%; border-top: 1px solid #666666 !important;")
            Dim parser As IParserAccessor = ctrl
            ' The whitespace literals only reproduce markup indentation. They render as text nodes
            ' inside the cell and carry no data.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control33()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Header label for the version column, text from key PolicyVersion.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label6"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "PolicyVersion"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Second header cell, 15 percent of 430 pixels, about 64 pixels. It matches the version
        ''' column of the item table below.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 15%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control35()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Header label for the client count column, text from key ClientNumber.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label7"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ClientNumber"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Third header cell, 37 percent, about 159 pixels. The three widths add to 100 percent (48
        ''' + 15 + 37), so the header row fills the table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 37%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control37()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the three cells in the left-to-right order that the item table uses: name, version,
        ''' count. Reordering here without changing the item template would put headers over the
        ''' wrong columns.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control31(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control32()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control34()
            __ctrl.Add(secondCell)
            Dim thirdCell As HtmlTableCell = __BuildControl__control36()
            __ctrl.Add(thirdCell)
        End Sub

        ''' <summary>
        ''' The single header row of PolicyDistribution1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control31(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control29(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control30()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Left header table of DataList3. With RepeatColumns 2, data items sit in two columns, so
        ''' the header holds two 430-pixel tables side by side that fill the list's 860-pixel width.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "PolicyDistribution1"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ' 430 pixels is half the 860-pixel list and chart width, so two of these header tables
            ' line up over both item columns.
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; border-top: 1px solid #666666 !important;")
            ' The light blue background sets the header row apart from the data rows, whose tables
            ' set no BgColor.
            ctrl.BgColor = "#7ec9f9"
            ctrl.Align = "left"
            __BuildControl__control29(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Header label for the name column of the right-hand table. Its ID Label8 differs from the
        ''' left table's Label5, so both stay unique within the header.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label8"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "PolicyName"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Name cell of the right header table, 48 percent. Unlike the left table's first cell, it
        ''' carries no top border of its own; the table's top border covers the row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 48%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control43()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label9"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "PolicyVersion"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Version cell of the right header table, 15 percent like its left-hand twin.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 15%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control45()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label20"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ClientNumber"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Count cell of the right header table, 37 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 37%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control47()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Cells in the same name, version, count order as the left header, so both halves of the
        ''' header read alike.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control41(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control42()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control44()
            __ctrl.Add(secondCell)
            Dim thirdCell As HtmlTableCell = __BuildControl__control46()
            __ctrl.Add(thirdCell)
        End Sub

        ''' <summary>
        ''' The one row of PolicyDistribution2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control41(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control40()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Right header table of DataList3. Unlike PolicyDistribution1, its style adds
        ''' table-layout: fixed, so column widths follow the cell percentages rather than the text
        ''' inside.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "PolicyDistribution2"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; table-layout: fixed; border-top: 1px solid #666666 !important;")
            ctrl.BgColor = "#7ec9f9"
            ctrl.Align = "left"
            __BuildControl__control39(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Header template body of DataList3. The list calls it through its CompiledTemplateBuilder
        ''' each time it creates its header, and adds both header tables to the header container in
        ''' left-to-right order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control27(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim firstTable As HtmlTable = __BuildControl__control28()
            parser.AddParsedSubObject(firstTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim secondTable As HtmlTable = __BuildControl__control38()
            parser.AddParsedSubObject(secondTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        End Sub

        ''' <summary>
        ''' Name label in each DataList3 item. The same ID appears in the other lists' item
        ''' templates. Each DataListItem is a naming container, so the IDs do not clash and the base
        ''' ItemDataBound handler can find this label within its own item.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NameLabel"
            ' Text is set only when the label data-binds, which happens when its item data-binds,
            ' so it stays empty until the list's DataBind runs.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control54
            Return ctrl
        End Function

        ''' <summary>
        ''' Sets the policy name from the current row. The cast needs the label to sit inside a
        ''' DataListItem, which holds because it is only built through the item template. ToString
        ''' is called on the evaluated value, so the PolicyName field must not evaluate to Nothing.
        ''' A database null arrives as DBNull and renders as an empty string.
        ''' </summary>
        Public Sub __DataBinding__control54(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
            target.Text = Convert.ToString(DataBinder.Eval(container.DataItem, "PolicyName").ToString(), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 48%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control54()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NumberLabel"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control56
            Return ctrl
        End Function

        ''' <summary>
        ''' Sets the version text through the page's Eval, which reads the data item on top of the
        ''' page's data-binding stack, here the DataListItem's row. Eval only works during data
        ''' binding; a Nothing value becomes an empty string through Convert.ToString.
        ''' </summary>
        Public Sub __DataBinding__control56(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
            target.Text = Convert.ToString(Eval("PolicyVersion"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Version cell of an item row, 15 percent wide to match the header's version column.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 15%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control56()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label3"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control58
            Return ctrl
        End Function

        ''' <summary>
        ''' Sets the client count text from field ClientNumber of the current row, in the current
        ''' culture's text form.
        ''' </summary>
        Public Sub __DataBinding__control58(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
            target.Text = Convert.ToString(Eval("ClientNumber"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Count cell of an item row, 37 percent, matching the header's third column.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control57() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 37%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control58()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Item cells in the same name, version, count order as both header tables. Keep the two
        ''' templates aligned if a column is added or moved.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control52(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control53()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control55()
            __ctrl.Add(secondCell)
            Dim thirdCell As HtmlTableCell = __BuildControl__control57()
            __ctrl.Add(thirdCell)
        End Sub

        ''' <summary>
        ''' The one row that each data item renders.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control52(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control50(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control51()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Table rendering one DataList3 item. The ID tab2 repeats in every item, which is fine
        ''' because each item is its own naming container. The word-break and word-wrap rules let
        ''' long policy names break inside the fixed 430-pixel layout instead of widening the
        ''' column.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "tab2"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "border-collapse: collapse;" & vbCrLf & "                        text-align: center; height: 45px; table-layout: fixed; word-break: break-all;" & vbCrLf & "                        word-wrap: break-word;")
            ctrl.Align = "left"
            __BuildControl__control50(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Item template body of DataList3. The list calls it once per data item and adds one tab2
        ''' table to that item's container.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control48(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim itemTable As HtmlTable = __BuildControl__control49()
            parser.AddParsedSubObject(itemTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        End Sub

        ''' <summary>
        ''' Footer style of DataList3: every font decoration is forced off. DataList3 is the only
        ''' list that sets a footer style.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control59(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Bold = False
            __ctrl.Font.Italic = False
            __ctrl.Font.Overline = False
            __ctrl.Font.Strikeout = False
            __ctrl.Font.Underline = False
        End Sub

        ''' <summary>
        ''' Header style of DataList3: the decorations are cleared and the header cell content is
        ''' centred both ways, so the pair of header tables sits in the middle of the header cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control60(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Bold = False
            __ctrl.Font.Italic = False
            __ctrl.Font.Overline = False
            __ctrl.Font.Strikeout = False
            __ctrl.Font.Underline = False
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.VerticalAlign = VerticalAlign.Middle
        End Sub

        ''' <summary>
        ''' Builds DataList3, the policy list under Chart2, and keeps it in the page's DataList3
        ''' member so page code can bind it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDataList3() As DataList
            Dim ctrl As New DataList()
            DataList3 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ' Header and item layouts are supplied as delegates to builder methods, so new header
            ' and item controls are made for each instantiation rather than shared.
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control27))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control48))
            ctrl.ID = "DataList3"
            ' Items fill two columns, vertically by default. With 5 rows, the left column gets
            ' items 1 to 3 and the right gets items 4 and 5, because 5 / 2 rounded up is 3 rows.
            ctrl.RepeatColumns = 2
            ctrl.BorderColor = Color.Black
            ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
            ctrl.CellPadding = 0
            ctrl.ForeColor = Color.Black
            ' Renders the header cell as a th element instead of td in the table layout.
            ctrl.UseAccessibleHeader = True
            ' 860 pixels, equal to the chart above and to two 430-pixel item tables side by side.
            ctrl.Width = New Unit(860, UnitType.Pixel)
            ctrl.CssClass = "reportTableTitleRight"
            __BuildControl__control59(ctrl.FooterStyle)
            __BuildControl__control60(ctrl.HeaderStyle)
            ' Removing before adding leaves exactly one subscription to the base class handler. On
            ' the fresh list just created, the removal has nothing to remove.
            RemoveHandler ctrl.ItemDataBound, AddressOf MyBase.DataList3_ItemDataBound
            AddHandler ctrl.ItemDataBound, AddressOf MyBase.DataList3_ItemDataBound
            Return ctrl
        End Function

        ''' <summary>
        ''' Legend of Chart3, identical in style to Chart2's. Its Name "Default" again matches the
        ''' Legend property of Chart3's own series.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As Legend
            Dim ctrl As New Legend()
            ctrl.BackColor = Color.Transparent
            ctrl.Font = New Font("Trebuchet MS", 8.0F, FontStyle.Bold)
            ctrl.IsEquallySpacedItems = True
            ctrl.IsTextAutoFit = False
            ctrl.Name = "Default"
            ctrl.Alignment = StringAlignment.Center
            ' Docked at the bottom and centred, like Chart2's legend, so both charts lay out the
            ' same way.
            ctrl.Docking = Docking.Bottom
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control61(ByVal __ctrl As LegendCollection)
            Dim chartLegend As Legend = __BuildControl__control62()
            __ctrl.Add(chartLegend)
        End Sub

        ''' <summary>
        ''' Border skin of Chart3, with only image alignment set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control63() As BorderSkin
            Dim ctrl As New BorderSkin()
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Return ctrl
        End Function

        ''' <summary>
        ''' Chart3's heading. Its text comes from resource key Chart2Title (Chart2 uses
        ''' Chart1Title), so editing resource values means following these keys rather than the
        ''' chart IDs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control65() As Title
            Dim ctrl As New Title()
            ctrl.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
            ctrl.ForeColor = Color.FromArgb(26, 59, 105)
            ctrl.Name = "Title1"
            ctrl.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            ctrl.ShadowOffset = 3
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "Chart2Title"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control64(ByVal __ctrl As TitleCollection)
            Dim chartTitle As Title = __BuildControl__control65()
            __ctrl.Add(chartTitle)
        End Sub

        ''' <summary>
        ''' Series of Chart3, configured exactly like Chart2's: a pie in area "Area1", value labels,
        ''' percentage legend texts. It starts with no points.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control67() As Series
            Dim ctrl As New Series()
            ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
            ctrl.ChartArea = "Area1"
            ctrl.ChartType = SeriesChartType.Pie
            ' Same 71 percent opaque blue as the other series, so the five pies share one base
            ' colour.
            ctrl.Color = Color.FromArgb(180, 65, 140, 240)
            ctrl.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, PieLineColor=ActiveBorder, CollectedLegendText=, CollectedLabel=Other, MinimumRelativePieSize=20"
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            ' Slices show their raw values (#VAL). The legend shows each slice's share of the
            ' total (#PERCENT).
            ctrl.Label = "#VAL"
            ctrl.Legend = "Default"
            ctrl.LegendText = "#PERCENT"
            ctrl.MarkerStyle = MarkerStyle.Circle
            ctrl.Name = "Series1"
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control66(ByVal __ctrl As SeriesCollection)
            Dim chartSeries As Series = __BuildControl__control67()
            __ctrl.Add(chartSeries)
        End Sub

        ''' <summary>
        ''' Disabled grid for Chart3's primary X axis, kept with the same grey line colour as the
        ''' other charts.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control71() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control72() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control73() As LabelStyle
            Dim ctrl As New LabelStyle()
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return ctrl
        End Function

        ''' <summary>
        ''' Primary X axis of Chart3, with a 25 percent opaque grey line, no grid, no ticks and a
        ''' bold 8.25-point label font.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control70() As Axis
            Dim ctrl As New Axis()
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim majorGrid As Grid = __BuildControl__control71()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control72()
            ctrl.MajorTickMark = majorTickMark
            Dim axisLabelStyle As LabelStyle = __BuildControl__control73()
            ctrl.LabelStyle = axisLabelStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control76() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control77() As LabelStyle
            Dim ctrl As New LabelStyle()
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return ctrl
        End Function

        ''' <summary>
        ''' Primary Y axis of Chart3, a copy of the X axis set-up built from its own grid, tick and
        ''' label objects.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control74() As Axis
            Dim ctrl As New Axis()
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim majorGrid As Grid = __BuildControl__control75()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control76()
            ctrl.MajorTickMark = majorTickMark
            Dim axisLabelStyle As LabelStyle = __BuildControl__control77()
            ctrl.LabelStyle = axisLabelStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control79() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control80() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Secondary X axis of Chart3, with grid and ticks off and defaults otherwise.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control78() As Axis
            Dim ctrl As New Axis()
            Dim majorGrid As Grid = __BuildControl__control79()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control80()
            ctrl.MajorTickMark = majorTickMark
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control82() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Secondary Y axis of Chart3, configured like the secondary X axis.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As Axis
            Dim ctrl As New Axis()
            Dim majorGrid As Grid = __BuildControl__control82()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control83()
            ctrl.MajorTickMark = majorTickMark
            Return ctrl
        End Function

        ''' <summary>
        ''' 3D view for Chart3, using the same 162-degree rotation and depth settings as the other
        ''' charts, so the pies are drawn alike.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As ChartArea3DStyle
            Dim ctrl As New ChartArea3DStyle()
            ctrl.IsRightAngleAxes = False
            ctrl.PointGapDepth = 900
            ctrl.Rotation = 162
            ctrl.WallWidth = 25
            ctrl.Enable3D = True
            Return ctrl
        End Function

        ''' <summary>
        ''' Plot area of Chart3. Its Name "Area1" repeats Chart2's, but the names are resolved
        ''' within each chart's own collections, so they do not clash.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control69() As ChartArea
            Dim ctrl As New ChartArea()
            ctrl.BackColor = Color.Transparent
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BackSecondaryColor = Color.Transparent
            ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
            ctrl.Name = "Area1"
            ctrl.ShadowColor = Color.Transparent
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Dim axisX As Axis = __BuildControl__control70()
            ctrl.AxisX = axisX
            Dim axisY As Axis = __BuildControl__control74()
            ctrl.AxisY = axisY
            Dim axisX2 As Axis = __BuildControl__control78()
            ctrl.AxisX2 = axisX2
            Dim axisY2 As Axis = __BuildControl__control81()
            ctrl.AxisY2 = axisY2
            Dim area3DStyle As ChartArea3DStyle = __BuildControl__control84()
            ctrl.Area3DStyle = area3DStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control68(ByVal __ctrl As ChartAreaCollection)
            Dim chartArea As ChartArea = __BuildControl__control69()
            __ctrl.Add(chartArea)
        End Sub

        ''' <summary>
        ''' Builds Chart3, the second chart of the body, and keeps it in the page's Chart3 member.
        ''' It is 860 pixels wide like the rest, but 297 pixels high instead of 287.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlChart3() As Chart
            Dim ctrl As New Chart()
            Chart3 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Chart3"
            ctrl.BackColor = Color.LightSkyBlue
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BorderColor = Color.FromArgb(26, 59, 105)
            CType(ctrl, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
            ctrl.BorderWidth = New Unit(2, UnitType.Pixel)
            ctrl.Height = New Unit(297, UnitType.Pixel)
            ' Shares the ~/TempImages #SEQ(300,3) scheme with the other four charts, so all five
            ' draw file names from the same rolling pattern.
            ctrl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
            ctrl.IsSoftShadows = False
            ctrl.Width = New Unit(860, UnitType.Pixel)
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            ctrl.BorderlineWidth = 0
            ' Adds legend, border skin, title, series and area in the same order as Chart2.
            __BuildControl__control61(ctrl.Legends)
            Dim chartBorderSkin As BorderSkin = __BuildControl__control63()
            ctrl.BorderSkin = chartBorderSkin
            __BuildControl__control64(ctrl.Titles)
            __BuildControl__control66(ctrl.Series)
            __BuildControl__control68(ctrl.ChartAreas)
            Return ctrl
        End Function

        ''' <summary>
        ''' Header label for the client status column of DataList2, text from key ClientStatus.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control91() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label11"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ClientStatus"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Status header cell, 40 percent of 430 pixels, 172 pixels.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control90() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control91()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control93() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label10"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ClientNumber"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Count header cell, 60 percent, 258 pixels. The two columns add to 100 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control92() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control93()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Two header cells, status then count, in the same order as the item table tab3.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control89(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control90()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control92()
            __ctrl.Add(secondCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control88() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control89(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control87(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control88()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Left header table of DataList2, with the same 430-pixel width, blue background and top
        ''' border as the first list's headers. Its style has no table-layout rule, so the columns
        ''' follow the browser's automatic layout.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "VersusTable1"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; border-top: 1px solid #666666 !important;")
            ctrl.BgColor = "#7ec9f9"
            ctrl.Align = "left"
            __BuildControl__control87(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Status header label of the right-hand table. Its ID Label12 keeps it distinct from
        ''' Label11 in the same header.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control99() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label12"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ClientStatus"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Status cell of the right header table, 40 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control98() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control99()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Count header label of the right table, text from key ClientNumber.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control101() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label21"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ClientNumber"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Count cell of the right header table, 60 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control100() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control101()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control97(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control98()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control100()
            __ctrl.Add(secondCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control96() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control97(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control95(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control96()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Right header table of DataList2, built the same as VersusTable1 so the two halves match.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control94() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "VersusTable2"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; border-top: 1px solid #666666 !important;")
            ctrl.BgColor = "#7ec9f9"
            ctrl.Align = "left"
            __BuildControl__control95(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Header template body of DataList2. It places VersusTable1 and VersusTable2 side by side
        ''' in the header container, one over each item column.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control85(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim firstTable As HtmlTable = __BuildControl__control86()
            parser.AddParsedSubObject(firstTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim secondTable As HtmlTable = __BuildControl__control94()
            parser.AddParsedSubObject(secondTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        End Sub

        ''' <summary>
        ''' Status name label in each DataList2 item. Its text is filled when the item data-binds.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control108() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label1"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control108
            Return ctrl
        End Function

        ''' <summary>
        ''' Sets the status text from field Name of the current row through the page's Eval. A
        ''' Nothing value becomes an empty string.
        ''' </summary>
        Public Sub __DataBinding__control108(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
            target.Text = Convert.ToString(Eval("Name"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Name cell of an item row, 40 percent, under the status header.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control107() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control108()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Count label in each DataList2 item, filled at data binding.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control110() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label2"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control110
            Return ctrl
        End Function

        ''' <summary>
        ''' Sets the count from field Number of the current row, as text in the current culture.
        ''' </summary>
        Public Sub __DataBinding__control110(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
            target.Text = Convert.ToString(Eval("Number"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Count cell of an item row, 60 percent, under the count header.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control109() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control110()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control106(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control107()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control109()
            __ctrl.Add(secondCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control105() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control106(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control104(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control105()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Table for one DataList2 item. Unlike the header tables, it sets no width, so its size
        ''' comes from its content, the list's table cell and the stylesheet class.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control103() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "tab3"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "border-collapse: collapse;" & vbCrLf & "                        text-align: center; height: 40px;")
            ctrl.Align = "left"
            __BuildControl__control104(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Item template body of DataList2. It is called once per data item and adds one tab3 table
        ''' to that item.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control102(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim itemTable As HtmlTable = __BuildControl__control103()
            parser.AddParsedSubObject(itemTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        End Sub

        ''' <summary>
        ''' Header style of DataList2: font decorations off, content centred. It has no footer
        ''' style, unlike DataList3.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control111(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Bold = False
            __ctrl.Font.Italic = False
            __ctrl.Font.Overline = False
            __ctrl.Font.Strikeout = False
            __ctrl.Font.Underline = False
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.VerticalAlign = VerticalAlign.Middle
        End Sub

        ''' <summary>
        ''' Builds DataList2, the client status list under Chart3, kept in the page's DataList2
        ''' member. It has two columns like DataList3, but no list width is set here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDataList2() As DataList
            Dim ctrl As New DataList()
            DataList2 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control85))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control102))
            ctrl.ID = "DataList2"
            ' Two columns filled top to bottom. For 3 rows the left column gets items 1 and 2 and
            ' the right column gets item 3.
            ctrl.RepeatColumns = 2
            ctrl.BorderColor = Color.Black
            ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
            ctrl.CellPadding = 0
            ctrl.ForeColor = Color.Black
            ctrl.UseAccessibleHeader = True
            ctrl.CssClass = "reportTableTitleRight"
            __BuildControl__control111(ctrl.HeaderStyle)
            ' Ensures a single subscription to the base class DataList2 handler, which runs after
            ' each item's own binding.
            RemoveHandler ctrl.ItemDataBound, AddressOf MyBase.DataList2_ItemDataBound
            AddHandler ctrl.ItemDataBound, AddressOf MyBase.DataList2_ItemDataBound
            Return ctrl
        End Function

        ''' <summary>
        ''' Legend of Chart_PMStatus, styled like the others, with Name "Default" for its series to
        ''' refer to.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control113() As Legend
            Dim ctrl As New Legend()
            ctrl.BackColor = Color.Transparent
            ctrl.Font = New Font("Trebuchet MS", 8.0F, FontStyle.Bold)
            ctrl.IsEquallySpacedItems = True
            ctrl.IsTextAutoFit = False
            ctrl.Name = "Default"
            ctrl.Alignment = StringAlignment.Center
            ctrl.Docking = Docking.Bottom
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control112(ByVal __ctrl As LegendCollection)
            Dim chartLegend As Legend = __BuildControl__control113()
            __ctrl.Add(chartLegend)
        End Sub

        ''' <summary>
        ''' Border skin for Chart_PMStatus, with only image alignment set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control114() As BorderSkin
            Dim ctrl As New BorderSkin()
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Return ctrl
        End Function

        ''' <summary>
        ''' Heading of Chart_PMStatus, text from resource key Chart3Title.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control116() As Title
            Dim ctrl As New Title()
            ctrl.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
            ctrl.ForeColor = Color.FromArgb(26, 59, 105)
            ctrl.Name = "Title1"
            ctrl.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            ctrl.ShadowOffset = 3
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "Chart3Title"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control115(ByVal __ctrl As TitleCollection)
            Dim chartTitle As Title = __BuildControl__control116()
            __ctrl.Add(chartTitle)
        End Sub

        ''' <summary>
        ''' Pie series of Chart_PMStatus. It has the same labels, colours and custom properties as
        ''' the other charts, and no points until page code adds them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control118() As Series
            Dim ctrl As New Series()
            ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
            ctrl.ChartArea = "Area1"
            ctrl.ChartType = SeriesChartType.Pie
            ctrl.Color = Color.FromArgb(180, 65, 140, 240)
            ctrl.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, PieLineColor=ActiveBorder, CollectedLegendText=, CollectedLabel=Other, MinimumRelativePieSize=20"
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            ctrl.Label = "#VAL"
            ctrl.Legend = "Default"
            ctrl.LegendText = "#PERCENT"
            ctrl.MarkerStyle = MarkerStyle.Circle
            ctrl.Name = "Series1"
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control117(ByVal __ctrl As SeriesCollection)
            Dim chartSeries As Series = __BuildControl__control118()
            __ctrl.Add(chartSeries)
        End Sub

        ''' <summary>
        ''' Disabled major grid for the primary X axis of Chart_PMStatus.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control122() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control123() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control124() As LabelStyle
            Dim ctrl As New LabelStyle()
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return ctrl
        End Function

        ''' <summary>
        ''' Primary X axis of Chart_PMStatus, with grey line, grid and ticks off, and bold labels.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control121() As Axis
            Dim ctrl As New Axis()
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim majorGrid As Grid = __BuildControl__control122()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control123()
            ctrl.MajorTickMark = majorTickMark
            Dim axisLabelStyle As LabelStyle = __BuildControl__control124()
            ctrl.LabelStyle = axisLabelStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control126() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control127() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control128() As LabelStyle
            Dim ctrl As New LabelStyle()
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return ctrl
        End Function

        ''' <summary>
        ''' Primary Y axis of Chart_PMStatus, the same set-up as its X axis.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control125() As Axis
            Dim ctrl As New Axis()
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim majorGrid As Grid = __BuildControl__control126()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control127()
            ctrl.MajorTickMark = majorTickMark
            Dim axisLabelStyle As LabelStyle = __BuildControl__control128()
            ctrl.LabelStyle = axisLabelStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control130() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control131() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Secondary X axis of Chart_PMStatus, with only grid and ticks disabled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control129() As Axis
            Dim ctrl As New Axis()
            Dim majorGrid As Grid = __BuildControl__control130()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control131()
            ctrl.MajorTickMark = majorTickMark
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control133() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control134() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Secondary Y axis of Chart_PMStatus, configured like the secondary X axis.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control132() As Axis
            Dim ctrl As New Axis()
            Dim majorGrid As Grid = __BuildControl__control133()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control134()
            ctrl.MajorTickMark = majorTickMark
            Return ctrl
        End Function

        ''' <summary>
        ''' 3D view for Chart_PMStatus, the same angles as the other four charts.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control135() As ChartArea3DStyle
            Dim ctrl As New ChartArea3DStyle()
            ctrl.IsRightAngleAxes = False
            ctrl.PointGapDepth = 900
            ctrl.Rotation = 162
            ctrl.WallWidth = 25
            ctrl.Enable3D = True
            Return ctrl
        End Function

        ''' <summary>
        ''' Plot area "Area1" of Chart_PMStatus, transparent so the chart's own gradient shows
        ''' through.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control120() As ChartArea
            Dim ctrl As New ChartArea()
            ctrl.BackColor = Color.Transparent
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BackSecondaryColor = Color.Transparent
            ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
            ctrl.Name = "Area1"
            ctrl.ShadowColor = Color.Transparent
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Dim axisX As Axis = __BuildControl__control121()
            ctrl.AxisX = axisX
            Dim axisY As Axis = __BuildControl__control125()
            ctrl.AxisY = axisY
            Dim axisX2 As Axis = __BuildControl__control129()
            ctrl.AxisX2 = axisX2
            Dim axisY2 As Axis = __BuildControl__control132()
            ctrl.AxisY2 = axisY2
            Dim area3DStyle As ChartArea3DStyle = __BuildControl__control135()
            ctrl.Area3DStyle = area3DStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control119(ByVal __ctrl As ChartAreaCollection)
            Dim chartArea As ChartArea = __BuildControl__control120()
            __ctrl.Add(chartArea)
        End Sub

        ''' <summary>
        ''' Builds Chart_PMStatus, 860 by 287 pixels, and keeps it in the page's Chart_PMStatus
        ''' member. It is placed inside the MBAMDiv block rather than directly in the body.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlChart_PMStatus() As Chart
            Dim ctrl As New Chart()
            Chart_PMStatus = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Chart_PMStatus"
            ctrl.BackColor = Color.LightSkyBlue
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BorderColor = Color.FromArgb(26, 59, 105)
            CType(ctrl, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
            ctrl.BorderWidth = New Unit(2, UnitType.Pixel)
            ctrl.Height = New Unit(287, UnitType.Pixel)
            ctrl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
            ctrl.IsSoftShadows = False
            ctrl.Width = New Unit(860, UnitType.Pixel)
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            ctrl.BorderlineWidth = 0
            ' Same build order as the other charts: legend, border skin, title, series, area.
            __BuildControl__control112(ctrl.Legends)
            Dim chartBorderSkin As BorderSkin = __BuildControl__control114()
            ctrl.BorderSkin = chartBorderSkin
            __BuildControl__control115(ctrl.Titles)
            __BuildControl__control117(ctrl.Series)
            __BuildControl__control119(ctrl.ChartAreas)
            Return ctrl
        End Function

        ''' <summary>
        ''' Module status header label, text from key ProtectionModuleStatus. In this list the
        ''' status column comes first and is the wider one.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control142() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label13"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ProtectionModuleStatus"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Status header cell, 60 percent of 430 pixels, 258 pixels.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control141() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control142()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Count header label of PMStatusTable1, text from key ClientNumber.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control144() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label14"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ClientNumber"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Count header cell, 40 percent, 172 pixels.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control143() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control144()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control140(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control141()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control143()
            __ctrl.Add(secondCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control139() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control140(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control138(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control139()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Left header table of DataList_PMStatus. It uses fixed table layout, so the 60/40 split
        ''' holds whatever the header text length.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control137() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "PMStatusTable1"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; table-layout: fixed; border-top: 1px solid #666666 !important;")
            ctrl.BgColor = "#7ec9f9"
            ctrl.Align = "left"
            __BuildControl__control138(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Status header label of the right header table, text from key ProtectionModuleStatus.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control150() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label15"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ProtectionModuleStatus"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Status cell of the right header table, 60 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control149() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control150()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Count label of the right header table, text from key ClientNumber.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control152() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label22"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ClientNumber"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Count cell of the right header table, 40 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control151() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control152()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control148(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control149()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control151()
            __ctrl.Add(secondCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control147() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control148(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control146(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control147()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Right header table of DataList_PMStatus, identical to the left one apart from its ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control145() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "PMStatusTable2"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; table-layout: fixed; border-top: 1px solid #666666 !important;")
            ctrl.BgColor = "#7ec9f9"
            ctrl.Align = "left"
            __BuildControl__control146(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Header template body of DataList_PMStatus. It places the two header tables side by side,
        ''' one per item column.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control136(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim firstTable As HtmlTable = __BuildControl__control137()
            parser.AddParsedSubObject(firstTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim secondTable As HtmlTable = __BuildControl__control145()
            parser.AddParsedSubObject(secondTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        End Sub

        ''' <summary>
        ''' Module name label of a DataList_PMStatus item, with a fixed 14-pixel height. Its text is
        ''' set at data binding.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control159() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NameLabel"
            ctrl.Height = New Unit(14, UnitType.Pixel)
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control159
            Return ctrl
        End Function

        ''' <summary>
        ''' Reads field Name from the item's data object. ToString runs on the evaluated value, so a
        ''' Nothing field would fail there, while a database null gives an empty string.
        ''' </summary>
        Public Sub __DataBinding__control159(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
            target.Text = Convert.ToString(DataBinder.Eval(container.DataItem, "Name").ToString(), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control158() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control159()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Count label of a DataList_PMStatus item, filled at data binding.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control161() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label3"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control161
            Return ctrl
        End Function

        ''' <summary>
        ''' Sets the count from field Number through the page's Eval. A Nothing value becomes an
        ''' empty string.
        ''' </summary>
        Public Sub __DataBinding__control161(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
            target.Text = Convert.ToString(Eval("Number"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Count cell of an item row, 40 percent, under the count header.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control160() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control161()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control157(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control158()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control160()
            __ctrl.Add(secondCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control156() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control157(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control155(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control156()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Item table of DataList_PMStatus: 430 pixels with fixed layout, the same width as each
        ''' header table, so the item columns sit under the header columns.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control154() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "tabPMS"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "border-collapse: collapse;" & vbCrLf & "                        text-align: center; height: 40px; table-layout: fixed;")
            ctrl.Align = "left"
            __BuildControl__control155(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Item template body of DataList_PMStatus. It is called once per data item and adds one
        ''' tabPMS table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control153(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim itemTable As HtmlTable = __BuildControl__control154()
            parser.AddParsedSubObject(itemTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        End Sub

        ''' <summary>
        ''' Header style of DataList_PMStatus: decorations cleared, content centred.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control162(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Bold = False
            __ctrl.Font.Italic = False
            __ctrl.Font.Overline = False
            __ctrl.Font.Strikeout = False
            __ctrl.Font.Underline = False
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.VerticalAlign = VerticalAlign.Middle
        End Sub

        ''' <summary>
        ''' Builds DataList_PMStatus, kept in the page's member of that name, with the same
        ''' two-column layout as the other lists.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDataList_PMStatus() As DataList
            Dim ctrl As New DataList()
            DataList_PMStatus = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control136))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control153))
            ctrl.ID = "DataList_PMStatus"
            ctrl.RepeatColumns = 2
            ctrl.BorderColor = Color.Black
            ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
            ctrl.CellPadding = 0
            ctrl.ForeColor = Color.Black
            ctrl.UseAccessibleHeader = True
            ctrl.CssClass = "reportTableTitleRight"
            __BuildControl__control162(ctrl.HeaderStyle)
            ' Ensures exactly one subscription to the base class handler for this list.
            RemoveHandler ctrl.ItemDataBound, AddressOf MyBase.DataList_PMStatus_ItemDataBound
            AddHandler ctrl.ItemDataBound, AddressOf MyBase.DataList_PMStatus_ItemDataBound
            Return ctrl
        End Function

        ''' <summary>
        ''' Server-side div that wraps Chart_PMStatus and DataList_PMStatus. It is kept in the
        ''' page's MBAMDiv member, which gives page code one handle over the chart and list inside
        ''' it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMBAMDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            MBAMDiv = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "MBAMDiv"
            Dim parser As IParserAccessor = ctrl
            ' Plain HTML text, not server controls: it opens a left-aligned inner div around the
            ' chart. The closing tag comes in the next literal.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
            Dim statusChart As Chart = __BuildControlChart_PMStatus()
            parser.AddParsedSubObject(statusChart)
            ' Closes the chart's div and opens the div that holds the list. The same HTML pattern
            ' is used for every chart and list pair in the body.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div align=""left"" style=""text-align: left"">" & vbCrLf & "            "))
            Dim statusList As DataList = __BuildControlDataList_PMStatus()
            parser.AddParsedSubObject(statusList)
            ' Two line breaks after the list separate this block from the next, then the inner div
            ' closes.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Legend of Chart1, styled like the others, with Name "Default".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control164() As Legend
            Dim ctrl As New Legend()
            ctrl.BackColor = Color.Transparent
            ctrl.Font = New Font("Trebuchet MS", 8.0F, FontStyle.Bold)
            ctrl.IsEquallySpacedItems = True
            ctrl.IsTextAutoFit = False
            ctrl.Name = "Default"
            ctrl.Alignment = StringAlignment.Center
            ctrl.Docking = Docking.Bottom
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control163(ByVal __ctrl As LegendCollection)
            Dim chartLegend As Legend = __BuildControl__control164()
            __ctrl.Add(chartLegend)
        End Sub

        ''' <summary>
        ''' Border skin of Chart1, with only image alignment set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control165() As BorderSkin
            Dim ctrl As New BorderSkin()
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Return ctrl
        End Function

        ''' <summary>
        ''' Heading of Chart1, text from resource key Chart5Title. The chart ID and the resource key
        ''' number do not correspond.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control167() As Title
            Dim ctrl As New Title()
            ctrl.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
            ctrl.ForeColor = Color.FromArgb(26, 59, 105)
            ctrl.Name = "Title1"
            ctrl.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            ctrl.ShadowOffset = 3
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "Chart5Title"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control166(ByVal __ctrl As TitleCollection)
            Dim chartTitle As Title = __BuildControl__control167()
            __ctrl.Add(chartTitle)
        End Sub

        ''' <summary>
        ''' Pie series of Chart1, the same configuration as every other series in the page.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control169() As Series
            Dim ctrl As New Series()
            ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
            ctrl.ChartArea = "Area1"
            ctrl.ChartType = SeriesChartType.Pie
            ctrl.Color = Color.FromArgb(180, 65, 140, 240)
            ctrl.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, PieLineColor=ActiveBorder, CollectedLegendText=, CollectedLabel=Other, MinimumRelativePieSize=20"
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            ctrl.Label = "#VAL"
            ctrl.Legend = "Default"
            ctrl.LegendText = "#PERCENT"
            ctrl.MarkerStyle = MarkerStyle.Circle
            ctrl.Name = "Series1"
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control168(ByVal __ctrl As SeriesCollection)
            Dim chartSeries As Series = __BuildControl__control169()
            __ctrl.Add(chartSeries)
        End Sub

        ''' <summary>
        ''' Disabled major grid for Chart1's primary X axis.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control173() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control174() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control175() As LabelStyle
            Dim ctrl As New LabelStyle()
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return ctrl
        End Function

        ''' <summary>
        ''' Primary X axis of Chart1, styled like the other charts' primary axes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control172() As Axis
            Dim ctrl As New Axis()
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim majorGrid As Grid = __BuildControl__control173()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control174()
            ctrl.MajorTickMark = majorTickMark
            Dim axisLabelStyle As LabelStyle = __BuildControl__control175()
            ctrl.LabelStyle = axisLabelStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control177() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control178() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control179() As LabelStyle
            Dim ctrl As New LabelStyle()
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return ctrl
        End Function

        ''' <summary>
        ''' Primary Y axis of Chart1, the same set-up as its X axis.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control176() As Axis
            Dim ctrl As New Axis()
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim majorGrid As Grid = __BuildControl__control177()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control178()
            ctrl.MajorTickMark = majorTickMark
            Dim axisLabelStyle As LabelStyle = __BuildControl__control179()
            ctrl.LabelStyle = axisLabelStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control181() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control182() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Secondary X axis of Chart1, with grid and ticks disabled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control180() As Axis
            Dim ctrl As New Axis()
            Dim majorGrid As Grid = __BuildControl__control181()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control182()
            ctrl.MajorTickMark = majorTickMark
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control184() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control185() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Secondary Y axis of Chart1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control183() As Axis
            Dim ctrl As New Axis()
            Dim majorGrid As Grid = __BuildControl__control184()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control185()
            ctrl.MajorTickMark = majorTickMark
            Return ctrl
        End Function

        ''' <summary>
        ''' 3D view of Chart1, the same angles and depths as the other charts.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control186() As ChartArea3DStyle
            Dim ctrl As New ChartArea3DStyle()
            ctrl.IsRightAngleAxes = False
            ctrl.PointGapDepth = 900
            ctrl.Rotation = 162
            ctrl.WallWidth = 25
            ctrl.Enable3D = True
            Return ctrl
        End Function

        ''' <summary>
        ''' Plot area "Area1" of Chart1, the name its series refers to.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control171() As ChartArea
            Dim ctrl As New ChartArea()
            ctrl.BackColor = Color.Transparent
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BackSecondaryColor = Color.Transparent
            ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
            ctrl.Name = "Area1"
            ctrl.ShadowColor = Color.Transparent
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Dim axisX As Axis = __BuildControl__control172()
            ctrl.AxisX = axisX
            Dim axisY As Axis = __BuildControl__control176()
            ctrl.AxisY = axisY
            Dim axisX2 As Axis = __BuildControl__control180()
            ctrl.AxisX2 = axisX2
            Dim axisY2 As Axis = __BuildControl__control183()
            ctrl.AxisY2 = axisY2
            Dim area3DStyle As ChartArea3DStyle = __BuildControl__control186()
            ctrl.Area3DStyle = area3DStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control170(ByVal __ctrl As ChartAreaCollection)
            Dim chartArea As ChartArea = __BuildControl__control171()
            __ctrl.Add(chartArea)
        End Sub

        ''' <summary>
        ''' Builds Chart1, 860 by 287 pixels, kept in the page's Chart1 member and placed inside the
        ''' MBAEDiv block.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlChart1() As Chart
            Dim ctrl As New Chart()
            Chart1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Chart1"
            ctrl.BackColor = Color.LightSkyBlue
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BorderColor = Color.FromArgb(26, 59, 105)
            CType(ctrl, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
            ctrl.BorderWidth = New Unit(2, UnitType.Pixel)
            ctrl.Height = New Unit(287, UnitType.Pixel)
            ctrl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
            ctrl.IsSoftShadows = False
            ctrl.Width = New Unit(860, UnitType.Pixel)
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            ctrl.BorderlineWidth = 0
            ' Legend, border skin, title, series and area, added in the shared order.
            __BuildControl__control163(ctrl.Legends)
            Dim chartBorderSkin As BorderSkin = __BuildControl__control165()
            ctrl.BorderSkin = chartBorderSkin
            __BuildControl__control166(ctrl.Titles)
            __BuildControl__control168(ctrl.Series)
            __BuildControl__control170(ctrl.ChartAreas)
            Return ctrl
        End Function

        ''' <summary>
        ''' Status header label for DataList1. Its ID Label13 is the same as in DataList_PMStatus's
        ''' header; each header item is a separate naming container, so the duplicate IDs do not
        ''' collide.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control193() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label13"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ProtectionModuleStatus"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Status header cell of DataList1, 60 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control192() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control193()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Count header label for DataList1, text from key ClientNumber.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control195() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label14"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ClientNumber"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Count header cell, 40 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control194() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control195()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control191(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control192()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control194()
            __ctrl.Add(secondCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control190() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control191(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control189(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control190()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Left header table of DataList1. It reuses the ID PMStatusTable1, which is unique only
        ''' within this list's header container.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control188() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "PMStatusTable1"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; table-layout: fixed; border-top: 1px solid #666666 !important;")
            ctrl.BgColor = "#7ec9f9"
            ctrl.Align = "left"
            __BuildControl__control189(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Status header label of DataList1's right header table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control201() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label15"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ProtectionModuleStatus"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Status cell of the right header table, 60 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control200() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control201()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Count header label of the right header table, key ClientNumber.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control203() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label22"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ClientNumber"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Count cell of the right header table, 40 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control202() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control203()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control199(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control200()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control202()
            __ctrl.Add(secondCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control198() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control199(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control197(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control198()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Right header table of DataList1, again reusing the ID PMStatusTable2 within its own
        ''' header.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control196() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "PMStatusTable2"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; table-layout: fixed; border-top: 1px solid #666666 !important;")
            ctrl.BgColor = "#7ec9f9"
            ctrl.Align = "left"
            __BuildControl__control197(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Header template body of DataList1. It places both header tables side by side, in the
        ''' same layout as DataList_PMStatus.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control187(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim firstTable As HtmlTable = __BuildControl__control188()
            parser.AddParsedSubObject(firstTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim secondTable As HtmlTable = __BuildControl__control196()
            parser.AddParsedSubObject(secondTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        End Sub

        ''' <summary>
        ''' Name label of a DataList1 item, 14 pixels high like its DataList_PMStatus twin. Text is
        ''' set at data binding.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control210() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NameLabel"
            ctrl.Height = New Unit(14, UnitType.Pixel)
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control210
            Return ctrl
        End Function

        ''' <summary>
        ''' Reads field Name from the item's data object with ToString, so the field must not
        ''' evaluate to Nothing.
        ''' </summary>
        Public Sub __DataBinding__control210(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
            target.Text = Convert.ToString(DataBinder.Eval(container.DataItem, "Name").ToString(), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control209() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control210()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Count label of a DataList1 item.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control212() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label3"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control212
            Return ctrl
        End Function

        ''' <summary>
        ''' Sets the count from field Number through the page's Eval. A Nothing value gives an empty
        ''' string.
        ''' </summary>
        Public Sub __DataBinding__control212(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
            target.Text = Convert.ToString(Eval("Number"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Count cell, 40 percent, under the count header.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control211() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control212()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control208(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control209()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control211()
            __ctrl.Add(secondCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control207() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control208(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control206(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control207()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Item table of DataList1, 430 pixels with fixed layout, the same as each header table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control205() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "tabPMS"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "border-collapse: collapse;" & vbCrLf & "                        text-align: center; height: 40px; table-layout: fixed;")
            ctrl.Align = "left"
            __BuildControl__control206(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Item template body of DataList1. It is called once per data item.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control204(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim itemTable As HtmlTable = __BuildControl__control205()
            parser.AddParsedSubObject(itemTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        End Sub

        ''' <summary>
        ''' Header style of DataList1: decorations off, content centred.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control213(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Bold = False
            __ctrl.Font.Italic = False
            __ctrl.Font.Overline = False
            __ctrl.Font.Strikeout = False
            __ctrl.Font.Underline = False
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.VerticalAlign = VerticalAlign.Middle
        End Sub

        ''' <summary>
        ''' Builds DataList1, kept in the page's DataList1 member, with the same two-column layout
        ''' as the other lists.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDataList1() As DataList
            Dim ctrl As New DataList()
            DataList1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control187))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control204))
            ctrl.ID = "DataList1"
            ctrl.RepeatColumns = 2
            ctrl.BorderColor = Color.Black
            ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
            ctrl.CellPadding = 0
            ctrl.ForeColor = Color.Black
            ctrl.UseAccessibleHeader = True
            ctrl.CssClass = "reportTableTitleRight"
            __BuildControl__control213(ctrl.HeaderStyle)
            ' DataList1 is wired to the same base handler as DataList_PMStatus,
            ' DataList_PMStatus_ItemDataBound. That handler therefore receives items from both
            ' lists and can tell them apart only through the sender.
            RemoveHandler ctrl.ItemDataBound, AddressOf MyBase.DataList_PMStatus_ItemDataBound
            AddHandler ctrl.ItemDataBound, AddressOf MyBase.DataList_PMStatus_ItemDataBound
            Return ctrl
        End Function

        ''' <summary>
        ''' Server-side div wrapping Chart1 and DataList1, kept in the page's MBAEDiv member. It
        ''' uses the same inner HTML pattern as MBAMDiv.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMBAEDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            MBAEDiv = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "MBAEDiv"
            Dim parser As IParserAccessor = ctrl
            ' Opens the inner div around Chart1.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
            Dim moduleChart As Chart = __BuildControlChart1()
            parser.AddParsedSubObject(moduleChart)
            ' Closes the chart's div and opens the list's div.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div align=""left"" style=""text-align: left"">" & vbCrLf & "            "))
            Dim moduleList As DataList = __BuildControlDataList1()
            parser.AddParsedSubObject(moduleList)
            ' Two line breaks, then the inner div closes after DataList1.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Legend of Chart_groupclients, styled like the others, with Name "Default".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control215() As Legend
            Dim ctrl As New Legend()
            ctrl.BackColor = Color.Transparent
            ctrl.Font = New Font("Trebuchet MS", 8.0F, FontStyle.Bold)
            ctrl.IsEquallySpacedItems = True
            ctrl.IsTextAutoFit = False
            ctrl.Name = "Default"
            ctrl.Alignment = StringAlignment.Center
            ctrl.Docking = Docking.Bottom
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control214(ByVal __ctrl As LegendCollection)
            Dim chartLegend As Legend = __BuildControl__control215()
            __ctrl.Add(chartLegend)
        End Sub

        ''' <summary>
        ''' Border skin of Chart_groupclients, with only image alignment set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control216() As BorderSkin
            Dim ctrl As New BorderSkin()
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Return ctrl
        End Function

        ''' <summary>
        ''' Heading of Chart_groupclients, text from resource key Chart4Title.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control218() As Title
            Dim ctrl As New Title()
            ctrl.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
            ctrl.ForeColor = Color.FromArgb(26, 59, 105)
            ctrl.Name = "Title1"
            ctrl.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            ctrl.ShadowOffset = 3
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "Chart4Title"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control217(ByVal __ctrl As TitleCollection)
            Dim chartTitle As Title = __BuildControl__control218()
            __ctrl.Add(chartTitle)
        End Sub

        ''' <summary>
        ''' Pie series of Chart_groupclients, with the same labels, colours and custom properties as
        ''' the other charts.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control220() As Series
            Dim ctrl As New Series()
            ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
            ctrl.ChartArea = "Area1"
            ctrl.ChartType = SeriesChartType.Pie
            ctrl.Color = Color.FromArgb(180, 65, 140, 240)
            ctrl.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, PieLineColor=ActiveBorder, CollectedLegendText=, CollectedLabel=Other, MinimumRelativePieSize=20"
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            ctrl.Label = "#VAL"
            ctrl.Legend = "Default"
            ctrl.LegendText = "#PERCENT"
            ctrl.MarkerStyle = MarkerStyle.Circle
            ctrl.Name = "Series1"
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control219(ByVal __ctrl As SeriesCollection)
            Dim chartSeries As Series = __BuildControl__control220()
            __ctrl.Add(chartSeries)
        End Sub

        ''' <summary>
        ''' Disabled major grid for Chart_groupclients' primary X axis.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control224() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control225() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control226() As LabelStyle
            Dim ctrl As New LabelStyle()
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return ctrl
        End Function

        ''' <summary>
        ''' Primary X axis of Chart_groupclients, styled like the others.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control223() As Axis
            Dim ctrl As New Axis()
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim majorGrid As Grid = __BuildControl__control224()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control225()
            ctrl.MajorTickMark = majorTickMark
            Dim axisLabelStyle As LabelStyle = __BuildControl__control226()
            ctrl.LabelStyle = axisLabelStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control228() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control229() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control230() As LabelStyle
            Dim ctrl As New LabelStyle()
            ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return ctrl
        End Function

        ''' <summary>
        ''' Primary Y axis of Chart_groupclients.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control227() As Axis
            Dim ctrl As New Axis()
            ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim majorGrid As Grid = __BuildControl__control228()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control229()
            ctrl.MajorTickMark = majorTickMark
            Dim axisLabelStyle As LabelStyle = __BuildControl__control230()
            ctrl.LabelStyle = axisLabelStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control232() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control233() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Secondary X axis of Chart_groupclients, with grid and ticks disabled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control231() As Axis
            Dim ctrl As New Axis()
            Dim majorGrid As Grid = __BuildControl__control232()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control233()
            ctrl.MajorTickMark = majorTickMark
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control235() As Grid
            Dim ctrl As New Grid()
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control236() As TickMark
            Dim ctrl As New TickMark()
            ctrl.Enabled = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Secondary Y axis of Chart_groupclients.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control234() As Axis
            Dim ctrl As New Axis()
            Dim majorGrid As Grid = __BuildControl__control235()
            ctrl.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control236()
            ctrl.MajorTickMark = majorTickMark
            Return ctrl
        End Function

        ''' <summary>
        ''' 3D view of Chart_groupclients, the same angles as the rest.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control237() As ChartArea3DStyle
            Dim ctrl As New ChartArea3DStyle()
            ctrl.IsRightAngleAxes = False
            ctrl.PointGapDepth = 900
            ctrl.Rotation = 162
            ctrl.WallWidth = 25
            ctrl.Enable3D = True
            Return ctrl
        End Function

        ''' <summary>
        ''' Plot area "Area1" of Chart_groupclients.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control222() As ChartArea
            Dim ctrl As New ChartArea()
            ctrl.BackColor = Color.Transparent
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BackSecondaryColor = Color.Transparent
            ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
            ctrl.Name = "Area1"
            ctrl.ShadowColor = Color.Transparent
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            Dim axisX As Axis = __BuildControl__control223()
            ctrl.AxisX = axisX
            Dim axisY As Axis = __BuildControl__control227()
            ctrl.AxisY = axisY
            Dim axisX2 As Axis = __BuildControl__control231()
            ctrl.AxisX2 = axisX2
            Dim axisY2 As Axis = __BuildControl__control234()
            ctrl.AxisY2 = axisY2
            Dim area3DStyle As ChartArea3DStyle = __BuildControl__control237()
            ctrl.Area3DStyle = area3DStyle
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control221(ByVal __ctrl As ChartAreaCollection)
            Dim chartArea As ChartArea = __BuildControl__control222()
            __ctrl.Add(chartArea)
        End Sub

        ''' <summary>
        ''' Builds Chart_groupclients, the last chart of the body, 860 by 287 pixels, kept in the
        ''' page's member of that name.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlChart_groupclients() As Chart
            Dim ctrl As New Chart()
            Chart_groupclients = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Chart_groupclients"
            ctrl.BackColor = Color.LightSkyBlue
            ctrl.BackGradientStyle = GradientStyle.TopBottom
            ctrl.BorderColor = Color.FromArgb(26, 59, 105)
            CType(ctrl, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
            ctrl.BorderWidth = New Unit(2, UnitType.Pixel)
            ctrl.Height = New Unit(287, UnitType.Pixel)
            ctrl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
            ctrl.IsSoftShadows = False
            ctrl.Width = New Unit(860, UnitType.Pixel)
            ctrl.BackImageAlignment = ChartImageAlignmentStyle.Center
            ctrl.BorderlineWidth = 0
            ' Legend, border skin, title, series and area, in the shared order.
            __BuildControl__control214(ctrl.Legends)
            Dim chartBorderSkin As BorderSkin = __BuildControl__control216()
            ctrl.BorderSkin = chartBorderSkin
            __BuildControl__control217(ctrl.Titles)
            __BuildControl__control219(ctrl.Series)
            __BuildControl__control221(ctrl.ChartAreas)
            Return ctrl
        End Function

        ''' <summary>
        ''' Group path header label, text from key GroupPath. In this list the path column comes
        ''' first at 60 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control244() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label18"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "GroupPath"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Path header cell, 60 percent of 430 pixels, 258 pixels.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control243() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control244()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Count header label, text from key ClientNumber.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control246() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label16"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ClientNumber"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Count header cell, 40 percent, 172 pixels.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control245() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control246()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control242(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control243()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control245()
            __ctrl.Add(secondCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control241() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control242(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control240(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control241()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Left header table of DataList_groupclients. The ID is used exactly as spelled, so any
        ''' lookup by ID must use the same spelling.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control239() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "GoupClientsTable1"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; table-layout: fixed; border-top: 1px solid #666666 !important;")
            ctrl.BgColor = "#7ec9f9"
            ctrl.Align = "left"
            __BuildControl__control240(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Group path label of the right header table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control252() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label17"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "GroupPath"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Path cell of the right header table, 60 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control251() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control252()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Count label of the right header table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control254() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label19"
            ctrl.Text = Convert.ToString(GetGlobalResourceObject("PolicyDeploymentReport.aspx", "ClientNumber"), CultureInfo.CurrentCulture)
            Return ctrl
        End Function

        ''' <summary>
        ''' Count cell of the right header table, 40 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control253() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control254()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control250(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control251()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control253()
            __ctrl.Add(secondCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control249() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control250(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control248(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control249()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Right header table of DataList_groupclients, identical to the left one apart from its
        ''' ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control247() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "GoupClientsTable2"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; table-layout: fixed; border-top: 1px solid #666666 !important;")
            ctrl.BgColor = "#7ec9f9"
            ctrl.Align = "left"
            __BuildControl__control248(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Header template body of DataList_groupclients. It places the two header tables side by
        ''' side.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control238(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim firstTable As HtmlTable = __BuildControl__control239()
            parser.AddParsedSubObject(firstTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim secondTable As HtmlTable = __BuildControl__control247()
            parser.AddParsedSubObject(secondTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        End Sub

        ''' <summary>
        ''' Group name label of a DataList_groupclients item, filled at data binding.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control261() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NameLabel"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control261
            Return ctrl
        End Function

        ''' <summary>
        ''' Reads field Name with ToString, so the field must not evaluate to Nothing. A database
        ''' null gives an empty string.
        ''' </summary>
        Public Sub __DataBinding__control261(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
            target.Text = Convert.ToString(DataBinder.Eval(container.DataItem, "Name").ToString(), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control260() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control261()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Count label of a DataList_groupclients item.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control263() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label3"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control263
            Return ctrl
        End Function

        ''' <summary>
        ''' Reads field Number from the item's data object with ToString. As with the name, a
        ''' Nothing field cannot be converted this way.
        ''' </summary>
        Public Sub __DataBinding__control263(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
            target.Text = Convert.ToString(DataBinder.Eval(container.DataItem, "Number").ToString(), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Count cell, 40 percent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control262() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim cellLabel As Label = __BuildControl__control263()
            parser.AddParsedSubObject(cellLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control259(ByVal __ctrl As HtmlTableCellCollection)
            Dim firstCell As HtmlTableCell = __BuildControl__control260()
            __ctrl.Add(firstCell)
            Dim secondCell As HtmlTableCell = __BuildControl__control262()
            __ctrl.Add(secondCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control258() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control259(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control257(ByVal __ctrl As HtmlTableRowCollection)
            Dim row As HtmlTableRow = __BuildControl__control258()
            __ctrl.Add(row)
        End Sub

        ''' <summary>
        ''' Item table of DataList_groupclients. Fixed layout and word-break keep long group paths
        ''' inside the 430-pixel width by breaking them at any character. It sets no Align
        ''' attribute, unlike the other item tables.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control256() As HtmlTable
            Dim ctrl As New HtmlTable()
            ctrl.TemplateControl = Me
            ctrl.ID = "tabgroupclient"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
            ctrl.Width = "430px"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "border-collapse: collapse; text-align: center; height: 40px; table-layout: fixed;" & vbCrLf & "                        word-break: break-all; word-wrap: break-word;")
            __BuildControl__control257(ctrl.Rows)
            Return ctrl
        End Function

        ''' <summary>
        ''' Item template body of DataList_groupclients. Unlike the other lists, it wraps the item
        ''' table in an anchor element with class settabgroupclientheight, so the stylesheet can
        ''' target that wrapper.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control255(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            ' Opens the anchor as literal HTML. It has no href, and the closing tag is written by
            ' the second literal below.
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                <a class=""settabgroupclientheight"">                        " & vbCrLf & "                    "))
            Dim itemTable As HtmlTable = __BuildControl__control256()
            parser.AddParsedSubObject(itemTable)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </a>                     " & vbCrLf & "                "))
        End Sub

        ''' <summary>
        ''' Header style of DataList_groupclients: decorations off, content centred.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control264(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Bold = False
            __ctrl.Font.Italic = False
            __ctrl.Font.Overline = False
            __ctrl.Font.Strikeout = False
            __ctrl.Font.Underline = False
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.VerticalAlign = VerticalAlign.Middle
        End Sub

        ''' <summary>
        ''' Builds DataList_groupclients, the last list of the body, 860 pixels wide in two columns,
        ''' kept in the page's member of that name.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDataList_groupclients() As DataList
            Dim ctrl As New DataList()
            DataList_groupclients = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control238))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control255))
            ctrl.ID = "DataList_groupclients"
            ctrl.RepeatColumns = 2
            ctrl.Width = New Unit(860, UnitType.Pixel)
            ctrl.BorderColor = Color.Black
            ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
            ctrl.CellPadding = 0
            ctrl.ForeColor = Color.Black
            ctrl.UseAccessibleHeader = True
            ctrl.CssClass = "reportTableTitleRight"
            __BuildControl__control264(ctrl.HeaderStyle)
            ' Ensures a single subscription to the base class group clients handler.
            RemoveHandler ctrl.ItemDataBound, AddressOf MyBase.DataList_groupclients_ItemDataBound
            AddHandler ctrl.ItemDataBound, AddressOf MyBase.DataList_groupclients_ItemDataBound
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the ContentReportView placeholder in top-to-bottom order: Chart2 and DataList3,
        ''' Chart3 and DataList2, the MBAMDiv block, the MBAEDiv block, then Chart_groupclients and
        ''' DataList_groupclients. Each chart builder runs before its list builder, so the page
        ''' members are set in that order too.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlContent3(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            ' The literal text begins with a body tag, written verbatim into the placeholder's
            ' output, followed by the opening of the first chart's div.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <body>" & vbCrLf & "        <div style=""text-align: left;"" align=""left"">" & vbCrLf & "            "))
            Dim policyChart As Chart = __BuildControlChart2()
            parser.AddParsedSubObject(policyChart)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div align=""left"" style=""text-align: left"">" & vbCrLf & "            "))
            Dim policyList As DataList = __BuildControlDataList3()
            parser.AddParsedSubObject(policyList)
            ' Between the policy list and the client status chart: line breaks, close the list
            ' div, open the next chart's div.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
            Dim clientStatusChart As Chart = __BuildControlChart3()
            parser.AddParsedSubObject(clientStatusChart)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div align=""left"" style=""text-align: left"">" & vbCrLf & "            "))
            Dim clientStatusList As DataList = __BuildControlDataList2()
            parser.AddParsedSubObject(clientStatusList)
            ' Closes the client status list's div before the two server-side div blocks.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "        "))
            Dim firstModuleDiv As HtmlGenericControl = __BuildControlMBAMDiv()
            parser.AddParsedSubObject(firstModuleDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim secondModuleDiv As HtmlGenericControl = __BuildControlMBAEDiv()
            parser.AddParsedSubObject(secondModuleDiv)
            ' Opens the div for the group clients chart after both module blocks.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
            Dim groupClientsChart As Chart = __BuildControlChart_groupclients()
            parser.AddParsedSubObject(groupClientsChart)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div align=""left"" style=""text-align: left"">" & vbCrLf & "            "))
            Dim groupClientsList As DataList = __BuildControlDataList_groupclients()
            parser.AddParsedSubObject(groupClientsList)
            ' The closing markup after the last list is a 1000-character slice of the page's
            ' string resource, starting at offset 0, emitted as literal text. It needs
            ' SetStringResourcePointer to have run in FrameworkInitialize before this template is
            ' instantiated.
            parser.AddParsedSubObject(MyBase.CreateResourceBasedLiteralControl(0, 1000, True))
        End Sub

        ''' <summary>
        ''' Sets the page-level properties, registers the three content templates and adds the
        ''' page's own whitespace children. The templates only store delegates; their builders run
        ''' later, when the master page instantiates each placeholder.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As reports_policydeploymentreport_aspx)
            ' An empty Title; the title text shown on the page comes from the ReportTitle
            ' placeholder instead.
            __ctrl.Title = ""
            ' Master page and theme are set here, early in FrameworkInitialize. These properties
            ' can only be assigned during page initialization, before PreInit has passed.
            __ctrl.MasterPageFile = "~/ReportMasterPage.master"
            __ctrl.Theme = "skyblue"
            ' Sets the request culture before any content template is registered, so resource
            ' lookups in the builders use that culture when they run.
            Me.InitializeCulture()
            ' Each name must match a content placeholder ID in ReportMasterPage.master, because
            ' the master places each template in the placeholder of that name.
            AddContentTemplate("ReportTitle", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlContent1)))
            AddContentTemplate("ContentDescription", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlContent2)))
            AddContentTemplate("ContentReportView", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlContent3)))
            Dim parser As IParserAccessor = __ctrl
            ' The page's own children are only line breaks; all visible content lives in the three
            ' content templates.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        ''' <summary>
        ''' Runs the base set-up, points the page at the cached string resource, builds the control
        ''' tree, registers file dependencies, then enables request validation. The pointer must be
        ''' set before the tree exists, because the body's last literal is read from that resource.
        ''' </summary>
        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Offset 0 makes the page read the cached resource from its start, matching the offset
            ' passed to CreateResourceBasedLiteralControl.
            MyBase.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Registers the page and master files as dependencies of the response, so a change to
            ' either file invalidates anything cached on them.
            MyBase.AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation. Form, query string and cookie values are then checked
            ' when page code first reads them, and unsafe markup raises an error.
            MyBase.Request.ValidateInput()
        End Sub

        ''' <summary>
        ''' Returns a fixed constant that is not computed from any member of this class.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -887592733
        End Function

        ''' <summary>
        ''' Handles the request through the IHttpHandler interface by passing it unchanged to the
        ''' base page pipeline, which runs the full page lifecycle.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
