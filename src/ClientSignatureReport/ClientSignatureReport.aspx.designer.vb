Option Strict On
Option Explicit On


Namespace ClientSignatureReport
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
                resourceMan = New Global.System.Resources.ResourceManager("Resources.ClientSignatureReport.aspx", GetType(aspx).Assembly)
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

    Public Shared ReadOnly Property ClientNumber() As String
        Get
            Return ResourceManager.GetString("ClientNumber", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ContentDescription() As String
        Get
            Return ResourceManager.GetString("ContentDescription", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property DatabaseVersion() As String
        Get
            Return ResourceManager.GetString("DatabaseVersion", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ReportTitle() As String
        Get
            Return ResourceManager.GetString("ReportTitle", resourceCulture)
        End Get
    End Property
End Class
End Namespace
