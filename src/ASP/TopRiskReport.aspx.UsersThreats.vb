' Builds the part of the page that shows top users and their threats: a chart held in Chart3 and a
' DataList held in DataList3. Both fields are set as soon as each control is created, so any later
' page code that reads them gets these same instances. DataList3 has two templates. Its header is
' a single-row table of seven localized titles. Each data row gets its own copy of a matching
' single-row table of labels, filled from that row while the item is data-bound. After each item's
' labels are bound, the list's ItemDataBound event runs DataList3_ItemDataBound. The seven column
' widths must stay identical in the header table and the item table, or the columns stop lining
' up.
Imports Resources
Imports System.Web
Imports System.Web.UI

Namespace Global.ASP
Partial Public Class reports_topriskreport_aspx
    Inherits reports_TopRiskReport
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler

    ''' <summary>
    ''' Builds the single chart area that __BuildControl__control259 adds to Chart3. Both gradient
    ''' ends are Transparent, so the area adds no fill of its own and the chart's LightSkyBlue
    ''' background shows through. The axis, position and 3D settings come from four separate
    ''' builders, called in this order: X axis, position, 3D style, Y axis.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As System.Web.UI.DataVisualization.Charting.ChartArea
        Dim chartArea As New System.Web.UI.DataVisualization.Charting.ChartArea()
        chartArea.BackColor = System.Drawing.Color.Transparent
        chartArea.BackGradientStyle = System.Web.UI.DataVisualization.Charting.GradientStyle.TopBottom
        chartArea.BackSecondaryColor = System.Drawing.Color.Transparent
        ' FromArgb takes alpha first, so this is gray (64, 64, 64) at alpha 64 of 255, about 25%
        ' opaque.
        chartArea.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64, 64)
        ' The Chart library uses this name to match series and other elements to an area, so
        ' renaming it means changing every place that refers to "ChartArea1".
        chartArea.Name = "ChartArea1"
        chartArea.ShadowColor = System.Drawing.Color.Transparent
        Dim axisX As System.Web.UI.DataVisualization.Charting.Axis = __BuildControl__control261()
        chartArea.AxisX = axisX
        Dim position As System.Web.UI.DataVisualization.Charting.ElementPosition = __BuildControl__control264()
        chartArea.Position = position
        Dim area3DStyle As System.Web.UI.DataVisualization.Charting.ChartArea3DStyle = __BuildControl__control265()
        chartArea.Area3DStyle = area3DStyle
        Dim axisY As System.Web.UI.DataVisualization.Charting.Axis = __BuildControl__control266()
        chartArea.AxisY = axisY
        Return chartArea
    End Function

    ''' <summary>
    ''' Receives chart.ChartAreas from __BuildControlChart3 and adds exactly one area to it. This is
    ''' the last collection the chart builder fills.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control259(ByVal __ctrl As System.Web.UI.DataVisualization.Charting.ChartAreaCollection)
        Dim chartArea As System.Web.UI.DataVisualization.Charting.ChartArea = __BuildControl__control260()
        __ctrl.Add(chartArea)
    End Sub

    ''' <summary>
    ''' Creates Chart3. The order is: create, publish to the field, apply the skin, set the fixed
    ''' look and size, then fill titles, legends and series, and finally the chart areas.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlChart3() As System.Web.UI.DataVisualization.Charting.Chart
        Dim chart As New System.Web.UI.DataVisualization.Charting.Chart()
        ' The field is set before any property, so Chart3 already points at the object that the
        ' rest of this method configures.
        Chart3 = chart
        ' Skin values are applied first, so every explicit property set below overrides what the
        ' skin says.
        chart.ApplyStyleSheetSkin(Me)
        chart.ID = "Chart3"
        chart.BackColor = System.Drawing.Color.LightSkyBlue
        chart.BackGradientStyle = System.Web.UI.DataVisualization.Charting.GradientStyle.TopBottom
        chart.BorderColor = System.Drawing.Color.FromArgb(26, 59, 105)
        ' The dash style is passed through IAttributeAccessor as the string "Solid", not through a
        ' typed property.
        DirectCast(chart, System.Web.UI.IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
        chart.BorderWidth = New System.Web.UI.WebControls.Unit(2.0, System.Web.UI.WebControls.UnitType.Pixel)
        chart.Height = New System.Web.UI.WebControls.Unit(370.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' 860 pixels is the same width given to both the header table and the item table, so the
        ' chart and the list line up.
        chart.Width = New System.Web.UI.WebControls.Unit(860.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' In the Chart control, #SEQ(300,3) gives rendered images sequential file names, keeps at
        ' most 300 files and reuses names after 3 minutes.
        chart.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
        ' The CR/LF and spaces inside this style string come out in the rendered attribute; CSS
        ' treats them as plain whitespace.
        DirectCast(chart, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 0px;" & vbCrLf & "                margin-right: 0px;")
        chart.IsSoftShadows = False
        ' This sets BorderlineWidth, a property separate from the BorderWidth set above; the two
        ' are not tied together.
        chart.BorderlineWidth = 0
        ' These collections are filled in a fixed order, titles, legends, series, and the chart
        ' areas come last through __BuildControl__control259.
        __BuildControl__control251(chart.Titles)
        __BuildControl__control255(chart.Legends)
        __BuildControl__control257(chart.Series)
        __BuildControl__control259(chart.ChartAreas)
        Return chart
    End Function

    ''' <summary>
    ''' Header title for the first column. Each header label follows the same pattern: apply the
    ''' skin, give it a fixed ID, and take its text from the global resource class
    ''' "TopRiskReport.aspx" under one key.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label21"
        ' GetGlobalResourceObject resolves the key using the current UI culture. If it returns
        ' Nothing, Convert.ToString turns that into an empty string, not an exception.
        label.Text = System.Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "UserName"), System.Globalization.CultureInfo.CurrentCulture)
        Return label
    End Function

    ''' <summary>
    ''' First header cell, 17% wide, the same as the UserNameLabel cell in the item row. The label
    ''' is placed between two whitespace literals, so it is always the middle of the cell's three
    ''' children.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 17%;")
        Dim parser As System.Web.UI.IParserAccessor = cell
        ' This literal and the one after the label only reproduce the markup's indentation; they
        ' render as whitespace around the label.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control275()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control277() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label20"
        label.Text = System.Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "Domain"), System.Globalization.CultureInfo.CurrentCulture)
        Return label
    End Function

    ''' <summary>
    ''' Second header cell, 15%, the same width as the DomainLabel cell in the item row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control276() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control277()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control279() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label19"
        label.Text = System.Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "HostName"), System.Globalization.CultureInfo.CurrentCulture)
        Return label
    End Function

    ''' <summary>
    ''' Third header cell, 18%, the widest column, matching the HostNameLabel cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 18%;")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control279()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label18"
        label.Text = System.Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "MacAddress"), System.Globalization.CultureInfo.CurrentCulture)
        Return label
    End Function

    ''' <summary>
    ''' Fourth header cell, 15%, matching the MacAddressLabel cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control280() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control281()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control283() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label17"
        label.Text = System.Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "IPAddress"), System.Globalization.CultureInfo.CurrentCulture)
        Return label
    End Function

    ''' <summary>
    ''' Fifth header cell, 12%, matching the IPAddressLabel cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control282() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 12%")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control283()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control285() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label8"
        label.Text = System.Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "Number"), System.Globalization.CultureInfo.CurrentCulture)
        Return label
    End Function

    ''' <summary>
    ''' Sixth header cell, 6%, the narrowest, matching the NumberLabel cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control284() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 6%")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control285()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control287() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label16"
        label.Text = System.Convert.ToString(MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "LastDetectionTime"), System.Globalization.CultureInfo.CurrentCulture)
        Return label
    End Function

    ''' <summary>
    ''' Seventh header cell, 17%, matching the lastdetectiontime cell. Summed in order,
    ''' 17+15+18+15+12+6+17 = 100, so the seven columns fill the table's 860 pixels exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control286() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 17%")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control287()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the seven header cells in column order: user name, domain, host name, MAC address, IP
    ''' address, number, last detection time. This order must match __BuildControl__control292.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control273(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim userNameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control274()
        __ctrl.Add(userNameCell)
        Dim domainCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control276()
        __ctrl.Add(domainCell)
        Dim hostNameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control278()
        __ctrl.Add(hostNameCell)
        Dim macAddressCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control280()
        __ctrl.Add(macAddressCell)
        Dim ipAddressCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control282()
        __ctrl.Add(ipAddressCell)
        Dim numberCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control284()
        __ctrl.Add(numberCell)
        Dim lastDetectionTimeCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control286()
        __ctrl.Add(lastDetectionTimeCell)
    End Sub

    ''' <summary>
    ''' The header table has just this one row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control273(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control271(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)
        Dim row As System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control272()
        __ctrl.Add(row)
    End Sub

    ''' <summary>
    ''' Header table, built once per header item. It has the same 860px width and the same font
    ''' settings as the item table tab3, so the title cells sit over the data cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As System.Web.UI.HtmlControls.HtmlTable
        Dim table As New System.Web.UI.HtmlControls.HtmlTable()
        table.TemplateControl = Me
        table.ID = "TopUsersTable"
        DirectCast(table, System.Web.UI.IAttributeAccessor).SetAttribute("class", "reportTableTitle")
        table.Width = "860px"
        DirectCast(table, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 45px;" & vbCrLf & "                        font-size: 12px; font-family: Tahoma; border-collapse: collapse; text-align: center;")
        ' Only the header table gets a background color; the item table tab3 sets none.
        table.BgColor = "#7ec9f9"
        __BuildControl__control271(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' Build method for DataList3's HeaderTemplate. When the template is instantiated, __ctrl is
    ''' the header item, and the table is added between two whitespace literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control269(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Dim table As System.Web.UI.HtmlControls.HtmlTable = __BuildControl__control270()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' Sets no text when built. The text arrives only when the item is data-bound, through the
    ''' handler attached here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control294() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "UserNameLabel"
        AddHandler label.DataBinding, AddressOf __DataBinding__control294
        Return label
    End Function

    ''' <summary>
    ''' Finds its row by casting the label's BindingContainer to DataListItem, so the label must sit
    ''' inside a DataList item, or the cast throws InvalidCastException. DataBinder.Eval reads
    ''' "UserName" from that item's DataItem. ToString is called on the result directly, so the
    ''' value must not be Nothing; a DBNull gives an empty string.
    ''' </summary>
    Public Sub __DataBinding__control294(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Dim item As System.Web.UI.WebControls.DataListItem = CType(label.BindingContainer, System.Web.UI.WebControls.DataListItem)
        label.Text = System.Convert.ToString(System.Web.UI.DataBinder.Eval(item.DataItem, "UserName").ToString(), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control293() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 17%;")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control294()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control296() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "DomainLabel"
        AddHandler label.DataBinding, AddressOf __DataBinding__control296
        Return label
    End Function

    ''' <summary>
    ''' Same pattern as the UserName handler, reading "Domain" from the item's DataItem, with the
    ''' same rule that the value must not be Nothing.
    ''' </summary>
    Public Sub __DataBinding__control296(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Dim item As System.Web.UI.WebControls.DataListItem = CType(label.BindingContainer, System.Web.UI.WebControls.DataListItem)
        label.Text = System.Convert.ToString(System.Web.UI.DataBinder.Eval(item.DataItem, "Domain").ToString(), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control295() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%;")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control296()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control298() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "HostNameLabel"
        AddHandler label.DataBinding, AddressOf __DataBinding__control298
        Return label
    End Function

    ''' <summary>
    ''' Same pattern again, reading "HostName" from the bound item's DataItem.
    ''' </summary>
    Public Sub __DataBinding__control298(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Dim item As System.Web.UI.WebControls.DataListItem = CType(label.BindingContainer, System.Web.UI.WebControls.DataListItem)
        label.Text = System.Convert.ToString(System.Web.UI.DataBinder.Eval(item.DataItem, "HostName").ToString(), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control297() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 18%;")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control298()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control300() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "MacAddressLabel"
        AddHandler label.DataBinding, AddressOf __DataBinding__control300
        Return label
    End Function

    ''' <summary>
    ''' MyBase.Eval reads from the page's current data item. While this DataListItem is being bound,
    ''' that is the same row as item.DataItem. The value goes straight into Convert.ToString, so
    ''' Nothing or DBNull gives an empty string instead of throwing.
    ''' </summary>
    Public Sub __DataBinding__control300(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Dim item As System.Web.UI.WebControls.DataListItem = CType(label.BindingContainer, System.Web.UI.WebControls.DataListItem)
        label.Text = System.Convert.ToString(MyBase.Eval("MacAddress"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control299() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%;")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control300()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control302() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "IPAddressLabel"
        AddHandler label.DataBinding, AddressOf __DataBinding__control302
        Return label
    End Function

    ''' <summary>
    ''' Reads "IPAddress" through MyBase.Eval, so an empty or missing value renders as an empty
    ''' string.
    ''' </summary>
    Public Sub __DataBinding__control302(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Dim item As System.Web.UI.WebControls.DataListItem = CType(label.BindingContainer, System.Web.UI.WebControls.DataListItem)
        label.Text = System.Convert.ToString(MyBase.Eval("IPAddress"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control301() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 12%;")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control302()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control304() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "NumberLabel"
        AddHandler label.DataBinding, AddressOf __DataBinding__control304
        Return label
    End Function

    Public Sub __DataBinding__control304(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Dim item As System.Web.UI.WebControls.DataListItem = CType(label.BindingContainer, System.Web.UI.WebControls.DataListItem)
        ' The count is formatted with the current request culture.
        label.Text = System.Convert.ToString(MyBase.Eval("Number"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control303() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 6%;")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control304()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        label.ApplyStyleSheetSkin(Me)
        label.ID = "lastdetectiontime"
        AddHandler label.DataBinding, AddressOf __DataBinding__control306
        Return label
    End Function

    ''' <summary>
    ''' This label's ID is lowercase, unlike the other item labels; any lookup by ID has to use
    ''' "lastdetectiontime" exactly as written.
    ''' </summary>
    Public Sub __DataBinding__control306(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Dim item As System.Web.UI.WebControls.DataListItem = CType(label.BindingContainer, System.Web.UI.WebControls.DataListItem)
        ' The DateTime is formatted with the current request culture; DataList3_ItemDataBound then
        ' writes it as yyyy-MM-dd HH:mm:ss.
        label.Text = System.Convert.ToString(MyBase.Eval("LastDetectionTime"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control305() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 17%;")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim label As System.Web.UI.WebControls.Label = __BuildControl__control306()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the seven item cells in the same order and with the same percentages as the header row:
    ''' 17, 15, 18, 15, 12, 6, 17.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control292(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim userNameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control293()
        __ctrl.Add(userNameCell)
        Dim domainCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control295()
        __ctrl.Add(domainCell)
        Dim hostNameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control297()
        __ctrl.Add(hostNameCell)
        Dim macAddressCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control299()
        __ctrl.Add(macAddressCell)
        Dim ipAddressCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control301()
        __ctrl.Add(ipAddressCell)
        Dim numberCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control303()
        __ctrl.Add(numberCell)
        Dim lastDetectionTimeCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control305()
        __ctrl.Add(lastDetectionTimeCell)
    End Sub

    ''' <summary>
    ''' Each item table holds one row, so each data record renders as one table of its own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control291() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control292(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control290(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)
        Dim row As System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control291()
        __ctrl.Add(row)
    End Sub

    ''' <summary>
    ''' Item table, built fresh for every data row. Every copy carries the ID "tab3" and the same
    ''' label IDs; because each DataListItem is a naming container, those IDs do not clash across
    ''' rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control289() As System.Web.UI.HtmlControls.HtmlTable
        Dim table As New System.Web.UI.HtmlControls.HtmlTable()
        table.TemplateControl = Me
        table.ID = "tab3"
        DirectCast(table, System.Web.UI.IAttributeAccessor).SetAttribute("class", "reportTableTitlenoTop")
        table.Width = "860px"
        ' word-break and word-wrap let long unbroken values, such as host names or MAC addresses,
        ' wrap inside their fixed-percentage cells instead of widening the 860px table.
        DirectCast(table, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 40px;" & vbCrLf & "                        font-size: 12px; font-family: Tahoma; border-collapse: collapse; text-align: center;" & vbCrLf & "                        word-break: break-all; word-wrap: break-word;")
        __BuildControl__control290(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' Build method for DataList3's ItemTemplate. It runs once per data row with that row's
    ''' DataListItem as __ctrl, so every label and table below exists once per row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control288(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Dim table As System.Web.UI.HtmlControls.HtmlTable = __BuildControl__control289()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' Applied to DataList3's HeaderStyle: it clears bold, italic, overline, strikeout and
    ''' underline, and centers the header vertically.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control307(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False
        __ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Middle
    End Sub

    ''' <summary>
    ''' Creates DataList3 and publishes it to the field right away. Nothing is bound here; rows
    ''' appear only after a data source is set and DataBind is called. The header template then runs
    ''' once, the item template once per record, and ItemDataBound fires after each item's label
    ''' DataBinding handlers have set their text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDataList3() As System.Web.UI.WebControls.DataList
        Dim dataList As New System.Web.UI.WebControls.DataList()
        DataList3 = dataList
        dataList.ApplyStyleSheetSkin(Me)
        ' CompiledTemplateBuilder calls the given method with the container item, so the header
        ' content comes from __BuildControl__control269.
        dataList.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control269))
        dataList.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control288))
        dataList.ID = "DataList3"
        ' One column, so the items stack vertically, one record under the other.
        dataList.RepeatColumns = 1
        dataList.BorderColor = System.Drawing.Color.Black
        dataList.BorderWidth = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
        dataList.CellPadding = 0
        dataList.ForeColor = System.Drawing.Color.Black
        ' When the list renders as a table, the header is written with th cells instead of td.
        dataList.UseAccessibleHeader = True
        __BuildControl__control307(dataList.HeaderStyle)
        ' The DataList is brand new, so RemoveHandler finds nothing to remove, and after
        ' AddHandler DataList3_ItemDataBound is attached exactly once.
        RemoveHandler dataList.ItemDataBound, AddressOf DataList3_ItemDataBound
        AddHandler dataList.ItemDataBound, AddressOf DataList3_ItemDataBound
        Return dataList
    End Function
End Class
End Namespace
