''' <summary>
''' Loading pages through the main window, with the browser engine stand-in and pages served on
''' this machine.
''' </summary>
Public Class BrowsingTests
    Implements IDisposable

    Private Shared ReadOnly site As String = ServePages()
    Private ReadOnly main As frmMain

    Public Sub New()
        ' The saved favorites outlive each test instance, so they are cleared before the main
        ' window is shown; AddedFavoriteLoadsFromTheBox relies on this when it expects exactly one
        ' entry.
        Settings().Favorites_Menu.Clear()
        main = ShowMain()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub EnterLoadsTheTypedAddress()
        TypeAddress(main, site & "a")
        Assert.Equal(site & "a", main.txtURL.Text)
        Assert.Equal("Encryption: Insecure", main.sbEncryption.Text)
        ' Fetch posts the running total after every read, and the last read of zero bytes posts
        ' the full total again, so the text ends with the total against the length the server gave
        ' for the page.
        Assert.Equal("Progress: 28 of 28 bytes", main.sbProgress.Text)
        Assert.Equal("Status: Done", main.sbStatus.Text)
    End Sub

    <Fact>
    Public Sub BackAndForwardMoveThroughTheHistory()
        TypeAddress(main, site & "a")
        TypeAddress(main, site & "b")
        main.Button1.PerformClick()
        WaitFor(Function() main.txtURL.Text = site & "a")
        Assert.Equal(site & "a", main.txtURL.Text)
        main.Button2.PerformClick()
        WaitFor(Function() main.txtURL.Text = site & "b")
        Assert.Equal(site & "b", main.txtURL.Text)
    End Sub

    <Fact>
    Public Sub StopEndsTheLoadAndKeepsThePage()
        TypeAddress(main, site & "a")
        main.txtURL.Text = site & "slow"
        main.Button9.PerformClick()
        WaitFor(Function() main.sbStatus.Text = "Status: Loading " & site & "slow")
        main.Button3.PerformClick()
        ' Stop raises LoadFinished for the page still shown and bumps the generation, so the slow
        ' load's later events and its Commit are dropped and the address stays on the first page.
        WaitFor(Function() Not main.webBrowse.IsBusy, 2)
        Assert.False(main.webBrowse.IsBusy)
        Assert.Equal(site & "a", main.webBrowse.Url.AbsoluteUri)
    End Sub

    <Fact>
    Public Sub NextSiteAsksForTheNextStep()
        main.Button4.PerformClick()
        main.Button4.PerformClick()
        Dim stepTwo As String = "http://www.01download.net/submit.php"
        WaitFor(Function() main.txtURL.Text = stepTwo AndAlso Not main.webBrowse.IsBusy)
        Assert.Equal(stepTwo, main.txtURL.Text)
        Assert.Equal("2 / 502", main.Label1.Text)
        ' The test expects this outside address to fail to load: Fetch then builds the status from
        ' the exception and still commits a document for the address asked for, so the address box
        ' shows it.
        Assert.StartsWith("Status: Could not load " & stepTwo, main.sbStatus.Text)
    End Sub

    <Fact>
    Public Sub AddedFavoriteLoadsFromTheBox()
        TypeAddress(main, site & "a")
        main.Button7.PerformClick()
        Assert.Equal({site & "a"}, Settings().Favorites_Menu.Cast(Of String)())
        Assert.Equal({site & "a"}, main.ToolStripComboBox1.Items.Cast(Of String)())

        TypeAddress(main, site & "b")
        main.ToolStripComboBox1.SelectedIndex = 0
        WaitFor(Function() main.txtURL.Text = site & "a")
        Assert.Equal(site & "a", main.txtURL.Text)
    End Sub

    <Fact>
    Public Sub UrlCloneOpensTheSamePageInASecondWindow()
        TypeAddress(main, site & "a")
        main.tsMnuOpenDefault.Checked = False
        main.mnuNewClone.PerformClick()
        Dim clone As Func(Of frmMain) = Function() Application.OpenForms.OfType(Of frmMain)().FirstOrDefault(Function(f) f IsNot main)
        WaitFor(Function() clone() IsNot Nothing AndAlso clone().txtURL.Text = site & "a")
        Assert.Equal(site & "a", clone().txtURL.Text)
    End Sub

End Class
