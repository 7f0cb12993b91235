Option Strict On
Option Explicit On

Namespace ClientScanReport
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Public Class aspx

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        MyBase.New()
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("Resources.ClientScanReport.aspx", GetType(aspx).Assembly)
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

    Public Shared ReadOnly Property CommandID() As String
        Get
            Return ResourceManager.GetString("CommandID", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property CommandType() As String
        Get
            Return ResourceManager.GetString("CommandType", resourceCulture)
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

    Public Shared ReadOnly Property MacAddress() As String
        Get
            Return ResourceManager.GetString("MacAddress", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ReportTitle() As String
        Get
            Return ResourceManager.GetString("ReportTitle", resourceCulture)
        End Get
    End Property
End Class
End Namespace
