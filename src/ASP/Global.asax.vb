' Logs unhandled request errors to the event log under the "Report" source and answers with a
' fixed connection-failure report, and drops per-session console data from application state when
' a session ends.
Imports Resources
Imports System.Web
Imports System.Web.SessionState

Namespace Global.ASP
Public Class global_asax
    Inherits System.Web.HttpApplication

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Private Sub Application_Start(ByVal sender As Object, ByVal e As EventArgs)
        ' Fires when the application is started

    End Sub

    Private Sub Application_End(ByVal sender As Object, ByVal e As EventArgs)
        ' Fires when the application ends

    End Sub


    Private Sub Application_Error(ByVal sender As Object, ByVal e As EventArgs)
        Dim lastException As Exception = Server.GetLastError()
        If lastException IsNot Nothing Then
            EventLog.WriteEntry("Report", lastException.ToString(), EventLogEntryType.[Error])
            ' Clearing the error keeps ASP.NET from showing its own error page, and clearing the
            ' response discards any partial output so only the report is sent.
            Server.ClearError()
            Response.Clear()
            Response.Write(AppHelper.OutputReport("Report is unable to connect to Management Server. It might be caused by network problem or inaccessible server, or server address change, or server port change."))
            Response.End()
        End If
    End Sub
    Private Sub Session_Start(ByVal sender As Object, ByVal e As EventArgs)
        ' Fires when the session is started

    End Sub

    Private Sub Session_End(ByVal sender As Object, ByVal e As EventArgs)
        ' Fires when the session ends
        Dim key As String = TryCast(Session("Console"), String)
        ' Session "Console" holds the Application key of this session's console data; a missing or
        ' non-string value leaves Application state untouched.
        If (Not String.IsNullOrEmpty(key)) Then
            'Remove console data
            EventLog.WriteEntry("Report", "Remove session data.", EventLogEntryType.Information)
            Application.Remove(key)
        End If

    End Sub

End Class
End Namespace
