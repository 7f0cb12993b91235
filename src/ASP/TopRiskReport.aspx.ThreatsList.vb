Option Strict Off
Option Explicit On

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

    ''' <summary>
    ''' Sets the label's text to the row's ThreatName, read from the DataListItem that owns the
    ''' label. ToString is called directly on the Eval result, so the field must not be Nothing. The
    ''' second line reads the same field through the page's Eval, which uses the item currently
    ''' being bound, and copies it into an extra "aaa" attribute on the rendered element.
    ''' </summary>
    Public Sub __DataBinding__control54(sender As Object, e As EventArgs)
        Dim label As Label = CType(sender, Label)
        Dim item As DataListItem = DirectCast(label.BindingContainer, DataListItem)
        label.Text = Convert.ToString(DataBinder.Eval(item.DataItem, "ThreatName").ToString(), CultureInfo.CurrentCulture)
        CType(label, IAttributeAccessor).SetAttribute("aaa", Convert.ToString(Eval("ThreatName"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the first column cell of an item row, 12% wide, holding the threat-name label (built
    ''' by __BuildControl__control54) between two whitespace literals.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control53() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 12%;")
        ' Children are rendered in the order AddParsedSubObject receives them, so the label stays
        ' between the two whitespace literals.
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim child As Label = __BuildControl__control54()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the user-name label. ApplyStyleSheetSkin(Me) applies the page's stylesheet theme to
    ''' the label before its properties are set, so the assignments below take precedence. The fixed
    ''' ID repeats in every row. This works because each DataListItem is a naming container, and
    ''' FindControl("UserNameLabel") on an item returns that item's own label.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control56() As Label
        Dim label As Label = New Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "UserNameLabel"
        ' The label starts with no text. It is only filled when DataBind runs on the DataList and
        ' raises DataBinding on each item's children.
        AddHandler label.DataBinding, AddressOf __DataBinding__control56
        Return label
    End Function

    ''' <summary>
    ''' Fills the user-name label from the item's "UserName" field. As in the threat handler, the
    ''' field value must not be Nothing because ToString is called on it directly.
    ''' </summary>
    Public Sub __DataBinding__control56(sender As Object, e As EventArgs)
        Dim label As Label = CType(sender, Label)
        Dim item As DataListItem = DirectCast(label.BindingContainer, DataListItem)
        label.Text = Convert.ToString(DataBinder.Eval(item.DataItem, "UserName").ToString(), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Second column, 11% wide, wrapping the user-name label.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control55() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 11%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim child As Label = __BuildControl__control56()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the domain label. It follows the same skin, ID and binding pattern as the other
    ''' labels.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control58() As Label
        Dim label As Label = New Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "DomainLabel"
        AddHandler label.DataBinding, AddressOf __DataBinding__control58
        Return label
    End Function

    ''' <summary>
    ''' Fills the domain label from the item's "Domain" field. It reads the field through the
    ''' DataListItem's DataItem, so the field must be non-null.
    ''' </summary>
    Public Sub __DataBinding__control58(sender As Object, e As EventArgs)
        Dim label As Label = CType(sender, Label)
        Dim item As DataListItem = DirectCast(label.BindingContainer, DataListItem)
        label.Text = Convert.ToString(DataBinder.Eval(item.DataItem, "Domain").ToString(), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Third column, 14% wide, wrapping the domain label.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control57() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 14%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim child As Label = __BuildControl__control58()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the host-name label, bound through __DataBinding__control60.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control60() As Label
        Dim label As Label = New Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "HostNameLabel"
        AddHandler label.DataBinding, AddressOf __DataBinding__control60
        Return label
    End Function

    ''' <summary>
    ''' Fills the host-name label from the "HostName" field of the bound item.
    ''' </summary>
    Public Sub __DataBinding__control60(sender As Object, e As EventArgs)
        Dim label As Label = CType(sender, Label)
        Dim item As DataListItem = DirectCast(label.BindingContainer, DataListItem)
        label.Text = Convert.ToString(DataBinder.Eval(item.DataItem, "HostName").ToString(), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Fourth column, 13% wide, wrapping the host-name label.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control59() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 13%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim child As Label = __BuildControl__control60()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the MAC address label, bound through __DataBinding__control62.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control62() As Label
        Dim label As Label = New Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "MacAddressLabel"
        AddHandler label.DataBinding, AddressOf __DataBinding__control62
        Return label
    End Function

    ''' <summary>
    ''' Unlike the handlers above, this one reads "MacAddress" through the page's Eval, which takes
    ''' the current item from the data-binding context. The result goes to Convert.ToString, which
    ''' turns Nothing into an empty string instead of failing.
    ''' </summary>
    Public Sub __DataBinding__control62(sender As Object, e As EventArgs)
        Dim label As Label = CType(sender, Label)
        Dim item As DataListItem = DirectCast(label.BindingContainer, DataListItem)
        label.Text = Convert.ToString(Eval("MacAddress"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Fifth column, 15% wide, wrapping the MAC address label.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control61() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim child As Label = __BuildControl__control62()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the IP address label, bound through __DataBinding__control64.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control64() As Label
        Dim label As Label = New Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "IPAddressLabel"
        AddHandler label.DataBinding, AddressOf __DataBinding__control64
        Return label
    End Function

    ''' <summary>
    ''' Reads "IPAddress" through the page's Eval. A missing value shows as empty text because
    ''' Convert.ToString maps Nothing to an empty string.
    ''' </summary>
    Public Sub __DataBinding__control64(sender As Object, e As EventArgs)
        Dim label As Label = CType(sender, Label)
        Dim item As DataListItem = DirectCast(label.BindingContainer, DataListItem)
        label.Text = Convert.ToString(Eval("IPAddress"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Sixth column, 12% wide, wrapping the IP address label.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control63() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 12%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim child As Label = __BuildControl__control64()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the label for the "Number" field, bound through __DataBinding__control66.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control66() As Label
        Dim label As Label = New Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "NumberLabel"
        AddHandler label.DataBinding, AddressOf __DataBinding__control66
        Return label
    End Function

    ''' <summary>
    ''' Shows "Number" using the current culture. For example, a numeric value is formatted with the
    ''' request culture's digit rules.
    ''' </summary>
    Public Sub __DataBinding__control66(sender As Object, e As EventArgs)
        Dim label As Label = CType(sender, Label)
        Dim item As DataListItem = DirectCast(label.BindingContainer, DataListItem)
        label.Text = Convert.ToString(Eval("Number"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Seventh column, only 6% wide because it holds just the count.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control65() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 6%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim child As Label = __BuildControl__control66()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the last-detection-time label. Its ID is lower case, so FindControl must use
    ''' "lastdetectiontime" exactly as written.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control68() As Label
        Dim label As Label = New Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "lastdetectiontime"
        AddHandler label.DataBinding, AddressOf __DataBinding__control68
        Return label
    End Function

    ''' <summary>
    ''' Converts "LastDetectionTime" with the current culture. If the field holds a date, its text
    ''' follows that culture's date format.
    ''' </summary>
    Public Sub __DataBinding__control68(sender As Object, e As EventArgs)
        Dim label As Label = CType(sender, Label)
        Dim item As DataListItem = DirectCast(label.BindingContainer, DataListItem)
        label.Text = Convert.ToString(Eval("LastDetectionTime"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Last column, 19% wide, the widest of the eight, wrapping the detection-time label.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control67() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 19%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim child As Label = __BuildControl__control68()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the eight cells to the row. The Add order sets the on-screen column order: threat,
    ''' user, domain, host, MAC, IP, number, last detection time. Reordering these calls moves the
    ''' columns.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control52(__ctrl As HtmlTableCellCollection)
        Dim threatCell As HtmlTableCell = __BuildControl__control53()
        __ctrl.Add(threatCell)
        Dim userCell As HtmlTableCell = __BuildControl__control55()
        __ctrl.Add(userCell)
        Dim domainCell As HtmlTableCell = __BuildControl__control57()
        __ctrl.Add(domainCell)
        Dim hostCell As HtmlTableCell = __BuildControl__control59()
        __ctrl.Add(hostCell)
        Dim macCell As HtmlTableCell = __BuildControl__control61()
        __ctrl.Add(macCell)
        Dim ipCell As HtmlTableCell = __BuildControl__control63()
        __ctrl.Add(ipCell)
        Dim numberCell As HtmlTableCell = __BuildControl__control65()
        __ctrl.Add(numberCell)
        Dim timeCell As HtmlTableCell = __BuildControl__control67()
        __ctrl.Add(timeCell)
    End Sub

    ''' <summary>
    ''' Builds the single table row and fills its Cells collection through
    ''' __BuildControl__control52.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control51() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control52(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Adds exactly one row, so each data item renders as a one-row table.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control50(__ctrl As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control51()
        __ctrl.Add(row)
    End Sub

    ''' <summary>
    ''' Builds the per-item table. TemplateControl = Me ties the table to this page for
    ''' template-relative operations. The ID "tab2" repeats in every item but is scoped by each
    ''' DataListItem's naming container. The style text contains line breaks and indentation, which
    ''' CSS treats as whitespace.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control49() As HtmlTable
        Dim table As HtmlTable = New HtmlTable()
        table.TemplateControl = Me
        table.ID = "tab2"
        CType(table, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoTop bind")
        CType(table, IAttributeAccessor).SetAttribute("style", "height: 40px;" & vbCrLf & "                        font-size: 12px; font-family: Tahoma; border-collapse: collapse; text-align: center;" & vbCrLf & "                        word-break: break-all; word-wrap: break-word;")
        ' Adds the row only after the table's attributes are set. The row's cells are filled
        ' before the row joins the table.
        __BuildControl__control50(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' Builds the item template. The CompiledTemplateBuilder set up in __BuildControlDataList2
    ''' calls this once per data item, passing the DataListItem as __ctrl. The label handlers rely
    ''' on this when they cast BindingContainer to DataListItem.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control48(__ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim table As HtmlTable = __BuildControl__control49()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' Header style: clears every font decoration and centres the header both horizontally and
    ''' vertically.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control69(__ctrl As TableItemStyle)
        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False
        __ctrl.HorizontalAlign = HorizontalAlign.Center
        __ctrl.VerticalAlign = VerticalAlign.Middle
    End Sub

    ''' <summary>
    ''' Sets each item cell to 13% of the list's width, the same value assigned through
    ''' ItemStyle.Width when the list is built.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control70(__ctrl As TableItemStyle)
        __ctrl.Width = New Unit(13.0, UnitType.Percentage)
    End Sub

    ''' <summary>
    ''' Builds DataList2 and stores it in the page field first, so page code such as
    ''' DataList2_ItemDataBound can reach it. The header template comes from
    ''' __BuildControl__control27 and the item template from __BuildControl__control48.
    ''' RepeatColumns = 1 stacks the items vertically, one per row.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlDataList2() As DataList
        Dim list As DataList = New DataList()
        DataList2 = list
        list.ApplyStyleSheetSkin(Me)
        list.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control27))
        list.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control48))
        list.ItemStyle.Width = New Unit(13.0, UnitType.Percentage)
        list.ID = "DataList2"
        list.RepeatColumns = 1
        list.BorderColor = Color.Black
        list.BorderWidth = New Unit(0.0, UnitType.Pixel)
        list.CellPadding = 0
        list.ForeColor = Color.Black
        list.UseAccessibleHeader = True
        list.EnableTheming = True
        list.GridLines = GridLines.Vertical
        __BuildControl__control69(list.HeaderStyle)
        __BuildControl__control70(list.ItemStyle)
        ' Removing the handler before adding it leaves exactly one subscription to
        ' DataList2_ItemDataBound. On a new list the removal does nothing.
        RemoveHandler list.ItemDataBound, AddressOf DataList2_ItemDataBound
        AddHandler list.ItemDataBound, AddressOf DataList2_ItemDataBound
        Return list
    End Function

    ''' <summary>
    ''' Builds the "top10threats" div and stores it in its page field. The div holds the chart first
    ''' and then DataList2, each inside a left-aligned inner div written as literal HTML. The first
    ''' literal opens a div, the second closes it and opens the next, and the third closes that one.
    ''' Any edit must keep these tags balanced.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControltop10threats() As HtmlGenericControl
        Dim container As HtmlGenericControl = New HtmlGenericControl("div")
        top10threats = container
        container.TemplateControl = Me
        container.ID = "top10threats"
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""text-align: left;"" align=""left"">" & vbCrLf & "            "))
        Dim chart As Chart = __BuildControlChart1()
        parser.AddParsedSubObject(chart)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
        Dim list As DataList = __BuildControlDataList2()
        parser.AddParsedSubObject(list)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "    "))
        Return container
    End Function

    ''' <summary>
    ''' Builds the chart legend named "Default", the name the pie series refers to. It is docked at
    ''' the bottom and centred, with autofit off so the 8.25 pt font is kept.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control72() As Legend
        Dim legend As Legend = New Legend()
        legend.BackColor = Color.Transparent
        legend.Font = New Font("Trebuchet MS", 8.25F)
        legend.IsTextAutoFit = False
        legend.Name = "Default"
        legend.Alignment = StringAlignment.Center
        legend.Docking = Docking.Bottom
        legend.AutoFitMinFontSize = 5
        legend.ItemColumnSpacing = 1
        legend.MaximumAutoSize = 25.0F
        Return legend
    End Function

    ''' <summary>
    ''' Registers the single legend with the chart's legend collection.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control71(__ctrl As LegendCollection)
        Dim legend As Legend = __BuildControl__control72()
        __ctrl.Add(legend)
    End Sub

    ''' <summary>
    ''' Main title "Title1". Its text comes from the global resource "TopRiskReport.aspx", key
    ''' "Chart4Title", converted with the current culture; a Nothing result becomes an empty title.
    ''' The shadow colour has alpha 32, a faint black, offset by 3 pixels.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control74() As Global.System.Web.UI.DataVisualization.Charting.Title
        Dim title As Global.System.Web.UI.DataVisualization.Charting.Title = New Global.System.Web.UI.DataVisualization.Charting.Title()
        title.Font = New Font("Trebuchet MS", 14.25F, FontStyle.Bold)
        title.ForeColor = Color.FromArgb(26, 59, 105)
        title.Name = "Title1"
        title.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        title.ShadowOffset = 3
        title.Text = Convert.ToString(GetGlobalResourceObject("TopRiskReport.aspx", "Chart4Title"), CultureInfo.CurrentCulture)
        Return title
    End Function

    ''' <summary>
    ''' Position of Title2 in percent of the chart. It runs from X 3 to 97 (width 94), centred, and
    ''' from Y 9.58 to about 16.21. The chart area starts at Y 15.88, just beneath it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control76() As ElementPosition
        Dim position As ElementPosition = New ElementPosition()
        position.Height = 6.635044F
        position.Width = 94.0F
        position.X = 3.0F
        position.Y = 9.579114F
        Return position
    End Function

    ''' <summary>
    ''' Second title "Title2", 12 pt bold with the same colour and shadow as Title1. No text is set
    ''' here, so it shows nothing unless Text is assigned.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control75() As Global.System.Web.UI.DataVisualization.Charting.Title
        Dim title As Global.System.Web.UI.DataVisualization.Charting.Title = New Global.System.Web.UI.DataVisualization.Charting.Title()
        title.Font = New Font("Trebuchet MS", 12.0F, FontStyle.Bold)
        title.ForeColor = Color.FromArgb(26, 59, 105)
        title.Name = "Title2"
        title.ShadowColor = Color.FromArgb(32, 0, 0, 0)
        title.ShadowOffset = 3
        Dim position As ElementPosition = __BuildControl__control76()
        title.Position = position
        Return title
    End Function

    ''' <summary>
    ''' Adds Title1 then Title2. Title2 has an explicit position, so the order does not decide where
    ''' it is drawn.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control73(__ctrl As TitleCollection)
        Dim mainTitle As Global.System.Web.UI.DataVisualization.Charting.Title = __BuildControl__control74()
        __ctrl.Add(mainTitle)
        Dim subTitle As Global.System.Web.UI.DataVisualization.Charting.Title = __BuildControl__control75()
        __ctrl.Add(subTitle)
    End Sub

    ''' <summary>
    ''' The single pie series. It draws in chart area "Area1" and lists its points in legend
    ''' "Default". "#VAL" prints each slice's value on the slice, and "#PERCENT" puts its share in
    ''' the legend. For example, values 30 and 10 show as 30 and 10 on the slices and as 75% and 25%
    ''' in the legend. IsXValueIndexed places points by their order rather than by X value.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control78() As Series
        Dim series As Series = New Series()
        series.BorderColor = Color.FromArgb(64, 64, 64, 64)
        series.ChartArea = "Area1"
        series.ChartType = SeriesChartType.Pie
        series.Color = Color.FromArgb(180, 65, 140, 240)
        series.CustomProperties = "DoughnutRadius=25, PieDrawingStyle=Concave, CollectedLegendText=, CollectedSliceExploded=True, CollectedLabel=Other, MinimumRelativePieSize=20"
        series.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        series.Label = "#VAL"
        series.Legend = "Default"
        series.LegendText = "#PERCENT"
        series.MarkerStyle = MarkerStyle.Circle
        series.Name = "Series1"
        series.Palette = ChartColorPalette.BrightPastel
        series.IsXValueIndexed = True
        Return series
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control77(__ctrl As SeriesCollection)
        Dim series As Series = __BuildControl__control78()
        __ctrl.Add(series)
    End Sub

    ''' <summary>
    ''' Label style for the axis built in __BuildControl__control81. Enabled = False hides that
    ''' axis's labels, so the font set here has no visible effect while the labels stay off.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control82() As LabelStyle
        Dim style As LabelStyle = New LabelStyle()
        style.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        style.Enabled = False
        Return style
    End Function

    ''' <summary>
    ''' Major grid for that axis, drawn in a translucent dark grey with alpha 64.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control83() As Grid
        Dim grid As Grid = New Grid()
        grid.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return grid
    End Function

    ''' <summary>
    ''' Axis with translucent grey line and grid and hidden labels. It combines the label style and
    ''' grid built just above.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control81() As Axis
        Dim axis As Axis = New Axis()
        axis.LineColor = Color.FromArgb(64, 64, 64, 64)
        Dim style As LabelStyle = __BuildControl__control82()
        axis.LabelStyle = style
        Dim grid As Grid = __BuildControl__control83()
        axis.MajorGrid = grid
        Return axis
    End Function

    ''' <summary>
    ''' Label style for the second axis. Unlike the first axis, this one leaves its labels enabled,
    ''' in 8.25 pt bold.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control85() As LabelStyle
        Dim style As LabelStyle = New LabelStyle()
        style.Font = New Font("Trebuchet MS", 8.25F, FontStyle.Bold)
        Return style
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control86() As Grid
        Dim grid As Grid = New Grid()
        grid.LineColor = Color.FromArgb(64, 64, 64, 64)
        Return grid
    End Function

    ''' <summary>
    ''' Second axis. It has the same translucent line and grid as the first, but its labels are
    ''' visible.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control84() As Axis
        Dim axis As Axis = New Axis()
        axis.LineColor = Color.FromArgb(64, 64, 64, 64)
        Dim style As LabelStyle = __BuildControl__control85()
        axis.LabelStyle = style
        Dim grid As Grid = __BuildControl__control86()
        axis.MajorGrid = grid
        Return axis
    End Function

    ''' <summary>
    ''' Disabled grid for the third axis.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control88() As Grid
        Dim grid As Grid = New Grid()
        grid.Enabled = False
        Return grid
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control89() As TickMark
        Dim tick As TickMark = New TickMark()
        tick.Enabled = False
        Return tick
    End Function

    ''' <summary>
    ''' Third axis with no major grid and no major tick marks.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control87() As Axis
        Dim axis As Axis = New Axis()
        Dim grid As Grid = __BuildControl__control88()
        axis.MajorGrid = grid
        Dim tick As TickMark = __BuildControl__control89()
        axis.MajorTickMark = tick
        Return axis
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control91() As Grid
        Dim grid As Grid = New Grid()
        grid.Enabled = False
        Return grid
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control92() As TickMark
        Dim tick As TickMark = New TickMark()
        tick.Enabled = False
        Return tick
    End Function

    ''' <summary>
    ''' Fourth axis, set up the same way as the third: no grid, no tick marks.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control90() As Axis
        Dim axis As Axis = New Axis()
        Dim grid As Grid = __BuildControl__control91()
        axis.MajorGrid = grid
        Dim tick As TickMark = __BuildControl__control92()
        axis.MajorTickMark = tick
        Return axis
    End Function

    ''' <summary>
    ''' Chart area position in percent. X 3 with width 94 matches the titles. Y 15.88 plus height
    ''' 70.72 ends at about 86.59, leaving roughly the bottom 13.4% for the bottom-docked legend.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control93() As ElementPosition
        Dim position As ElementPosition = New ElementPosition()
        position.Height = 70.71574F
        position.Width = 94.0F
        position.X = 3.0F
        position.Y = 15.87911F
        Return position
    End Function

    ''' <summary>
    ''' 3D look for the chart area: tilted 15 degrees and rotated 10, with perspective 10.
    ''' IsRightAngleAxes is False, which lets the perspective value take effect. Wall width 0 draws
    ''' no walls.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control94() As ChartArea3DStyle
        Dim style As ChartArea3DStyle = New ChartArea3DStyle()
        style.Enable3D = True
        style.Inclination = 15
        style.IsClustered = False
        style.IsRightAngleAxes = False
        style.Perspective = 10
        style.Rotation = 10
        style.WallWidth = 0
        Return style
    End Function
End Class
End Namespace
