Option Strict On
Option Explicit On


Imports Resources
Namespace Global.ASP
Public Class reports_clientscanreport_aspx
    Inherits reports_ClientScanReport
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler

    Private Shared __initialized As Boolean

    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/reports/ClientScanReport.aspx"
        If Not __initialized Then
            Dim dependencies(1) As String
            dependencies(0) = "~/reports/ClientScanReport.aspx"
            dependencies(1) = "~/ReportMasterPage.master"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile As Global.System.Web.Profile.DefaultProfile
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
    Protected ReadOnly Property ApplicationInstance As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
        Dim label As New Global.System.Web.UI.WebControls.Label()
        Me.Label1 = label
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label1"
        label.Text = Convert.ToString(Me.GetGlobalResourceObject("ClientScanReport.aspx", "ReportTitle"), Global.System.Globalization.CultureInfo.CurrentCulture)
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim label As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel1()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label
        Dim label As New Global.System.Web.UI.WebControls.Label()
        Me.Label2 = label
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label2"
        label.Text = Convert.ToString(Me.GetGlobalResourceObject("ClientScanReport.aspx", "ContentDescription"), Global.System.Globalization.CultureInfo.CurrentCulture)
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent2(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim label As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel2()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.DataVisualization.Charting.Legend
        Dim legend As New Global.System.Web.UI.DataVisualization.Charting.Legend()
        legend.Alignment = Global.System.Drawing.StringAlignment.Center
        legend.BackColor = Global.System.Drawing.Color.Transparent
        legend.Docking = Global.System.Web.UI.DataVisualization.Charting.Docking.Bottom
        legend.Name = "Legend1"
        legend.TitleAlignment = Global.System.Drawing.StringAlignment.Near
        legend.TextWrapThreshold = 27
        Return legend
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.DataVisualization.Charting.LegendCollection)
        Dim legend As Global.System.Web.UI.DataVisualization.Charting.Legend = Me.__BuildControl__control3()
        __ctrl.Add(legend)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.System.Web.UI.DataVisualization.Charting.Title
        Dim title As New Global.System.Web.UI.DataVisualization.Charting.Title()
        title.Font = New Global.System.Drawing.Font("Trebuchet MS", 14.25F, Global.System.Drawing.FontStyle.Bold)
        title.ForeColor = Global.System.Drawing.Color.FromArgb(26, 59, 105)
        title.Name = "Title1"
        title.ShadowColor = Global.System.Drawing.Color.FromArgb(32, 0, 0, 0)
        title.ShadowOffset = 3
        title.Text = Convert.ToString(Me.GetGlobalResourceObject("ClientScanReport.aspx", "Chart1Title"), Global.System.Globalization.CultureInfo.CurrentCulture)
        Return title
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.DataVisualization.Charting.ElementPosition
        Dim position As New Global.System.Web.UI.DataVisualization.Charting.ElementPosition()
        position.Height = 6.611432F
        position.Width = 94.0F
        position.X = 3.0F
        position.Y = 9.551074F
        Return position
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Global.System.Web.UI.DataVisualization.Charting.Title
        Dim title As New Global.System.Web.UI.DataVisualization.Charting.Title()
        title.Font = New Global.System.Drawing.Font("Trebuchet MS", 12.0F, Global.System.Drawing.FontStyle.Bold)
        title.ForeColor = Global.System.Drawing.Color.FromArgb(26, 59, 105)
        title.Name = "Title2"
        title.ShadowColor = Global.System.Drawing.Color.FromArgb(32, 0, 0, 0)
        Dim position As Global.System.Web.UI.DataVisualization.Charting.ElementPosition = Me.__BuildControl__control7()
        title.Position = position
        Return title
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.System.Web.UI.DataVisualization.Charting.TitleCollection)
        Dim firstTitle As Global.System.Web.UI.DataVisualization.Charting.Title = Me.__BuildControl__control5()
        __ctrl.Add(firstTitle)
        Dim secondTitle As Global.System.Web.UI.DataVisualization.Charting.Title = Me.__BuildControl__control6()
        __ctrl.Add(secondTitle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.System.Web.UI.DataVisualization.Charting.Series
        Dim series As New Global.System.Web.UI.DataVisualization.Charting.Series()
        series.Name = "Series1"
        series.ChartType = Global.System.Web.UI.DataVisualization.Charting.SeriesChartType.Pie
        series.Label = "#VAL"
        series.BorderColor = Global.System.Drawing.Color.FromArgb(64, 64, 64, 64)
        series.Legend = "Legend1"
        series.LegendText = "#PERCENT"
        series.BackGradientStyle = Global.System.Web.UI.DataVisualization.Charting.GradientStyle.TopBottom
        series.LabelBackColor = Global.System.Drawing.Color.Transparent
        series.BackImageTransparentColor = Global.System.Drawing.Color.FromArgb(64, 64, 64)
        series.Color = Global.System.Drawing.Color.FromArgb(220, 65, 140, 240)
        series.Font = New Global.System.Drawing.Font("Trebuchet MS", 8.25F, Global.System.Drawing.FontStyle.Bold)
        Return series
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As Global.System.Web.UI.DataVisualization.Charting.SeriesCollection)
        Dim series As Global.System.Web.UI.DataVisualization.Charting.Series = Me.__BuildControl__control9()
        __ctrl.Add(series)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.System.Web.UI.DataVisualization.Charting.ChartArea3DStyle
        Dim style As New Global.System.Web.UI.DataVisualization.Charting.ChartArea3DStyle()
        style.Enable3D = True
        style.IsClustered = True
        style.Inclination = 15
        Return style
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.System.Web.UI.DataVisualization.Charting.ElementPosition
        Dim position As New Global.System.Web.UI.DataVisualization.Charting.ElementPosition()
        position.Height = 70.71574F
        position.Width = 94.0F
        position.X = 3.0F
        position.Y = 15.83374F
        Return position
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Global.System.Web.UI.DataVisualization.Charting.ChartArea
        Dim area As New Global.System.Web.UI.DataVisualization.Charting.ChartArea()
        area.Name = "ChartArea1"
        area.BackColor = Global.System.Drawing.Color.Transparent
        Dim style As Global.System.Web.UI.DataVisualization.Charting.ChartArea3DStyle = Me.__BuildControl__control12()
        area.Area3DStyle = style
        Dim position As Global.System.Web.UI.DataVisualization.Charting.ElementPosition = Me.__BuildControl__control13()
        area.Position = position
        Return area
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As Global.System.Web.UI.DataVisualization.Charting.ChartAreaCollection)
        Dim area As Global.System.Web.UI.DataVisualization.Charting.ChartArea = Me.__BuildControl__control11()
        __ctrl.Add(area)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlcomputersLastSignaturesChart() As Global.System.Web.UI.DataVisualization.Charting.Chart
        Dim chart As New Global.System.Web.UI.DataVisualization.Charting.Chart()
        Me.computersLastSignaturesChart = chart
        chart.TemplateControl = Me
        chart.ApplyStyleSheetSkin(Me)
        chart.ID = "computersLastSignaturesChart"
        chart.BackColor = Global.System.Drawing.Color.LightSkyBlue
        chart.BackGradientStyle = Global.System.Web.UI.DataVisualization.Charting.GradientStyle.TopBottom
        chart.BorderColor = Global.System.Drawing.Color.FromArgb(26, 59, 105)
        CType(chart, Global.System.Web.UI.IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
        chart.BorderWidth = New Global.System.Web.UI.WebControls.Unit(2.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        chart.Height = New Global.System.Web.UI.WebControls.Unit(370.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        chart.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
        chart.IsSoftShadows = False
        chart.Width = New Global.System.Web.UI.WebControls.Unit(860.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        chart.BorderlineColor = Global.System.Drawing.Color.Transparent
        chart.BorderlineWidth = 0
        Me.__BuildControl__control2(chart.Legends)
        Me.__BuildControl__control4(chart.Titles)
        Me.__BuildControl__control8(chart.Series)
        Me.__BuildControl__control10(chart.ChartAreas)
        Return chart
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control17(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle
        __ctrl.BackColor = Global.System.Drawing.Color.FromArgb(126, 201, 249)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(40.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(35.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(10.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.System.Web.UI.WebControls.BoundField
        Dim field As New Global.System.Web.UI.WebControls.BoundField()
        field.DataField = "CommandID"
        field.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        field.SortExpression = "CommandID"
        field.HeaderStyle.ForeColor = Global.System.Drawing.Color.Black
        field.FooterStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Me.__BuildControl__control16(field.FooterStyle)
        Me.__BuildControl__control17(field.HeaderStyle)
        Me.__BuildControl__control18(field.ItemStyle)
        field.HeaderText = Convert.ToString(Me.GetGlobalResourceObject("ClientScanReport.aspx", "CommandID"), Global.System.Globalization.CultureInfo.CurrentCulture)
        Return field
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle
        __ctrl.BackColor = Global.System.Drawing.Color.FromArgb(126, 201, 249)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(25.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.System.Web.UI.WebControls.BoundField
        Dim field As New Global.System.Web.UI.WebControls.BoundField()
        field.DataField = "HostName"
        field.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        field.SortExpression = "HostName"
        field.HeaderStyle.ForeColor = Global.System.Drawing.Color.Black
        Me.__BuildControl__control20(field.HeaderStyle)
        Me.__BuildControl__control21(field.ItemStyle)
        field.HeaderText = Convert.ToString(Me.GetGlobalResourceObject("ClientScanReport.aspx", "HostName"), Global.System.Globalization.CultureInfo.CurrentCulture)
        Return field
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control23(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle
        __ctrl.BackColor = Global.System.Drawing.Color.FromArgb(126, 201, 249)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(23.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Global.System.Web.UI.WebControls.BoundField
        Dim field As New Global.System.Web.UI.WebControls.BoundField()
        field.DataField = "Domain"
        field.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        field.SortExpression = "Domain"
        field.HeaderStyle.ForeColor = Global.System.Drawing.Color.Black
        Me.__BuildControl__control23(field.HeaderStyle)
        Me.__BuildControl__control24(field.ItemStyle)
        field.HeaderText = Convert.ToString(Me.GetGlobalResourceObject("ClientScanReport.aspx", "Domain"), Global.System.Globalization.CultureInfo.CurrentCulture)
        Return field
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control26(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle
        __ctrl.BackColor = Global.System.Drawing.Color.FromArgb(126, 201, 249)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control27(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(14.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Global.System.Web.UI.WebControls.BoundField
        Dim field As New Global.System.Web.UI.WebControls.BoundField()
        field.DataField = "MacAddress"
        field.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        field.SortExpression = "MacAddress"
        field.HeaderStyle.ForeColor = Global.System.Drawing.Color.Black
        Me.__BuildControl__control26(field.HeaderStyle)
        Me.__BuildControl__control27(field.ItemStyle)
        field.HeaderText = Convert.ToString(Me.GetGlobalResourceObject("ClientScanReport.aspx", "MacAddress"), Global.System.Globalization.CultureInfo.CurrentCulture)
        Return field
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control29(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle
        __ctrl.BackColor = Global.System.Drawing.Color.FromArgb(126, 201, 249)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control30(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(14.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Global.System.Web.UI.WebControls.BoundField
        Dim field As New Global.System.Web.UI.WebControls.BoundField()
        field.DataField = "IPAddress"
        field.SortExpression = "IPAddress"
        field.HeaderStyle.ForeColor = Global.System.Drawing.Color.Black
        field.ItemStyle.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle
        field.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Me.__BuildControl__control29(field.HeaderStyle)
        Me.__BuildControl__control30(field.ItemStyle)
        field.HeaderText = Convert.ToString(Me.GetGlobalResourceObject("ClientScanReport.aspx", "IPAddress"), Global.System.Globalization.CultureInfo.CurrentCulture)
        Return field
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control32(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle
        __ctrl.BackColor = Global.System.Drawing.Color.FromArgb(126, 201, 249)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control33(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(14.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Global.System.Web.UI.WebControls.BoundField
        Dim field As New Global.System.Web.UI.WebControls.BoundField()
        field.DataField = "CommandType"
        field.SortExpression = "CommandType"
        field.Visible = True
        field.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        field.HeaderStyle.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle
        field.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Me.__BuildControl__control32(field.HeaderStyle)
        Me.__BuildControl__control33(field.ItemStyle)
        field.HeaderText = Convert.ToString(Me.GetGlobalResourceObject("ClientScanReport.aspx", "CommandType"), Global.System.Globalization.CultureInfo.CurrentCulture)
        Return field
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As Global.System.Web.UI.WebControls.DataControlFieldCollection)
        Dim commandIdField As Global.System.Web.UI.WebControls.BoundField = Me.__BuildControl__control15()
        __ctrl.Add(commandIdField)
        Dim hostNameField As Global.System.Web.UI.WebControls.BoundField = Me.__BuildControl__control19()
        __ctrl.Add(hostNameField)
        Dim domainField As Global.System.Web.UI.WebControls.BoundField = Me.__BuildControl__control22()
        __ctrl.Add(domainField)
        Dim macAddressField As Global.System.Web.UI.WebControls.BoundField = Me.__BuildControl__control25()
        __ctrl.Add(macAddressField)
        Dim ipAddressField As Global.System.Web.UI.WebControls.BoundField = Me.__BuildControl__control28()
        __ctrl.Add(ipAddressField)
        Dim commandTypeField As Global.System.Web.UI.WebControls.BoundField = Me.__BuildControl__control31()
        __ctrl.Add(commandTypeField)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTopTenThreatsGridView0() As Global.System.Web.UI.WebControls.GridView
        Dim grid As New Global.System.Web.UI.WebControls.GridView()
        Me.TopTenThreatsGridView0 = grid
        grid.TemplateControl = Me
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "TopTenThreatsGridView0"
        grid.AutoGenerateColumns = False
        grid.Width = New Global.System.Web.UI.WebControls.Unit(860.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        grid.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        grid.UseAccessibleHeader = False
        grid.CellPadding = 3
        grid.CssClass = "reportTableTitle"
        Me.__BuildControl__control14(grid.Columns)
        RemoveHandler grid.DataBound, AddressOf Me.TopTenThreatsGridView0_DataBound
        AddHandler grid.DataBound, AddressOf Me.TopTenThreatsGridView0_DataBound
        Return grid
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent3(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <body>" & vbCrLf & "        <div style=""text-align: left;"" align=""left"">" & vbCrLf & "            "))
        Dim chart As Global.System.Web.UI.DataVisualization.Charting.Chart = Me.__BuildControlcomputersLastSignaturesChart()
        parser.AddParsedSubObject(chart)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div align=""left"" style=""text-align: left; word-break: break-all; word-wrap: break-word;"">" & vbCrLf & "            "))
        Dim grid As Global.System.Web.UI.WebControls.GridView = Me.__BuildControlTopTenThreatsGridView0()
        parser.AddParsedSubObject(grid)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    </body>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As reports_clientscanreport_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/ReportMasterPage.master"
        __ctrl.Theme = "skyblue"
        Me.InitializeCulture()
        Me.AddContentTemplate("ReportTitle", New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Me.AddContentTemplate("ContentDescription", New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent2)))
        Me.AddContentTemplate("ContentReportView", New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent3)))
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1889339943
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
