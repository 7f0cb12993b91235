Option Strict On
Option Explicit On

Imports Resources
Imports System.Drawing
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.DataVisualization.Charting
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace Global.ASP
Public Class reports_threattrendreport_aspx
    Inherits Global.reports_ThreatTrendReport
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler

    Private Shared __initialized As Boolean

    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.AppRelativeVirtualPath = "~/reports/ThreatTrendReport.aspx"
        If Not __initialized Then
            Dim dependencies(1) As String
            dependencies(0) = "~/reports/ThreatTrendReport.aspx"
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
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control2() As Label
        Dim __ctrl As New Label()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "ReportTitle"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim __ctrl1 As Label = Me.__BuildControl__control2()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabel1() As Label
        Dim __ctrl As New Label()
        Me.Label1 = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label1"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "ContentDescription"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControlContent2(ByVal __ctrl As Control)
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim __ctrl1 As Label = Me.__BuildControlLabel1()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control4() As Legend
        Dim __ctrl As New Legend()
        __ctrl.Alignment = StringAlignment.Center
        __ctrl.Docking = Docking.Bottom
        __ctrl.Name = "Legend1"
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control3(ByVal __ctrl As LegendCollection)
        Dim __ctrl1 As Legend = Me.__BuildControl__control4()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control6() As Title
        Dim __ctrl As New Title()
        __ctrl.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
        __ctrl.ForeColor = Color.FromArgb(26, 59, 105)
        __ctrl.Name = "Title1"
        __ctrl.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        __ctrl.ShadowOffset = 3
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Chart1Title"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control8() As ElementPosition
        Dim __ctrl As New ElementPosition()
        __ctrl.Height = 6.362371F
        __ctrl.Width = 94.0F
        __ctrl.X = 3.0F
        __ctrl.Y = 10.0F
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control7() As Title
        Dim __ctrl As New Title()
        __ctrl.Font = New Font("Trebuchet MS", 12.0F, FontStyle.Bold)
        __ctrl.ForeColor = Color.FromArgb(26, 59, 105)
        __ctrl.Name = "Title2"
        __ctrl.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        __ctrl.ShadowOffset = 3
        Dim __ctrl1 As ElementPosition = Me.__BuildControl__control8()
        __ctrl.Position = __ctrl1
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control5(ByVal __ctrl As TitleCollection)
        Dim __ctrl1 As Title = Me.__BuildControl__control6()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Title = Me.__BuildControl__control7()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control10() As Series
        Dim __ctrl As New Series()
        __ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
        __ctrl.ChartArea = "Area1"
        __ctrl.Color = Color.FromArgb(180, 65, 140, 240)
        __ctrl.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, CollectedLegendText=, CollectedSliceExploded=True, CollectedLabel=Other, MinimumRelativePieSize=20"
        __ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        __ctrl.Label = "#VAL"
        __ctrl.LegendText = "Threat"
        __ctrl.MarkerStyle = MarkerStyle.Circle
        __ctrl.Name = "Series1"
        __ctrl.XValueMember = "Name"
        __ctrl.YValueMembers = "Number"
        __ctrl.Palette = ChartColorPalette.BrightPastel
        __ctrl.YValuesPerPoint = 4
        __ctrl.Legend = "Legend1"
        __ctrl.YValueType = ChartValueType.Int32
        __ctrl.XValueType = ChartValueType.String
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control9(ByVal __ctrl As SeriesCollection)
        Dim __ctrl1 As Series = Me.__BuildControl__control10()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control14() As LabelStyle
        Dim __ctrl As New LabelStyle()
        __ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        __ctrl.Enabled = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control15() As Grid
        Dim __ctrl As New Grid()
        __ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control13() As Axis
        Dim __ctrl As New Axis()
        __ctrl.LineColor = Color.Black
        __ctrl.Interval = 1.0R
        __ctrl.LabelAutoFitMaxFontSize = 8
        __ctrl.LabelAutoFitMinFontSize = 5
        Dim __ctrl1 As LabelStyle = Me.__BuildControl__control14()
        __ctrl.LabelStyle = __ctrl1
        Dim __ctrl2 As Grid = Me.__BuildControl__control15()
        __ctrl.MajorGrid = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control17() As LabelStyle
        Dim __ctrl As New LabelStyle()
        __ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control18() As Grid
        Dim __ctrl As New Grid()
        __ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control16() As Axis
        Dim __ctrl As New Axis()
        __ctrl.LineColor = Color.Black
        __ctrl.LabelAutoFitMaxFontSize = 8
        __ctrl.LabelAutoFitMinFontSize = 5
        Dim __ctrl1 As LabelStyle = Me.__BuildControl__control17()
        __ctrl.LabelStyle = __ctrl1
        Dim __ctrl2 As Grid = Me.__BuildControl__control18()
        __ctrl.MajorGrid = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control20() As Grid
        Dim __ctrl As New Grid()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control21() As TickMark
        Dim __ctrl As New TickMark()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control19() As Axis
        Dim __ctrl As New Axis()
        Dim __ctrl1 As Grid = Me.__BuildControl__control20()
        __ctrl.MajorGrid = __ctrl1
        Dim __ctrl2 As TickMark = Me.__BuildControl__control21()
        __ctrl.MajorTickMark = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control23() As Grid
        Dim __ctrl As New Grid()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control24() As TickMark
        Dim __ctrl As New TickMark()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control22() As Axis
        Dim __ctrl As New Axis()
        Dim __ctrl1 As Grid = Me.__BuildControl__control23()
        __ctrl.MajorGrid = __ctrl1
        Dim __ctrl2 As TickMark = Me.__BuildControl__control24()
        __ctrl.MajorTickMark = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control25() As ElementPosition
        Dim __ctrl As New ElementPosition()
        __ctrl.Height = 90.0F
        __ctrl.Width = 94.0F
        __ctrl.X = 3.0F
        __ctrl.Y = 17.0F
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control26() As ChartArea3DStyle
        Dim __ctrl As New ChartArea3DStyle()
        __ctrl.Inclination = 15
        __ctrl.IsClustered = False
        __ctrl.IsRightAngleAxes = False
        __ctrl.Perspective = 10
        __ctrl.Rotation = 10
        __ctrl.WallWidth = 0
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control12() As ChartArea
        Dim __ctrl As New ChartArea()
        __ctrl.BackColor = Color.Transparent
        __ctrl.BackGradientStyle = GradientStyle.TopBottom
        __ctrl.BackSecondaryColor = Color.Transparent
        __ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
        __ctrl.Name = "Area1"
        __ctrl.ShadowColor = Color.Transparent
        Dim __ctrl1 As Axis = Me.__BuildControl__control13()
        __ctrl.AxisX = __ctrl1
        Dim __ctrl2 As Axis = Me.__BuildControl__control16()
        __ctrl.AxisY = __ctrl2
        Dim __ctrl3 As Axis = Me.__BuildControl__control19()
        __ctrl.AxisX2 = __ctrl3
        Dim __ctrl4 As Axis = Me.__BuildControl__control22()
        __ctrl.AxisY2 = __ctrl4
        Dim __ctrl5 As ElementPosition = Me.__BuildControl__control25()
        __ctrl.Position = __ctrl5
        Dim __ctrl6 As ChartArea3DStyle = Me.__BuildControl__control26()
        __ctrl.Area3DStyle = __ctrl6
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control11(ByVal __ctrl As ChartAreaCollection)
        Dim __ctrl1 As ChartArea = Me.__BuildControl__control12()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlChart1() As Chart
        Dim __ctrl As New Chart()
        Me.Chart1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Chart1"
        __ctrl.BackColor = Color.LightSkyBlue
        __ctrl.BackGradientStyle = GradientStyle.TopBottom
        __ctrl.BorderColor = Color.FromArgb(26, 59, 105)
        CType(__ctrl, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
        __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        __ctrl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
        __ctrl.IsSoftShadows = False
        __ctrl.Width = New Unit(859.0R, UnitType.Pixel)
        __ctrl.BorderlineWidth = 0
        __ctrl.EnableTheming = True
        Me.__BuildControl__control3(__ctrl.Legends)
        Me.__BuildControl__control5(__ctrl.Titles)
        Me.__BuildControl__control9(__ctrl.Series)
        Me.__BuildControl__control11(__ctrl.ChartAreas)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control33() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label2"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Week"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control32() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control33()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control35() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label3"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Number"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control34() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control35()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control31(ByVal __ctrl As HtmlTableCellCollection)
        Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control32()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control34()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control30() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.__BuildControl__control31(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control29(ByVal __ctrl As HtmlTableRowCollection)
        Dim __ctrl1 As HtmlTableRow = Me.__BuildControl__control30()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control28() As HtmlTable
        Dim __ctrl As New HtmlTable()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "WeeklyThreatTable1"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        __ctrl.Width = "430px"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; border-top: 1px solid #666666 !important;")
        __ctrl.BgColor = "#7ec9f9"
        __ctrl.Align = "left"
        Me.__BuildControl__control29(__ctrl.Rows)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control41() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label4"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Week"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control40() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control41()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control43() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label9"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Number"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control42() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control43()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control39(ByVal __ctrl As HtmlTableCellCollection)
        Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control40()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control42()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control38() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.__BuildControl__control39(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control37(ByVal __ctrl As HtmlTableRowCollection)
        Dim __ctrl1 As HtmlTableRow = Me.__BuildControl__control38()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control36() As HtmlTable
        Dim __ctrl As New HtmlTable()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "WeeklyThreatTable2"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        __ctrl.Width = "430px"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; border-top: 1px solid #666666 !important;")
        __ctrl.BgColor = "#7ec9f9"
        __ctrl.Align = "left"
        Me.__BuildControl__control37(__ctrl.Rows)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control27(ByVal __ctrl As Control)
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim __ctrl1 As HtmlTable = Me.__BuildControl__control28()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim __ctrl2 As HtmlTable = Me.__BuildControl__control36()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control50() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NameLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control50
        Return __ctrl
    End Function

    Public Sub __DataBinding__control50(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(MyBase.Eval("Name"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control49() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control50()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control52() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NumberLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control52
        Return __ctrl
    End Function

    Public Sub __DataBinding__control52(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(MyBase.Eval("Number"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control51() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control52()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control48(ByVal __ctrl As HtmlTableCellCollection)
        Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control49()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control51()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control47() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.__BuildControl__control48(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control46(ByVal __ctrl As HtmlTableRowCollection)
        Dim __ctrl1 As HtmlTableRow = Me.__BuildControl__control47()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control45() As HtmlTable
        Dim __ctrl As New HtmlTable()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "tabweeklythreat"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        __ctrl.Width = "430px"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "border-collapse: collapse; text-align: center; height: 40px;")
        __ctrl.Align = "left"
        Me.__BuildControl__control46(__ctrl.Rows)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control44(ByVal __ctrl As Control)
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim __ctrl1 As HtmlTable = Me.__BuildControl__control45()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control53(ByVal __ctrl As TableItemStyle)
        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False
        __ctrl.HorizontalAlign = HorizontalAlign.Center
        __ctrl.VerticalAlign = VerticalAlign.Middle
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlDataList1() As DataList
        Dim __ctrl As New DataList()
        Me.DataList1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control27))
        __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control44))
        __ctrl.ID = "DataList1"
        __ctrl.RepeatColumns = 2
        __ctrl.Width = New Unit(858.0R, UnitType.Pixel)
        __ctrl.BorderColor = Color.Black
        __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        __ctrl.CellPadding = 0
        __ctrl.ForeColor = Color.Black
        __ctrl.UseAccessibleHeader = True
        __ctrl.CssClass = "reportTableTitleRight"
        Me.__BuildControl__control53(__ctrl.HeaderStyle)
        RemoveHandler __ctrl.ItemDataBound, AddressOf MyBase.DataList1_ItemDataBound
        AddHandler __ctrl.ItemDataBound, AddressOf MyBase.DataList1_ItemDataBound
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlweeklythreat() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.weeklythreat = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "weeklythreat"
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""text-align: left;"" align=""Left"">" & vbCrLf & "            "))
        Dim __ctrl1 As Chart = Me.__BuildControlChart1()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div align=""left"" style=""text-align: left"">" & vbCrLf & "            "))
        Dim __ctrl2 As DataList = Me.__BuildControlDataList1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "        "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control55() As Legend
        Dim __ctrl As New Legend()
        __ctrl.Alignment = StringAlignment.Center
        __ctrl.Docking = Docking.Bottom
        __ctrl.Name = "Legend1"
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control54(ByVal __ctrl As LegendCollection)
        Dim __ctrl1 As Legend = Me.__BuildControl__control55()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control57() As Title
        Dim __ctrl As New Title()
        __ctrl.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
        __ctrl.ForeColor = Color.FromArgb(26, 59, 105)
        __ctrl.Name = "Title1"
        __ctrl.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        __ctrl.ShadowOffset = 3
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Chart3Title"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control59() As ElementPosition
        Dim __ctrl As New ElementPosition()
        __ctrl.Height = 6.362371F
        __ctrl.Width = 94.0F
        __ctrl.X = 3.0F
        __ctrl.Y = 10.0F
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control58() As Title
        Dim __ctrl As New Title()
        __ctrl.Font = New Font("Trebuchet MS", 12.0F, FontStyle.Bold)
        __ctrl.ForeColor = Color.FromArgb(26, 59, 105)
        __ctrl.Name = "Title2"
        __ctrl.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        __ctrl.ShadowOffset = 3
        Dim __ctrl1 As ElementPosition = Me.__BuildControl__control59()
        __ctrl.Position = __ctrl1
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control56(ByVal __ctrl As TitleCollection)
        Dim __ctrl1 As Title = Me.__BuildControl__control57()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Title = Me.__BuildControl__control58()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control61() As Series
        Dim __ctrl As New Series()
        __ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
        __ctrl.ChartArea = "Area1"
        __ctrl.Color = Color.FromArgb(180, 65, 140, 240)
        __ctrl.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, CollectedLegendText=, CollectedSliceExploded=True, CollectedLabel=Other, MinimumRelativePieSize=20"
        __ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        __ctrl.Label = "#VAL"
        __ctrl.LegendText = "Threat"
        __ctrl.MarkerStyle = MarkerStyle.Circle
        __ctrl.Name = "Series1"
        __ctrl.XValueMember = "Name"
        __ctrl.YValueMembers = "Number"
        __ctrl.Palette = ChartColorPalette.BrightPastel
        __ctrl.YValuesPerPoint = 4
        __ctrl.Legend = "Legend1"
        __ctrl.YValueType = ChartValueType.Int32
        __ctrl.XValueType = ChartValueType.String
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control60(ByVal __ctrl As SeriesCollection)
        Dim __ctrl1 As Series = Me.__BuildControl__control61()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control65() As LabelStyle
        Dim __ctrl As New LabelStyle()
        __ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        __ctrl.Enabled = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control66() As Grid
        Dim __ctrl As New Grid()
        __ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control64() As Axis
        Dim __ctrl As New Axis()
        __ctrl.LineColor = Color.Black
        __ctrl.Interval = 1.0R
        __ctrl.LabelAutoFitMaxFontSize = 8
        __ctrl.LabelAutoFitMinFontSize = 5
        Dim __ctrl1 As LabelStyle = Me.__BuildControl__control65()
        __ctrl.LabelStyle = __ctrl1
        Dim __ctrl2 As Grid = Me.__BuildControl__control66()
        __ctrl.MajorGrid = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control68() As LabelStyle
        Dim __ctrl As New LabelStyle()
        __ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control69() As Grid
        Dim __ctrl As New Grid()
        __ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control67() As Axis
        Dim __ctrl As New Axis()
        __ctrl.LineColor = Color.Black
        __ctrl.LabelAutoFitMaxFontSize = 8
        __ctrl.LabelAutoFitMinFontSize = 5
        Dim __ctrl1 As LabelStyle = Me.__BuildControl__control68()
        __ctrl.LabelStyle = __ctrl1
        Dim __ctrl2 As Grid = Me.__BuildControl__control69()
        __ctrl.MajorGrid = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control71() As Grid
        Dim __ctrl As New Grid()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control72() As TickMark
        Dim __ctrl As New TickMark()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control70() As Axis
        Dim __ctrl As New Axis()
        Dim __ctrl1 As Grid = Me.__BuildControl__control71()
        __ctrl.MajorGrid = __ctrl1
        Dim __ctrl2 As TickMark = Me.__BuildControl__control72()
        __ctrl.MajorTickMark = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control74() As Grid
        Dim __ctrl As New Grid()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control75() As TickMark
        Dim __ctrl As New TickMark()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control73() As Axis
        Dim __ctrl As New Axis()
        Dim __ctrl1 As Grid = Me.__BuildControl__control74()
        __ctrl.MajorGrid = __ctrl1
        Dim __ctrl2 As TickMark = Me.__BuildControl__control75()
        __ctrl.MajorTickMark = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control76() As ElementPosition
        Dim __ctrl As New ElementPosition()
        __ctrl.Height = 90.0F
        __ctrl.Width = 94.0F
        __ctrl.X = 3.0F
        __ctrl.Y = 17.0F
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control77() As ChartArea3DStyle
        Dim __ctrl As New ChartArea3DStyle()
        __ctrl.Inclination = 15
        __ctrl.IsClustered = False
        __ctrl.IsRightAngleAxes = False
        __ctrl.Perspective = 10
        __ctrl.Rotation = 10
        __ctrl.WallWidth = 0
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control63() As ChartArea
        Dim __ctrl As New ChartArea()
        __ctrl.BackColor = Color.Transparent
        __ctrl.BackGradientStyle = GradientStyle.TopBottom
        __ctrl.BackSecondaryColor = Color.Transparent
        __ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
        __ctrl.Name = "Area1"
        __ctrl.ShadowColor = Color.Transparent
        Dim __ctrl1 As Axis = Me.__BuildControl__control64()
        __ctrl.AxisX = __ctrl1
        Dim __ctrl2 As Axis = Me.__BuildControl__control67()
        __ctrl.AxisY = __ctrl2
        Dim __ctrl3 As Axis = Me.__BuildControl__control70()
        __ctrl.AxisX2 = __ctrl3
        Dim __ctrl4 As Axis = Me.__BuildControl__control73()
        __ctrl.AxisY2 = __ctrl4
        Dim __ctrl5 As ElementPosition = Me.__BuildControl__control76()
        __ctrl.Position = __ctrl5
        Dim __ctrl6 As ChartArea3DStyle = Me.__BuildControl__control77()
        __ctrl.Area3DStyle = __ctrl6
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control62(ByVal __ctrl As ChartAreaCollection)
        Dim __ctrl1 As ChartArea = Me.__BuildControl__control63()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlChart3() As Chart
        Dim __ctrl As New Chart()
        Me.Chart3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Chart3"
        __ctrl.BackColor = Color.LightSkyBlue
        __ctrl.BackGradientStyle = GradientStyle.TopBottom
        __ctrl.BorderColor = Color.FromArgb(26, 59, 105)
        CType(__ctrl, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
        __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        __ctrl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
        __ctrl.IsSoftShadows = False
        __ctrl.Width = New Unit(859.0R, UnitType.Pixel)
        __ctrl.BorderlineWidth = 0
        __ctrl.EnableTheming = True
        Me.__BuildControl__control54(__ctrl.Legends)
        Me.__BuildControl__control56(__ctrl.Titles)
        Me.__BuildControl__control60(__ctrl.Series)
        Me.__BuildControl__control62(__ctrl.ChartAreas)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control84() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label2"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Week"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control83() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control84()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control86() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label3"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Number"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control85() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control86()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control82(ByVal __ctrl As HtmlTableCellCollection)
        Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control83()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control85()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control81() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.__BuildControl__control82(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control80(ByVal __ctrl As HtmlTableRowCollection)
        Dim __ctrl1 As HtmlTableRow = Me.__BuildControl__control81()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control79() As HtmlTable
        Dim __ctrl As New HtmlTable()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "WeeklyThreatTable1"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        __ctrl.Width = "430px"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; border-top: 1px solid #666666 !important;")
        __ctrl.BgColor = "#7ec9f9"
        __ctrl.Align = "left"
        Me.__BuildControl__control80(__ctrl.Rows)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control92() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label4"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Week"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control91() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control92()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control94() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label9"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Number"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control93() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control94()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control90(ByVal __ctrl As HtmlTableCellCollection)
        Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control91()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control93()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control89() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.__BuildControl__control90(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control88(ByVal __ctrl As HtmlTableRowCollection)
        Dim __ctrl1 As HtmlTableRow = Me.__BuildControl__control89()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control87() As HtmlTable
        Dim __ctrl As New HtmlTable()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "WeeklyThreatTable2"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        __ctrl.Width = "430px"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; border-top: 1px solid #666666 !important;")
        __ctrl.BgColor = "#7ec9f9"
        __ctrl.Align = "left"
        Me.__BuildControl__control88(__ctrl.Rows)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control78(ByVal __ctrl As Control)
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim __ctrl1 As HtmlTable = Me.__BuildControl__control79()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim __ctrl2 As HtmlTable = Me.__BuildControl__control87()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control101() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NameLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control101
        Return __ctrl
    End Function

    Public Sub __DataBinding__control101(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(MyBase.Eval("Name"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control100() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control101()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control103() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NumberLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control103
        Return __ctrl
    End Function

    Public Sub __DataBinding__control103(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(MyBase.Eval("Number"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control102() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control103()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control99(ByVal __ctrl As HtmlTableCellCollection)
        Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control100()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control102()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control98() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.__BuildControl__control99(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control97(ByVal __ctrl As HtmlTableRowCollection)
        Dim __ctrl1 As HtmlTableRow = Me.__BuildControl__control98()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control96() As HtmlTable
        Dim __ctrl As New HtmlTable()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "tabweeklythreat"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        __ctrl.Width = "430px"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "border-collapse: collapse; text-align: center; height: 40px;")
        __ctrl.Align = "left"
        Me.__BuildControl__control97(__ctrl.Rows)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control95(ByVal __ctrl As Control)
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim __ctrl1 As HtmlTable = Me.__BuildControl__control96()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control104(ByVal __ctrl As TableItemStyle)
        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False
        __ctrl.HorizontalAlign = HorizontalAlign.Center
        __ctrl.VerticalAlign = VerticalAlign.Middle
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlDataList2() As DataList
        Dim __ctrl As New DataList()
        Me.DataList2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control78))
        __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control95))
        __ctrl.ID = "DataList2"
        __ctrl.RepeatColumns = 2
        __ctrl.Width = New Unit(858.0R, UnitType.Pixel)
        __ctrl.BorderColor = Color.Black
        __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        __ctrl.CellPadding = 0
        __ctrl.ForeColor = Color.Black
        __ctrl.UseAccessibleHeader = True
        __ctrl.CssClass = "reportTableTitleRight"
        Me.__BuildControl__control104(__ctrl.HeaderStyle)
        RemoveHandler __ctrl.ItemDataBound, AddressOf MyBase.DataList1_ItemDataBound
        AddHandler __ctrl.ItemDataBound, AddressOf MyBase.DataList1_ItemDataBound
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlweeklyexploit() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.weeklyexploit = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "weeklyexploit"
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""text-align: left;"" align=""Left"">" & vbCrLf & "            "))
        Dim __ctrl1 As Chart = Me.__BuildControlChart3()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div align=""left"" style=""text-align: left"">" & vbCrLf & "            "))
        Dim __ctrl2 As DataList = Me.__BuildControlDataList2()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "        "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control106() As Legend
        Dim __ctrl As New Legend()
        __ctrl.BackColor = Color.Transparent
        __ctrl.Font = New Font("Trebuchet MS", 8.0F, FontStyle.Bold)
        __ctrl.IsEquallySpacedItems = True
        __ctrl.IsTextAutoFit = False
        __ctrl.Name = "Default"
        __ctrl.Alignment = StringAlignment.Center
        __ctrl.Docking = Docking.Bottom
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control105(ByVal __ctrl As LegendCollection)
        Dim __ctrl1 As Legend = Me.__BuildControl__control106()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control108() As Title
        Dim __ctrl As New Title()
        __ctrl.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
        __ctrl.ForeColor = Color.FromArgb(26, 59, 105)
        __ctrl.Name = "Title1"
        __ctrl.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        __ctrl.ShadowOffset = 3
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Chart2Title"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control110() As ElementPosition
        Dim __ctrl As New ElementPosition()
        __ctrl.Height = 6.362371F
        __ctrl.Width = 94.0F
        __ctrl.X = 3.0F
        __ctrl.Y = 10.0F
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control109() As Title
        Dim __ctrl As New Title()
        __ctrl.Font = New Font("Trebuchet MS", 12.0F, FontStyle.Bold)
        __ctrl.ForeColor = Color.FromArgb(26, 59, 105)
        __ctrl.Name = "Title2"
        __ctrl.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        __ctrl.ShadowOffset = 3
        Dim __ctrl1 As ElementPosition = Me.__BuildControl__control110()
        __ctrl.Position = __ctrl1
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control107(ByVal __ctrl As TitleCollection)
        Dim __ctrl1 As Title = Me.__BuildControl__control108()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Title = Me.__BuildControl__control109()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control113() As DataPointCustomProperties
        Dim __ctrl As New DataPointCustomProperties()
        __ctrl.CustomProperties = "LabelStyle=Bottom"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control112() As Series
        Dim __ctrl As New Series()
        __ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
        __ctrl.ChartArea = "Area1"
        __ctrl.Color = Color.FromArgb(180, 65, 140, 240)
        __ctrl.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, LabelStyle=Top, CollectedLegendText=, CollectedLabel=Other, MinimumRelativePieSize=20"
        __ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        __ctrl.Label = "#VAL"
        __ctrl.Legend = "Default"
        __ctrl.LegendText = "Threat"
        __ctrl.MarkerStyle = MarkerStyle.Circle
        __ctrl.Name = "Series1"
        __ctrl.Palette = ChartColorPalette.BrightPastel
        __ctrl.YValuesPerPoint = 4
        __ctrl.BorderDashStyle = ChartDashStyle.NotSet
        __ctrl.IsValueShownAsLabel = True
        __ctrl.LabelBackColor = Color.Transparent
        __ctrl.LabelBorderDashStyle = ChartDashStyle.NotSet
        __ctrl.YValueType = ChartValueType.Int32
        __ctrl.XValueType = ChartValueType.String
        Dim __ctrl1 As DataPointCustomProperties = Me.__BuildControl__control113()
        __ctrl.EmptyPointStyle = __ctrl1
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control111(ByVal __ctrl As SeriesCollection)
        Dim __ctrl1 As Series = Me.__BuildControl__control112()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control117() As LabelStyle
        Dim __ctrl As New LabelStyle()
        __ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        __ctrl.Enabled = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control118() As Grid
        Dim __ctrl As New Grid()
        __ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control116() As Axis
        Dim __ctrl As New Axis()
        __ctrl.LineColor = Color.Black
        __ctrl.Interval = 1.0R
        __ctrl.LabelAutoFitMaxFontSize = 8
        __ctrl.LabelAutoFitMinFontSize = 5
        Dim __ctrl1 As LabelStyle = Me.__BuildControl__control117()
        __ctrl.LabelStyle = __ctrl1
        Dim __ctrl2 As Grid = Me.__BuildControl__control118()
        __ctrl.MajorGrid = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control120() As LabelStyle
        Dim __ctrl As New LabelStyle()
        __ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control121() As Grid
        Dim __ctrl As New Grid()
        __ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control119() As Axis
        Dim __ctrl As New Axis()
        __ctrl.LineColor = Color.Black
        __ctrl.LabelAutoFitMaxFontSize = 8
        __ctrl.LabelAutoFitMinFontSize = 5
        Dim __ctrl1 As LabelStyle = Me.__BuildControl__control120()
        __ctrl.LabelStyle = __ctrl1
        Dim __ctrl2 As Grid = Me.__BuildControl__control121()
        __ctrl.MajorGrid = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control123() As Grid
        Dim __ctrl As New Grid()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control124() As TickMark
        Dim __ctrl As New TickMark()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control122() As Axis
        Dim __ctrl As New Axis()
        Dim __ctrl1 As Grid = Me.__BuildControl__control123()
        __ctrl.MajorGrid = __ctrl1
        Dim __ctrl2 As TickMark = Me.__BuildControl__control124()
        __ctrl.MajorTickMark = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control126() As Grid
        Dim __ctrl As New Grid()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control127() As TickMark
        Dim __ctrl As New TickMark()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control125() As Axis
        Dim __ctrl As New Axis()
        Dim __ctrl1 As Grid = Me.__BuildControl__control126()
        __ctrl.MajorGrid = __ctrl1
        Dim __ctrl2 As TickMark = Me.__BuildControl__control127()
        __ctrl.MajorTickMark = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control128() As ElementPosition
        Dim __ctrl As New ElementPosition()
        __ctrl.Height = 90.0F
        __ctrl.Width = 94.0F
        __ctrl.X = 3.0F
        __ctrl.Y = 17.0F
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control129() As ChartArea3DStyle
        Dim __ctrl As New ChartArea3DStyle()
        __ctrl.Inclination = 15
        __ctrl.IsClustered = False
        __ctrl.IsRightAngleAxes = False
        __ctrl.Perspective = 10
        __ctrl.Rotation = 10
        __ctrl.WallWidth = 0
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control115() As ChartArea
        Dim __ctrl As New ChartArea()
        __ctrl.BackColor = Color.Transparent
        __ctrl.BackGradientStyle = GradientStyle.TopBottom
        __ctrl.BackSecondaryColor = Color.Transparent
        __ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
        __ctrl.Name = "Area1"
        __ctrl.ShadowColor = Color.Transparent
        Dim __ctrl1 As Axis = Me.__BuildControl__control116()
        __ctrl.AxisX = __ctrl1
        Dim __ctrl2 As Axis = Me.__BuildControl__control119()
        __ctrl.AxisY = __ctrl2
        Dim __ctrl3 As Axis = Me.__BuildControl__control122()
        __ctrl.AxisX2 = __ctrl3
        Dim __ctrl4 As Axis = Me.__BuildControl__control125()
        __ctrl.AxisY2 = __ctrl4
        Dim __ctrl5 As ElementPosition = Me.__BuildControl__control128()
        __ctrl.Position = __ctrl5
        Dim __ctrl6 As ChartArea3DStyle = Me.__BuildControl__control129()
        __ctrl.Area3DStyle = __ctrl6
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control114(ByVal __ctrl As ChartAreaCollection)
        Dim __ctrl1 As ChartArea = Me.__BuildControl__control115()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlChart2() As Chart
        Dim __ctrl As New Chart()
        Me.Chart2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Chart2"
        __ctrl.BackColor = Color.LightSkyBlue
        __ctrl.BackGradientStyle = GradientStyle.TopBottom
        __ctrl.Width = New Unit(860.0R, UnitType.Pixel)
        __ctrl.BorderColor = Color.FromArgb(26, 59, 105)
        CType(__ctrl, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
        __ctrl.BorderWidth = New Unit(2.0R, UnitType.Pixel)
        __ctrl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
        __ctrl.IsSoftShadows = False
        __ctrl.BorderlineWidth = 0
        Me.__BuildControl__control105(__ctrl.Legends)
        Me.__BuildControl__control107(__ctrl.Titles)
        Me.__BuildControl__control111(__ctrl.Series)
        Me.__BuildControl__control114(__ctrl.ChartAreas)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control136() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label8"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Date"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control135() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control136()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control138() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label7"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Number"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control137() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control138()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control134(ByVal __ctrl As HtmlTableCellCollection)
        Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control135()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control137()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control133() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.__BuildControl__control134(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control132(ByVal __ctrl As HtmlTableRowCollection)
        Dim __ctrl1 As HtmlTableRow = Me.__BuildControl__control133()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control131() As HtmlTable
        Dim __ctrl As New HtmlTable()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "DailyThreatTable1"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        __ctrl.Width = "430px"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; border-top: 1px solid #666666 !important;")
        __ctrl.BgColor = "#7ec9f9"
        __ctrl.Align = "left"
        Me.__BuildControl__control132(__ctrl.Rows)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control144() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label5"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Date"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control143() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control144()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control146() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label6"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Number"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control145() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control146()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control142(ByVal __ctrl As HtmlTableCellCollection)
        Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control143()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control145()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control141() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.__BuildControl__control142(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control140(ByVal __ctrl As HtmlTableRowCollection)
        Dim __ctrl1 As HtmlTableRow = Me.__BuildControl__control141()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control139() As HtmlTable
        Dim __ctrl As New HtmlTable()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "DailyThreatTable2"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        __ctrl.Width = "430px"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; border-top: 1px solid #666666 !important;")
        __ctrl.BgColor = "#7ec9f9"
        __ctrl.Align = "left"
        Me.__BuildControl__control140(__ctrl.Rows)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control130(ByVal __ctrl As Control)
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim __ctrl1 As HtmlTable = Me.__BuildControl__control131()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim __ctrl2 As HtmlTable = Me.__BuildControl__control139()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control153() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NameLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control153
        Return __ctrl
    End Function

    Public Sub __DataBinding__control153(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(MyBase.Eval("Name"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control152() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control153()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control155() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NumberLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control155
        Return __ctrl
    End Function

    Public Sub __DataBinding__control155(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(MyBase.Eval("Number"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control154() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control155()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control151(ByVal __ctrl As HtmlTableCellCollection)
        Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control152()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control154()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control150() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.__BuildControl__control151(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control149(ByVal __ctrl As HtmlTableRowCollection)
        Dim __ctrl1 As HtmlTableRow = Me.__BuildControl__control150()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control148() As HtmlTable
        Dim __ctrl As New HtmlTable()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "tabdailythreat"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        __ctrl.Width = "430px"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "border-collapse: collapse; text-align: center; height: 40px;")
        __ctrl.Align = "left"
        Me.__BuildControl__control149(__ctrl.Rows)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control147(ByVal __ctrl As Control)
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim __ctrl1 As HtmlTable = Me.__BuildControl__control148()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control156(ByVal __ctrl As TableItemStyle)
        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False
        __ctrl.HorizontalAlign = HorizontalAlign.Center
        __ctrl.VerticalAlign = VerticalAlign.Middle
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlDataList3() As DataList
        Dim __ctrl As New DataList()
        Me.DataList3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control130))
        __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control147))
        __ctrl.ID = "DataList3"
        __ctrl.RepeatColumns = 2
        __ctrl.Width = New Unit(858.0R, UnitType.Pixel)
        __ctrl.BorderColor = Color.Black
        __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        __ctrl.CellPadding = 0
        __ctrl.ForeColor = Color.Black
        __ctrl.UseAccessibleHeader = True
        __ctrl.CssClass = "reportTableTitleRight"
        Me.__BuildControl__control156(__ctrl.HeaderStyle)
        RemoveHandler __ctrl.ItemDataBound, AddressOf MyBase.DataList3_ItemDataBound
        AddHandler __ctrl.ItemDataBound, AddressOf MyBase.DataList3_ItemDataBound
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControldailythreat() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.dailythreat = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "dailythreat"
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
        Dim __ctrl1 As Chart = Me.__BuildControlChart2()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div align=""left"" style=""text-align: left"">" & vbCrLf & "            "))
        Dim __ctrl2 As DataList = Me.__BuildControlDataList3()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "         "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control158() As Legend
        Dim __ctrl As New Legend()
        __ctrl.BackColor = Color.Transparent
        __ctrl.Font = New Font("Trebuchet MS", 8.0F, FontStyle.Bold)
        __ctrl.IsEquallySpacedItems = True
        __ctrl.IsTextAutoFit = False
        __ctrl.Name = "Default"
        __ctrl.Alignment = StringAlignment.Center
        __ctrl.Docking = Docking.Bottom
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control157(ByVal __ctrl As LegendCollection)
        Dim __ctrl1 As Legend = Me.__BuildControl__control158()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control160() As Title
        Dim __ctrl As New Title()
        __ctrl.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
        __ctrl.ForeColor = Color.FromArgb(26, 59, 105)
        __ctrl.Name = "Title1"
        __ctrl.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        __ctrl.ShadowOffset = 3
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Chart4Title"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control162() As ElementPosition
        Dim __ctrl As New ElementPosition()
        __ctrl.Height = 6.362371F
        __ctrl.Width = 94.0F
        __ctrl.X = 3.0F
        __ctrl.Y = 10.0F
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control161() As Title
        Dim __ctrl As New Title()
        __ctrl.Font = New Font("Trebuchet MS", 12.0F, FontStyle.Bold)
        __ctrl.ForeColor = Color.FromArgb(26, 59, 105)
        __ctrl.Name = "Title2"
        __ctrl.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        __ctrl.ShadowOffset = 3
        Dim __ctrl1 As ElementPosition = Me.__BuildControl__control162()
        __ctrl.Position = __ctrl1
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control159(ByVal __ctrl As TitleCollection)
        Dim __ctrl1 As Title = Me.__BuildControl__control160()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Title = Me.__BuildControl__control161()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control165() As DataPointCustomProperties
        Dim __ctrl As New DataPointCustomProperties()
        __ctrl.CustomProperties = "LabelStyle=Bottom"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control164() As Series
        Dim __ctrl As New Series()
        __ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
        __ctrl.ChartArea = "Area1"
        __ctrl.Color = Color.FromArgb(180, 65, 140, 240)
        __ctrl.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, LabelStyle=Top, CollectedLegendText=, CollectedLabel=Other, MinimumRelativePieSize=20"
        __ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        __ctrl.Label = "#VAL"
        __ctrl.Legend = "Default"
        __ctrl.LegendText = "Threat"
        __ctrl.MarkerStyle = MarkerStyle.Circle
        __ctrl.Name = "Series1"
        __ctrl.Palette = ChartColorPalette.BrightPastel
        __ctrl.YValuesPerPoint = 4
        __ctrl.BorderDashStyle = ChartDashStyle.NotSet
        __ctrl.IsValueShownAsLabel = True
        __ctrl.LabelBackColor = Color.Transparent
        __ctrl.LabelBorderDashStyle = ChartDashStyle.NotSet
        __ctrl.YValueType = ChartValueType.Int32
        __ctrl.XValueType = ChartValueType.String
        Dim __ctrl1 As DataPointCustomProperties = Me.__BuildControl__control165()
        __ctrl.EmptyPointStyle = __ctrl1
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control163(ByVal __ctrl As SeriesCollection)
        Dim __ctrl1 As Series = Me.__BuildControl__control164()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control169() As LabelStyle
        Dim __ctrl As New LabelStyle()
        __ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        __ctrl.Enabled = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control170() As Grid
        Dim __ctrl As New Grid()
        __ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control168() As Axis
        Dim __ctrl As New Axis()
        __ctrl.LineColor = Color.Black
        __ctrl.Interval = 1.0R
        __ctrl.LabelAutoFitMaxFontSize = 8
        __ctrl.LabelAutoFitMinFontSize = 5
        Dim __ctrl1 As LabelStyle = Me.__BuildControl__control169()
        __ctrl.LabelStyle = __ctrl1
        Dim __ctrl2 As Grid = Me.__BuildControl__control170()
        __ctrl.MajorGrid = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control172() As LabelStyle
        Dim __ctrl As New LabelStyle()
        __ctrl.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control173() As Grid
        Dim __ctrl As New Grid()
        __ctrl.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control171() As Axis
        Dim __ctrl As New Axis()
        __ctrl.LineColor = Color.Black
        __ctrl.LabelAutoFitMaxFontSize = 8
        __ctrl.LabelAutoFitMinFontSize = 5
        Dim __ctrl1 As LabelStyle = Me.__BuildControl__control172()
        __ctrl.LabelStyle = __ctrl1
        Dim __ctrl2 As Grid = Me.__BuildControl__control173()
        __ctrl.MajorGrid = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control175() As Grid
        Dim __ctrl As New Grid()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control176() As TickMark
        Dim __ctrl As New TickMark()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control174() As Axis
        Dim __ctrl As New Axis()
        Dim __ctrl1 As Grid = Me.__BuildControl__control175()
        __ctrl.MajorGrid = __ctrl1
        Dim __ctrl2 As TickMark = Me.__BuildControl__control176()
        __ctrl.MajorTickMark = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control178() As Grid
        Dim __ctrl As New Grid()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control179() As TickMark
        Dim __ctrl As New TickMark()
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control177() As Axis
        Dim __ctrl As New Axis()
        Dim __ctrl1 As Grid = Me.__BuildControl__control178()
        __ctrl.MajorGrid = __ctrl1
        Dim __ctrl2 As TickMark = Me.__BuildControl__control179()
        __ctrl.MajorTickMark = __ctrl2
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control180() As ElementPosition
        Dim __ctrl As New ElementPosition()
        __ctrl.Height = 90.0F
        __ctrl.Width = 94.0F
        __ctrl.X = 3.0F
        __ctrl.Y = 17.0F
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control181() As ChartArea3DStyle
        Dim __ctrl As New ChartArea3DStyle()
        __ctrl.Inclination = 15
        __ctrl.IsClustered = False
        __ctrl.IsRightAngleAxes = False
        __ctrl.Perspective = 10
        __ctrl.Rotation = 10
        __ctrl.WallWidth = 0
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control167() As ChartArea
        Dim __ctrl As New ChartArea()
        __ctrl.BackColor = Color.Transparent
        __ctrl.BackGradientStyle = GradientStyle.TopBottom
        __ctrl.BackSecondaryColor = Color.Transparent
        __ctrl.BorderColor = Color.FromArgb(64, 64, 64, 64)
        __ctrl.Name = "Area1"
        __ctrl.ShadowColor = Color.Transparent
        Dim __ctrl1 As Axis = Me.__BuildControl__control168()
        __ctrl.AxisX = __ctrl1
        Dim __ctrl2 As Axis = Me.__BuildControl__control171()
        __ctrl.AxisY = __ctrl2
        Dim __ctrl3 As Axis = Me.__BuildControl__control174()
        __ctrl.AxisX2 = __ctrl3
        Dim __ctrl4 As Axis = Me.__BuildControl__control177()
        __ctrl.AxisY2 = __ctrl4
        Dim __ctrl5 As ElementPosition = Me.__BuildControl__control180()
        __ctrl.Position = __ctrl5
        Dim __ctrl6 As ChartArea3DStyle = Me.__BuildControl__control181()
        __ctrl.Area3DStyle = __ctrl6
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control166(ByVal __ctrl As ChartAreaCollection)
        Dim __ctrl1 As ChartArea = Me.__BuildControl__control167()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlChart4() As Chart
        Dim __ctrl As New Chart()
        Me.Chart4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Chart4"
        __ctrl.BackColor = Color.LightSkyBlue
        __ctrl.BackGradientStyle = GradientStyle.TopBottom
        __ctrl.Width = New Unit(860.0R, UnitType.Pixel)
        __ctrl.BorderColor = Color.FromArgb(26, 59, 105)
        CType(__ctrl, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
        __ctrl.BorderWidth = New Unit(2.0R, UnitType.Pixel)
        __ctrl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
        __ctrl.IsSoftShadows = False
        __ctrl.BorderlineWidth = 0
        Me.__BuildControl__control157(__ctrl.Legends)
        Me.__BuildControl__control159(__ctrl.Titles)
        Me.__BuildControl__control163(__ctrl.Series)
        Me.__BuildControl__control166(__ctrl.ChartAreas)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control188() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label8"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Date"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control187() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control188()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control190() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label7"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Number"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control189() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control190()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control186(ByVal __ctrl As HtmlTableCellCollection)
        Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control187()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control189()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control185() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.__BuildControl__control186(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control184(ByVal __ctrl As HtmlTableRowCollection)
        Dim __ctrl1 As HtmlTableRow = Me.__BuildControl__control185()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control183() As HtmlTable
        Dim __ctrl As New HtmlTable()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "DailyThreatTable1"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        __ctrl.Width = "430px"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; border-top: 1px solid #666666 !important;")
        __ctrl.BgColor = "#7ec9f9"
        __ctrl.Align = "left"
        Me.__BuildControl__control184(__ctrl.Rows)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control196() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label5"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Date"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control195() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control196()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control198() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label6"
        __ctrl.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ThreatTrendReport.aspx", "Number"), CultureInfo.CurrentCulture)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control197() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control198()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control194(ByVal __ctrl As HtmlTableCellCollection)
        Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control195()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control197()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control193() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.__BuildControl__control194(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control192(ByVal __ctrl As HtmlTableRowCollection)
        Dim __ctrl1 As HtmlTableRow = Me.__BuildControl__control193()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control191() As HtmlTable
        Dim __ctrl As New HtmlTable()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "DailyThreatTable2"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        __ctrl.Width = "430px"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 40px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center; border-top: 1px solid #666666 !important;")
        __ctrl.BgColor = "#7ec9f9"
        __ctrl.Align = "left"
        Me.__BuildControl__control192(__ctrl.Rows)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control182(ByVal __ctrl As Control)
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim __ctrl1 As HtmlTable = Me.__BuildControl__control183()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim __ctrl2 As HtmlTable = Me.__BuildControl__control191()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control205() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NameLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control205
        Return __ctrl
    End Function

    Public Sub __DataBinding__control205(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(MyBase.Eval("Name"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control204() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control205()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control207() As Label
        Dim __ctrl As New Label()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NumberLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control207
        Return __ctrl
    End Function

    Public Sub __DataBinding__control207(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim container As DataListItem = CType(target.BindingContainer, DataListItem)
        target.Text = Convert.ToString(MyBase.Eval("Number"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control206() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 40%;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Label = Me.__BuildControl__control207()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control203(ByVal __ctrl As HtmlTableCellCollection)
        Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control204()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control206()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control202() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.__BuildControl__control203(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control201(ByVal __ctrl As HtmlTableRowCollection)
        Dim __ctrl1 As HtmlTableRow = Me.__BuildControl__control202()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control200() As HtmlTable
        Dim __ctrl As New HtmlTable()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "tabdailythreat"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoRight")
        __ctrl.Width = "430px"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "border-collapse: collapse; text-align: center; height: 40px;")
        __ctrl.Align = "left"
        Me.__BuildControl__control201(__ctrl.Rows)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control199(ByVal __ctrl As Control)
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim __ctrl1 As HtmlTable = Me.__BuildControl__control200()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control208(ByVal __ctrl As TableItemStyle)
        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False
        __ctrl.HorizontalAlign = HorizontalAlign.Center
        __ctrl.VerticalAlign = VerticalAlign.Middle
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlDataList4() As DataList
        Dim __ctrl As New DataList()
        Me.DataList4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control182))
        __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control199))
        __ctrl.ID = "DataList4"
        __ctrl.RepeatColumns = 2
        __ctrl.Width = New Unit(858.0R, UnitType.Pixel)
        __ctrl.BorderColor = Color.Black
        __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        __ctrl.CellPadding = 0
        __ctrl.ForeColor = Color.Black
        __ctrl.UseAccessibleHeader = True
        __ctrl.CssClass = "reportTableTitleRight"
        Me.__BuildControl__control208(__ctrl.HeaderStyle)
        RemoveHandler __ctrl.ItemDataBound, AddressOf MyBase.DataList3_ItemDataBound
        AddHandler __ctrl.ItemDataBound, AddressOf MyBase.DataList3_ItemDataBound
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControldialyexploit() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.dialyexploit = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "dialyexploit"
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
        Dim __ctrl1 As Chart = Me.__BuildControlChart4()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div align=""left"" style=""text-align: left"">" & vbCrLf & "            "))
        Dim __ctrl2 As DataList = Me.__BuildControlDataList4()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControlContent3(ByVal __ctrl As Control)
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <body>" & vbCrLf & "        "))
        Dim __ctrl1 As HtmlGenericControl = Me.__BuildControlweeklythreat()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim __ctrl2 As HtmlGenericControl = Me.__BuildControlweeklyexploit()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "         "))
        Dim __ctrl3 As HtmlGenericControl = Me.__BuildControldailythreat()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "         " & vbCrLf & "         "))
        Dim __ctrl4 As HtmlGenericControl = Me.__BuildControldialyexploit()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </body>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As reports_threattrendreport_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/ReportMasterPage.master"
        __ctrl.Theme = "skyblue"
        Me.InitializeCulture()
        MyBase.AddContentTemplate("ReportTitle", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        MyBase.AddContentTemplate("ContentDescription", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent2)))
        MyBase.AddContentTemplate("ContentReportView", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent3)))
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        MyBase.AddWrappedFileDependencies(__fileDependencies)
        MyBase.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return -213513542
    End Function

    <DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
