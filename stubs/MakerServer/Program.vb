' STAND-IN for the maker's web server (best.toolvendor.example and www.toolvendor.example), which
' can't be reached from here. It answers as an HTTP proxy, so the program's own addresses stay as
' they are: point http_proxy (or the default web proxy) at it.
'   usage: MakerServer PORT SITE-FOLDER POST-LOG
' A GET serves SITE-FOLDER/<host>/<path> (index.html for a path ending in "/"; the query is
' ignored), 404 when the file is missing, 502 for a host it does not serve. A POST (the contact form)
' is printed and appended, decoded, to POST-LOG, and answered with a thank-you page. CONNECT (https)
' is refused.
Imports System.Text
Imports System.Web

Module Program
    Sub Main(args As String())
        Dim site = Path.GetFullPath(args(1))
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Serving " & site & " as a proxy on port " & args(0))
        Do
            Dim context = listener.GetContext()
            Try
                Answer(context, site, args(2))
            Catch ex As Exception
                Console.WriteLine(ex.Message)
            End Try
            context.Response.Close()
        Loop
    End Sub

    Private Sub Answer(context As HttpListenerContext, site As String, postLog As String)
        Dim request = context.Request
        Dim response = context.Response
        Dim hostFolder = Path.Combine(site, request.Url.Host)
        If request.HttpMethod = "CONNECT" Then
            Send(response, 405, "text/plain", "CONNECT is refused: this stand-in serves plain http only.")
        ElseIf Not Directory.Exists(hostFolder) Then
            Send(response, 502, "text/plain", "This stand-in cannot reach " & request.Url.Host & ".")
        ElseIf request.HttpMethod = "POST" Then
            Dim body = New StreamReader(request.InputStream, Encoding.UTF8).ReadToEnd()
            Dim fields = HttpUtility.ParseQueryString(body)
            Dim record As New StringBuilder("POST http://" & request.Url.Host & request.Url.AbsolutePath & vbLf)
            For Each name As String In fields.Keys
                record.Append(name & ": " & fields(name) & vbLf)
            Next
            Console.Write(record)
            File.AppendAllText(postLog, record.ToString())
            Send(response, 200, "text/html", "<html><head><title>Thank you</title></head><body><p>Thank you for your message.</p></body></html>")
        Else
            Dim local = Uri.UnescapeDataString(request.Url.AbsolutePath).TrimStart("/"c)
            If local = "" OrElse local.EndsWith("/") Then local &= "index.html"
            Dim file = Path.GetFullPath(Path.Combine(hostFolder, local))
            If file.StartsWith(hostFolder) AndAlso IO.File.Exists(file) Then
                Send(response, 200, MimeMapping.GetMimeMapping(file), IO.File.ReadAllBytes(file))
            Else
                Send(response, 404, "text/plain", "Not found: " & request.Url.ToString())
            End If
        End If
    End Sub

    Private Sub Send(response As HttpListenerResponse, status As Integer, type As String, body As Object)
        Dim bytes As Byte() = If(TypeOf body Is String, Encoding.UTF8.GetBytes(CStr(body)), body)
        response.StatusCode = status
        response.ContentType = type
        response.ContentLength64 = bytes.Length
        response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub
End Module
