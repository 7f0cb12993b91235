Imports Resources
Namespace Global.ASP
Partial Public Class reports_topriskreport_aspx
    Inherits reports_TopRiskReport
    Implements Global.System.Web.SessionState.IRequiresSessionState, Global.System.Web.IHttpHandler

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control80() As Global.System.Web.UI.DataVisualization.Charting.ChartArea

        Dim __ctrl As Global.System.Web.UI.DataVisualization.Charting.ChartArea

        __ctrl = New Global.System.Web.UI.DataVisualization.Charting.ChartArea

        __ctrl.BackColor = Global.System.Drawing.Color.Transparent
        __ctrl.BackGradientStyle = Global.System.Web.UI.DataVisualization.Charting.GradientStyle.TopBottom
        __ctrl.BackSecondaryColor = Global.System.Drawing.Color.Transparent
        __ctrl.BorderColor = Global.System.Drawing.Color.FromArgb(64, 64, 64, 64)
        __ctrl.Name = "Area1"
        __ctrl.ShadowColor = Global.System.Drawing.Color.Transparent

        Dim __ctrl1 As Global.System.Web.UI.DataVisualization.Charting.Axis
        __ctrl1 = Me.__BuildControl__control81()
        __ctrl.AxisX = __ctrl1

        Dim __ctrl2 As Global.System.Web.UI.DataVisualization.Charting.Axis
        __ctrl2 = Me.__BuildControl__control84()
        __ctrl.AxisY = __ctrl2

        Dim __ctrl3 As Global.System.Web.UI.DataVisualization.Charting.Axis
        __ctrl3 = Me.__BuildControl__control87()
        __ctrl.AxisX2 = __ctrl3

        Dim __ctrl4 As Global.System.Web.UI.DataVisualization.Charting.Axis
        __ctrl4 = Me.__BuildControl__control90()
        __ctrl.AxisY2 = __ctrl4

        Dim __ctrl5 As Global.System.Web.UI.DataVisualization.Charting.ElementPosition
        __ctrl5 = Me.__BuildControl__control93()
        __ctrl.Position = __ctrl5

        Dim __ctrl6 As Global.System.Web.UI.DataVisualization.Charting.ChartArea3DStyle
        __ctrl6 = Me.__BuildControl__control94()
        __ctrl.Area3DStyle = __ctrl6

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control79(ByVal __ctrl As Global.System.Web.UI.DataVisualization.Charting.ChartAreaCollection)

        Dim __ctrl1 As Global.System.Web.UI.DataVisualization.Charting.ChartArea
        __ctrl1 = Me.__BuildControl__control80()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlChart4() As Global.System.Web.UI.DataVisualization.Charting.Chart

        Dim __ctrl As Global.System.Web.UI.DataVisualization.Charting.Chart

        __ctrl = New Global.System.Web.UI.DataVisualization.Charting.Chart

        Me.Chart4 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Chart4"
        __ctrl.BackColor = Global.System.Drawing.Color.LightSkyBlue
        __ctrl.BackGradientStyle = Global.System.Web.UI.DataVisualization.Charting.GradientStyle.TopBottom
        __ctrl.BorderColor = Global.System.Drawing.Color.FromArgb(26, 59, 105)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("BorderDashStyle", "Solid")
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(2.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(370.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(860.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageLocation = "~/TempImages/ChartPic_#SEQ(300,3)"
        __ctrl.IsSoftShadows = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 0px")
        __ctrl.BorderlineDashStyle = Global.System.Web.UI.DataVisualization.Charting.ChartDashStyle.Solid
        __ctrl.BorderlineWidth = 0
        Me.__BuildControl__control71(__ctrl.Legends)
        Me.__BuildControl__control73(__ctrl.Titles)
        Me.__BuildControl__control77(__ctrl.Series)
        Me.__BuildControl__control79(__ctrl.ChartAreas)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control101() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label2"
        __ctrl.Text = Global.System.Convert.ToString((MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "ExploitsName")), Global.System.Globalization.CultureInfo.CurrentCulture)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control100() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 12%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control101()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control103() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label3"
        __ctrl.Text = Global.System.Convert.ToString((MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "UserName")), Global.System.Globalization.CultureInfo.CurrentCulture)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control102() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 11%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control103()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control105() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label4"
        __ctrl.Text = Global.System.Convert.ToString((MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "Domain")), Global.System.Globalization.CultureInfo.CurrentCulture)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control104() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 14%")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control105()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control107() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label5"
        __ctrl.Text = Global.System.Convert.ToString((MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "HostName")), Global.System.Globalization.CultureInfo.CurrentCulture)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control106() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 13%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control107()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control109() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label6"
        __ctrl.Text = Global.System.Convert.ToString((MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "MacAddress")), Global.System.Globalization.CultureInfo.CurrentCulture)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control108() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control109()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control111() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label7"
        __ctrl.Text = Global.System.Convert.ToString((MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "IPAddress")), Global.System.Globalization.CultureInfo.CurrentCulture)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control110() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 12%")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control111()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control113() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label8"
        __ctrl.Text = Global.System.Convert.ToString((MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "Number")), Global.System.Globalization.CultureInfo.CurrentCulture)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control112() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 6%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control113()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control115() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label9"
        __ctrl.Text = Global.System.Convert.ToString((MyBase.GetGlobalResourceObject("TopRiskReport.aspx", "LastDetectionTime")), Global.System.Globalization.CultureInfo.CurrentCulture)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control114() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 19%")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control115()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control99(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl1 = Me.__BuildControl__control100()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl2 = Me.__BuildControl__control102()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl3 = Me.__BuildControl__control104()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl4 = Me.__BuildControl__control106()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl5 = Me.__BuildControl__control108()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl6 = Me.__BuildControl__control110()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl7 = Me.__BuildControl__control112()
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl8 = Me.__BuildControl__control114()
        __ctrl.Add(__ctrl8)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control98() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control99(__ctrl.Cells)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control97(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRowCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl1 = Me.__BuildControl__control98()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control96() As Global.System.Web.UI.HtmlControls.HtmlTable

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTable

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTable

        __ctrl.TemplateControl = Me
        __ctrl.ID = "TopThreatTable"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "reportTableTitle")
        __ctrl.Width = "860px"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 45px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center;")
        __ctrl.BgColor = "#7ec9f9"
        Me.__BuildControl__control97(__ctrl.Rows)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control95(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTable
        __ctrl1 = Me.__BuildControl__control96()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control122() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ThreatNameLabel"
        __ctrl.Font.Underline = True
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "cursor: hand")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("bbb", "MBAE")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control122

        Return __ctrl

    End Function

    Public Sub __DataBinding__control122(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim Container As Global.System.Web.UI.WebControls.DataListItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)

        target.Text = Global.System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "ThreatName").ToString(), Global.System.Globalization.CultureInfo.CurrentCulture)
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("aaa", Global.System.Convert.ToString(Eval("ThreatName"), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control121() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 12%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control122()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control124() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UserNameLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control124

        Return __ctrl

    End Function

    Public Sub __DataBinding__control124(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim Container As Global.System.Web.UI.WebControls.DataListItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)

        target.Text = Global.System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString(), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control123() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 11%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control124()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control126() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DomainLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control126

        Return __ctrl

    End Function

    Public Sub __DataBinding__control126(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim Container As Global.System.Web.UI.WebControls.DataListItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)

        target.Text = Global.System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Domain").ToString(), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control125() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 14%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control126()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostNameLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control128

        Return __ctrl

    End Function

    Public Sub __DataBinding__control128(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim Container As Global.System.Web.UI.WebControls.DataListItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)

        target.Text = Global.System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "HostName").ToString(), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control127() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 13%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control128()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control130() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MacAddressLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control130

        Return __ctrl

    End Function

    Public Sub __DataBinding__control130(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim Container As Global.System.Web.UI.WebControls.DataListItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)

        target.Text = Global.System.Convert.ToString(Eval("MacAddress"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control129() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control130()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control132() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "IPAddressLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control132

        Return __ctrl

    End Function

    Public Sub __DataBinding__control132(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim Container As Global.System.Web.UI.WebControls.DataListItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)

        target.Text = Global.System.Convert.ToString(Eval("IPAddress"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control131() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 12%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control132()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control134() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NumberLabel"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control134

        Return __ctrl

    End Function

    Public Sub __DataBinding__control134(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim Container As Global.System.Web.UI.WebControls.DataListItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)

        target.Text = Global.System.Convert.ToString(Eval("Number"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control133() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 6%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control134()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control136() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lastdetectiontime"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control136

        Return __ctrl

    End Function

    Public Sub __DataBinding__control136(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim Container As Global.System.Web.UI.WebControls.DataListItem
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)

        target.Text = Global.System.Convert.ToString(Eval("LastDetectionTime"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control135() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 19%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control136()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control120(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl1 = Me.__BuildControl__control121()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl2 = Me.__BuildControl__control123()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl3 = Me.__BuildControl__control125()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl4 = Me.__BuildControl__control127()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl5 = Me.__BuildControl__control129()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl6 = Me.__BuildControl__control131()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl7 = Me.__BuildControl__control133()
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl8 = Me.__BuildControl__control135()
        __ctrl.Add(__ctrl8)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control119() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control120(__ctrl.Cells)

        Return __ctrl

    End Function

End Class
End Namespace
