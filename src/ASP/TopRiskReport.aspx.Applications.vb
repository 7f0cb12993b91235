' Builds part of the report page's control tree in code. It covers the last three data cells of
' the tab3 row that DataList6 repeats per item, the DataList6 list itself, and the
' top10usersexploits div that stacks Chart6 over DataList6. It also builds the Chart7 pie chart
' with its titles, legend, series and 3D chart area, and the header and data rows of an
' application table with name and count columns. Each builder creates one control, sets its
' properties, asks lower builders for the children, and then returns the control or adds it to the
' collection it was passed, so the tree grows from the leaves up. Labels inside templates get
' their text only when their DataBinding event fires, reading the current row through Eval.
Imports Resources
Imports System.Web
Imports System.Web.UI
Imports System.Drawing
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports System.Web.UI.DataVisualization.Charting

Namespace Global.ASP
Partial Class reports_topriskreport_aspx
    Inherits reports_TopRiskReport

    ''' <summary>
    ''' Builds the 12% cell that holds the IPAddress label; __BuildControl__control349 adds it as
    ''' the fifth of the seven cells in the tab3 row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control358() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ' This cell, together with the "width: 6%" and "width: 17%" cells below, sits in the same
        ' row of the tab3 table.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 12%;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' The line break and spaces reproduce the markup's indentation around the label, so they
        ' change only the whitespace in the rendered HTML.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label = Me.__BuildControl__control359()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the IPAddress label while its DataListItem binds. Eval reads the current item from the
    ''' data-binding context, so this only works during DataBind of the list. Convert.ToString turns
    ''' Nothing or DBNull into an empty string, leaving the cell blank instead of throwing.
    ''' </summary>
    Public Sub __DataBinding__control359(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As System.Web.UI.WebControls.Label
        Dim Container As System.Web.UI.WebControls.DataListItem

        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.DataListItem)

        target.Text = Convert.ToString(Eval("IPAddress"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Creates the count label of the tab3 row. The ID NumberLabel is also used in
    ''' __BuildControl__control400; both labels bind inside a DataListItem, which is a naming
    ''' container, so each item keeps the ID unique within itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control361() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label()
        ' The stylesheet theme's skin is applied before any other property, so values set
        ' afterwards in code override what the skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "NumberLabel"

        ' The label has no text of its own and receives it only when DataBind reaches it, through
        ' the handler attached here.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control361
        Return __ctrl
    End Function

    ''' <summary>
    ''' Reads the Number field of the row bound to the enclosing item. The CType of BindingContainer
    ''' throws InvalidCastException if this label is ever bound outside a DataListItem.
    ''' </summary>
    Public Sub __DataBinding__control361(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As System.Web.UI.WebControls.Label
        Dim Container As System.Web.UI.WebControls.DataListItem

        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.DataListItem)

        ' A numeric count is formatted with the current culture.
        target.Text = Convert.ToString(Eval("Number"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds the 6%-wide count cell, the sixth cell of the tab3 row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control360() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 6%;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label = Me.__BuildControl__control361()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control363() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "lastdetectiontime"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control363
        Return __ctrl
    End Function

    ''' <summary>
    ''' Converting with the current culture means the date order and separators in the label follow
    ''' the request's culture, and an empty field yields an empty label.
    ''' </summary>
    Public Sub __DataBinding__control363(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As System.Web.UI.WebControls.Label
        Dim Container As System.Web.UI.WebControls.DataListItem

        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.DataListItem)

        ' The detection time is formatted with the current culture; DataList3_ItemDataBound then
        ' writes it as yyyy-MM-dd HH:mm:ss.
        target.Text = Convert.ToString(Eval("LastDetectionTime"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds the 17%-wide detection-time cell, the last one added to the tab3 row. Together with
    ''' the 12% and 6% cells, these three ask for 35% of the row, about 301px of the 860px table,
    ''' which leaves 65% for the four cells before them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control362() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 17%;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label = Me.__BuildControl__control363()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the tab3 row with seven cells, and the order of the Add calls is the column order on
    ''' screen, so moving one call moves its column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control349(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control350()

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control352()

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control354()

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control356()

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control358()

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control360()

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control362()

        __ctrl.Add(__ctrl7)

    End Sub

    ''' <summary>
    ''' Wraps the seven cells in a single row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control348() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control349(__ctrl.Cells)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Each tab3 table gets exactly one row, so one list item shows as one line of cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control347(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control348()

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Builds the tab3 table that forms one DataList6 item. Its fixed 860px width equals Chart7's
    ''' width, and word-break and word-wrap let long values such as addresses wrap inside their
    ''' narrow cells instead of widening the table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control346() As System.Web.UI.HtmlControls.HtmlTable
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTable()
        ' Ties the table to this page, so relative paths and resources resolve against it.
        __ctrl.TemplateControl = Me

        __ctrl.ID = "tab3"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "reportTableTitlenoTop")

        __ctrl.Width = "860px"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 40px;" & vbCrLf & "                        font-size: 12px; font-family: Tahoma; border-collapse: collapse; text-align: center;" & vbCrLf & "                        word-break: break-all; word-wrap: break-word;")

        Me.__BuildControl__control347(__ctrl.Rows)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Serves as DataList6's ItemTemplate. For each data item the list passes the new DataListItem
    ''' here and a fresh tab3 table is added, so every item gets its own labels and its own binding
    ''' handlers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control345(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTable = Me.__BuildControl__control346()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))

    End Sub

    ''' <summary>
    ''' Sets DataList6's header style with every font decoration off and the contents centred
    ''' vertically.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control364(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False
        __ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Middle

    End Sub

    ''' <summary>
    ''' Builds DataList6 and stores it in the page's DataList6 field first, so page code reaches
    ''' this same instance. The header comes from __BuildControl__control326 and each item from
    ''' __BuildControl__control345. When the list is bound, each item's labels bind first and
    ''' DataList3_ItemDataBound runs for that item afterwards.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDataList6() As System.Web.UI.WebControls.DataList
        Dim __ctrl As New System.Web.UI.WebControls.DataList()

        Me.DataList6 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control326)
        __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control345)

        __ctrl.ID = "DataList6"

        ' With one column, each data item takes a full row, giving a vertical stack of tab3
        ' tables.
        __ctrl.RepeatColumns = 1
        __ctrl.BorderColor = System.Drawing.Color.Black
        ' A zero-pixel border and no cell padding mean the list adds nothing around the inner
        ' tables.
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CellPadding = 0
        __ctrl.ForeColor = System.Drawing.Color.Black

        ' Makes the list render its header cell as a th element instead of a td.
        __ctrl.UseAccessibleHeader = true

        Me.__BuildControl__control364(__ctrl.HeaderStyle)

        ' Removing before adding keeps the handler attached exactly once; AddHandler alone on an
        ' already subscribed list would run DataList3_ItemDataBound twice per item.
        RemoveHandler __ctrl.ItemDataBound, AddressOf Me.DataList3_ItemDataBound
        AddHandler __ctrl.ItemDataBound, AddressOf Me.DataList3_ItemDataBound
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the top10usersexploits div, which holds Chart6 and DataList6 in separate left-aligned
    ''' inner divs and ends with two line breaks. It is stored in the page field of the same name.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltop10usersexploits() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.top10usersexploits = __ctrl

        __ctrl.TemplateControl = Me

        __ctrl.ID = "top10usersexploits"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' Literals and controls are added in document order, so the order of these calls is the
        ' rendered order, and the closing tags in later literals must match the ones opened here.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))

        Dim __ctrl1 As System.Web.UI.DataVisualization.Charting.Chart = Me.__BuildControlChart6()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))

        Dim __ctrl2 As System.Web.UI.WebControls.DataList = Me.__BuildControlDataList6()

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "    "))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds Chart7's main title in bold 14.25pt Trebuchet MS, which is 19px at 96 dpi, in dark
    ''' blue. The text is the Chart7Title entry of the TopRiskReport.aspx global resources, so it
    ''' follows the UI culture, and a Nothing result becomes an empty title.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control366() As System.Web.UI.DataVisualization.Charting.Title
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.Title()
        __ctrl.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(26, 59, 105)
        ' An alpha of 32 out of 255 makes the black shadow about 12.5% opaque, drawn 3 pixels off
        ' the text.
        __ctrl.ShadowColor = System.Drawing.Color.FromArgb(32, 0, 0, 0)
        __ctrl.ShadowOffset = 3

        __ctrl.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "Chart7Title"), System.Globalization.CultureInfo.CurrentCulture)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Positions are percentages of the chart, not pixels. X 3 with width 94 spans 3% to 97% of
    ''' 860px, about 26 to 834px, and Y 9.63 with height 6.43 ends near 16.06%, about 59px down the
    ''' 370px height.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control368() As System.Web.UI.DataVisualization.Charting.ElementPosition
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.ElementPosition()
        __ctrl.Height = 6.428416!
        __ctrl.Width = 94.0!
        __ctrl.X = 3.0!
        __ctrl.Y = 9.633743!
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the second title, Title2, at 12pt. It sets no Text here, and because its Position is
    ''' given explicitly, the chart does not dock it automatically.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control367() As System.Web.UI.DataVisualization.Charting.Title
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.Title()
        __ctrl.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(26, 59, 105)

        __ctrl.Name = "Title2"
        __ctrl.ShadowColor = System.Drawing.Color.FromArgb(32, 0, 0, 0)
        __ctrl.ShadowOffset = 3

        Dim __ctrl1 As System.Web.UI.DataVisualization.Charting.ElementPosition = Me.__BuildControl__control368()

        __ctrl.Position = __ctrl1
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the main title and then Title2 to Chart7's titles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control365(ByVal __ctrl As System.Web.UI.DataVisualization.Charting.TitleCollection)

        Dim __ctrl1 As System.Web.UI.DataVisualization.Charting.Title = Me.__BuildControl__control366()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.DataVisualization.Charting.Title = Me.__BuildControl__control367()

        __ctrl.Add(__ctrl2)

    End Sub

    ''' <summary>
    ''' Builds the legend named Default, which Series1 names as its legend, so the two names must
    ''' stay equal. It docks below the plot, centred on a transparent background, and turning
    ''' IsTextAutoFit off keeps the 8.25pt font from shrinking when space is short.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control370() As System.Web.UI.DataVisualization.Charting.Legend
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.Legend()
        __ctrl.BackColor = System.Drawing.Color.Transparent
        __ctrl.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        __ctrl.IsTextAutoFit = false
        __ctrl.Name = "Default"
        __ctrl.Alignment = System.Drawing.StringAlignment.Center

        __ctrl.Docking = System.Web.UI.DataVisualization.Charting.Docking.Bottom

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control369(ByVal __ctrl As System.Web.UI.DataVisualization.Charting.LegendCollection)

        Dim __ctrl1 As System.Web.UI.DataVisualization.Charting.Legend = Me.__BuildControl__control370()
        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Builds Series1, a pie in ChartArea1 whose slice labels and legend texts all use #PERCENT,
    ''' the chart keyword for a point's share of the series total. With Y values 30 and 10, the
    ''' slices read as about 75 and 25 percent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control372() As System.Web.UI.DataVisualization.Charting.Series
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.Series()
        ' An alpha of 64 out of 255 gives the slice borders a gray that is about a quarter opaque.
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64, 64)
        __ctrl.ChartArea = "ChartArea1"
        __ctrl.ChartType = System.Web.UI.DataVisualization.Charting.SeriesChartType.Pie
        ' An alpha of 220 keeps the series colour about 86% opaque.
        __ctrl.Color = System.Drawing.Color.FromArgb(220, 65, 140, 240)
        ' Points are placed by their index rather than their X values, so X values of any type or
        ' order still line up one after another.
        __ctrl.IsXValueIndexed = true
        __ctrl.LabelBackColor = System.Drawing.Color.Transparent

        __ctrl.Legend = "Default"
        __ctrl.Name = "Series1"

        __ctrl.LegendMapAreaAttributes = "#PERCENT"
        __ctrl.LegendText = "#PERCENT"

        __ctrl.IsValueShownAsLabel = true
        __ctrl.Label = "#PERCENT"
        __ctrl.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control371(ByVal __ctrl As System.Web.UI.DataVisualization.Charting.SeriesCollection)

        Dim __ctrl1 As System.Web.UI.DataVisualization.Charting.Series = Me.__BuildControl__control372()
        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Turns off the X axis labels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control376() As System.Web.UI.DataVisualization.Charting.LabelStyle
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.LabelStyle()
        __ctrl.Enabled = false
        __ctrl.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Gives the X axis major grid the same quarter-opaque gray as the slice borders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control377() As System.Web.UI.DataVisualization.Charting.Grid
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.Grid()
        __ctrl.LineColor = System.Drawing.Color.FromArgb(64, 64, 64, 64)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the X axis from the disabled label style and that grid.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control375() As System.Web.UI.DataVisualization.Charting.Axis
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.Axis()

        Dim __ctrl1 As System.Web.UI.DataVisualization.Charting.LabelStyle = Me.__BuildControl__control376()

        __ctrl.LabelStyle = __ctrl1

        Dim __ctrl2 As System.Web.UI.DataVisualization.Charting.Grid = Me.__BuildControl__control377()

        __ctrl.MajorGrid = __ctrl2
        Return __ctrl
    End Function

    ''' <summary>
    ''' ChartArea1 uses the same 3% to 97% horizontal span as Title2. Y 15.63 with height 70.72 ends
    ''' at 86.35%, so on the 370px chart the plot covers roughly 58px to 319px, about 262px in
    ''' height.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control378() As System.Web.UI.DataVisualization.Charting.ElementPosition
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.ElementPosition()
        __ctrl.Height = 70.71574!
        __ctrl.Width = 94.0!
        __ctrl.X = 3.0!
        __ctrl.Y = 15.63374!
        Return __ctrl
    End Function

    ''' <summary>
    ''' Turns on 3D. Inclination 15 and rotation 10 are angles in degrees and Perspective 10 is a
    ''' percentage; IsRightAngleAxes false is what lets that perspective be drawn, and WallWidth 0
    ''' gives the walls no thickness.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control379() As System.Web.UI.DataVisualization.Charting.ChartArea3DStyle
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.ChartArea3DStyle()
        __ctrl.Enable3D = true
        __ctrl.Inclination = 15
        __ctrl.IsClustered = false
        __ctrl.IsRightAngleAxes = false
        __ctrl.Perspective = 10
        __ctrl.Rotation = 10
        __ctrl.WallWidth = 0
        Return __ctrl
    End Function

    ''' <summary>
    ''' Bold 8.25pt labels for the Y axis, which, unlike the X axis labels, stay enabled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control381() As System.Web.UI.DataVisualization.Charting.LabelStyle
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.LabelStyle()
        __ctrl.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control382() As System.Web.UI.DataVisualization.Charting.Grid
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.Grid()
        __ctrl.LineColor = System.Drawing.Color.FromArgb(64, 64, 64, 64)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Y axis with a quarter-opaque line and grid.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control380() As System.Web.UI.DataVisualization.Charting.Axis
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.Axis()
        __ctrl.LineColor = System.Drawing.Color.FromArgb(64, 64, 64, 64)

        Dim __ctrl1 As System.Web.UI.DataVisualization.Charting.LabelStyle = Me.__BuildControl__control381()

        __ctrl.LabelStyle = __ctrl1
        Dim __ctrl2 As System.Web.UI.DataVisualization.Charting.Grid = Me.__BuildControl__control382()

        __ctrl.MajorGrid = __ctrl2
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the area named ChartArea1, which Series1 names as its area, so the two names must
    ''' stay equal. The transparent background and gradient colours let Chart7's LightSkyBlue
    ''' gradient show through.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control374() As System.Web.UI.DataVisualization.Charting.ChartArea
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.ChartArea()
        __ctrl.BackColor = System.Drawing.Color.Transparent
        __ctrl.BackGradientStyle = System.Web.UI.DataVisualization.Charting.GradientStyle.TopBottom
        __ctrl.BackSecondaryColor = System.Drawing.Color.Transparent
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64, 64)
        __ctrl.Name = "ChartArea1"
        __ctrl.ShadowColor = System.Drawing.Color.Transparent

        Dim __ctrl1 As System.Web.UI.DataVisualization.Charting.Axis = Me.__BuildControl__control375()

        __ctrl.AxisX = __ctrl1

        Dim __ctrl2 As System.Web.UI.DataVisualization.Charting.ElementPosition = Me.__BuildControl__control378()

        __ctrl.Position = __ctrl2

        Dim __ctrl3 As System.Web.UI.DataVisualization.Charting.ChartArea3DStyle = Me.__BuildControl__control379()

        __ctrl.Area3DStyle = __ctrl3

        Dim __ctrl4 As System.Web.UI.DataVisualization.Charting.Axis = Me.__BuildControl__control380()

        __ctrl.AxisY = __ctrl4
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds ChartArea1 to Chart7's areas.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control373(ByVal __ctrl As System.Web.UI.DataVisualization.Charting.ChartAreaCollection)

        Dim __ctrl1 As System.Web.UI.DataVisualization.Charting.ChartArea = Me.__BuildControl__control374()
        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Builds Chart7 and stores it in the page's Chart7 field, then fills its titles, legends,
    ''' series and areas. It renders as an 860 by 370 pixel image with a 2px dark blue border over a
    ''' LightSkyBlue top-to-bottom gradient.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlChart7() As System.Web.UI.DataVisualization.Charting.Chart
        Dim __ctrl As New System.Web.UI.DataVisualization.Charting.Chart()

        Me.Chart7 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Chart7"

        __ctrl.BackColor = System.Drawing.Color.LightSkyBlue
        __ctrl.BackGradientStyle = System.Web.UI.DataVisualization.Charting.GradientStyle.TopBottom
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(26, 59, 105)

        ' BorderDashStyle is no property of the chart, so it is passed on as a plain attribute.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(2.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(370.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(860.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' #SEQ(300,3) makes the chart write numbered image files under ~/TempImages, reusing names
        ' after 300 files and keeping each for at least 3 minutes, so that folder must exist and
        ' be writable.
        __ctrl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 0px;" & vbCrLf & "                margin-right: 0px;")

        ' Soft shadows are off, and BorderlineWidth 0 draws no border line inside the chart image.
        __ctrl.IsSoftShadows = false
        __ctrl.BorderlineWidth = 0

        Me.__BuildControl__control365(__ctrl.Titles)

        Me.__BuildControl__control369(__ctrl.Legends)

        Me.__BuildControl__control371(__ctrl.Series)

        Me.__BuildControl__control373(__ctrl.ChartAreas)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the header label for the name column from the ApplicationName entry of the
    ''' TopRiskReport.aspx global resources.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control389() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Label21"

        __ctrl.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "ApplicationName"), System.Globalization.CultureInfo.CurrentCulture)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the name header cell at 80%, the same share as the name cell built by
    ''' __BuildControl__control397.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control388() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 80%;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label = Me.__BuildControl__control389()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the header label for the count column from the Number resource entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control391() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Label8"

        __ctrl.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "Number"), System.Globalization.CultureInfo.CurrentCulture)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the 20% count header cell; with the 80% name cell, the header row adds up to 100%.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control390() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 20%")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label = Me.__BuildControl__control391()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the name header cell before the count header cell, the same order that
    ''' __BuildControl__control396 uses for the data row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control387(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control388()

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control390()

        __ctrl.Add(__ctrl2)

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control386() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control387(__ctrl.Cells)

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control385(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control386()

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Builds TopUsersTable, a full-width, 45px-high header bar on a #7ec9f9 background for the
    ''' application list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control384() As System.Web.UI.HtmlControls.HtmlTable
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTable()
        __ctrl.TemplateControl = Me

        __ctrl.ID = "TopUsersTable"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "reportTableTitle")

        __ctrl.Width = "100%"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 45px;" & vbCrLf & "                        font-size: 12px; font-family: Tahoma; border-collapse: collapse; text-align: center;")

        __ctrl.BgColor = "#7ec9f9"

        Me.__BuildControl__control385(__ctrl.Rows)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the container it is passed with TopUsersTable between whitespace literals, so each
    ''' call creates a fresh header table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control383(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTable = Me.__BuildControl__control384()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))

    End Sub

    ''' <summary>
    ''' Builds the application name label, which stays empty until its DataBinding handler runs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control398() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "NameLabel"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control398
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text is reassigned on every DataBind, so a value set earlier in code is overwritten when the
    ''' item binds.
    ''' </summary>
    Public Sub __DataBinding__control398(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As System.Web.UI.WebControls.Label
        Dim Container As System.Web.UI.WebControls.DataListItem

        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.DataListItem)

        ' Shows the application's name from the "Name" field of the bound row. A DBNull value shows
        ' as an empty cell.
        target.Text = Convert.ToString(Eval("Name"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control397() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 80%;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label = Me.__BuildControl__control398()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the count label of the application row, bound by __DataBinding__control400.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control400() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "NumberLabel"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control400
        Return __ctrl
    End Function

    ''' <summary>
    ''' Works like __DataBinding__control361, but for the application list. An Int32 count of 1234
    ''' converts with the general format to 1234, with no group separator, whatever the culture.
    ''' </summary>
    Public Sub __DataBinding__control400(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As System.Web.UI.WebControls.Label
        Dim Container As System.Web.UI.WebControls.DataListItem

        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.DataListItem)

        target.Text = Convert.ToString(Eval("Number"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds the 20%-wide count cell of the application data row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control399() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 20%;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label = Me.__BuildControl__control400()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the name cell and then the count cell, matching the header order in
    ''' __BuildControl__control387.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control396(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control397()

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control399()

        __ctrl.Add(__ctrl2)

    End Sub

    ''' <summary>
    ''' Builds one application data row from those two cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control395() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control396(__ctrl.Cells)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds exactly one data row to the row collection it is passed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control394(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control395()

        __ctrl.Add(__ctrl1)

    End Sub

End Class
End Namespace
