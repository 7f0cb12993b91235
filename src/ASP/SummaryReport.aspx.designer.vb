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

    Public Class reports_summaryreport_aspx
        Inherits reports_SummaryReport
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.AppRelativeVirtualPath = "~/reports/SummaryReport.aspx"
            If Not __initialized Then
                __stringResource = MyBase.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/reports/SummaryReport.aspx"
                dependencies(1) = "~/ReportMasterPage.master"
                __fileDependencies = MyBase.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel8() As Label
            Dim label As New Label()
            Label8 = label
            label.TemplateControl = Me
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label8"
            label.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "ReportTitle"), CultureInfo.CurrentCulture)
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim child As Label = __BuildControlLabel8()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As Label
            Dim label As New Label()
            label.TemplateControl = Me
            label.ApplyStyleSheetSkin(Me)
            label.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "ContentDescription"), CultureInfo.CurrentCulture)
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlContent2(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim child As Label = __BuildControl__control2()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As Label
            Dim label As New Label()
            Label1 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label1"
            label.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "Chart1_Title"), CultureInfo.CurrentCulture)
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.Align = "left"
            CType(cell, IAttributeAccessor).SetAttribute("style", "font-family: Tahoma; background-color: #7ec9f9; color: #123450;" & vbCrLf & "                                font-size: 16px;")
            cell.ColSpan = 2
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim child As Label = __BuildControlLabel1()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As HtmlTableCellCollection)
            Dim titleCell As HtmlTableCell = __BuildControl__control10()
            __ctrl.Add(titleCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As HtmlTableRow
            Dim row As New HtmlTableRow()
            __BuildControl__control9(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel2() As Label
            Dim label As New Label()
            Label2 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label2"
            label.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "labelServer"), CultureInfo.CurrentCulture)
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "font-family: Tahoma; width: 50%; background-color: #d9effd;")
            cell.Align = "left"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim child As Label = __BuildControlLabel2()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllabelServer() As Label
            Dim label As New Label()
            labelServer = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "labelServer"
            label.Text = ""
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 50%;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim child As Label = __BuildControllabelServer()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As HtmlTableCellCollection)
            Dim captionCell As HtmlTableCell = __BuildControl__control13()
            __ctrl.Add(captionCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control14()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As HtmlTableRow
            Dim row As New HtmlTableRow()
            __BuildControl__control12(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel3() As Label
            Dim label As New Label()
            Label3 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label3"
            label.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "labelClientNumber"), CultureInfo.CurrentCulture)
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "font-family: Tahoma; background-color: #d9effd;")
            cell.Align = "left"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim child As Label = __BuildControlLabel3()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllabelClientNumber() As Label
            Dim label As New Label()
            labelClientNumber = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "labelClientNumber"
            label.Text = ""
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim child As Label = __BuildControllabelClientNumber()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As HtmlTableCellCollection)
            Dim captionCell As HtmlTableCell = __BuildControl__control17()
            __ctrl.Add(captionCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control18()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As HtmlTableRow
            Dim row As New HtmlTableRow()
            __BuildControl__control16(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel4() As Label
            Dim label As New Label()
            Label4 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label4"
            label.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "label_Total"), CultureInfo.CurrentCulture)
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "font-family: Tahoma; background-color: #d9effd;")
            cell.Align = "left"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim child As Label = __BuildControlLabel4()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllabel_Total() As Label
            Dim label As New Label()
            label_Total = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "label_Total"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim child As Label = __BuildControllabel_Total()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As HtmlTableCellCollection)
            Dim captionCell As HtmlTableCell = __BuildControl__control21()
            __ctrl.Add(captionCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control22()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As HtmlTableRow
            Dim row As New HtmlTableRow()
            __BuildControl__control20(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel5() As Label
            Dim label As New Label()
            Label5 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label5"
            label.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "labelClientLastUpdate"), CultureInfo.CurrentCulture)
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "font-family: Tahoma; background-color: #d9effd;")
            cell.Align = "left"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim child As Label = __BuildControlLabel5()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllabelClientLastUpdate() As Label
            Dim label As New Label()
            labelClientLastUpdate = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "labelClientLastUpdate"
            label.Text = ""
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim child As Label = __BuildControllabelClientLastUpdate()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As HtmlTableCellCollection)
            Dim captionCell As HtmlTableCell = __BuildControl__control25()
            __ctrl.Add(captionCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control26()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As HtmlTableRow
            Dim row As New HtmlTableRow()
            __BuildControl__control24(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel6() As Label
            Dim label As New Label()
            Label6 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label6"
            label.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "label_Criticalt"), CultureInfo.CurrentCulture)
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "font-family: Tahoma; background-color: #d9effd;")
            cell.Align = "left"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim child As Label = __BuildControlLabel6()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllabel_Criticalt() As Label
            Dim label As New Label()
            label_Criticalt = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "label_Criticalt"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim child As Label = __BuildControllabel_Criticalt()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As HtmlTableCellCollection)
            Dim captionCell As HtmlTableCell = __BuildControl__control29()
            __ctrl.Add(captionCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control30()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As HtmlTableRow
            Dim row As New HtmlTableRow()
            __BuildControl__control28(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel7() As Label
            Dim label As New Label()
            Label7 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label7"
            label.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "labelCommandCompleted"), CultureInfo.CurrentCulture)
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "font-family: Tahoma; background-color: #d9effd;")
            cell.Align = "left"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim child As Label = __BuildControlLabel7()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllabelCommandCompleted() As Label
            Dim label As New Label()
            labelCommandCompleted = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "labelCommandCompleted"
            label.Text = ""
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim child As Label = __BuildControllabelCommandCompleted()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal __ctrl As HtmlTableCellCollection)
            Dim captionCell As HtmlTableCell = __BuildControl__control33()
            __ctrl.Add(captionCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control34()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As HtmlTableRow
            Dim row As New HtmlTableRow()
            __BuildControl__control32(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As HtmlTableRowCollection)
            Dim titleRow As HtmlTableRow = __BuildControl__control8()
            __ctrl.Add(titleRow)
            Dim serverRow As HtmlTableRow = __BuildControl__control11()
            __ctrl.Add(serverRow)
            Dim clientNumberRow As HtmlTableRow = __BuildControl__control15()
            __ctrl.Add(clientNumberRow)
            Dim totalRow As HtmlTableRow = __BuildControl__control19()
            __ctrl.Add(totalRow)
            Dim lastUpdateRow As HtmlTableRow = __BuildControl__control23()
            __ctrl.Add(lastUpdateRow)
            Dim criticalRow As HtmlTableRow = __BuildControl__control27()
            __ctrl.Add(criticalRow)
            Dim commandCompletedRow As HtmlTableRow = __BuildControl__control31()
            __ctrl.Add(commandCompletedRow)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControltab2() As HtmlTable
            Dim table As New HtmlTable()
            tab2 = table
            table.ID = "tab2"
            CType(table, IAttributeAccessor).SetAttribute("class", "myTable")
            CType(table, IAttributeAccessor).SetAttribute("style", "height: 350px;")
            table.Align = "left"
            __BuildControl__control7(table.Rows)
            Return table
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 50%")
            cell.VAlign = "top"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim child As HtmlTable = __BuildControltab2()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 6px;")
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As Title
            Dim chartTitle As New Title()
            chartTitle.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
            chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
            chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            chartTitle.ShadowOffset = 3
            chartTitle.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "Chart2_Title"), CultureInfo.CurrentCulture)
            Return chartTitle
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control37(ByVal __ctrl As TitleCollection)
            Dim chartTitle As Title = __BuildControl__control38()
            __ctrl.Add(chartTitle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As ElementPosition
            Dim position As New ElementPosition()
            position.Height = 8.361204F
            position.Width = 34.55459F
            position.X = 65.44541F
            position.Y = 8.652706F
            Return position
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As Legend
            Dim legend As New Legend()
            legend.BackColor = Color.Transparent
            legend.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            legend.IsTextAutoFit = False
            legend.Name = "Default"
            legend.DockedToChartArea = "ChartArea1"
            legend.LegendStyle = LegendStyle.Row
            legend.TableStyle = LegendTableStyle.Wide
            legend.TitleAlignment = StringAlignment.Far
            Dim position As ElementPosition = __BuildControl__control41()
            legend.Position = position
            Return legend
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal __ctrl As LegendCollection)
            Dim legend As Legend = __BuildControl__control40()
            __ctrl.Add(legend)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As Series
            Dim series As New Series()
            series.ChartArea = "ChartArea1"
            series.ChartType = SeriesChartType.Line
            series.Color = Color.Red
            series.Legend = "Default"
            series.Name = "SeriesTotal"
            series.YValueType = ChartValueType.Int32
            series.LegendText = "Total"
            series.BorderWidth = 2
            series.MarkerStyle = MarkerStyle.Circle
            series.ToolTip = "#VAL"
            Return series
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As Series
            Dim series As New Series()
            series.ChartArea = "ChartArea1"
            series.ChartType = SeriesChartType.Line
            series.Legend = "Default"
            series.Name = "SeriesOnline"
            series.YValueType = ChartValueType.Int32
            series.LegendText = "Online"
            series.BorderWidth = 2
            series.MarkerStyle = MarkerStyle.Circle
            series.ToolTip = "#VAL"
            Return series
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control42(ByVal __ctrl As SeriesCollection)
            Dim totalSeries As Series = __BuildControl__control43()
            __ctrl.Add(totalSeries)
            Dim onlineSeries As Series = __BuildControl__control44()
            __ctrl.Add(onlineSeries)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As LabelStyle
            Dim labelStyle As New LabelStyle()
            labelStyle.Font = New Font("Trebuchet MS", 8.25F)
            labelStyle.Interval = 1.0
            Return labelStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As Grid
            Dim grid As New Grid()
            grid.LineColor = Color.FromArgb(64, 64, 64, 64)
            grid.Interval = 1.0
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As Grid
            Dim grid As New Grid()
            grid.Interval = 1.0
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As TickMark
            Dim tickMark As New TickMark()
            tickMark.Interval = 1.0
            Return tickMark
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control52() As TickMark
            Dim tickMark As New TickMark()
            tickMark.Interval = 1.0
            Return tickMark
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As Axis
            Dim axis As New Axis()
            axis.Crossing = Double.MinValue
            axis.Minimum = 0.0
            Dim labelStyle As LabelStyle = __BuildControl__control48()
            axis.LabelStyle = labelStyle
            Dim majorGrid As Grid = __BuildControl__control49()
            axis.MajorGrid = majorGrid
            Dim minorGrid As Grid = __BuildControl__control50()
            axis.MinorGrid = minorGrid
            Dim majorTickMark As TickMark = __BuildControl__control51()
            axis.MajorTickMark = majorTickMark
            Dim minorTickMark As TickMark = __BuildControl__control52()
            axis.MinorTickMark = minorTickMark
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As Axis
            Dim axis As New Axis()
            axis.Enabled = AxisEnabled.False
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As Axis
            Dim axis As New Axis()
            axis.Enabled = AxisEnabled.False
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As ElementPosition
            Dim position As New ElementPosition()
            position.Height = 80.62157F
            position.Width = 96.0F
            position.X = 2.0F
            position.Y = 16.37844F
            Return position
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As ChartArea3DStyle
            Dim area3DStyle As New ChartArea3DStyle()
            area3DStyle.IsClustered = True
            area3DStyle.Rotation = 10
            area3DStyle.WallWidth = 0
            Return area3DStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As TickMark
            Dim tickMark As New TickMark()
            tickMark.Interval = 0.0
            tickMark.IntervalOffset = 0.0
            tickMark.IntervalOffsetType = DateTimeIntervalType.Number
            tickMark.IntervalType = DateTimeIntervalType.Number
            Return tickMark
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As LabelStyle
            Dim labelStyle As New LabelStyle()
            labelStyle.Font = New Font("Trebuchet MS", 8.25F)
            Return labelStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control60() As Grid
            Dim grid As New Grid()
            grid.LineColor = Color.FromArgb(64, 64, 64, 64)
            grid.Interval = 0.0
            grid.IntervalOffset = 0.0
            grid.IntervalOffsetType = DateTimeIntervalType.Number
            grid.IntervalType = DateTimeIntervalType.Number
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As AxisScaleBreakStyle
            Dim scaleBreakStyle As New AxisScaleBreakStyle()
            scaleBreakStyle.StartFromZero = StartFromZero.Yes
            Return scaleBreakStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As AxisScaleView
            Dim scaleView As New AxisScaleView()
            scaleView.Position = 0.0
            scaleView.SizeType = DateTimeIntervalType.Number
            Return scaleView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control57() As Axis
            Dim axis As New Axis()
            axis.LineColor = Color.Black
            axis.IntervalOffsetType = DateTimeIntervalType.Number
            axis.IntervalType = DateTimeIntervalType.Number
            axis.IsStartedFromZero = False
            axis.Minimum = 0.0
            Dim majorTickMark As TickMark = __BuildControl__control58()
            axis.MajorTickMark = majorTickMark
            Dim labelStyle As LabelStyle = __BuildControl__control59()
            axis.LabelStyle = labelStyle
            Dim majorGrid As Grid = __BuildControl__control60()
            axis.MajorGrid = majorGrid
            Dim scaleBreakStyle As AxisScaleBreakStyle = __BuildControl__control61()
            axis.ScaleBreakStyle = scaleBreakStyle
            Dim scaleView As AxisScaleView = __BuildControl__control62()
            axis.ScaleView = scaleView
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As ChartArea
            Dim area As New ChartArea()
            area.BackColor = Color.Transparent
            area.BackGradientStyle = GradientStyle.TopBottom
            area.BackSecondaryColor = Color.Transparent
            area.BorderColor = Color.FromArgb(64, 64, 64, 64)
            area.Name = "ChartArea1"
            area.ShadowColor = Color.Gray
            area.BackImageAlignment = ChartImageAlignmentStyle.Top
            Dim axisX As Axis = __BuildControl__control47()
            area.AxisX = axisX
            Dim axisX2 As Axis = __BuildControl__control53()
            area.AxisX2 = axisX2
            Dim axisY2 As Axis = __BuildControl__control54()
            area.AxisY2 = axisY2
            Dim position As ElementPosition = __BuildControl__control55()
            area.Position = position
            Dim area3DStyle As ChartArea3DStyle = __BuildControl__control56()
            area.Area3DStyle = area3DStyle
            Dim axisY As Axis = __BuildControl__control57()
            area.AxisY = axisY
            Return area
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control45(ByVal __ctrl As ChartAreaCollection)
            Dim area As ChartArea = __BuildControl__control46()
            __ctrl.Add(area)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control63() As BorderSkin
            Dim borderSkin As New BorderSkin()
            borderSkin.BorderWidth = 0
            Return borderSkin
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlOnlineIn24HoursChart() As Chart
            Dim chart As New Chart()
            OnlineIn24HoursChart = chart
            chart.ApplyStyleSheetSkin(Me)
            chart.ID = "OnlineIn24HoursChart"
            chart.BackColor = Color.LightSkyBlue
            chart.BackGradientStyle = GradientStyle.TopBottom
            chart.BorderColor = Color.FromArgb(26, 59, 105)
            CType(chart, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
            chart.BorderWidth = New Unit(2.0, UnitType.Pixel)
            chart.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
            chart.Width = New Unit(425.0, UnitType.Pixel)
            chart.IsSoftShadows = False
            chart.BorderlineWidth = 0
            chart.Height = New Unit(350.0, UnitType.Pixel)
            __BuildControl__control37(chart.Titles)
            __BuildControl__control39(chart.Legends)
            __BuildControl__control42(chart.Series)
            __BuildControl__control45(chart.ChartAreas)
            Dim borderSkin As BorderSkin = __BuildControl__control63()
            chart.BorderSkin = borderSkin
            Return chart
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 50%; vertical-align: top")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim child As Chart = __BuildControlOnlineIn24HoursChart()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As HtmlTableCellCollection)
            Dim tableCell As HtmlTableCell = __BuildControl__control6()
            __ctrl.Add(tableCell)
            Dim spacerCell As HtmlTableCell = __BuildControl__control35()
            __ctrl.Add(spacerCell)
            Dim chartCell As HtmlTableCell = __BuildControl__control36()
            __ctrl.Add(chartCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTableRow
            Dim row As New HtmlTableRow()
            __BuildControl__control5(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control68() As Legend
            Dim legend As New Legend()
            legend.BackColor = Color.Transparent
            legend.Font = New Font("Trebuchet MS", 8.0F, FontStyle.Bold)
            legend.IsEquallySpacedItems = True
            legend.IsTextAutoFit = False
            legend.Name = "Default"
            legend.Alignment = StringAlignment.Center
            legend.Docking = Docking.Bottom
            legend.Enabled = False
            Return legend
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control67(ByVal __ctrl As LegendCollection)
            Dim legend As Legend = __BuildControl__control68()
            __ctrl.Add(legend)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control70() As Title
            Dim chartTitle As New Title()
            chartTitle.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
            chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
            chartTitle.Name = "Title1"
            chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            chartTitle.ShadowOffset = 3
            chartTitle.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "Chart3_Title"), CultureInfo.CurrentCulture)
            Return chartTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control72() As ElementPosition
            Dim position As New ElementPosition()
            position.Height = 6.213419F
            position.Width = 94.0F
            position.X = 3.0F
            position.Y = 9.378435F
            Return position
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control71() As Title
            Dim chartTitle As New Title()
            chartTitle.Font = New Font("Trebuchet MS", 12.0F, FontStyle.Bold)
            chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
            chartTitle.Name = "Title2"
            chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            chartTitle.ShadowOffset = 3
            Dim position As ElementPosition = __BuildControl__control72()
            chartTitle.Position = position
            Return chartTitle
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control69(ByVal __ctrl As TitleCollection)
            Dim mainTitle As Title = __BuildControl__control70()
            __ctrl.Add(mainTitle)
            Dim subTitle As Title = __BuildControl__control71()
            __ctrl.Add(subTitle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As DataPointCustomProperties
            Dim emptyPointStyle As New DataPointCustomProperties()
            emptyPointStyle.CustomProperties = "LabelStyle=Bottom"
            Return emptyPointStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control74() As Series
            Dim series As New Series()
            series.BorderColor = Color.FromArgb(64, 64, 64, 64)
            series.ChartArea = "Area1"
            series.Color = Color.FromArgb(180, 65, 140, 240)
            series.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, LabelStyle=Top, CollectedLegendText=, CollectedLabel=Other, MinimumRelativePieSize=20"
            series.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            series.Label = "#VAL"
            series.Legend = "Default"
            series.LegendText = "Threat"
            series.Name = "Series1"
            series.Palette = ChartColorPalette.BrightPastel
            series.YValuesPerPoint = 4
            series.BorderDashStyle = ChartDashStyle.NotSet
            series.IsValueShownAsLabel = True
            series.LabelBackColor = Color.Transparent
            series.LabelBorderDashStyle = ChartDashStyle.NotSet
            series.YValueType = ChartValueType.Int32
            Dim emptyPointStyle As DataPointCustomProperties = __BuildControl__control75()
            series.EmptyPointStyle = emptyPointStyle
            Return series
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control73(ByVal __ctrl As SeriesCollection)
            Dim series As Series = __BuildControl__control74()
            __ctrl.Add(series)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control79() As LabelStyle
            Dim labelStyle As New LabelStyle()
            labelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            labelStyle.Enabled = True
            Return labelStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control80() As Grid
            Dim grid As New Grid()
            grid.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control78() As Axis
            Dim axis As New Axis()
            axis.LineColor = Color.Black
            axis.Interval = 1.0
            axis.LabelAutoFitMaxFontSize = 8
            axis.LabelAutoFitMinFontSize = 5
            Dim labelStyle As LabelStyle = __BuildControl__control79()
            axis.LabelStyle = labelStyle
            Dim majorGrid As Grid = __BuildControl__control80()
            axis.MajorGrid = majorGrid
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control82() As LabelStyle
            Dim labelStyle As New LabelStyle()
            labelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return labelStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As Grid
            Dim grid As New Grid()
            grid.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As Axis
            Dim axis As New Axis()
            axis.LineColor = Color.Black
            axis.LabelAutoFitMaxFontSize = 8
            Dim labelStyle As LabelStyle = __BuildControl__control82()
            axis.LabelStyle = labelStyle
            Dim majorGrid As Grid = __BuildControl__control83()
            axis.MajorGrid = majorGrid
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control85() As Grid
            Dim grid As New Grid()
            grid.Enabled = False
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As TickMark
            Dim tickMark As New TickMark()
            tickMark.Enabled = False
            Return tickMark
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As Axis
            Dim axis As New Axis()
            Dim majorGrid As Grid = __BuildControl__control85()
            axis.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control86()
            axis.MajorTickMark = majorTickMark
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control88() As Grid
            Dim grid As New Grid()
            grid.Enabled = False
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control89() As TickMark
            Dim tickMark As New TickMark()
            tickMark.Enabled = False
            Return tickMark
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control87() As Axis
            Dim axis As New Axis()
            Dim majorGrid As Grid = __BuildControl__control88()
            axis.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control89()
            axis.MajorTickMark = majorTickMark
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control90() As ElementPosition
            Dim position As New ElementPosition()
            position.Height = 80.62157F
            position.Width = 94.0F
            position.X = 3.0F
            position.Y = 17.37844F
            Return position
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control91() As ChartArea3DStyle
            Dim area3DStyle As New ChartArea3DStyle()
            area3DStyle.Inclination = 15
            area3DStyle.IsClustered = False
            area3DStyle.IsRightAngleAxes = False
            area3DStyle.Perspective = 10
            area3DStyle.Rotation = 10
            area3DStyle.WallWidth = 0
            Return area3DStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control77() As ChartArea
            Dim area As New ChartArea()
            area.BackColor = Color.Transparent
            area.BackGradientStyle = GradientStyle.TopBottom
            area.BackSecondaryColor = Color.Transparent
            area.BorderColor = Color.FromArgb(64, 64, 64, 64)
            area.Name = "Area1"
            area.ShadowColor = Color.Transparent
            Dim axisX As Axis = __BuildControl__control78()
            area.AxisX = axisX
            Dim axisY As Axis = __BuildControl__control81()
            area.AxisY = axisY
            Dim axisX2 As Axis = __BuildControl__control84()
            area.AxisX2 = axisX2
            Dim axisY2 As Axis = __BuildControl__control87()
            area.AxisY2 = axisY2
            Dim position As ElementPosition = __BuildControl__control90()
            area.Position = position
            Dim area3DStyle As ChartArea3DStyle = __BuildControl__control91()
            area.Area3DStyle = area3DStyle
            Return area
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control76(ByVal __ctrl As ChartAreaCollection)
            Dim area As ChartArea = __BuildControl__control77()
            __ctrl.Add(area)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlChart3() As Chart
            Dim chart As New Chart()
            Chart3 = chart
            chart.ApplyStyleSheetSkin(Me)
            chart.ID = "Chart3"
            chart.BackColor = Color.LightSkyBlue
            chart.BackGradientStyle = GradientStyle.TopBottom
            chart.BorderColor = Color.FromArgb(26, 59, 105)
            CType(chart, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
            chart.BorderWidth = New Unit(2.0, UnitType.Pixel)
            chart.Height = New Unit(450.0, UnitType.Pixel)
            chart.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
            chart.IsSoftShadows = False
            chart.Width = New Unit(425.0, UnitType.Pixel)
            chart.BorderlineWidth = 0
            __BuildControl__control67(chart.Legends)
            __BuildControl__control69(chart.Titles)
            __BuildControl__control73(chart.Series)
            __BuildControl__control76(chart.ChartAreas)
            Return chart
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control66() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.Align = "left"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim child As Chart = __BuildControlChart3()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control92() As HtmlTableCell
            Return New HtmlTableCell("td")
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control95() As Legend
            Dim legend As New Legend()
            legend.BackColor = Color.Transparent
            legend.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            legend.IsTextAutoFit = False
            legend.Name = "Default"
            legend.Alignment = StringAlignment.Center
            legend.Docking = Docking.Bottom
            Return legend
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control94(ByVal __ctrl As LegendCollection)
            Dim legend As Legend = __BuildControl__control95()
            __ctrl.Add(legend)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control97() As Title
            Dim chartTitle As New Title()
            chartTitle.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
            chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
            chartTitle.Name = "Title1"
            chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            chartTitle.ShadowOffset = 3
            chartTitle.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "Chart4_Title"), CultureInfo.CurrentCulture)
            Return chartTitle
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control96(ByVal __ctrl As TitleCollection)
            Dim chartTitle As Title = __BuildControl__control97()
            __ctrl.Add(chartTitle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control99() As Series
            Dim series As New Series()
            series.BorderColor = Color.FromArgb(64, 64, 64, 64)
            series.ChartArea = "Area1"
            series.ChartType = SeriesChartType.Pie
            series.Color = Color.FromArgb(180, 65, 140, 240)
            series.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, CollectedLegendText=, CollectedLabel=Other, MinimumRelativePieSize=20"
            series.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            series.Label = "#PERCENT"
            series.Legend = "Default"
            series.LegendText = "#PERCENT"
            series.Name = "Series1"
            series.BackGradientStyle = GradientStyle.TopBottom
            series.IsXValueIndexed = True
            Return series
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control98(ByVal __ctrl As SeriesCollection)
            Dim series As Series = __BuildControl__control99()
            __ctrl.Add(series)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control103() As Grid
            Dim grid As New Grid()
            grid.Enabled = False
            grid.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control104() As LabelStyle
            Dim labelStyle As New LabelStyle()
            labelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return labelStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control102() As Axis
            Dim axis As New Axis()
            axis.LineColor = Color.FromArgb(64, 64, 64, 64)
            axis.Enabled = AxisEnabled.False
            Dim majorGrid As Grid = __BuildControl__control103()
            axis.MajorGrid = majorGrid
            Dim labelStyle As LabelStyle = __BuildControl__control104()
            axis.LabelStyle = labelStyle
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control106() As Grid
            Dim grid As New Grid()
            grid.Enabled = False
            grid.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control107() As TickMark
            Dim tickMark As New TickMark()
            tickMark.Enabled = False
            Return tickMark
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control108() As LabelStyle
            Dim labelStyle As New LabelStyle()
            labelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return labelStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control105() As Axis
            Dim axis As New Axis()
            axis.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim majorGrid As Grid = __BuildControl__control106()
            axis.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control107()
            axis.MajorTickMark = majorTickMark
            Dim labelStyle As LabelStyle = __BuildControl__control108()
            axis.LabelStyle = labelStyle
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control110() As Grid
            Dim grid As New Grid()
            grid.Enabled = False
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control109() As Axis
            Dim axis As New Axis()
            Dim majorGrid As Grid = __BuildControl__control110()
            axis.MajorGrid = majorGrid
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control112() As Grid
            Dim grid As New Grid()
            grid.Enabled = False
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control111() As Axis
            Dim axis As New Axis()
            Dim majorGrid As Grid = __BuildControl__control112()
            axis.MajorGrid = majorGrid
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control113() As ChartArea3DStyle
            Dim area3DStyle As New ChartArea3DStyle()
            area3DStyle.Enable3D = True
            area3DStyle.PointGapDepth = 900
            area3DStyle.Rotation = 162
            area3DStyle.WallWidth = 25
            area3DStyle.Inclination = 15
            Return area3DStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control101() As ChartArea
            Dim area As New ChartArea()
            area.BackColor = Color.Transparent
            area.BackGradientStyle = GradientStyle.TopBottom
            area.BackSecondaryColor = Color.Transparent
            area.BorderColor = Color.FromArgb(64, 64, 64, 64)
            area.Name = "Area1"
            area.ShadowColor = Color.Transparent
            Dim axisX As Axis = __BuildControl__control102()
            area.AxisX = axisX
            Dim axisY As Axis = __BuildControl__control105()
            area.AxisY = axisY
            Dim axisX2 As Axis = __BuildControl__control109()
            area.AxisX2 = axisX2
            Dim axisY2 As Axis = __BuildControl__control111()
            area.AxisY2 = axisY2
            Dim area3DStyle As ChartArea3DStyle = __BuildControl__control113()
            area.Area3DStyle = area3DStyle
            Return area
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control100(ByVal __ctrl As ChartAreaCollection)
            Dim area As ChartArea = __BuildControl__control101()
            __ctrl.Add(area)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlcomputersLastSignaturesChart() As Chart
            Dim chart As New Chart()
            computersLastSignaturesChart = chart
            chart.ApplyStyleSheetSkin(Me)
            chart.ID = "computersLastSignaturesChart"
            chart.BackColor = Color.LightSkyBlue
            chart.BorderColor = Color.FromArgb(26, 59, 105)
            CType(chart, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
            chart.BorderWidth = New Unit(2.0, UnitType.Pixel)
            chart.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
            chart.IsSoftShadows = False
            chart.Width = New Unit(425.0, UnitType.Pixel)
            chart.BackGradientStyle = GradientStyle.TopBottom
            chart.Height = New Unit(450.0, UnitType.Pixel)
            chart.BorderlineWidth = 0
            __BuildControl__control94(chart.Legends)
            __BuildControl__control96(chart.Titles)
            __BuildControl__control98(chart.Series)
            __BuildControl__control100(chart.ChartAreas)
            Return chart
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltest1() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            test1 = div
            div.ID = "test1"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(" "))
            Dim child As Chart = __BuildControlcomputersLastSignaturesChart()
            parser.AddParsedSubObject(child)
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control115() As Legend
            Dim legend As New Legend()
            legend.BackColor = Color.Transparent
            legend.Font = New Font("Trebuchet MS", 8.0F, FontStyle.Bold)
            legend.IsEquallySpacedItems = True
            legend.IsTextAutoFit = False
            legend.Name = "Default"
            legend.Alignment = StringAlignment.Center
            legend.Docking = Docking.Bottom
            legend.Enabled = False
            Return legend
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control114(ByVal __ctrl As LegendCollection)
            Dim legend As Legend = __BuildControl__control115()
            __ctrl.Add(legend)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control117() As Title
            Dim chartTitle As New Title()
            chartTitle.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
            chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
            chartTitle.Name = "Title1"
            chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            chartTitle.ShadowOffset = 3
            chartTitle.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "Chart3_Title"), CultureInfo.CurrentCulture)
            Return chartTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control119() As ElementPosition
            Dim position As New ElementPosition()
            position.Height = 6.213419F
            position.Width = 94.0F
            position.X = 3.0F
            position.Y = 9.378435F
            Return position
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control118() As Title
            Dim chartTitle As New Title()
            chartTitle.Font = New Font("Trebuchet MS", 12.0F, FontStyle.Bold)
            chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
            chartTitle.Name = "Title2"
            chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            chartTitle.ShadowOffset = 3
            Dim position As ElementPosition = __BuildControl__control119()
            chartTitle.Position = position
            Return chartTitle
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control116(ByVal __ctrl As TitleCollection)
            Dim mainTitle As Title = __BuildControl__control117()
            __ctrl.Add(mainTitle)
            Dim subTitle As Title = __BuildControl__control118()
            __ctrl.Add(subTitle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control122() As DataPointCustomProperties
            Dim emptyPointStyle As New DataPointCustomProperties()
            emptyPointStyle.CustomProperties = "LabelStyle=Bottom"
            Return emptyPointStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control121() As Series
            Dim series As New Series()
            series.BorderColor = Color.FromArgb(64, 64, 64, 64)
            series.ChartArea = "Area1"
            series.Color = Color.FromArgb(180, 65, 140, 240)
            series.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, LabelStyle=Top, CollectedLegendText=, CollectedLabel=Other, MinimumRelativePieSize=20"
            series.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            series.Label = "#VAL"
            series.Legend = "Default"
            series.LegendText = "Threat"
            series.Name = "Series1"
            series.Palette = ChartColorPalette.BrightPastel
            series.YValuesPerPoint = 4
            series.BorderDashStyle = ChartDashStyle.NotSet
            series.IsValueShownAsLabel = True
            series.LabelBackColor = Color.Transparent
            series.LabelBorderDashStyle = ChartDashStyle.NotSet
            series.YValueType = ChartValueType.Int32
            Dim emptyPointStyle As DataPointCustomProperties = __BuildControl__control122()
            series.EmptyPointStyle = emptyPointStyle
            Return series
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control120(ByVal __ctrl As SeriesCollection)
            Dim series As Series = __BuildControl__control121()
            __ctrl.Add(series)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control126() As LabelStyle
            Dim labelStyle As New LabelStyle()
            labelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            labelStyle.Enabled = True
            Return labelStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control127() As Grid
            Dim grid As New Grid()
            grid.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control125() As Axis
            Dim axis As New Axis()
            axis.LineColor = Color.Black
            axis.Interval = 1.0
            axis.LabelAutoFitMaxFontSize = 8
            axis.LabelAutoFitMinFontSize = 5
            Dim labelStyle As LabelStyle = __BuildControl__control126()
            axis.LabelStyle = labelStyle
            Dim majorGrid As Grid = __BuildControl__control127()
            axis.MajorGrid = majorGrid
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control129() As LabelStyle
            Dim labelStyle As New LabelStyle()
            labelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return labelStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control130() As Grid
            Dim grid As New Grid()
            grid.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control128() As Axis
            Dim axis As New Axis()
            axis.LineColor = Color.Black
            axis.LabelAutoFitMaxFontSize = 8
            Dim labelStyle As LabelStyle = __BuildControl__control129()
            axis.LabelStyle = labelStyle
            Dim majorGrid As Grid = __BuildControl__control130()
            axis.MajorGrid = majorGrid
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control132() As Grid
            Dim grid As New Grid()
            grid.Enabled = False
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control133() As TickMark
            Dim tickMark As New TickMark()
            tickMark.Enabled = False
            Return tickMark
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control131() As Axis
            Dim axis As New Axis()
            Dim majorGrid As Grid = __BuildControl__control132()
            axis.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control133()
            axis.MajorTickMark = majorTickMark
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control135() As Grid
            Dim grid As New Grid()
            grid.Enabled = False
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control136() As TickMark
            Dim tickMark As New TickMark()
            tickMark.Enabled = False
            Return tickMark
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control134() As Axis
            Dim axis As New Axis()
            Dim majorGrid As Grid = __BuildControl__control135()
            axis.MajorGrid = majorGrid
            Dim majorTickMark As TickMark = __BuildControl__control136()
            axis.MajorTickMark = majorTickMark
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control137() As ElementPosition
            Dim position As New ElementPosition()
            position.Height = 80.62157F
            position.Width = 94.0F
            position.X = 3.0F
            position.Y = 17.37844F
            Return position
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control138() As ChartArea3DStyle
            Dim area3DStyle As New ChartArea3DStyle()
            area3DStyle.Inclination = 15
            area3DStyle.IsClustered = False
            area3DStyle.IsRightAngleAxes = False
            area3DStyle.Perspective = 10
            area3DStyle.Rotation = 10
            area3DStyle.WallWidth = 0
            Return area3DStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control124() As ChartArea
            Dim area As New ChartArea()
            area.BackColor = Color.Transparent
            area.BackGradientStyle = GradientStyle.TopBottom
            area.BackSecondaryColor = Color.Transparent
            area.BorderColor = Color.FromArgb(64, 64, 64, 64)
            area.Name = "Area1"
            area.ShadowColor = Color.Transparent
            Dim axisX As Axis = __BuildControl__control125()
            area.AxisX = axisX
            Dim axisY As Axis = __BuildControl__control128()
            area.AxisY = axisY
            Dim axisX2 As Axis = __BuildControl__control131()
            area.AxisX2 = axisX2
            Dim axisY2 As Axis = __BuildControl__control134()
            area.AxisY2 = axisY2
            Dim position As ElementPosition = __BuildControl__control137()
            area.Position = position
            Dim area3DStyle As ChartArea3DStyle = __BuildControl__control138()
            area.Area3DStyle = area3DStyle
            Return area
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control123(ByVal __ctrl As ChartAreaCollection)
            Dim area As ChartArea = __BuildControl__control124()
            __ctrl.Add(area)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlChart4() As Chart
            Dim chart As New Chart()
            Chart4 = chart
            chart.ApplyStyleSheetSkin(Me)
            chart.ID = "Chart4"
            chart.BackColor = Color.LightSkyBlue
            chart.BackGradientStyle = GradientStyle.TopBottom
            chart.BorderColor = Color.FromArgb(26, 59, 105)
            CType(chart, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
            chart.BorderWidth = New Unit(2.0, UnitType.Pixel)
            chart.Height = New Unit(450.0, UnitType.Pixel)
            chart.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
            chart.IsSoftShadows = False
            chart.Width = New Unit(425.0, UnitType.Pixel)
            chart.BorderlineWidth = 0
            __BuildControl__control114(chart.Legends)
            __BuildControl__control116(chart.Titles)
            __BuildControl__control120(chart.Series)
            __BuildControl__control123(chart.ChartAreas)
            Return chart
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltest2() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            test2 = div
            div.ID = "test2"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl("   "))
            Dim child As Chart = __BuildControlChart4()
            parser.AddParsedSubObject(child)
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control93() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim firstDiv As HtmlGenericControl = __BuildControltest1()
            parser.AddParsedSubObject(firstDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                   "))
            Dim secondDiv As HtmlGenericControl = __BuildControltest2()
            parser.AddParsedSubObject(secondDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                         " & vbCrLf & "                "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control65(ByVal __ctrl As HtmlTableCellCollection)
            Dim chartCell As HtmlTableCell = __BuildControl__control66()
            __ctrl.Add(chartCell)
            Dim spacerCell As HtmlTableCell = __BuildControl__control92()
            __ctrl.Add(spacerCell)
            Dim chartsCell As HtmlTableCell = __BuildControl__control93()
            __ctrl.Add(chartsCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control64() As HtmlTableRow
            Dim row As New HtmlTableRow()
            __BuildControl__control65(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control143() As Title
            Dim chartTitle As New Title()
            chartTitle.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
            chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
            chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            chartTitle.ShadowOffset = 3
            chartTitle.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "Chart5_Title"), CultureInfo.CurrentCulture)
            Return chartTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control145() As ElementPosition
            Dim position As New ElementPosition()
            position.Height = 6.213419F
            position.Width = 94.0F
            position.X = 3.0F
            position.Y = 9.378435F
            Return position
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control144() As Title
            Dim chartTitle As New Title()
            chartTitle.Font = New Font("Trebuchet MS", 12.0F, FontStyle.Bold)
            chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
            chartTitle.Name = "Title2"
            chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            chartTitle.ShadowOffset = 3
            Dim position As ElementPosition = __BuildControl__control145()
            chartTitle.Position = position
            Return chartTitle
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control142(ByVal __ctrl As TitleCollection)
            Dim mainTitle As Title = __BuildControl__control143()
            __ctrl.Add(mainTitle)
            Dim subTitle As Title = __BuildControl__control144()
            __ctrl.Add(subTitle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control147() As Legend
            Dim legend As New Legend()
            legend.BackColor = Color.Transparent
            legend.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            legend.IsTextAutoFit = False
            legend.Name = "Default"
            legend.Alignment = StringAlignment.Center
            legend.Docking = Docking.Bottom
            Return legend
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control146(ByVal __ctrl As LegendCollection)
            Dim legend As Legend = __BuildControl__control147()
            __ctrl.Add(legend)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control149() As Series
            Dim series As New Series()
            series.BorderColor = Color.FromArgb(64, 64, 64, 64)
            series.ChartArea = "Area1"
            series.ChartType = SeriesChartType.Pie
            series.Color = Color.FromArgb(220, 65, 140, 240)
            series.IsValueShownAsLabel = True
            series.IsXValueIndexed = True
            series.Label = "#VAL"
            series.LabelBackColor = Color.Transparent
            series.Legend = "Default"
            series.Name = "Series1"
            series.LegendMapAreaAttributes = "#PERCENT"
            series.LegendText = "#PERCENT"
            series.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return series
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control148(ByVal __ctrl As SeriesCollection)
            Dim series As Series = __BuildControl__control149()
            __ctrl.Add(series)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control153() As LabelStyle
            Dim labelStyle As New LabelStyle()
            labelStyle.Enabled = False
            labelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return labelStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control154() As Grid
            Dim grid As New Grid()
            grid.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control152() As Axis
            Dim axis As New Axis()
            Dim labelStyle As LabelStyle = __BuildControl__control153()
            axis.LabelStyle = labelStyle
            Dim majorGrid As Grid = __BuildControl__control154()
            axis.MajorGrid = majorGrid
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control155() As ElementPosition
            Dim position As New ElementPosition()
            position.Height = 67.24364F
            position.Width = 94.0F
            position.X = 3.0F
            position.Y = 15.37844F
            Return position
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control156() As ChartArea3DStyle
            Dim area3DStyle As New ChartArea3DStyle()
            area3DStyle.Enable3D = True
            area3DStyle.Inclination = 15
            area3DStyle.IsClustered = False
            area3DStyle.IsRightAngleAxes = False
            area3DStyle.Perspective = 10
            area3DStyle.Rotation = 10
            area3DStyle.WallWidth = 0
            Return area3DStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control158() As LabelStyle
            Dim labelStyle As New LabelStyle()
            labelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return labelStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control159() As Grid
            Dim grid As New Grid()
            grid.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control157() As Axis
            Dim axis As New Axis()
            axis.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim labelStyle As LabelStyle = __BuildControl__control158()
            axis.LabelStyle = labelStyle
            Dim majorGrid As Grid = __BuildControl__control159()
            axis.MajorGrid = majorGrid
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control151() As ChartArea
            Dim area As New ChartArea()
            area.BackColor = Color.Transparent
            area.BackGradientStyle = GradientStyle.TopBottom
            area.BackSecondaryColor = Color.Transparent
            area.BorderColor = Color.FromArgb(64, 64, 64, 64)
            area.Name = "Area1"
            area.ShadowColor = Color.Transparent
            Dim axisX As Axis = __BuildControl__control152()
            area.AxisX = axisX
            Dim position As ElementPosition = __BuildControl__control155()
            area.Position = position
            Dim area3DStyle As ChartArea3DStyle = __BuildControl__control156()
            area.Area3DStyle = area3DStyle
            Dim axisY As Axis = __BuildControl__control157()
            area.AxisY = axisY
            Return area
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control150(ByVal __ctrl As ChartAreaCollection)
            Dim area As ChartArea = __BuildControl__control151()
            __ctrl.Add(area)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlChart1() As Chart
            Dim chart As New Chart()
            Chart1 = chart
            chart.ApplyStyleSheetSkin(Me)
            chart.ID = "Chart1"
            chart.BackColor = Color.LightSkyBlue
            chart.BackGradientStyle = GradientStyle.TopBottom
            chart.BorderColor = Color.FromArgb(26, 59, 105)
            CType(chart, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
            chart.BorderWidth = New Unit(2.0, UnitType.Pixel)
            chart.Height = New Unit(450.0, UnitType.Pixel)
            chart.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
            chart.IsSoftShadows = False
            chart.Width = New Unit(425.0, UnitType.Pixel)
            CType(chart, IAttributeAccessor).SetAttribute("Style", "margin-right: 0px")
            chart.BorderlineWidth = 0
            __BuildControl__control142(chart.Titles)
            __BuildControl__control146(chart.Legends)
            __BuildControl__control148(chart.Series)
            __BuildControl__control150(chart.ChartAreas)
            Return chart
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control141() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim child As Chart = __BuildControlChart1()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control160() As HtmlTableCell
            Return New HtmlTableCell("td")
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control163() As Title
            Dim chartTitle As New Title()
            chartTitle.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
            chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
            chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            chartTitle.ShadowOffset = 3
            chartTitle.Text = Convert.ToString(MyBase.GetGlobalResourceObject("SummaryReport.aspx", "Chart6_Title"), CultureInfo.CurrentCulture)
            Return chartTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control165() As ElementPosition
            Dim position As New ElementPosition()
            position.Height = 6.213419F
            position.Width = 94.0F
            position.X = 3.0F
            position.Y = 9.378435F
            Return position
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control164() As Title
            Dim chartTitle As New Title()
            chartTitle.Font = New Font("Trebuchet MS", 12.0F, FontStyle.Bold)
            chartTitle.ForeColor = Color.FromArgb(26, 59, 105)
            chartTitle.Name = "Title2"
            chartTitle.ShadowColor = Color.FromArgb(32, 0, 0, 0)
            chartTitle.ShadowOffset = 3
            Dim position As ElementPosition = __BuildControl__control165()
            chartTitle.Position = position
            Return chartTitle
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control162(ByVal __ctrl As TitleCollection)
            Dim mainTitle As Title = __BuildControl__control163()
            __ctrl.Add(mainTitle)
            Dim subTitle As Title = __BuildControl__control164()
            __ctrl.Add(subTitle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control167() As Legend
            Dim legend As New Legend()
            legend.BackColor = Color.Transparent
            legend.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            legend.IsTextAutoFit = False
            legend.Name = "Default"
            legend.Alignment = StringAlignment.Center
            legend.Docking = Docking.Bottom
            Return legend
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control166(ByVal __ctrl As LegendCollection)
            Dim legend As Legend = __BuildControl__control167()
            __ctrl.Add(legend)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control169() As Series
            Dim series As New Series()
            series.BorderColor = Color.FromArgb(64, 64, 64, 64)
            series.ChartArea = "ChartArea1"
            series.ChartType = SeriesChartType.Pie
            series.Color = Color.FromArgb(220, 65, 140, 240)
            series.IsValueShownAsLabel = True
            series.IsXValueIndexed = True
            series.Label = "#VAL"
            series.LabelBackColor = Color.Transparent
            series.Legend = "Default"
            series.Name = "Series1"
            series.LegendMapAreaAttributes = "#PERCENT"
            series.LegendText = "#PERCENT"
            series.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return series
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control168(ByVal __ctrl As SeriesCollection)
            Dim series As Series = __BuildControl__control169()
            __ctrl.Add(series)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control173() As LabelStyle
            Dim labelStyle As New LabelStyle()
            labelStyle.Enabled = False
            labelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return labelStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control174() As Grid
            Dim grid As New Grid()
            grid.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control172() As Axis
            Dim axis As New Axis()
            Dim labelStyle As LabelStyle = __BuildControl__control173()
            axis.LabelStyle = labelStyle
            Dim majorGrid As Grid = __BuildControl__control174()
            axis.MajorGrid = majorGrid
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control175() As ElementPosition
            Dim position As New ElementPosition()
            position.Height = 67.24364F
            position.Width = 94.0F
            position.X = 3.0F
            position.Y = 15.37844F
            Return position
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control176() As ChartArea3DStyle
            Dim area3DStyle As New ChartArea3DStyle()
            area3DStyle.Enable3D = True
            area3DStyle.Inclination = 15
            area3DStyle.IsClustered = False
            area3DStyle.IsRightAngleAxes = False
            area3DStyle.Perspective = 10
            area3DStyle.Rotation = 10
            area3DStyle.WallWidth = 0
            Return area3DStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control178() As LabelStyle
            Dim labelStyle As New LabelStyle()
            labelStyle.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
            Return labelStyle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control179() As Grid
            Dim grid As New Grid()
            grid.LineColor = Color.FromArgb(64, 64, 64, 64)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control177() As Axis
            Dim axis As New Axis()
            axis.LineColor = Color.FromArgb(64, 64, 64, 64)
            Dim labelStyle As LabelStyle = __BuildControl__control178()
            axis.LabelStyle = labelStyle
            Dim majorGrid As Grid = __BuildControl__control179()
            axis.MajorGrid = majorGrid
            Return axis
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control171() As ChartArea
            Dim area As New ChartArea()
            area.BackColor = Color.Transparent
            area.BackGradientStyle = GradientStyle.TopBottom
            area.BackSecondaryColor = Color.Transparent
            area.BorderColor = Color.FromArgb(64, 64, 64, 64)
            area.Name = "ChartArea1"
            area.ShadowColor = Color.Transparent
            Dim axisX As Axis = __BuildControl__control172()
            area.AxisX = axisX
            Dim position As ElementPosition = __BuildControl__control175()
            area.Position = position
            Dim area3DStyle As ChartArea3DStyle = __BuildControl__control176()
            area.Area3DStyle = area3DStyle
            Dim axisY As Axis = __BuildControl__control177()
            area.AxisY = axisY
            Return area
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control170(ByVal __ctrl As ChartAreaCollection)
            Dim area As ChartArea = __BuildControl__control171()
            __ctrl.Add(area)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlChart2() As Chart
            Dim chart As New Chart()
            Chart2 = chart
            chart.ApplyStyleSheetSkin(Me)
            chart.ID = "Chart2"
            chart.BackColor = Color.LightSkyBlue
            chart.BackGradientStyle = GradientStyle.TopBottom
            chart.BorderColor = Color.FromArgb(26, 59, 105)
            CType(chart, IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
            chart.BorderWidth = New Unit(2.0, UnitType.Pixel)
            chart.Height = New Unit(450.0, UnitType.Pixel)
            chart.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
            chart.IsSoftShadows = False
            chart.Width = New Unit(425.0, UnitType.Pixel)
            CType(chart, IAttributeAccessor).SetAttribute("Style", "margin-right: 0px")
            chart.BorderlineWidth = 0
            __BuildControl__control162(chart.Titles)
            __BuildControl__control166(chart.Legends)
            __BuildControl__control168(chart.Series)
            __BuildControl__control170(chart.ChartAreas)
            Return chart
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control161() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Dim child As Chart = __BuildControlChart2()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control140(ByVal __ctrl As HtmlTableCellCollection)
            Dim leftChartCell As HtmlTableCell = __BuildControl__control141()
            __ctrl.Add(leftChartCell)
            Dim spacerCell As HtmlTableCell = __BuildControl__control160()
            __ctrl.Add(spacerCell)
            Dim rightChartCell As HtmlTableCell = __BuildControl__control161()
            __ctrl.Add(rightChartCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control139() As HtmlTableRow
            Dim row As New HtmlTableRow()
            __BuildControl__control140(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control3(ByVal __ctrl As HtmlTableRowCollection)
            Dim firstRow As HtmlTableRow = __BuildControl__control4()
            __ctrl.Add(firstRow)
            Dim secondRow As HtmlTableRow = __BuildControl__control64()
            __ctrl.Add(secondRow)
            Dim thirdRow As HtmlTableRow = __BuildControl__control139()
            __ctrl.Add(thirdRow)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControltab1() As HtmlTable
            Dim table As New HtmlTable()
            tab1 = table
            table.TemplateControl = Me
            table.ID = "tab1"
            table.Width = "860px"
            table.Border = 0
            table.CellSpacing = 0
            table.CellPadding = 0
            CType(table, IAttributeAccessor).SetAttribute("style", "border: 0px none; height: 900px; margin-right: 0px; table-layout: fixed")
            CType(table, IAttributeAccessor).SetAttribute("frame", "border")
            CType(table, IAttributeAccessor).SetAttribute("class", "noBorderTable")
            If Me.TestDeviceFilter("xml") Then CType(table, IAttributeAccessor).SetAttribute("lang", "aa")
            __BuildControl__control3(table.Rows)
            Return table
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlContent3(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <body>" & vbCrLf & "        "))
            Dim child As HtmlTable = __BuildControltab1()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </body>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As reports_summaryreport_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/ReportMasterPage.master"
            __ctrl.Theme = "skyblue"
            Me.InitializeCulture()
            MyBase.AddContentTemplate("ReportTitle", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlContent1)))
            MyBase.AddContentTemplate("ContentDescription", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlContent2)))
            MyBase.AddContentTemplate("ContentReportView", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlContent3)))
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            MyBase.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            MyBase.AddWrappedFileDependencies(__fileDependencies)
            MyBase.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -2100377289
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
