Option Strict On
Option Explicit On


Imports Resources
Namespace Global.ASP
Public Class reports_reportdetails_aspx
    Inherits reports_ReportDetails
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        MyBase.AppRelativeVirtualPath = "~/reports/ReportDetails.aspx"
        If Not __initialized Then
            __stringResource = MyBase.ReadStringResource()
            Dim dependencies(0) As String
            dependencies(0) = "~/reports/ReportDetails.aspx"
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
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTitle
        Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
        Dim parser As System.Web.UI.IParserAccessor = title
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Threat Statistics Report"))
        Return title
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As New System.Web.UI.HtmlControls.HtmlLink()
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "Stylesheet")
        link.Href = "../App_Themes/skyblue/style.css"
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlHead
        Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
        Dim title As System.Web.UI.HtmlControls.HtmlTitle = __BuildControl__control3()
        Dim parser As System.Web.UI.IParserAccessor = head
        parser.AddParsedSubObject(title)
        Dim link As System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control4()
        parser.AddParsedSubObject(link)
        head.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control2))
        Return head
    End Function

    Private Sub __Render__control2(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Response.Expires = 0
        parameterContainer.Controls(0).RenderControl(__w)
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "    <script type=""text/javascript"" src=""../jquery-1.4.2.min.js""></script>" & vbCrLf & "    <base target=""_self"" />" & vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlScriptManager1() As System.Web.UI.ScriptManager
        Dim ctrl As New System.Web.UI.ScriptManager()
        ScriptManager1 = ctrl
        ctrl.ID = "ScriptManager1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlReportTitle() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        ReportTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ReportTitle"
        ctrl.Text = "Threat Statistics Report"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlThreatName() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        ThreatName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ThreatName"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFilterLabel() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        FilterLabel = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FilterLabel"
        ctrl.Text = "Computer Name:"
        ctrl.Height = New System.Web.UI.WebControls.Unit(20.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFilterBox() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        FilterBox = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "font-family:Tahoma")
        ctrl.Height = New System.Web.UI.WebControls.Unit(18.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ID = "FilterBox"
        ctrl.Width = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onChange", "SetFilter()")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "setFocus()")
        ctrl.MaxLength = 100
        RemoveHandler ctrl.TextChanged, AddressOf MyBase.FilterBox_TextChanged
        AddHandler ctrl.TextChanged, AddressOf MyBase.FilterBox_TextChanged
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdBox() As System.Web.UI.WebControls.HiddenField
        Dim ctrl As New System.Web.UI.WebControls.HiddenField()
        hdBox = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hdBox"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlsearchButton() As System.Web.UI.WebControls.ImageButton
        Dim ctrl As New System.Web.UI.WebControls.ImageButton()
        searchButton = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "searchButton"
        ctrl.ImageUrl = "~/App_Themes/skyblue/Images/search.png"
        ctrl.Height = New System.Web.UI.WebControls.Unit(20.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ToolTip = "Search"
        ctrl.BackColor = System.Drawing.Color.FromArgb(179, 226, 255)
        ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        RemoveHandler ctrl.Click, AddressOf MyBase.searchButton_Click
        AddHandler ctrl.Click, AddressOf MyBase.searchButton_Click
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearch() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        Search = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Search"
        ctrl.Text = "Search"
        ctrl.Height = New System.Web.UI.WebControls.Unit(20.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ForeColor = System.Drawing.Color.Black
        ctrl.Font.Bold = True
        RemoveHandler ctrl.Click, AddressOf MyBase.Search_Click
        AddHandler ctrl.Click, AddressOf MyBase.Search_Click
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label5"
        ctrl.Text = "Computer Name"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label6"
        ctrl.Text = "Number"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label7"
        ctrl.Text = "Last Detection Time"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(MyBase.CreateResourceBasedLiteralControl(3144, 464, True))
        Dim nameHeader As System.Web.UI.WebControls.Label = __BuildControl__control7()
        parser.AddParsedSubObject(nameHeader)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""width: 14%;"">" & vbCrLf & "                                                        "))
        Dim numberHeader As System.Web.UI.WebControls.Label = __BuildControl__control8()
        parser.AddParsedSubObject(numberHeader)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""width: 36%;"">" & vbCrLf & "                                                        "))
        Dim timeHeader As System.Web.UI.WebControls.Label = __BuildControl__control9()
        parser.AddParsedSubObject(timeHeader)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NameLabel"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control11
        Return ctrl
    End Function

    Public Sub __DataBinding__control11(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Dim container As System.Web.UI.WebControls.DataListItem = CType(target.BindingContainer, System.Web.UI.WebControls.DataListItem)
        target.ToolTip = System.Convert.ToString(Eval("HostName"), System.Globalization.CultureInfo.CurrentCulture)
        target.Text = System.Convert.ToString(MyBase.SubString(System.Web.UI.DataBinder.Eval(container.DataItem, "HostName").ToString(), 28), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NumberLabel"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control12
        Return ctrl
    End Function

    Public Sub __DataBinding__control12(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Dim container As System.Web.UI.WebControls.DataListItem = CType(target.BindingContainer, System.Web.UI.WebControls.DataListItem)
        target.ToolTip = System.Convert.ToString(Eval("ThreatNumber"), System.Globalization.CultureInfo.CurrentCulture)
        target.Text = System.Convert.ToString(Eval("ThreatNumber"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control13
        Return ctrl
    End Function

    Public Sub __DataBinding__control13(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Dim container As System.Web.UI.WebControls.DataListItem = CType(target.BindingContainer, System.Web.UI.WebControls.DataListItem)
        target.ToolTip = System.Convert.ToString(Eval("LastDetectionTime"), System.Globalization.CultureInfo.CurrentCulture)
        target.Text = System.Convert.ToString(Eval("LastDetectionTime"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(MyBase.CreateResourceBasedLiteralControl(3608, 419, True))
        Dim nameLabelCtrl As System.Web.UI.WebControls.Label = __BuildControl__control11()
        parser.AddParsedSubObject(nameLabelCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""width: 14%;"">" & vbCrLf & "                                                        "))
        Dim numberLabelCtrl As System.Web.UI.WebControls.Label = __BuildControl__control12()
        parser.AddParsedSubObject(numberLabelCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""width: 36%"">" & vbCrLf & "                                                        "))
        Dim timeLabelCtrl As System.Web.UI.WebControls.Label = __BuildControl__control13()
        parser.AddParsedSubObject(timeLabelCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Middle
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDataList4() As System.Web.UI.WebControls.DataList
        Dim ctrl As New System.Web.UI.WebControls.DataList()
        DataList4 = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control6))
        ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control10))
        ctrl.ID = "DataList4"
        ctrl.RepeatColumns = 1
        ctrl.Width = New System.Web.UI.WebControls.Unit(480.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.BorderColor = System.Drawing.Color.Black
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CellPadding = 0
        ctrl.ForeColor = System.Drawing.Color.Black
        ctrl.UseAccessibleHeader = True
        ctrl.CssClass = "reportTableTitleRight"
        __BuildControl__control14(ctrl.HeaderStyle)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHomeBtn() As System.Web.UI.WebControls.Button
        Dim ctrl As New System.Web.UI.WebControls.Button()
        HomeBtn = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HomeBtn"
        ctrl.Height = New System.Web.UI.WebControls.Unit(18.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = New System.Web.UI.WebControls.Unit(18.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "background-image: url('../App_Themes/skyblue/Images/home page.png');" & vbCrLf & "                                                background-repeat: no-repeat; background-position: center; border-width: 1px;" & vbCrLf & "                                                border-color: Gray; padding-left: 4px;")
        ctrl.BorderColor = System.Drawing.Color.White
        ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        RemoveHandler ctrl.Click, AddressOf MyBase.HomeBtn_Click
        AddHandler ctrl.Click, AddressOf MyBase.HomeBtn_Click
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreviousBtn() As System.Web.UI.WebControls.Button
        Dim ctrl As New System.Web.UI.WebControls.Button()
        PreviousBtn = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreviousBtn"
        ctrl.Height = New System.Web.UI.WebControls.Unit(18.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = New System.Web.UI.WebControls.Unit(18.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "background-image: url('../App_Themes/skyblue/Images/previous page.png');" & vbCrLf & "                                                background-repeat: no-repeat; background-position: center; border-width: 1px;" & vbCrLf & "                                                border-color: Gray")
        ctrl.BorderColor = System.Drawing.Color.White
        ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        RemoveHandler ctrl.Click, AddressOf MyBase.PreviousBtn_Click
        AddHandler ctrl.Click, AddressOf MyBase.PreviousBtn_Click
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        Label2 = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"
        ctrl.Text = "Jump To"
        ctrl.Height = New System.Web.UI.WebControls.Unit(18.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlindexBox() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        indexBox = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "indexBox"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "font-size: 12px; font-family: Tahoma; text-align: center;" & vbCrLf & "                                                vertical-align: middle; padding-bottom: 2px; padding-top: 2px;")
        ctrl.Width = New System.Web.UI.WebControls.Unit(20.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onChange", "SetValue()")
        RemoveHandler ctrl.TextChanged, AddressOf MyBase.indexBox_TextChanged
        AddHandler ctrl.TextChanged, AddressOf MyBase.indexBox_TextChanged
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllb_totalPage() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        lb_totalPage = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lb_totalPage"
        ctrl.Text = "Total Pages: 10"
        ctrl.Height = New System.Web.UI.WebControls.Unit(18.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNextBtn() As System.Web.UI.WebControls.Button
        Dim ctrl As New System.Web.UI.WebControls.Button()
        NextBtn = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NextBtn"
        ctrl.Height = New System.Web.UI.WebControls.Unit(18.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = New System.Web.UI.WebControls.Unit(18.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "background-image: url('../App_Themes/skyblue/Images/next page.png');" & vbCrLf & "                                                background-repeat: no-repeat; background-position: center; border-width: 1px;" & vbCrLf & "                                                border-color: Gray")
        ctrl.BorderColor = System.Drawing.Color.White
        ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        RemoveHandler ctrl.Click, AddressOf MyBase.NextBtn_Click
        AddHandler ctrl.Click, AddressOf MyBase.NextBtn_Click
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLastBtn() As System.Web.UI.WebControls.Button
        Dim ctrl As New System.Web.UI.WebControls.Button()
        LastBtn = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LastBtn"
        ctrl.Height = New System.Web.UI.WebControls.Unit(18.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = New System.Web.UI.WebControls.Unit(18.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "background-image: url('../App_Themes/skyblue/Images/last page.png');" & vbCrLf & "                                                background-repeat: no-repeat; background-position: center; border-width: 1px;" & vbCrLf & "                                                border-color: Gray")
        ctrl.BorderColor = System.Drawing.Color.White
        ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        RemoveHandler ctrl.Click, AddressOf MyBase.LastBtn_Click
        AddHandler ctrl.Click, AddressOf MyBase.LastBtn_Click
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllb_ListInfo() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        lb_ListInfo = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lb_ListInfo"
        ctrl.Text = "Total Records: 100 ,1-20 listed"
        ctrl.Height = New System.Web.UI.WebControls.Unit(18.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "text-align: right;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhfBox() As System.Web.UI.WebControls.HiddenField
        Dim ctrl As New System.Web.UI.WebControls.HiddenField()
        hfBox = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hfBox"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(ByVal __ctrl As System.Web.UI.Control)
        Dim filterLabelCtrl As System.Web.UI.WebControls.Label = __BuildControlFilterLabel()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(filterLabelCtrl)
        Dim filterBoxCtrl As System.Web.UI.WebControls.TextBox = __BuildControlFilterBox()
        parser.AddParsedSubObject(filterBoxCtrl)
        Dim hdBoxCtrl As System.Web.UI.WebControls.HiddenField = __BuildControlhdBox()
        parser.AddParsedSubObject(hdBoxCtrl)
        Dim searchButtonCtrl As System.Web.UI.WebControls.ImageButton = __BuildControlsearchButton()
        parser.AddParsedSubObject(searchButtonCtrl)
        Dim searchCtrl As System.Web.UI.WebControls.LinkButton = __BuildControlSearch()
        parser.AddParsedSubObject(searchCtrl)
        Dim dataListCtrl As System.Web.UI.WebControls.DataList = __BuildControlDataList4()
        parser.AddParsedSubObject(dataListCtrl)
        Dim homeBtnCtrl As System.Web.UI.WebControls.Button = __BuildControlHomeBtn()
        parser.AddParsedSubObject(homeBtnCtrl)
        Dim previousBtnCtrl As System.Web.UI.WebControls.Button = __BuildControlPreviousBtn()
        parser.AddParsedSubObject(previousBtnCtrl)
        Dim jumpLabelCtrl As System.Web.UI.WebControls.Label = __BuildControlLabel2()
        parser.AddParsedSubObject(jumpLabelCtrl)
        Dim indexBoxCtrl As System.Web.UI.WebControls.TextBox = __BuildControlindexBox()
        parser.AddParsedSubObject(indexBoxCtrl)
        Dim totalPageCtrl As System.Web.UI.WebControls.Label = __BuildControllb_totalPage()
        parser.AddParsedSubObject(totalPageCtrl)
        Dim nextBtnCtrl As System.Web.UI.WebControls.Button = __BuildControlNextBtn()
        parser.AddParsedSubObject(nextBtnCtrl)
        Dim lastBtnCtrl As System.Web.UI.WebControls.Button = __BuildControlLastBtn()
        parser.AddParsedSubObject(lastBtnCtrl)
        Dim listInfoCtrl As System.Web.UI.WebControls.Label = __BuildControllb_ListInfo()
        parser.AddParsedSubObject(listInfoCtrl)
        Dim hfBoxCtrl As System.Web.UI.WebControls.HiddenField = __BuildControlhfBox()
        parser.AddParsedSubObject(hfBoxCtrl)
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control5))
    End Sub

    Private Sub __Render__control5(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        MyBase.WriteUTF8ResourceString(__w, 4027, 595, True)
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""padding-bottom: 2px;"" width=""220px"" align=""left"">" & vbCrLf & "                                            ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "                                            <script type=""text/javascript"">" & vbCrLf & "                                                function SetFilter() {" & vbCrLf & "                                                    document.getElementById(""")
        __w.Write(hdBox.ClientID)
        __w.Write(""").value = document.getElementById(""")
        __w.Write(FilterBox.ClientID)
        __w.Write(""").value;" & vbCrLf & "                                                }" & vbCrLf & "                                            </script>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            ")
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""right"" width=""30px"" style=""padding-bottom: 2px;"">" & vbCrLf & "                                            ")
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""padding-top: 6px"" align=""left"" width=""75px"">" & vbCrLf & "                                            ")
        parameterContainer.Controls(4).RenderControl(__w)
        MyBase.WriteUTF8ResourceString(__w, 4622, 389, True)
        parameterContainer.Controls(5).RenderControl(__w)
        MyBase.WriteUTF8ResourceString(__w, 5011, 695, True)
        parameterContainer.Controls(6).RenderControl(__w)
        __w.Write(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            ")
        parameterContainer.Controls(7).RenderControl(__w)
        __w.Write(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""padding-top: 6px"">" & vbCrLf & "                                            ")
        parameterContainer.Controls(8).RenderControl(__w)
        __w.Write("&nbsp;" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""padding-bottom: 2px"">" & vbCrLf & "                                            ")
        parameterContainer.Controls(9).RenderControl(__w)
        __w.Write(vbCrLf & "                                            <script type=""text/javascript"">" & vbCrLf & "                                                function SetValue() {" & vbCrLf & "                                                    document.getElementById(""")
        __w.Write(hfBox.ClientID)
        __w.Write(""").value = document.getElementById(""")
        __w.Write(indexBox.ClientID)
        MyBase.WriteUTF8ResourceString(__w, 5706, 280, True)
        parameterContainer.Controls(10).RenderControl(__w)
        __w.Write(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            ")
        parameterContainer.Controls(11).RenderControl(__w)
        __w.Write(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""padding-left: 2px"">" & vbCrLf & "                                            ")
        parameterContainer.Controls(12).RenderControl(__w)
        __w.Write(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""padding-top: 6px; width: 200px;"">" & vbCrLf & "                                            ")
        parameterContainer.Controls(13).RenderControl(__w)
        __w.Write(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            ")
        parameterContainer.Controls(14).RenderControl(__w)
        __w.Write(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            </div>" & vbCrLf & "                        ")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As System.Web.UI.AsyncPostBackTrigger
        Dim trigger As New System.Web.UI.AsyncPostBackTrigger()
        trigger.ControlID = "NextBtn"
        trigger.EventName = "Click"
        Return trigger
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As System.Web.UI.AsyncPostBackTrigger
        Dim trigger As New System.Web.UI.AsyncPostBackTrigger()
        trigger.ControlID = "HomeBtn"
        trigger.EventName = "Click"
        Return trigger
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As System.Web.UI.AsyncPostBackTrigger
        Dim trigger As New System.Web.UI.AsyncPostBackTrigger()
        trigger.ControlID = "PreviousBtn"
        trigger.EventName = "Click"
        Return trigger
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As System.Web.UI.AsyncPostBackTrigger
        Dim trigger As New System.Web.UI.AsyncPostBackTrigger()
        trigger.ControlID = "LastBtn"
        trigger.EventName = "Click"
        Return trigger
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As System.Web.UI.AsyncPostBackTrigger
        Dim trigger As New System.Web.UI.AsyncPostBackTrigger()
        trigger.ControlID = "searchButton"
        trigger.EventName = "Click"
        Return trigger
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As System.Web.UI.AsyncPostBackTrigger
        Dim trigger As New System.Web.UI.AsyncPostBackTrigger()
        trigger.ControlID = "Search"
        trigger.EventName = "Click"
        Return trigger
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As System.Web.UI.UpdatePanelTriggerCollection)
        Dim nextTrigger As System.Web.UI.AsyncPostBackTrigger = __BuildControl__control16()
        __ctrl.Add(nextTrigger)
        Dim homeTrigger As System.Web.UI.AsyncPostBackTrigger = __BuildControl__control17()
        __ctrl.Add(homeTrigger)
        Dim previousTrigger As System.Web.UI.AsyncPostBackTrigger = __BuildControl__control18()
        __ctrl.Add(previousTrigger)
        Dim lastTrigger As System.Web.UI.AsyncPostBackTrigger = __BuildControl__control19()
        __ctrl.Add(lastTrigger)
        Dim searchButtonTrigger As System.Web.UI.AsyncPostBackTrigger = __BuildControl__control20()
        __ctrl.Add(searchButtonTrigger)
        Dim searchTrigger As System.Web.UI.AsyncPostBackTrigger = __BuildControl__control21()
        __ctrl.Add(searchTrigger)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel1() As System.Web.UI.UpdatePanel
        Dim ctrl As New System.Web.UI.UpdatePanel()
        UpdatePanel1 = ctrl
        ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control5))
        ctrl.ID = "UpdatePanel1"
        ctrl.UpdateMode = System.Web.UI.UpdatePanelUpdateMode.Conditional
        __BuildControl__control15(ctrl.Triggers)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim scriptManagerCtrl As System.Web.UI.ScriptManager = __BuildControlScriptManager1()
        parser.AddParsedSubObject(scriptManagerCtrl)
        parser.AddParsedSubObject(MyBase.CreateResourceBasedLiteralControl(5986, 548, True))
        Dim reportTitleCtrl As System.Web.UI.WebControls.Label = __BuildControlReportTitle()
        parser.AddParsedSubObject(reportTitleCtrl)
        parser.AddParsedSubObject(MyBase.CreateResourceBasedLiteralControl(6534, 277, True))
        Dim threatNameCtrl As System.Web.UI.WebControls.Label = __BuildControlThreatName()
        parser.AddParsedSubObject(threatNameCtrl)
        parser.AddParsedSubObject(MyBase.CreateResourceBasedLiteralControl(6811, 290, True))
        Dim updatePanelCtrl As System.Web.UI.UpdatePanel = __BuildControlUpdatePanel1()
        parser.AddParsedSubObject(updatePanelCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    </div>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As reports_reportdetails_aspx)
        Me.InitializeCulture()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        Dim headCtrl As System.Web.UI.HtmlControls.HtmlHead = __BuildControl__control2()
        parser.AddParsedSubObject(headCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body onload=""resetDialogHeight()"">" & vbCrLf & "    "))
        Dim formCtrl As System.Web.UI.HtmlControls.HtmlForm = __BuildControlform1()
        parser.AddParsedSubObject(formCtrl)
        parser.AddParsedSubObject(MyBase.CreateResourceBasedLiteralControl(7101, 1646, True))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        MyBase.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        MyBase.AddWrappedFileDependencies(__fileDependencies)
        MyBase.Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1084454716
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
