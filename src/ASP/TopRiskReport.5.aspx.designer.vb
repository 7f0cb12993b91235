Option Strict On
Option Explicit On


Imports Resources
Namespace Global.ASP
Partial Public Class reports_topriskreport_aspx
    Inherits Global.reports_TopRiskReport
    Implements Global.System.Web.SessionState.IRequiresSessionState, Global.System.Web.IHttpHandler

    '''<summary>
    '''Control __BuildControl__control226.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control226() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 12%")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label

        __ctrl1 = Me.__BuildControl__control227

        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control229.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control229() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Label8"
        ctrl.Text = Global.System.Convert.ToString(Me.GetGlobalResourceObject("TopRiskReport.aspx", "Number"), Global.System.Globalization.CultureInfo.CurrentCulture)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control228.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control228() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 6%")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label

        __ctrl1 = Me.__BuildControl__control229

        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control231.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control231() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Label10"
        ctrl.Text = Global.System.Convert.ToString(Me.GetGlobalResourceObject("TopRiskReport.aspx", "LastDetectionTime"), Global.System.Globalization.CultureInfo.CurrentCulture)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control230.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control230() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 17%")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label

        __ctrl1 = Me.__BuildControl__control231

        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control217.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control217(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control218

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control220

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control222

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control224

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control226

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control228

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control230

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control216.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control216() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control217(ctrl.Cells)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control215.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control215(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRowCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl1 = Me.__BuildControl__control216

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control214.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control214() As Global.System.Web.UI.HtmlControls.HtmlTable
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTable

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTable

        ctrl.TemplateControl = Me
        ctrl.ID = "TopClientTable"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "reportTableTitle")
        ctrl.Width = "860px"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 45px; font-size: 12px; font-family: Tahoma; border-collapse: collapse;" & vbCrLf & "                        text-align: center;")
        ctrl.BgColor = "#7ec9f9"

        Me.__BuildControl__control215(ctrl.Rows)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control213.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control213(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTable

        __ctrl1 = Me.__BuildControl__control214

        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))

    End Sub

    '''<summary>
    '''Control __BuildControl__control238.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control238() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "HostNameLabel"
        AddHandler ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control238)

        Return ctrl
    End Function

    '''<summary>
    '''DataBinding handler.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control238(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim container As Global.System.Web.UI.WebControls.DataListItem
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)
        target.Text = Global.System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(container.DataItem, "HostName").ToString, Global.System.Globalization.CultureInfo.CurrentCulture)


    End Sub

    '''<summary>
    '''Control __BuildControl__control239.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control239() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "UserNameLabel"
        AddHandler ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control239)

        Return ctrl
    End Function

    '''<summary>
    '''DataBinding handler.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control239(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim container As Global.System.Web.UI.WebControls.DataListItem
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)
        target.Text = Global.System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(container.DataItem, "UserName").ToString, Global.System.Globalization.CultureInfo.CurrentCulture)


    End Sub

    '''<summary>
    '''Control __BuildControl__control240.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control240() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "DomainLabel"
        AddHandler ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control240)

        Return ctrl
    End Function

    '''<summary>
    '''DataBinding handler.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control240(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim container As Global.System.Web.UI.WebControls.DataListItem
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)
        target.Text = Global.System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(container.DataItem, "Domain").ToString, Global.System.Globalization.CultureInfo.CurrentCulture)


    End Sub

    '''<summary>
    '''Control __BuildControl__control237.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control237() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 18%;")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label

        __ctrl1 = Me.__BuildControl__control238

        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <td style=""width: 17%;"">" & vbCrLf & "                                    "))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label

        __ctrl2 = Me.__BuildControl__control239

        parser.AddParsedSubObject(__ctrl2)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 15%;"">" & vbCrLf & "                                    "))

        Dim __ctrl3 As Global.System.Web.UI.WebControls.Label

        __ctrl3 = Me.__BuildControl__control240

        parser.AddParsedSubObject(__ctrl3)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            "))

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control242.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control242() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "MacAddressLabel"
        AddHandler ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control242)

        Return ctrl
    End Function

    '''<summary>
    '''DataBinding handler.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control242(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim container As Global.System.Web.UI.WebControls.DataListItem
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)
        target.Text = Global.System.Convert.ToString(Eval("MacAddress"), Global.System.Globalization.CultureInfo.CurrentCulture)


    End Sub

    '''<summary>
    '''Control __BuildControl__control241.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control241() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%;")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label

        __ctrl1 = Me.__BuildControl__control242

        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control244.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control244() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "IPAddressLabel"
        AddHandler ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control244)

        Return ctrl
    End Function

    '''<summary>
    '''DataBinding handler.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control244(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim container As Global.System.Web.UI.WebControls.DataListItem
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)
        target.Text = Global.System.Convert.ToString(Eval("IPAddress"), Global.System.Globalization.CultureInfo.CurrentCulture)


    End Sub

    '''<summary>
    '''Control __BuildControl__control243.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control243() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 12%;")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label

        __ctrl1 = Me.__BuildControl__control244

        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control246.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control246() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "NumberLabel"
        AddHandler ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control246)

        Return ctrl
    End Function

    '''<summary>
    '''DataBinding handler.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control246(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim container As Global.System.Web.UI.WebControls.DataListItem
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)
        target.Text = Global.System.Convert.ToString(Eval("Number"), Global.System.Globalization.CultureInfo.CurrentCulture)


    End Sub

    '''<summary>
    '''Control __BuildControl__control245.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control245() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 6%;")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label

        __ctrl1 = Me.__BuildControl__control246

        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control248.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control248() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "lastdetectiontime"
        AddHandler ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control248)

        Return ctrl
    End Function

    '''<summary>
    '''DataBinding handler.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control248(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Label
        target = CType(sender, Global.System.Web.UI.WebControls.Label)

        Dim container As Global.System.Web.UI.WebControls.DataListItem
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.DataListItem)
        target.Text = Global.System.Convert.ToString(Eval("LastDetectionTime"), Global.System.Globalization.CultureInfo.CurrentCulture)


    End Sub

    '''<summary>
    '''Control __BuildControl__control247.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control247() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 17%;")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label

        __ctrl1 = Me.__BuildControl__control248

        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control236.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control236(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control237

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control241

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control243

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control245

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control247

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control235.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control235() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control236(ctrl.Cells)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control234.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control234(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRowCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl1 = Me.__BuildControl__control235

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control233.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control233() As Global.System.Web.UI.HtmlControls.HtmlTable
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTable

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTable

        ctrl.TemplateControl = Me
        ctrl.ID = "tab1"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "reportTableTitlenoTop")
        ctrl.Width = "860px"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 40px;" & vbCrLf & "                        font-size: 12px; font-family: Tahoma; border-collapse: collapse; text-align: center;" & vbCrLf & "                        word-break: break-all; word-wrap: break-word;")

        Me.__BuildControl__control234(ctrl.Rows)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control232.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control232(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTable

        __ctrl1 = Me.__BuildControl__control233

        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))

    End Sub

    '''<summary>
    '''Control __BuildControl__control249.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control249(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)

        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False

    End Sub

    '''<summary>
    '''Control __BuildControl__control250.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control250(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)

        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle

    End Sub

    '''<summary>
    '''Control __BuildControlDataList5.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDataList5() As Global.System.Web.UI.WebControls.DataList
        Dim ctrl As Global.System.Web.UI.WebControls.DataList

        ctrl = New Global.System.Web.UI.WebControls.DataList

        Me.DataList5 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.HeaderTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control213)
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control232)
        ctrl.ID = "DataList5"
        ctrl.RepeatColumns = 1
        ctrl.BorderColor = Global.System.Drawing.Color.Black
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CellPadding = 0
        ctrl.ForeColor = Global.System.Drawing.Color.Black
        ctrl.UseAccessibleHeader = True

        Me.__BuildControl__control249(ctrl.FooterStyle)

        Me.__BuildControl__control250(ctrl.HeaderStyle)
        RemoveHandler ctrl.ItemDataBound, New Global.System.Web.UI.WebControls.DataListItemEventHandler(AddressOf Me.DataList1_ItemDataBound)
        AddHandler ctrl.ItemDataBound, New Global.System.Web.UI.WebControls.DataListItemEventHandler(AddressOf Me.DataList1_ItemDataBound)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControltop10clinetsexploits.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltop10clinetsexploits() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.top10clinetsexploits = ctrl

        ctrl.TemplateControl = Me
        ctrl.ID = "top10clinetsexploits"

        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))

        Dim __ctrl1 As Global.System.Web.UI.DataVisualization.Charting.Chart

        __ctrl1 = Me.__BuildControlChart5

        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.DataList

        __ctrl2 = Me.__BuildControlDataList5

        parser.AddParsedSubObject(__ctrl2)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "    "))

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control252.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control252() As Global.System.Web.UI.DataVisualization.Charting.Title
        Dim ctrl As Global.System.Web.UI.DataVisualization.Charting.Title

        ctrl = New Global.System.Web.UI.DataVisualization.Charting.Title
        ctrl.Font = New Global.System.Drawing.Font("Trebuchet MS", 14.25!, Global.System.Drawing.FontStyle.Bold)
        ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(26, 59, 105)
        ctrl.ShadowColor = Global.System.Drawing.Color.FromArgb(32, 0, 0, 0)
        ctrl.ShadowOffset = 3
        ctrl.Text = Global.System.Convert.ToString(Me.GetGlobalResourceObject("TopRiskReport.aspx", "Chart3Title"), Global.System.Globalization.CultureInfo.CurrentCulture)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control254.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control254() As Global.System.Web.UI.DataVisualization.Charting.ElementPosition
        Dim ctrl As Global.System.Web.UI.DataVisualization.Charting.ElementPosition

        ctrl = New Global.System.Web.UI.DataVisualization.Charting.ElementPosition
        ctrl.Height = 6.428416!
        ctrl.Width = 94.0!
        ctrl.X = 3.0!
        ctrl.Y = 9.633743!

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control253.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control253() As Global.System.Web.UI.DataVisualization.Charting.Title
        Dim ctrl As Global.System.Web.UI.DataVisualization.Charting.Title

        ctrl = New Global.System.Web.UI.DataVisualization.Charting.Title
        ctrl.Font = New Global.System.Drawing.Font("Trebuchet MS", 12.0!, Global.System.Drawing.FontStyle.Bold)
        ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(26, 59, 105)
        ctrl.Name = "Title2"
        ctrl.ShadowColor = Global.System.Drawing.Color.FromArgb(32, 0, 0, 0)
        ctrl.ShadowOffset = 3

        Dim __ctrl1 As Global.System.Web.UI.DataVisualization.Charting.ElementPosition

        __ctrl1 = Me.__BuildControl__control254

        ctrl.Position = __ctrl1

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control251.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control251(ByVal __ctrl As Global.System.Web.UI.DataVisualization.Charting.TitleCollection)

        Dim __ctrl1 As Global.System.Web.UI.DataVisualization.Charting.Title

        __ctrl1 = Me.__BuildControl__control252

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control253

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control256.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control256() As Global.System.Web.UI.DataVisualization.Charting.Legend
        Dim ctrl As Global.System.Web.UI.DataVisualization.Charting.Legend

        ctrl = New Global.System.Web.UI.DataVisualization.Charting.Legend
        ctrl.BackColor = Global.System.Drawing.Color.Transparent
        ctrl.Font = New Global.System.Drawing.Font("Trebuchet MS", 8.25!, Global.System.Drawing.FontStyle.Bold)
        ctrl.IsTextAutoFit = False
        ctrl.Name = "Default"
        ctrl.Alignment = Global.System.Drawing.StringAlignment.Center
        ctrl.Docking = Global.System.Web.UI.DataVisualization.Charting.Docking.Bottom

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control255.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control255(ByVal __ctrl As Global.System.Web.UI.DataVisualization.Charting.LegendCollection)

        Dim __ctrl1 As Global.System.Web.UI.DataVisualization.Charting.Legend

        __ctrl1 = Me.__BuildControl__control256

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control258.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control258() As Global.System.Web.UI.DataVisualization.Charting.Series
        Dim ctrl As Global.System.Web.UI.DataVisualization.Charting.Series

        ctrl = New Global.System.Web.UI.DataVisualization.Charting.Series
        ctrl.BorderColor = Global.System.Drawing.Color.FromArgb(64, 64, 64, 64)
        ctrl.ChartArea = "ChartArea1"
        ctrl.ChartType = Global.System.Web.UI.DataVisualization.Charting.SeriesChartType.Pie
        ctrl.Color = Global.System.Drawing.Color.FromArgb(220, 65, 140, 240)
        ctrl.IsXValueIndexed = True
        ctrl.LabelBackColor = Global.System.Drawing.Color.Transparent
        ctrl.Legend = "Default"
        ctrl.Name = "Series1"
        ctrl.LegendMapAreaAttributes = "#PERCENT"
        ctrl.LegendText = "#PERCENT"
        ctrl.IsValueShownAsLabel = True
        ctrl.Label = "#PERCENT"
        ctrl.Font = New Global.System.Drawing.Font("Trebuchet MS", 8.25!, Global.System.Drawing.FontStyle.Bold)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control257.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control257(ByVal __ctrl As Global.System.Web.UI.DataVisualization.Charting.SeriesCollection)

        Dim __ctrl1 As Global.System.Web.UI.DataVisualization.Charting.Series

        __ctrl1 = Me.__BuildControl__control258

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control262.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control262() As Global.System.Web.UI.DataVisualization.Charting.LabelStyle
        Dim ctrl As Global.System.Web.UI.DataVisualization.Charting.LabelStyle

        ctrl = New Global.System.Web.UI.DataVisualization.Charting.LabelStyle
        ctrl.Enabled = False
        ctrl.Font = New Global.System.Drawing.Font("Trebuchet MS", 8.25!, Global.System.Drawing.FontStyle.Bold)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control263.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control263() As Global.System.Web.UI.DataVisualization.Charting.Grid
        Dim ctrl As Global.System.Web.UI.DataVisualization.Charting.Grid

        ctrl = New Global.System.Web.UI.DataVisualization.Charting.Grid
        ctrl.LineColor = Global.System.Drawing.Color.FromArgb(64, 64, 64, 64)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control261.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control261() As Global.System.Web.UI.DataVisualization.Charting.Axis
        Dim ctrl As Global.System.Web.UI.DataVisualization.Charting.Axis

        ctrl = New Global.System.Web.UI.DataVisualization.Charting.Axis

        Dim __ctrl1 As Global.System.Web.UI.DataVisualization.Charting.LabelStyle

        __ctrl1 = Me.__BuildControl__control262

        ctrl.LabelStyle = __ctrl1

        Dim __ctrl2 As Global.System.Web.UI.DataVisualization.Charting.Grid

        __ctrl2 = Me.__BuildControl__control263

        ctrl.MajorGrid = __ctrl2

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control264.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control264() As Global.System.Web.UI.DataVisualization.Charting.ElementPosition
        Dim ctrl As Global.System.Web.UI.DataVisualization.Charting.ElementPosition

        ctrl = New Global.System.Web.UI.DataVisualization.Charting.ElementPosition
        ctrl.Height = 70.71574!
        ctrl.Width = 94.0!
        ctrl.X = 3.0!
        ctrl.Y = 15.63374!

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control265.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control265() As Global.System.Web.UI.DataVisualization.Charting.ChartArea3DStyle
        Dim ctrl As Global.System.Web.UI.DataVisualization.Charting.ChartArea3DStyle

        ctrl = New Global.System.Web.UI.DataVisualization.Charting.ChartArea3DStyle
        ctrl.Enable3D = True
        ctrl.Inclination = 15
        ctrl.IsClustered = False
        ctrl.IsRightAngleAxes = False
        ctrl.Perspective = 10
        ctrl.Rotation = 10
        ctrl.WallWidth = 0

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control267.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control267() As Global.System.Web.UI.DataVisualization.Charting.LabelStyle
        Dim ctrl As Global.System.Web.UI.DataVisualization.Charting.LabelStyle

        ctrl = New Global.System.Web.UI.DataVisualization.Charting.LabelStyle
        ctrl.Font = New Global.System.Drawing.Font("Trebuchet MS", 8.25!, Global.System.Drawing.FontStyle.Bold)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control268.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control268() As Global.System.Web.UI.DataVisualization.Charting.Grid
        Dim ctrl As Global.System.Web.UI.DataVisualization.Charting.Grid

        ctrl = New Global.System.Web.UI.DataVisualization.Charting.Grid
        ctrl.LineColor = Global.System.Drawing.Color.FromArgb(64, 64, 64, 64)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control266.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control266() As Global.System.Web.UI.DataVisualization.Charting.Axis
        Dim ctrl As Global.System.Web.UI.DataVisualization.Charting.Axis

        ctrl = New Global.System.Web.UI.DataVisualization.Charting.Axis
        ctrl.LineColor = Global.System.Drawing.Color.FromArgb(64, 64, 64, 64)

        Dim __ctrl1 As Global.System.Web.UI.DataVisualization.Charting.LabelStyle

        __ctrl1 = Me.__BuildControl__control267

        ctrl.LabelStyle = __ctrl1

        Dim __ctrl2 As Global.System.Web.UI.DataVisualization.Charting.Grid

        __ctrl2 = Me.__BuildControl__control268

        ctrl.MajorGrid = __ctrl2

        Return ctrl
    End Function

End Class
End Namespace
