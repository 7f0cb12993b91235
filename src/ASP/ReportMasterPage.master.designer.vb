Option Strict On
Option Explicit On

Imports Resources
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace Global.ASP
Public Class reportmasterpage_master
    Inherits ReportMasterPage

    Private templateReportTitle As ITemplate
    Private templateContentDescription As ITemplate
    Private templateContentReportView As ITemplate

    Private Shared isInitialized As Boolean
    Private Shared stringResource As Object

    <DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.AppRelativeVirtualPath = "~/ReportMasterPage.master"
        If Not isInitialized Then
            stringResource = MyBase.ReadStringResource()
            isInitialized = True
        End If
        MyBase.ContentPlaceHolders.Add("reporttitle")
        MyBase.ContentPlaceHolders.Add("contentdescription")
        MyBase.ContentPlaceHolders.Add("contentreportview")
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

    <TemplateContainer(GetType(ReportMasterPage))> _
    <TemplateInstanceAttribute(TemplateInstance.Single)> _
    Public Overridable Property Template_ReportTitle() As ITemplate
        Get
            Return templateReportTitle
        End Get
        Set(ByVal value As ITemplate)
            templateReportTitle = value
        End Set
    End Property

    <TemplateInstanceAttribute(TemplateInstance.Single)> _
    <TemplateContainer(GetType(ReportMasterPage))> _
    Public Overridable Property Template_ContentDescription() As ITemplate
        Get
            Return templateContentDescription
        End Get
        Set(ByVal value As ITemplate)
            templateContentDescription = value
        End Set
    End Property

    <TemplateContainer(GetType(ReportMasterPage))> _
    <TemplateInstanceAttribute(TemplateInstance.Single)> _
    Public Overridable Property Template_ContentReportView() As ITemplate
        Get
            Return templateContentReportView
        End Get
        Set(ByVal value As ITemplate)
            templateContentReportView = value
        End Set
    End Property

    <DebuggerNonUserCode()> _
    Private Function BuildControlTitle() As HtmlTitle
        Return New HtmlTitle()
    End Function

    <DebuggerNonUserCode()> _
    Private Function BuildControlHead() As HtmlHead
        Dim head As HtmlHead = New HtmlHead("head")
        Dim pageTitle As HtmlTitle = BuildControlTitle()
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(pageTitle)
        Return head
    End Function

    <DebuggerNonUserCode()> _
    Private Function BuildControlReportTitle() As ContentPlaceHolder
        Dim placeHolder As ContentPlaceHolder = New ContentPlaceHolder()
        ReportTitle = placeHolder
        placeHolder.ID = "ReportTitle"
        If MyBase.ContentTemplates IsNot Nothing Then templateReportTitle = CType(MyBase.ContentTemplates("ReportTitle"), ITemplate)
        If templateReportTitle IsNot Nothing Then
            MyBase.InstantiateInContentPlaceHolder(placeHolder, templateReportTitle)
        Else
            Dim parser As IParserAccessor = placeHolder
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        End If
        Return placeHolder
    End Function

    <DebuggerNonUserCode()> _
    Private Function BuildControlDescription() As System.Web.UI.WebControls.Image
        Dim descriptionImage As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        description = descriptionImage
        descriptionImage.SkinID = "description"
        descriptionImage.ApplyStyleSheetSkin(Me.Page)
        descriptionImage.ID = "description"
        descriptionImage.Height = New Unit(16.0R, UnitType.Pixel)
        descriptionImage.ImageAlign = ImageAlign.AbsMiddle
        Return descriptionImage
    End Function

    <DebuggerNonUserCode()> _
    Private Function BuildControlContentDescription() As ContentPlaceHolder
        Dim placeHolder As ContentPlaceHolder = New ContentPlaceHolder()
        ContentDescription = placeHolder
        placeHolder.ID = "ContentDescription"
        If MyBase.ContentTemplates IsNot Nothing Then templateContentDescription = CType(MyBase.ContentTemplates("ContentDescription"), ITemplate)
        If templateContentDescription IsNot Nothing Then
            MyBase.InstantiateInContentPlaceHolder(placeHolder, templateContentDescription)
        Else
            Dim parser As IParserAccessor = placeHolder
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        End If
        Return placeHolder
    End Function

    <DebuggerNonUserCode()> _
    Private Function BuildControlContentReportView() As ContentPlaceHolder
        Dim placeHolder As ContentPlaceHolder = New ContentPlaceHolder()
        ContentReportView = placeHolder
        placeHolder.ID = "ContentReportView"
        If MyBase.ContentTemplates IsNot Nothing Then templateContentReportView = CType(MyBase.ContentTemplates("ContentReportView"), ITemplate)
        If templateContentReportView IsNot Nothing Then
            MyBase.InstantiateInContentPlaceHolder(placeHolder, templateContentReportView)
        Else
            Dim parser As IParserAccessor = placeHolder
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        End If
        Return placeHolder
    End Function

    <DebuggerNonUserCode()> _
    Private Function BuildControlForm1() As HtmlForm
        Dim form As HtmlForm = New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(MyBase.CreateResourceBasedLiteralControl(8747, 469, True))
        Dim reportTitlePlaceHolder As ContentPlaceHolder = BuildControlReportTitle()
        parser.AddParsedSubObject(reportTitlePlaceHolder)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                    </font>" & vbCrLf & "                    <br />" & vbCrLf & "                    <br />" & vbCrLf & "                    <div style=""text-align: left;"" align=""left"">" & vbCrLf & "                        "))
        Dim descriptionImage As System.Web.UI.WebControls.Image = BuildControlDescription()
        parser.AddParsedSubObject(descriptionImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Dim descriptionPlaceHolder As ContentPlaceHolder = BuildControlContentDescription()
        parser.AddParsedSubObject(descriptionPlaceHolder)
        parser.AddParsedSubObject(MyBase.CreateResourceBasedLiteralControl(9216, 257, True))
        Dim reportViewPlaceHolder As ContentPlaceHolder = BuildControlContentReportView()
        parser.AddParsedSubObject(reportViewPlaceHolder)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    </div>" & vbCrLf & "    "))
        Return form
    End Function

    <DebuggerNonUserCode()> _
    Private Sub BuildControlTree(ByVal ctrl As reportmasterpage_master)
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        Dim head As HtmlHead = BuildControlHead()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        Dim form As HtmlForm = BuildControlForm1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        MyBase.SetStringResourcePointer(stringResource, 0)
        BuildControlTree(Me)
    End Sub
End Class
End Namespace
