Option Strict On
Option Explicit On


Namespace ServerSystemReport
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Public Class aspx

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        MyBase.New
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("Resources.ServerSystemReport.aspx", GetType(aspx).Assembly)
            End If
            Return resourceMan
        End Get
    End Property

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Public Shared ReadOnly Property ContentDescription() As String
        Get
            Return ResourceManager.GetString("ContentDescription", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property CPUUsage() As String
        Get
            Return ResourceManager.GetString("CPUUsage", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property DatabaseDiskFreeSpace() As String
        Get
            Return ResourceManager.GetString("DatabaseDiskFreeSpace", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property DatabaseDiskSpace() As String
        Get
            Return ResourceManager.GetString("DatabaseDiskSpace", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MemoryUsage() As String
        Get
            Return ResourceManager.GetString("MemoryUsage", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OS() As String
        Get
            Return ResourceManager.GetString("OS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property PhysicalMemory() As String
        Get
            Return ResourceManager.GetString("PhysicalMemory", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ReportTitle() As String
        Get
            Return ResourceManager.GetString("ReportTitle", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ServicePack() As String
        Get
            Return ResourceManager.GetString("ServicePack", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SystemDiskFreeSpace() As String
        Get
            Return ResourceManager.GetString("SystemDiskFreeSpace", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SystemDiskSpace() As String
        Get
            Return ResourceManager.GetString("SystemDiskSpace", resourceCulture)
        End Get
    End Property
End Class
End Namespace

Namespace PolicyDeploymentReport
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Public Class aspx

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        MyBase.New
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("Resources.PolicyDeploymentReport.aspx", GetType(aspx).Assembly)
            End If
            Return resourceMan
        End Get
    End Property

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Public Shared ReadOnly Property Chart1Title() As String
        Get
            Return ResourceManager.GetString("Chart1Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart2Title() As String
        Get
            Return ResourceManager.GetString("Chart2Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart3Title() As String
        Get
            Return ResourceManager.GetString("Chart3Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart4Title() As String
        Get
            Return ResourceManager.GetString("Chart4Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart5Title() As String
        Get
            Return ResourceManager.GetString("Chart5Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ClientNumber() As String
        Get
            Return ResourceManager.GetString("ClientNumber", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ClientStatus() As String
        Get
            Return ResourceManager.GetString("ClientStatus", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ContentDescription() As String
        Get
            Return ResourceManager.GetString("ContentDescription", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GroupPath() As String
        Get
            Return ResourceManager.GetString("GroupPath", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property PolicyName() As String
        Get
            Return ResourceManager.GetString("PolicyName", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property PolicyVersion() As String
        Get
            Return ResourceManager.GetString("PolicyVersion", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ProtectionModuleStatus() As String
        Get
            Return ResourceManager.GetString("ProtectionModuleStatus", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ReportTitle() As String
        Get
            Return ResourceManager.GetString("ReportTitle", resourceCulture)
        End Get
    End Property
End Class
End Namespace

Namespace SummaryReport
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Public Class aspx

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        MyBase.New
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("Resources.SummaryReport.aspx", GetType(aspx).Assembly)
            End If
            Return resourceMan
        End Get
    End Property

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Public Shared ReadOnly Property Chart1_Title() As String
        Get
            Return ResourceManager.GetString("Chart1_Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart2_Title() As String
        Get
            Return ResourceManager.GetString("Chart2_Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart3_Title() As String
        Get
            Return ResourceManager.GetString("Chart3_Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart4_Title() As String
        Get
            Return ResourceManager.GetString("Chart4_Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart5_Title() As String
        Get
            Return ResourceManager.GetString("Chart5_Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart6_Title() As String
        Get
            Return ResourceManager.GetString("Chart6_Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ContentDescription() As String
        Get
            Return ResourceManager.GetString("ContentDescription", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property label_Criticalt() As String
        Get
            Return ResourceManager.GetString("label_Criticalt", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property label_Total() As String
        Get
            Return ResourceManager.GetString("label_Total", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property labelClientLastUpdate() As String
        Get
            Return ResourceManager.GetString("labelClientLastUpdate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property labelClientNumber() As String
        Get
            Return ResourceManager.GetString("labelClientNumber", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property labelCommandCompleted() As String
        Get
            Return ResourceManager.GetString("labelCommandCompleted", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property labelServer() As String
        Get
            Return ResourceManager.GetString("labelServer", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ReportTitle() As String
        Get
            Return ResourceManager.GetString("ReportTitle", resourceCulture)
        End Get
    End Property
End Class
End Namespace

Namespace ThreatTrendReport
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Public Class aspx

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        MyBase.New
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("Resources.ThreatTrendReport.aspx", GetType(aspx).Assembly)
            End If
            Return resourceMan
        End Get
    End Property

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Public Shared ReadOnly Property Chart1Title() As String
        Get
            Return ResourceManager.GetString("Chart1Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart2Title() As String
        Get
            Return ResourceManager.GetString("Chart2Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart3Title() As String
        Get
            Return ResourceManager.GetString("Chart3Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart4Title() As String
        Get
            Return ResourceManager.GetString("Chart4Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ContentDescription() As String
        Get
            Return ResourceManager.GetString("ContentDescription", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property [Date]() As String
        Get
            Return ResourceManager.GetString("Date", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Number() As String
        Get
            Return ResourceManager.GetString("Number", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ReportTitle() As String
        Get
            Return ResourceManager.GetString("ReportTitle", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Week() As String
        Get
            Return ResourceManager.GetString("Week", resourceCulture)
        End Get
    End Property
End Class
End Namespace

Namespace TopRiskReport
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Public Class aspx

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        MyBase.New
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("Resources.TopRiskReport.aspx", GetType(aspx).Assembly)
            End If
            Return resourceMan
        End Get
    End Property

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Public Shared ReadOnly Property ApplicationName() As String
        Get
            Return ResourceManager.GetString("ApplicationName", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart1Title() As String
        Get
            Return ResourceManager.GetString("Chart1Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart2Title() As String
        Get
            Return ResourceManager.GetString("Chart2Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart3Title() As String
        Get
            Return ResourceManager.GetString("Chart3Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart4Title() As String
        Get
            Return ResourceManager.GetString("Chart4Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart5Title() As String
        Get
            Return ResourceManager.GetString("Chart5Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart6Title() As String
        Get
            Return ResourceManager.GetString("Chart6Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Chart7Title() As String
        Get
            Return ResourceManager.GetString("Chart7Title", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ContentDescription() As String
        Get
            Return ResourceManager.GetString("ContentDescription", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Domain() As String
        Get
            Return ResourceManager.GetString("Domain", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ExploitsName() As String
        Get
            Return ResourceManager.GetString("ExploitsName", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property HostName() As String
        Get
            Return ResourceManager.GetString("HostName", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property IPAddress() As String
        Get
            Return ResourceManager.GetString("IPAddress", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LastDetectionTime() As String
        Get
            Return ResourceManager.GetString("LastDetectionTime", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MacAddress() As String
        Get
            Return ResourceManager.GetString("MacAddress", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Number() As String
        Get
            Return ResourceManager.GetString("Number", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ReportTitle() As String
        Get
            Return ResourceManager.GetString("ReportTitle", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ThreatName() As String
        Get
            Return ResourceManager.GetString("ThreatName", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property UserName() As String
        Get
            Return ResourceManager.GetString("UserName", resourceCulture)
        End Get
    End Property
End Class
End Namespace
