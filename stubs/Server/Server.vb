' Stand-in for the servers that Theme Manager asks online, which cannot be reached here: the
' connection check, the service files (automatic/Version.txt, automatic/Killswitch.txt), the
' user counter (api/count.php) and the update download (direct/). It listens on a loopback port
' and serves the files of a folder.
' Usage: Server.exe PORT FOLDER
Imports System.IO
Imports System.Net
Imports System.Text

Public Module Server

    Public Sub Main(args As String())
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Serving " & args(1) & " at http://127.0.0.1:" & args(0) & "/")
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Answer(context, args(1))
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
                context.Response.StatusCode = 500
            Finally
                context.Response.Close()
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' The root answers the connection check. api/count.php records the uid it is sent, one a line
    ''' in count.txt of the folder, and answers with the number of users counted. Any other path is
    ''' a file of the folder, or 404.
    ''' </summary>
    Private Sub Answer(context As HttpListenerContext, folder As String)
        Dim local As String = Uri.UnescapeDataString(context.Request.Url.AbsolutePath).TrimStart("/"c)
        Dim body As Byte()
        If local = "" Then
            body = Encoding.UTF8.GetBytes("online")
        ElseIf local = "api/count.php" Then
            Dim counted As String = Path.Combine(folder, "count.txt")
            File.AppendAllText(counted, context.Request.QueryString("uid") & vbLf)
            body = Encoding.UTF8.GetBytes(File.ReadAllLines(counted).Length.ToString())
        ElseIf File.Exists(Path.Combine(folder, local)) Then
            body = File.ReadAllBytes(Path.Combine(folder, local))
        Else
            context.Response.StatusCode = 404
            Return
        End If
        context.Response.ContentLength64 = body.Length
        context.Response.OutputStream.Write(body, 0, body.Length)
    End Sub

End Module
