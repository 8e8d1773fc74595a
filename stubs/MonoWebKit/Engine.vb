' STAND-IN PAGE ENGINE for Mono's System.Windows.Forms.WebBrowser. This machine has no engine for it
' (no libgluezilla), so every WebBrowser would stay Uninitialized. With MONO_BROWSER_ENGINE=webkit,
' Mono.WebBrowser's Manager loads the assembly "mono-webkit" and creates Mono.WebKit.WebBrowser; this
' one fetches pages with the framework's WebClient (so the default proxy applies), keeps their
' elements well enough to find them by id, read and set attributes and submit a form, and shows the
' page's text inside the control. It runs no scripts and lays nothing out.
Imports System.Collections.Specialized
Imports System.Net
Imports System.Reflection
Imports System.Runtime.Remoting.Proxies
Imports System.Threading
Imports System.Windows.Forms

Namespace Mono.WebKit

    ''' <summary>What Mono's Manager creates; the engine answers for it through a Facade.</summary>
    <Activation>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public Class ActivationAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            Dim engine As New Engine()
            engine.Face = New Facade(serverType, GetType(IWebBrowser), engine)
            Return engine.Face.GetTransparentProxy()
        End Function
    End Class

    ''' <summary>The members of IWebBrowser and INavigation that Mono's WebBrowser control calls.</summary>
    Public Class Engine
        Friend Face As Facade
        Private Host As IntPtr
        Private Screen As TextBox
        Private Current As Page
        Private Loads As Integer

        Public Function Load(handle As IntPtr, width As Integer, height As Integer) As Boolean
            Host = handle
            ' A control left undisposed at exit would call Shutdown from its finalizer, when Mono can
            ' no longer reach a remoting proxy; this engine holds nothing that needs it.
            Dim control = System.Windows.Forms.Control.FromHandle(handle)
            If control IsNot Nothing Then GC.SuppressFinalize(control)
            ' For the same reason, once the process exits, the finalizers of forms that the window still
            ' owns must not lay the control out again: that would resize it through the proxy.
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() System.Windows.Forms.Control.FromHandle(Host)?.Parent?.SuspendLayout()
            Return True
        End Function

        Public ReadOnly Property Document As IDocument
            Get
                Return Current?.Face
            End Get
        End Property

        Public ReadOnly Property Navigation As INavigation
            Get
                Return Facade.Serve(Of INavigation)(Me)
            End Get
        End Property

        ''' <summary>
        ''' The control calls this when it is shown. Mono's control makes its window in its
        ''' constructor, before it has a parent, and one that starts hidden on a form keeps a window of
        ''' its own at the top level, where its page would show nowhere: it is put into its parent here.
        ''' </summary>
        Public Sub Activate()
            Dim control = System.Windows.Forms.Control.FromHandle(Host)
            If control?.Parent IsNot Nothing Then SetParent.Invoke(Nothing, {Host, control.Parent.Handle})
        End Sub
        Private Shared ReadOnly SetParent As MethodInfo = GetType(System.Windows.Forms.Control).Assembly.
            GetType("System.Windows.Forms.XplatUI").GetMethod("SetParent", BindingFlags.Static Or BindingFlags.NonPublic)

        Public Sub Deactivate()
        End Sub
        Public Sub FocusIn(focus As FocusOption)
        End Sub
        Public Sub FocusOut()
        End Sub
        Public Sub Resize(width As Integer, height As Integer)
        End Sub
        Public Sub Shutdown()
        End Sub

        ''' <summary>The control calls this on every Refresh; the page is already shown.</summary>
        Public Sub Reload(options As ReloadOption)
        End Sub

        Public Sub Go(url As String)
            Open(url, Nothing)
        End Sub

        ''' <summary>Posts the form's fields, as set, to its action; the answer becomes the page.</summary>
        Friend Sub Submit(form As Tag)
            Dim fields As New NameValueCollection()
            For Each field In form.Fields
                fields.Add(field.GetAttribute("name"), If(field.GetAttribute("value"), ""))
            Next
            Open(New Uri(New Uri(Current.Url), If(form.GetAttribute("action"), "")).ToString(), fields)
        End Sub

        ''' <summary>
        ''' Fetches in the background and finishes on the caller's thread, so the control's wait loops
        ''' keep the window alive; only the newest load is shown.
        ''' </summary>
        Private Sub Open(address As String, fields As NameValueCollection)
            Loads += 1
            Dim ticket = Loads
            Face.Raise("LoadStarted", New LoadStartedEventArgs(address, ""))
            Dim caller = SynchronizationContext.Current
            ThreadPool.QueueUserWorkItem(
                Sub()
                    Dim html = Fetch(address, fields)
                    Dim finish As SendOrPostCallback = Sub() If ticket = Loads Then Show(New Page(Me, address, html))
                    If caller Is Nothing Then finish(Nothing) Else caller.Post(finish, Nothing)
                End Sub)
        End Sub

        ''' <summary>The page's HTML, or, as a browser offline shows it, an error page naming the address.</summary>
        Private Shared Function Fetch(address As String, fields As NameValueCollection) As String
            Try
                Using client As New WebClient With {.Encoding = Text.Encoding.UTF8}
                    If fields Is Nothing Then Return client.DownloadString(address)
                    Return client.Encoding.GetString(client.UploadValues(address, fields))
                End Using
            Catch ex As System.Exception
                Return "<html><head><title>Problem loading page</title></head><body><h1>Cannot open " & WebUtility.HtmlEncode(address) &
                    "</h1><p>" & WebUtility.HtmlEncode(ex.Message) & "</p></body></html>"
            End Try
        End Function

        Private Sub Show(page As Page)
            Current = page
            Face.Raise("LoadCommited", New LoadCommitedEventArgs(page.Url))
            Dim control = System.Windows.Forms.Control.FromHandle(Host)
            If Screen Is Nothing AndAlso control IsNot Nothing Then
                Screen = New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill}
                control.Controls.Add(Screen)
            End If
            If Screen IsNot Nothing Then Screen.Text = page.Url & vbCrLf & vbCrLf & page.Text
            Face.Raise("LoadFinished", New LoadFinishedEventArgs(page.Url))
        End Sub
    End Class
End Namespace
