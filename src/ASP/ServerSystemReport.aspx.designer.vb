Option Strict On
Option Explicit On

Imports Resources
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace Global.ASP
Public Class reports_serversystemreport_aspx
    Inherits reports_ServerSystemReport
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.AppRelativeVirtualPath = "~/reports/ServerSystemReport.aspx"
        If Not __initialized Then
            __stringResource = MyBase.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/reports/ServerSystemReport.aspx"
            dependencies(1) = "~/ReportMasterPage.master"
            __fileDependencies = MyBase.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlReportTitleLabel() As Label
        Dim newLabel As New Label()
        newLabel.TemplateControl = Me
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ServerSystemReport.aspx", "ReportTitle"), CultureInfo.CurrentCulture)
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim accessor As IParserAccessor = __ctrl
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim titleLabel As Label = __BuildControlReportTitleLabel()
        accessor.AddParsedSubObject(titleLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim newLabel As New Label()
        Label1 = newLabel
        newLabel.TemplateControl = Me
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Label1"
        newLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ServerSystemReport.aspx", "ContentDescription"), CultureInfo.CurrentCulture)
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent2(ByVal __ctrl As Control)
        Dim accessor As IParserAccessor = __ctrl
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim descriptionLabel As Label = __BuildControlLabel1()
        accessor.AddParsedSubObject(descriptionLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Label
        Dim newLabel As New Label()
        Label2 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Label2"
        newLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ServerSystemReport.aspx", "CPUUsage"), CultureInfo.CurrentCulture)
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCpuUsageCaptionCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "font-family: Tahoma; font-weight: lighter; tahoma; background-color: #d9effd;" & vbCrLf & "                    width: 35%;")
        cell.Align = "left"
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim captionLabel As Label = __BuildControlLabel2()
        accessor.AddParsedSubObject(captionLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllabelCpuUsage() As Label
        Dim newLabel As New Label()
        labelCpuUsage = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "labelCpuUsage"
        newLabel.Text = "Label"
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCpuUsageValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "alt")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 65%;")
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim valueLabel As Label = __BuildControllabelCpuUsage()
        accessor.AddParsedSubObject(valueLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlCpuUsageCells(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControlCpuUsageCaptionCell()
        __ctrl.Add(captionCell)
        Dim valueCell As HtmlTableCell = __BuildControlCpuUsageValueCell()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlCpuUsageRow() As HtmlTableRow
        Dim row As New HtmlTableRow()
        CType(row, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        __BuildControlCpuUsageCells(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Label
        Dim newLabel As New Label()
        Label3 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Label3"
        newLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ServerSystemReport.aspx", "PhysicalMemory"), CultureInfo.CurrentCulture)
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPhysicalMemoryCaptionCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "spec")
        CType(cell, IAttributeAccessor).SetAttribute("style", "height: 30px; font-family: Tahoma; font-weight: normal; background-color: #d9effd;" & vbCrLf & "                    width: 35%;")
        cell.Align = "left"
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim captionLabel As Label = __BuildControlLabel3()
        accessor.AddParsedSubObject(captionLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllabelPhysicalMemory() As Label
        Dim newLabel As New Label()
        labelPhysicalMemory = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "labelPhysicalMemory"
        newLabel.Text = ""
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPhysicalMemoryValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "height: 30px; font-family: Tahoma; width: 65%;")
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim valueLabel As Label = __BuildControllabelPhysicalMemory()
        accessor.AddParsedSubObject(valueLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlPhysicalMemoryCells(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControlPhysicalMemoryCaptionCell()
        __ctrl.Add(captionCell)
        Dim valueCell As HtmlTableCell = __BuildControlPhysicalMemoryValueCell()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlPhysicalMemoryRow() As HtmlTableRow
        Dim row As New HtmlTableRow()
        CType(row, IAttributeAccessor).SetAttribute("class", "alt")
        CType(row, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        __BuildControlPhysicalMemoryCells(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel4() As Label
        Dim newLabel As New Label()
        Label4 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Label4"
        newLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ServerSystemReport.aspx", "MemoryUsage"), CultureInfo.CurrentCulture)
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMemoryUsageCaptionCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "specalt")
        CType(cell, IAttributeAccessor).SetAttribute("style", "font-weight: normal; font-family: Tahoma; background-color: #d9effd;" & vbCrLf & "                    height: 30px; width: 35%;")
        cell.Align = "left"
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim captionLabel As Label = __BuildControlLabel4()
        accessor.AddParsedSubObject(captionLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllabelMemoryUsage() As Label
        Dim newLabel As New Label()
        labelMemoryUsage = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "labelMemoryUsage"
        newLabel.Text = ""
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlObjectDataSource1() As ObjectDataSource
        Dim source As New ObjectDataSource()
        ObjectDataSource1 = source
        source.ID = "ObjectDataSource1"
        source.SelectMethod = "GetServerSystemStatus"
        source.TypeName = "WebServiceHelper"
        Return source
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMemoryUsageValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "alt")
        CType(cell, IAttributeAccessor).SetAttribute("style", "height: 30px; width: 65%;")
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim valueLabel As Label = __BuildControllabelMemoryUsage()
        accessor.AddParsedSubObject(valueLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim statusSource As ObjectDataSource = __BuildControlObjectDataSource1()
        accessor.AddParsedSubObject(statusSource)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlMemoryUsageCells(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControlMemoryUsageCaptionCell()
        __ctrl.Add(captionCell)
        Dim valueCell As HtmlTableCell = __BuildControlMemoryUsageValueCell()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlMemoryUsageRow() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControlMemoryUsageCells(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Label
        Dim newLabel As New Label()
        Label5 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Label5"
        newLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ServerSystemReport.aspx", "SystemDiskSpace"), CultureInfo.CurrentCulture)
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSystemDiskSpaceCaptionCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "spec")
        CType(cell, IAttributeAccessor).SetAttribute("style", "font-weight: normal; font-family: Tahoma; width: 35%; background-color: #d9effd;")
        cell.Align = "left"
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim captionLabel As Label = __BuildControlLabel5()
        accessor.AddParsedSubObject(captionLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllabelSystemDiskSpace() As Label
        Dim newLabel As New Label()
        labelSystemDiskSpace = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "labelSystemDiskSpace"
        newLabel.Text = ""
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSystemDiskSpaceValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 65%")
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim valueLabel As Label = __BuildControllabelSystemDiskSpace()
        accessor.AddParsedSubObject(valueLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlSystemDiskSpaceCells(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControlSystemDiskSpaceCaptionCell()
        __ctrl.Add(captionCell)
        Dim valueCell As HtmlTableCell = __BuildControlSystemDiskSpaceValueCell()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSystemDiskSpaceRow() As HtmlTableRow
        Dim row As New HtmlTableRow()
        CType(row, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        __BuildControlSystemDiskSpaceCells(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Label
        Dim newLabel As New Label()
        Label6 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Label6"
        newLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ServerSystemReport.aspx", "SystemDiskFreeSpace"), CultureInfo.CurrentCulture)
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSystemDiskFreeSpaceCaptionCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "specalt")
        CType(cell, IAttributeAccessor).SetAttribute("style", "font-weight: normal; font-family: Tahoma; background-color: #d9effd;" & vbCrLf & "                    width: 35%;")
        cell.Align = "left"
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim captionLabel As Label = __BuildControlLabel6()
        accessor.AddParsedSubObject(captionLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllabelSystemDiskFreeSpace() As Label
        Dim newLabel As New Label()
        labelSystemDiskFreeSpace = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "labelSystemDiskFreeSpace"
        newLabel.Text = ""
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSystemDiskFreeSpaceValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "alt")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 65%;")
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim valueLabel As Label = __BuildControllabelSystemDiskFreeSpace()
        accessor.AddParsedSubObject(valueLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlSystemDiskFreeSpaceCells(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControlSystemDiskFreeSpaceCaptionCell()
        __ctrl.Add(captionCell)
        Dim valueCell As HtmlTableCell = __BuildControlSystemDiskFreeSpaceValueCell()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSystemDiskFreeSpaceRow() As HtmlTableRow
        Dim row As New HtmlTableRow()
        CType(row, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        __BuildControlSystemDiskFreeSpaceCells(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Label
        Dim newLabel As New Label()
        Label7 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Label7"
        newLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ServerSystemReport.aspx", "DatabaseDiskSpace"), CultureInfo.CurrentCulture)
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDatabaseDiskSpaceCaptionCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "spec")
        CType(cell, IAttributeAccessor).SetAttribute("style", "font-weight: normal; font-family: Tahoma; width: 35%; background-color: #d9effd;")
        cell.Align = "left"
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim captionLabel As Label = __BuildControlLabel7()
        accessor.AddParsedSubObject(captionLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllabelDatabaseDiskSpace() As Label
        Dim newLabel As New Label()
        labelDatabaseDiskSpace = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "labelDatabaseDiskSpace"
        newLabel.Text = ""
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDatabaseDiskSpaceValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 65%")
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim valueLabel As Label = __BuildControllabelDatabaseDiskSpace()
        accessor.AddParsedSubObject(valueLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlDatabaseDiskSpaceCells(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControlDatabaseDiskSpaceCaptionCell()
        __ctrl.Add(captionCell)
        Dim valueCell As HtmlTableCell = __BuildControlDatabaseDiskSpaceValueCell()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDatabaseDiskSpaceRow() As HtmlTableRow
        Dim row As New HtmlTableRow()
        CType(row, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        __BuildControlDatabaseDiskSpaceCells(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel8() As Label
        Dim newLabel As New Label()
        Label8 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Label8"
        newLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ServerSystemReport.aspx", "DatabaseDiskFreeSpace"), CultureInfo.CurrentCulture)
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDatabaseDiskFreeSpaceCaptionCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "specalt")
        CType(cell, IAttributeAccessor).SetAttribute("style", "font-family: Tahoma; font-weight: normal; background-color: #d9effd;" & vbCrLf & "                    width: 35%;")
        cell.Align = "left"
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim captionLabel As Label = __BuildControlLabel8()
        accessor.AddParsedSubObject(captionLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllabelDatabaseDiskFreeSpace() As Label
        Dim newLabel As New Label()
        labelDatabaseDiskFreeSpace = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "labelDatabaseDiskFreeSpace"
        newLabel.Text = ""
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDatabaseDiskFreeSpaceValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "alt")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 65%;")
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim valueLabel As Label = __BuildControllabelDatabaseDiskFreeSpace()
        accessor.AddParsedSubObject(valueLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlDatabaseDiskFreeSpaceCells(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControlDatabaseDiskFreeSpaceCaptionCell()
        __ctrl.Add(captionCell)
        Dim valueCell As HtmlTableCell = __BuildControlDatabaseDiskFreeSpaceValueCell()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDatabaseDiskFreeSpaceRow() As HtmlTableRow
        Dim row As New HtmlTableRow()
        CType(row, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        __BuildControlDatabaseDiskFreeSpaceCells(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel9() As Label
        Dim newLabel As New Label()
        Label9 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Label9"
        newLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ServerSystemReport.aspx", "OS"), CultureInfo.CurrentCulture)
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOSCaptionCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "spec")
        CType(cell, IAttributeAccessor).SetAttribute("style", "font-weight: normal; font-family: Tahoma; width: 35%; background-color: #d9effd;")
        cell.Align = "left"
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim captionLabel As Label = __BuildControlLabel9()
        accessor.AddParsedSubObject(captionLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllabelOS() As Label
        Dim newLabel As New Label()
        labelOS = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "labelOS"
        newLabel.Text = ""
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOSValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 65%")
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim valueLabel As Label = __BuildControllabelOS()
        accessor.AddParsedSubObject(valueLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlOSCells(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControlOSCaptionCell()
        __ctrl.Add(captionCell)
        Dim valueCell As HtmlTableCell = __BuildControlOSValueCell()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlOSRow() As HtmlTableRow
        Dim row As New HtmlTableRow()
        CType(row, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        __BuildControlOSCells(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel10() As Label
        Dim newLabel As New Label()
        Label10 = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "Label10"
        newLabel.Text = Convert.ToString(MyBase.GetGlobalResourceObject("ServerSystemReport.aspx", "ServicePack"), CultureInfo.CurrentCulture)
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlServicePackCaptionCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "specalt")
        CType(cell, IAttributeAccessor).SetAttribute("style", "font-weight: normal; font-family: Tahoma; background-color: #d9effd;" & vbCrLf & "                    width: 35%;")
        cell.Align = "left"
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim captionLabel As Label = __BuildControlLabel10()
        accessor.AddParsedSubObject(captionLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllabelServicePack() As Label
        Dim newLabel As New Label()
        labelServicePack = newLabel
        newLabel.ApplyStyleSheetSkin(Me)
        newLabel.ID = "labelServicePack"
        newLabel.Text = ""
        Return newLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlServicePackValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "alt")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 65%;")
        Dim accessor As IParserAccessor = cell
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Dim valueLabel As Label = __BuildControllabelServicePack()
        accessor.AddParsedSubObject(valueLabel)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlServicePackCells(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControlServicePackCaptionCell()
        __ctrl.Add(captionCell)
        Dim valueCell As HtmlTableCell = __BuildControlServicePackValueCell()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlServicePackRow() As HtmlTableRow
        Dim row As New HtmlTableRow()
        CType(row, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        __BuildControlServicePackCells(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTableRows(ByVal __ctrl As HtmlTableRowCollection)
        Dim cpuUsageRow As HtmlTableRow = __BuildControlCpuUsageRow()
        __ctrl.Add(cpuUsageRow)
        Dim physicalMemoryRow As HtmlTableRow = __BuildControlPhysicalMemoryRow()
        __ctrl.Add(physicalMemoryRow)
        Dim memoryUsageRow As HtmlTableRow = __BuildControlMemoryUsageRow()
        __ctrl.Add(memoryUsageRow)
        Dim systemDiskSpaceRow As HtmlTableRow = __BuildControlSystemDiskSpaceRow()
        __ctrl.Add(systemDiskSpaceRow)
        Dim systemDiskFreeSpaceRow As HtmlTableRow = __BuildControlSystemDiskFreeSpaceRow()
        __ctrl.Add(systemDiskFreeSpaceRow)
        Dim databaseDiskSpaceRow As HtmlTableRow = __BuildControlDatabaseDiskSpaceRow()
        __ctrl.Add(databaseDiskSpaceRow)
        Dim databaseDiskFreeSpaceRow As HtmlTableRow = __BuildControlDatabaseDiskFreeSpaceRow()
        __ctrl.Add(databaseDiskFreeSpaceRow)
        Dim osRow As HtmlTableRow = __BuildControlOSRow()
        __ctrl.Add(osRow)
        Dim servicePackRow As HtmlTableRow = __BuildControlServicePackRow()
        __ctrl.Add(servicePackRow)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlmytable() As HtmlTable
        Dim table As New HtmlTable()
        mytable = table
        table.TemplateControl = Me
        table.ID = "mytable"
        table.CellSpacing = 0
        table.Width = "860px"
        CType(table, IAttributeAccessor).SetAttribute("style", "border: 1px solid #76BBD6;" & vbCrLf & "            height: 310px; border-collapse: collapse;")
        table.Border = 0
        table.Align = "left"
        CType(table, IAttributeAccessor).SetAttribute("class", "myTable")
        __BuildControlTableRows(table.Rows)
        Return table
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent3(ByVal __ctrl As Control)
        Dim accessor As IParserAccessor = __ctrl
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "    <body>" & vbCrLf & "        "))
        Dim statusTable As HtmlTable = __BuildControlmytable()
        accessor.AddParsedSubObject(statusTable)
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "    </body>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As reports_serversystemreport_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/ReportMasterPage.master"
        __ctrl.Theme = "skyblue"
        Me.InitializeCulture()
        MyBase.AddContentTemplate("ReportTitle", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlContent1)))
        MyBase.AddContentTemplate("ContentDescription", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlContent2)))
        MyBase.AddContentTemplate("ContentReportView", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlContent3)))
        Dim accessor As IParserAccessor = __ctrl
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf))
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf))
        accessor.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        MyBase.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        MyBase.AddWrappedFileDependencies(__fileDependencies)
        MyBase.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1878606355
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
