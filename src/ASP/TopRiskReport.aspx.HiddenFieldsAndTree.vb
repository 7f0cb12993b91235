Imports Resources
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.DataVisualization.Charting
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace Global.ASP
Partial Public Class reports_topriskreport_aspx
    Inherits reports_TopRiskReport

    ''' <summary>
    ''' Shared by every instance of the page and handed to SetStringResourcePointer on each
    ''' initialization, so the resource-based literals and resource writes below all read from the
    ''' same store.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Shared by every instance and passed to AddWrappedFileDependencies on each initialization.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Builds the table used by the DataList7 item template. Each data item gets its own table with
    ''' the ID tab3; each DataListItem is a naming container, so the repeated ID does not collide.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control393() As HtmlTable
        Dim table As New HtmlTable()
        table.TemplateControl = Me
        table.ID = "tab3"
        CType(table, IAttributeAccessor).SetAttribute("class", "reportTableTitlenoTop")
        table.Width = "100%"
        ' The word-break and word-wrap rules stop an unspaced value from widening its cell beyond
        ' the table's 100% width.
        CType(table, IAttributeAccessor).SetAttribute("style", "height: 40px;" & vbCrLf & "                        font-size: 12px; font-family: Tahoma; border-collapse: collapse; text-align: center;" & vbCrLf & "                        word-break: break-all; word-wrap: break-word;")
        Me.__BuildControl__control394(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' Item template body for DataList7. The CompiledTemplateBuilder calls it once per bound item,
    ''' with that item as __ctrl. It wraps the table in whitespace literals that only shape the
    ''' emitted HTML.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control392(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim table As HtmlTable = Me.__BuildControl__control393()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' Header style for DataList7. Each font flag is set to False explicitly, so a skin cannot turn
    ''' on bold, italic or other decorations for the header.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control401(ByVal __ctrl As TableItemStyle)
        __ctrl.Font.Bold = False
        __ctrl.Font.Italic = False
        __ctrl.Font.Overline = False
        __ctrl.Font.Strikeout = False
        __ctrl.Font.Underline = False
        __ctrl.VerticalAlign = VerticalAlign.Middle
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDataList7() As DataList
        ' The page field is assigned before the skin and templates are applied, so code reading
        ' DataList7 sees this same instance.
        Dim list As New DataList()
        Me.DataList7 = list
        ' The skin is applied first; every property set after it overrides the skin's value.
        list.ApplyStyleSheetSkin(Me)
        list.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control383))
        list.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control392))
        list.ID = "DataList7"
        ' One column stacks each item table directly under the header.
        list.RepeatColumns = 1
        list.BorderColor = System.Drawing.Color.Black
        list.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        list.CellPadding = 0
        list.ForeColor = System.Drawing.Color.Black
        ' The header renders with th cells rather than td.
        list.UseAccessibleHeader = True
        Me.__BuildControl__control401(list.HeaderStyle)
        Return list
    End Function

    ''' <summary>
    ''' Builds the applications section: Chart7 in one left-aligned div, then DataList7 in a second.
    ''' The opening markup of each inner div travels in the literal before its control, and the
    ''' closing markup in the literal after.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltop10applications() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        Me.top10applications = div
        div.TemplateControl = Me
        div.ID = "top10applications"
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
        Dim chart As Chart = Me.__BuildControlChart7()
        parser.AddParsedSubObject(chart)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div style=""text-align: left"" align=""left"">" & vbCrLf & "            "))
        Dim list As DataList = Me.__BuildControlDataList7()
        parser.AddParsedSubObject(list)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlsttime() As HtmlInputHidden
        ' Each hidden-field builder follows the same pattern: create the input, assign the page
        ' field so render code can read its ClientID, set the ID, start empty.
        Dim hidden As New HtmlInputHidden()
        Me.sttime = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "sttime"
        ' The empty value is what a first request renders. On postback, the posted value replaces
        ' it during load.
        hidden.Value = ""
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlentime() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        Me.entime = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "entime"
        hidden.Value = ""
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlcid() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        Me.cid = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "cid"
        hidden.Value = ""
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlun() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        Me.un = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "un"
        hidden.Value = ""
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlup() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        Me.up = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "up"
        hidden.Value = ""
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlreportAddress() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        Me.reportAddress = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "reportAddress"
        hidden.Value = ""
        Return hidden
    End Function

    ''' <summary>
    ''' Panel holding the six hidden inputs. The render script later looks each one up by its
    ''' ClientID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlpanel1() As Panel
        Dim pnl As New Panel()
        Me.panel1 = pnl
        pnl.TemplateControl = Me
        pnl.ApplyStyleSheetSkin(Me)
        pnl.ID = "panel1"
        Dim parser As IParserAccessor = pnl
        ' This literal's text is read from the page's string resource, so FrameworkInitialize must
        ' register the resource pointer before the tree is built.
        parser.AddParsedSubObject(MyBase.CreateResourceBasedLiteralControl(1000, 276, True))
        Dim startTime As HtmlInputHidden = Me.__BuildControlsttime()
        parser.AddParsedSubObject(startTime)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim endTime As HtmlInputHidden = Me.__BuildControlentime()
        parser.AddParsedSubObject(endTime)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim consoleId As HtmlInputHidden = Me.__BuildControlcid()
        parser.AddParsedSubObject(consoleId)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim userName As HtmlInputHidden = Me.__BuildControlun()
        parser.AddParsedSubObject(userName)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim userPassword As HtmlInputHidden = Me.__BuildControlup()
        parser.AddParsedSubObject(userPassword)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim address As HtmlInputHidden = Me.__BuildControlreportAddress()
        parser.AddParsedSubObject(address)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
        Return pnl
    End Function

    ''' <summary>
    ''' Body of the ContentReportView content template. Exactly eight children are added in this
    ''' order, and __RenderContentReportView reads them by index 0 to 7. Inserting, removing or
    ''' reordering a child shifts every later index.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControlContentReportView(ByVal __ctrl As Control)
        Dim threats As HtmlGenericControl = Me.__BuildControltop10threats()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(threats)
        Dim exploits As HtmlGenericControl = Me.__BuildControltop10exploit()
        parser.AddParsedSubObject(exploits)
        Dim clientsThreats As HtmlGenericControl = Me.__BuildControltop10clinetsthreats()
        parser.AddParsedSubObject(clientsThreats)
        Dim clientsExploits As HtmlGenericControl = Me.__BuildControltop10clinetsexploits()
        parser.AddParsedSubObject(clientsExploits)
        Dim usersThreats As HtmlGenericControl = Me.__BuildControltop10usersthreats()
        parser.AddParsedSubObject(usersThreats)
        Dim usersExploits As HtmlGenericControl = Me.__BuildControltop10usersexploits()
        parser.AddParsedSubObject(usersExploits)
        Dim applications As HtmlGenericControl = Me.__BuildControltop10applications()
        parser.AddParsedSubObject(applications)
        Dim pnl As Panel = Me.__BuildControlpanel1()
        parser.AddParsedSubObject(pnl)
        ' With a render delegate set, the container's children are written only by
        ' __RenderContentReportView, not by default child rendering.
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderContentReportView))
    End Sub

    ''' <summary>
    ''' Writes the eight children in order, with whitespace between them, then a client script. The
    ''' script's fixed text comes from the string resource and is interleaved with server-computed
    ''' ClientIDs.
    ''' </summary>
    Private Sub __RenderContentReportView(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        ' The script path is relative to the page's URL, not to the application root.
        __w.Write(vbCrLf & "    <script type=""text/javascript"" src=""../jquery-1.4.2.min.js""></script>" & vbCrLf & "    ")
        ' Index 0 is the threats section and index 7 is panel1, matching the order used by the
        ' builder.
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(4).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(5).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(6).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(7).RenderControl(__w)
        ' The resource slice opens the script, and the script text ends just before a ClientID is
        ' needed. Each fragment after that closes one getElementById call and opens the next.
        MyBase.WriteUTF8ResourceString(__w, 1276, 391, True)
        ' ClientID is used rather than the ID because the master page and content placeholder
        ' prefix the rendered id. A literal "sttime" would not match the element in the browser.
        __w.Write(Me.sttime.ClientID)
        __w.Write("').value;" & vbCrLf & "            var etime = document.getElementById('")
        __w.Write(Me.entime.ClientID)
        __w.Write("').value;" & vbCrLf & "            var cid = document.getElementById('")
        __w.Write(Me.cid.ClientID)
        __w.Write("').value;" & vbCrLf & "            var un = document.getElementById('")
        __w.Write(Me.un.ClientID)
        __w.Write("').value;" & vbCrLf & "            var up = document.getElementById('")
        __w.Write(Me.up.ClientID)
        __w.Write("').value;" & vbCrLf & "            var reportaddress = document.getElementById('")
        __w.Write(Me.reportAddress.ClientID)
        ' The remaining script text comes from the resource and continues right after the last
        ' ClientID.
        MyBase.WriteUTF8ResourceString(__w, 1667, 1477, True)
    End Sub

    ''' <summary>
    ''' Configures master page, theme and culture before any content template is registered.
    ''' Templates are registered by name, and each name must match a ContentPlaceHolder in the
    ''' master page, or that content is not placed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As reports_topriskreport_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/ReportMasterPage.master"
        __ctrl.Theme = "skyblue"
        ' Culture is set here, before any builder runs, so resource lookups in the templates use
        ' the request's culture.
        Me.InitializeCulture()
        MyBase.AddContentTemplate("ReportTitle", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlReportTitle)))
        MyBase.AddContentTemplate("ContentDescription", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContentDescription)))
        MyBase.AddContentTemplate("ContentReportView", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContentReportView)))
        Dim parser As IParserAccessor = __ctrl
        ' The page's only direct children are these whitespace literals. All visible content
        ' arrives through the three content templates.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    ''' <summary>
    ''' Order matters here. The base initializes first. Then the string resource pointer is set,
    ''' because the tree builders read resource-based literals. The file dependencies are added
    ''' after the tree is built.
    ''' </summary>
    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        MyBase.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        MyBase.AddWrappedFileDependencies(__fileDependencies)
        ' Marks the request collections for validation, so invalid input raises an error when
        ' those collections are read.
        MyBase.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Returns a fixed value for the page type.
        Return 1784773894
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
