' Stand-in for the Management Server (the server that commands the client machines; not rebuilt here).
' mono ManagementServer.exe <port> <data file>
' Reads a DataSet (XML with inline schema) from the data file and serves it on http://127.0.0.1:<port>/ :
' GET /<Table>?un=<user>&up=<password> answers that table as DataSet XML with schema; 403 when the
' Users table has no such user and password, 404 when there is no such table. No report logic.
Module Program

    Sub Main(args As String())
        Dim data As New DataSet()
        data.ReadXml(args(1))
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Management Server stand-in listening on 127.0.0.1:" & args(0))
        Console.Out.Flush()
        Do
            Dim context = listener.GetContext()
            Try
                Answer(data, context)
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
                Try
                    context.Response.StatusCode = 500
                    context.Response.Close()
                Catch
                End Try
            End Try
        Loop
    End Sub

    Sub Answer(data As DataSet, context As HttpListenerContext)
        Dim response = context.Response
        Dim table = data.Tables(context.Request.Url.AbsolutePath.Trim("/"c))
        If Not IsUser(data, context.Request.QueryString("un"), context.Request.QueryString("up")) Then
            response.StatusCode = 403
        ElseIf table Is Nothing Then
            response.StatusCode = 404
        Else
            Dim result As New DataSet(data.DataSetName)
            result.Tables.Add(table.Copy())
            Dim body As New MemoryStream()
            result.WriteXml(body, XmlWriteMode.WriteSchema)
            response.ContentType = "text/xml"
            response.ContentLength64 = body.Length
            response.OutputStream.Write(body.ToArray(), 0, body.Length)
        End If
        response.Close()
    End Sub

    Function IsUser(data As DataSet, userName As String, password As String) As Boolean
        For Each row As DataRow In data.Tables("Users").Rows
            If row("UserName") = userName AndAlso row("Password") = password Then Return True
        Next
        Return False
    End Function

End Module
