<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Helpers that drive the program's windows from a test: wait while the forms' messages are
''' pumped, find an open form, and reach the saved settings.
''' </summary>
Module Ui

    Public Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10)
        Dim deadline As Date = Now.AddSeconds(seconds)
        Do Until condition() OrElse Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Application.DoEvents()
    End Sub

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    Public Function Settings() As csBrowserPlus_VBNet05.My.MySettings
        Return csBrowserPlus_VBNet05.My.MySettings.Default
    End Function

    ''' <summary>
    ''' Serves a small page naming its path for every path on 127.0.0.1, the page /slow only after
    ''' three seconds, and gives the server's address.
    ''' </summary>
    Public Function ServePages() As String
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim address As String = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/"
        probe.Stop()
        Dim server As New HttpListener
        server.Prefixes.Add(address)
        server.Start()
        Dim serve As New Threading.Thread(Sub()
                                               Do
                                                   Dim context As HttpListenerContext = server.GetContext()
                                                   Threading.ThreadPool.QueueUserWorkItem(Sub(state) Respond(context))
                                               Loop
                                           End Sub)
        serve.IsBackground = True
        serve.Start()
        Return address
    End Function

    Private Sub Respond(ByVal context As HttpListenerContext)
        If context.Request.Url.AbsolutePath = "/slow" Then Threading.Thread.Sleep(3000)
        Dim page As Byte() = Text.Encoding.UTF8.GetBytes("<html><body>" & context.Request.Url.AbsolutePath & "</body></html>")
        context.Response.ContentLength64 = page.Length
        context.Response.OutputStream.Write(page, 0, page.Length)
        context.Response.Close()
    End Sub

    ''' <summary>Types the address into the main window's address box and presses Enter.</summary>
    Public Sub TypeAddress(ByVal main As frmMain, ByVal address As String)
        main.txtURL.Text = address
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.txtURL, {New KeyEventArgs(Keys.Enter)})
        WaitFor(Function() main.txtURL.Text = address AndAlso Not main.webBrowse.IsBusy)
    End Sub

    ''' <summary>
    ''' Closes every open window once the main windows' logo animations have ended: a window
    ''' closed while its animation runs leaves the animation a message box that nobody closes.
    ''' </summary>
    Public Sub CloseAll()
        WaitFor(Function() Not Application.OpenForms.OfType(Of frmMain)().Any(Function(f) f.bgLogo.IsBusy))
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        WaitFor(Function() Application.OpenForms.Count = 0, 2)
    End Sub

    Public Function ShowMain() As frmMain
        Dim main As New frmMain
        main.Show()
        WaitFor(Function() main.Visible)
        Return main
    End Function

End Module
