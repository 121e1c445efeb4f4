' Stand-in for a browser engine, not a real one. Mono's WebBrowser control hands all page work to
' an engine; Debian has none that Mono can use, so this one is loaded in its place (assembly
' mono-webkit, MONO_BROWSER_ENGINE=webkit). It fetches each address for real, off the form's
' thread, and reports the load through the engine's events on the form's thread, keeps the
' history, and holds a document that knows its address. It shows no page content: nothing is
' parsed or drawn. Members that neither Mono's WebBrowser nor the program reach throw
' NotSupportedException.
Public Class WebBrowser
    Implements IWebBrowser, INavigation

    ''' <summary>The browser control; the engine's events are raised on its thread.</summary>
    Private owner As System.Windows.Forms.Control
    Private current As IDocument = New Document("about:blank")
    Private ReadOnly history As New List(Of Uri)
    Private position As Integer = -1
    ''' <summary>Counts the loads begun; a load whose number is no longer this one is dropped.</summary>
    Private generation As Integer
    Private loading As Boolean

    Public Function Load(ByVal handle As IntPtr, ByVal width As Integer, ByVal height As Integer) As Boolean Implements IWebBrowser.Load
        owner = System.Windows.Forms.Control.FromHandle(handle)
        Return True
    End Function

    Public Sub Shutdown() Implements IWebBrowser.Shutdown
        generation += 1
    End Sub

    Public ReadOnly Property Document As IDocument Implements IWebBrowser.Document
        Get
            Return current
        End Get
    End Property

    Public ReadOnly Property Window As IWindow Implements IWebBrowser.Window
        Get
            Return New Window(Me)
        End Get
    End Property

    Public ReadOnly Property Navigation As INavigation Implements IWebBrowser.Navigation
        Get
            Return Me
        End Get
    End Property

    ''' <summary>
    ''' Loads the address as a new history entry after the current one; the entries ahead of it
    ''' are dropped. An address without a scheme gets http://; one that is no address at all is
    ''' not loaded.
    ''' </summary>
    Public Sub Go(ByVal url As String) Implements INavigation.Go
        If Not url.Contains("://") AndAlso Not url.StartsWith("about:", StringComparison.OrdinalIgnoreCase) Then url = "http://" & url
        Dim address As Uri = Nothing
        If Not Uri.TryCreate(url, UriKind.Absolute, address) Then Return
        history.RemoveRange(position + 1, history.Count - position - 1)
        history.Add(address)
        position = history.Count - 1
        Start(address)
    End Sub

    Public Function Back() As Boolean Implements INavigation.Back
        If Not CanGoBack Then Return False
        position -= 1
        Start(history(position))
        Return True
    End Function

    Public Function Forward() As Boolean Implements INavigation.Forward
        If Not CanGoForward Then Return False
        position += 1
        Start(history(position))
        Return True
    End Function

    Public ReadOnly Property CanGoBack As Boolean Implements INavigation.CanGoBack
        Get
            Return position > 0
        End Get
    End Property

    Public ReadOnly Property CanGoForward As Boolean Implements INavigation.CanGoForward
        Get
            Return position < history.Count - 1
        End Get
    End Property

    Public Sub Home() Implements INavigation.Home
        Go("about:blank")
    End Sub

    Public Sub Reload() Implements INavigation.Reload
        If position >= 0 Then Start(history(position))
    End Sub

    Public Sub Reload(ByVal options As ReloadOption) Implements INavigation.Reload
        Reload()
    End Sub

    ''' <summary>
    ''' Ends the load in progress; the current document stays, and LoadFinished is raised for it
    ''' so that the control is not left busy.
    ''' </summary>
    Public Sub [Stop]() Implements INavigation.Stop
        If Not loading Then Return
        loading = False
        generation += 1
        Post(generation, Sub() RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(current.Url)))
    End Sub

    Private Sub Start(ByVal address As Uri)
        loading = True
        generation += 1
        Dim id As Integer = generation
        Post(id, Sub() RaiseEvent LoadStarted(Me, New LoadStartedEventArgs(address.AbsoluteUri, Nothing)))
        Dim worker As New Thread(Sub() Fetch(id, address))
        worker.IsBackground = True
        worker.Start()
    End Sub

    ''' <summary>
    ''' Runs off the form's thread: reads the address (following redirects) and reports the
    ''' bytes read against the length the server gave. A load that fails still ends in a
    ''' document for the address asked for, with a status that says what failed.
    ''' </summary>
    Private Sub Fetch(ByVal id As Integer, ByVal address As Uri)
        Dim loaded As Uri = address
        Dim status As String = "Done"
        If address.Scheme <> "about" Then
            Post(id, Sub() RaiseEvent StatusChanged(Me, New StatusChangedEventArgs("Loading " & address.AbsoluteUri, 0)))
            Try
                ' Mono's web request, with several running at once, tells of a name that does not
                ' resolve only seconds later; the lookup on its own fails at once.
                If Not address.IsFile Then Dns.GetHostAddresses(address.DnsSafeHost)
                Using response As WebResponse = WebRequest.Create(address).GetResponse(), body As Stream = response.GetResponseStream()
                    Dim length As Integer = CInt(response.ContentLength)
                    Dim buffer(8191) As Byte, total As Integer, read As Integer
                    Do
                        read = body.Read(buffer, 0, buffer.Length)
                        total += read
                        Dim progress As Integer = total
                        Post(id, Sub() RaiseEvent ProgressChanged(Me, New ProgressChangedEventArgs(progress, length)))
                    Loop While read > 0 AndAlso id = generation
                    loaded = response.ResponseUri
                End Using
            Catch ex As System.Exception
                status = "Could not load " & address.AbsoluteUri & ": " & ex.Message
            End Try
        End If
        Dim level As SecurityLevel = If(address.Scheme = Uri.UriSchemeHttps, SecurityLevel.Secure, SecurityLevel.Insecure)
        Post(id, Sub() RaiseEvent StatusChanged(Me, New StatusChangedEventArgs(status, 0)))
        Post(id, Sub() RaiseEvent SecurityChanged(Me, New SecurityChangedEventArgs(level)))
        Post(id, Sub() Commit(loaded))
    End Sub

    Private Sub Commit(ByVal loaded As Uri)
        loading = False
        current = New Document(loaded.AbsoluteUri)
        RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(current.Url))
        RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(current.Url))
    End Sub

    ''' <summary>
    ''' Raises an event of load id on the control's thread, after the caller has returned, unless
    ''' a later load or Stop has taken its place by then.
    ''' </summary>
    Private Sub Post(ByVal id As Integer, ByVal raise As Action)
        Try
            owner.BeginInvoke(Sub() If id = generation Then raise())
        Catch ex As InvalidOperationException
            ' The control is gone, so nobody is left to tell.
        End Try
    End Sub

    ' What the control asks of an engine as its window gets and loses focus or changes size needs
    ' nothing here, since nothing is drawn.

    Public Sub FocusIn(ByVal focus As FocusOption) Implements IWebBrowser.FocusIn
    End Sub

    Public Sub FocusOut() Implements IWebBrowser.FocusOut
    End Sub

    Public Sub Activate() Implements IWebBrowser.Activate
    End Sub

    Public Sub Deactivate() Implements IWebBrowser.Deactivate
    End Sub

    Public Sub Resize(ByVal width As Integer, ByVal height As Integer) Implements IWebBrowser.Resize
    End Sub

    Public ReadOnly Property Initialized As Boolean Implements IWebBrowser.Initialized
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Property Offline As Boolean Implements IWebBrowser.Offline
        Get
            Throw New NotSupportedException()
        End Get
        Set(ByVal value As Boolean)
            Throw New NotSupportedException()
        End Set
    End Property

    Public Sub Render(ByVal data As Byte()) Implements IWebBrowser.Render
        Throw New NotSupportedException()
    End Sub

    Public Sub Render(ByVal html As String) Implements IWebBrowser.Render
        Throw New NotSupportedException()
    End Sub

    Public Sub Render(ByVal html As String, ByVal uri As String, ByVal contentType As String) Implements IWebBrowser.Render
        Throw New NotSupportedException()
    End Sub

    Public Sub ExecuteScript(ByVal script As String) Implements IWebBrowser.ExecuteScript
        Throw New NotSupportedException()
    End Sub

    Public Event KeyDown As NodeEventHandler Implements IWebBrowser.KeyDown
    Public Event KeyPress As NodeEventHandler Implements IWebBrowser.KeyPress
    Public Event KeyUp As NodeEventHandler Implements IWebBrowser.KeyUp
    Public Event MouseClick As NodeEventHandler Implements IWebBrowser.MouseClick
    Public Event MouseDoubleClick As NodeEventHandler Implements IWebBrowser.MouseDoubleClick
    Public Event MouseDown As NodeEventHandler Implements IWebBrowser.MouseDown
    Public Event MouseEnter As NodeEventHandler Implements IWebBrowser.MouseEnter
    Public Event MouseLeave As NodeEventHandler Implements IWebBrowser.MouseLeave
    Public Event MouseMove As NodeEventHandler Implements IWebBrowser.MouseMove
    Public Event MouseUp As NodeEventHandler Implements IWebBrowser.MouseUp
    Public Event Focus As EventHandler Implements IWebBrowser.Focus
    Public Event CreateNewWindow(ByVal sender As Object, ByVal e As CreateNewWindowEventArgs) Implements IWebBrowser.CreateNewWindow
    Public Event Alert As AlertEventHandler Implements IWebBrowser.Alert
    Public Event LoadStarted As LoadStartedEventHandler Implements IWebBrowser.LoadStarted
    Public Event LoadCommited As LoadCommitedEventHandler Implements IWebBrowser.LoadCommited
    Public Event ProgressChanged As ProgressChangedEventHandler Implements IWebBrowser.ProgressChanged
    Public Event LoadFinished As LoadFinishedEventHandler Implements IWebBrowser.LoadFinished
    Public Event StatusChanged As StatusChangedEventHandler Implements IWebBrowser.StatusChanged
    Public Event SecurityChanged As SecurityChangedEventHandler Implements IWebBrowser.SecurityChanged
    Public Event ContextMenuShown As ContextMenuEventHandler Implements IWebBrowser.ContextMenuShown
    Public Event NavigationRequested As NavigationRequestedEventHandler Implements IWebBrowser.NavigationRequested

    Public ReadOnly Property HistoryCount As Integer Implements INavigation.HistoryCount
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Sub Go(ByVal offset As Integer) Implements INavigation.Go
        Throw New NotSupportedException()
    End Sub

    Public Sub Go(ByVal offset As Integer, ByVal relative As Boolean) Implements INavigation.Go
        Throw New NotSupportedException()
    End Sub

    Public Sub Go(ByVal url As String, ByVal flags As LoadFlags) Implements INavigation.Go
        Throw New NotSupportedException()
    End Sub

End Class
