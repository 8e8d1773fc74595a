Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The maker's server stand-in (stubs/MakerServer) on a free local port, serving a fresh copy of the
''' test site beside this file, with the default web proxy pointed at it, as the start command does.
''' </summary>
Friend Class MakerSite
    Implements IDisposable

    ''' <summary>
    ''' A random folder per instance lets a test rewrite the served files without touching the
    ''' source site or other tests.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' The post log sits beside the served folder rather than in it, so it is deleted on its own in
    ''' Dispose.
    ''' </summary>
    Private ReadOnly Posts As String = Folder & ".posts"
    Private ReadOnly Server As Process
    ''' <summary>
    ''' Kept so that Dispose can put back the proxy that was in place before.
    ''' </summary>
    Private ReadOnly Previous As IWebProxy = WebRequest.DefaultWebProxy

    Sub New()
        Dim source = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "site")
        For Each file In Directory.GetFiles(source, "*", SearchOption.AllDirectories)
            ' The copy keeps each file's path relative to the site, host folder first, which is
            ' the layout the server maps requests onto and the layout Lines and Write take.
            Dim copy = Folder & file.Substring(source.Length)
            Directory.CreateDirectory(Path.GetDirectoryName(copy))
            IO.File.Copy(file, copy)
        Next
        ' Port 0 lets the system pick a free port. The listener is stopped at once so that the
        ' server can bind that port.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MakerServer.exe")
        ' The arguments are passed in the order the server reads them: port, site folder, post
        ' log.
        Server = Process.Start(New ProcessStartInfo("mono", $"""{exe}"" {port} ""{Folder}"" ""{Posts}""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Polls until the server accepts a connection, so the form's first request does not hit a
        ' port nobody listens on yet.
        WaitFor(Function()
                    Try
                        Using New TcpClient("127.0.0.1", port)
                            Return True
                        End Using
                    Catch ex As SocketException
                        Return False
                    End Try
                End Function)
        ' Requests made through the default proxy keep their absolute addresses, so the server can
        ' choose the folder by host name.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port & "/")
    End Sub

    Function Lines(file As String) As String()
        Return IO.File.ReadAllLines(Path.Combine(Folder, file))
    End Function

    Sub Write(file As String, ParamArray lines() As String)
        IO.File.WriteAllLines(Path.Combine(Folder, file), lines)
    End Sub

    ReadOnly Property Posted As String
        Get
            Return If(IO.File.Exists(Posts), IO.File.ReadAllText(Posts), "")
        End Get
    End Property

    ''' <summary>The server stops answering; the proxy address stays.</summary>
    Sub StopAnswering()
        Server.Kill()
        Server.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Server.HasExited Then StopAnswering()
        WebRequest.DefaultWebProxy = Previous
        Directory.Delete(Folder, True)
        ' File.Delete does not throw when nothing was ever posted and the log does not exist.
        IO.File.Delete(Posts)
    End Sub
End Class
