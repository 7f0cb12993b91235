Imports System.Collections.Specialized
Imports System.IO
Imports System.Net

Namespace Global

    ''' <summary>
    ''' The site's gateway to the Management Server: it asks the server for its tables over HTTP
    ''' with the console data, and shapes them into the DataTables that the reports bind.
    ''' Failures are left to Global.asax's Application_Error.
    ''' </summary>
    Public Class WebServiceHelper

        Private ReadOnly console As NameValueCollection

        Public Sub New()
            console = AppHelper.GetConsoleData()
        End Sub

        ''' <summary>One table of the Management Server, as GET /Table?un=..&amp;up=.. answers it.</summary>
        Private Function GetTable(ByVal name As String) As DataTable
            Dim url As String = String.Format("http://{0}/{1}?un={2}&up={3}", console("reportAddress"), name, HttpUtility.UrlEncode(console("un")), HttpUtility.UrlEncode(console("up")))
            Dim data As New DataSet()
            Using client As New WebClient(), stream As Stream = client.OpenRead(url)
                data.ReadXml(stream)
            End Using
            Return data.Tables(name)
        End Function

        Public Function GetServerSystemStatus() As DataTable
            Return GetTable("Server")
        End Function

    End Class

End Namespace
