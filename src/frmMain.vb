' Hosts a WebBrowser control, webBrowse, with toolbars, menus, an address box and a status bar
' around it, plus a counter-driven button that takes the browser through a fixed numbered sequence
' of submission pages, counted up to 502. Navigation events drive a BackgroundWorker, bgLogo,
' which paints a gradient animation into pic while a page loads. Navigating starts it, and
' Navigated, DocumentCompleted and RunWorkerCompleted stop it through the shared stopLogo flag and
' cancellation. Favorites live in My.Settings.Favorites_Menu and are mirrored into
' ToolStripComboBox1. Editing and formatting commands go through ExecCommand on the current
' document, so they need a loaded page.
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports Microsoft.Win32.RegistryKey
Public Class frmMain

    Dim inNewWindow As Boolean = False
    ''' <summary>
    ''' Shared between the form's thread and bgLogo's worker thread. drawActiveLogo tests it after
    ''' each four-frame cycle and ends the run when it is True. Navigating sets it False when it
    ''' starts the worker, and Navigated, DocumentCompleted and RunWorkerCompleted set it True. It
    ''' starts True, so nothing counts as animating before the first navigation.
    ''' </summary>
    Private stopLogo As Boolean = True
    ''' <summary>
    ''' Position in the submission sequence walked by Button4_Click_1, where 0 means no entry has
    ''' been visited yet. Each form instance has its own counter, so a window opened through
    ''' mnuNewClone or mnuWindowBlank starts again at 0. It is Public, so code outside this class
    ''' can move it; a value above 502 makes that handler navigate nowhere.
    ''' </summary>
    Public conta As Integer = 0
    ''' <summary>
    ''' Read once, from the Favorites_AutoLoad setting, when the form instance is constructed.
    ''' ToolStripMenuItem8_Click writes the setting but not this field, so a change only affects
    ''' form instances created afterwards.
    ''' </summary>
    Private loadFavoritesOnLoad As Boolean = My.Settings.Favorites_AutoLoad

#Region "Navigation buttons"

#Region "btnGo"
    ''' <summary>
    ''' Passes the typed text to Navigate exactly as it stands, with no trimming or validation.
    ''' Button9_Click_1 makes the same call.
    ''' </summary>
    Private Sub btnGo_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        webBrowse.Navigate(txtURL.Text)
    End Sub
#End Region
#End Region

#Region "Web Events"

#Region "CanGoBackChanged"
    Private Sub web_CanGoBackChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles webBrowse.CanGoBackChanged
    End Sub
#End Region
#Region "CanGoForwardChanged"
    Private Sub web_CanGoForwardChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles webBrowse.CanGoForwardChanged
    End Sub
#End Region
#Region "DocumentCompleted"
    ''' <summary>
    ''' DocumentCompleted is raised for each frame of a page as well as for the page itself. Testing
    ''' IsBusy stops the animation only once the control reports that nothing is still loading.
    ''' </summary>
    Private Sub web_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles webBrowse.DocumentCompleted

        If Not webBrowse.IsBusy Then
            ' CancelAsync only raises CancellationPending. drawActiveLogo sees that flag, and the
            ' stopLogo change, only after it finishes its current four-frame cycle, so about
            ' another second of animation can still follow.
            bgLogo.CancelAsync()
            stopLogo = True
        End If

    End Sub
#End Region
#Region "DocumentTitleChanged"
    Private Sub web_DocumentTitleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles webBrowse.DocumentTitleChanged
        ' Runs whenever the page title changes, which can happen before the new page has finished
        ' loading. An empty title leaves only the two leading spaces and the fixed suffix in the
        ' caption.
        Me.Text = "  " & webBrowse.DocumentTitle & " | Free software pad submitter RentaDex"
    End Sub
#End Region
#Region "FileDownload"
    Private Sub web_FileDownload(ByVal sender As Object, ByVal e As System.EventArgs) Handles webBrowse.FileDownload

    End Sub
#End Region
#Region "IsWebBrowserContextMenuEnabledChanged"

#End Region
#Region "Navigated"
    Private Sub web_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles webBrowse.Navigated
        ' Navigated arrives as soon as the browser has reached the new document, before
        ' DocumentCompleted, so the animation normally ends here. The IsBusy test avoids
        ' cancelling a worker that has already finished.
        If bgLogo.IsBusy Then
            bgLogo.CancelAsync()
            stopLogo = True
        End If

        ' DocumentType and EncryptionLevel describe the document just reached, so these two status
        ' panels are refreshed once per navigation rather than during loading.
        sbDocType.Text = "Type: " & webBrowse.DocumentType

        sbEncryption.Text = "Encryption: " & webBrowse.EncryptionLevel.ToString()

        ' After navigation, Url holds the address actually reached, which can differ from the
        ' typed text, for example after a redirect. The address box is overwritten with that
        ' address.
        txtURL.Text = webBrowse.Url.AbsoluteUri
    End Sub
#End Region
#Region "Navigating"
    Private Sub web_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles webBrowse.Navigating
        ' RunWorkerAsync throws if the worker is still running. The IsBusy guard lets a navigation
        ' that starts during an animation simply continue the current run.
        If Not bgLogo.IsBusy Then
            bgLogo.RunWorkerAsync()
            ' stopLogo is cleared here as well as inside drawActiveLogo, so the worker's loop
            ' condition does not see a True left over from the previous page.
            stopLogo = False
        End If

        ' During Navigating, webBrowse.Url still holds the page being left, and the address being
        ' requested is in e.Url. The address box gets the new address in web_Navigated. Before the
        ' first page has loaded there is no page being left, and Url is Nothing.
        If webBrowse.Url IsNot Nothing Then txtURL.Text = webBrowse.Url.AbsoluteUri

    End Sub
#End Region
#Region "NewWindow"
    Private Sub web_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles webBrowse.NewWindow
    End Sub
#End Region
#Region "ProgressChanged"
    Private Sub web_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles webBrowse.ProgressChanged
        ' The text is rebuilt from the event's two values on every event, so the panel always
        ' shows the latest pair.
        sbProgress.Text = "Progress: " & e.CurrentProgress & " of " & e.MaximumProgress & " bytes"

        ' ReadyState is read from the control at the same moment, giving values such as Loading,
        ' Interactive or Complete as the page advances.
        sbLoading.Text = "State: " & webBrowse.ReadyState.ToString

    End Sub
#End Region

#Region "StatusTextChanged"
    Private Sub web_StatusTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles webBrowse.StatusTextChanged
        ' StatusText is the control's own status line, for example the target of a link under the
        ' pointer, and is copied verbatim after a fixed label.
        sbStatus.Text = "Status: " & webBrowse.StatusText
    End Sub
#End Region

#End Region

#Region "Freeware Logo"
    ''' <summary>
    ''' Waits while still pumping pending window messages: each pass calls DoEvents and then sleeps
    ''' 1 ms. The loop exits on the first check after the deadline, so the wait can overrun by up to
    ''' one pass plus the resolution of the system clock.
    ''' </summary>
    Private Sub timeOut(ByVal milli As Integer)
        ' The deadline is milli - 1 ms ahead and the test is a strict greater-than, so
        ' timeOut(250) returns once more than 249 ms have passed. The body always runs at least
        ' once, so even a milli of 0 or less pumps messages once.
        Dim T1 As Date = Now.AddMilliseconds(milli - 1)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop Until Now > T1

    End Sub

    ''' <summary>
    ''' Runs on bgLogo's worker thread, called from bgLogo_DoWork. It owns one bitmap the size of
    ''' pic, repaints it with the four gradient directions in turn, and reports that same bitmap
    ''' after each paint. A cycle takes about 4 x 250 ms, and the stop conditions are tested only
    ''' between cycles. The Graphics is released at the end, but the bitmap is left for pic.
    ''' </summary>
    Sub drawActiveLogo()

        ' pic's size is read once, so the bitmap keeps the size pic had when the run started. A
        ' later resize of pic shows up only when the next navigation starts a new run.
        Dim newImage As Bitmap = New Bitmap(pic.Width, pic.Height)
        Dim gppBotola As Graphics = Graphics.FromImage(newImage)

        Dim linearBotola As LinearGradientBrush
        ' Cleared at the start of the run so that a True left by the previous run's
        ' RunWorkerCompleted does not end this run after a single cycle.
        stopLogo = False
        Try
            Do

                ' LinearGradientMode runs Horizontal, Vertical, ForwardDiagonal and
                ' BackwardDiagonal (0 to 3), so each cycle paints four frames. cnt is also the
                ' percentage passed to ReportProgress, which therefore only ever reports 0 to 3.
                For cnt As LinearGradientMode = LinearGradientMode.Horizontal To LinearGradientMode.BackwardDiagonal
                    ' A new brush is needed for each frame because the gradient direction is fixed
                    ' when the brush is constructed. Disposing it straight after the fill keeps
                    ' only one brush alive at a time.
                    linearBotola = New LinearGradientBrush(pic.DisplayRectangle, Color.AliceBlue, Color.MidnightBlue, cnt)
                    gppBotola.FillRectangle(linearBotola, pic.DisplayRectangle)
                    linearBotola.Dispose()
                    ' The pause comes before the bitmap is assigned. Each frame therefore appears
                    ' about 250 ms after it was painted, and the first frame of a run shows only
                    ' after the first wait. pic belongs to the form's thread, so the bitmap is
                    ' handed to bgLogo_ProgressChanged, which runs there.
                    timeOut(250)
                    ' The same newImage object is passed every time, so pic keeps showing the one
                    ' bitmap that this loop keeps repainting. ReportProgress requires
                    ' WorkerReportsProgress to be enabled on bgLogo; otherwise it throws, and the
                    ' Catch below shows the message.
                    bgLogo.ReportProgress(cnt, newImage)
                Next
                If bgLogo.CancellationPending Then
                    bgLogo.CancelAsync()
                End If

            Loop Until stopLogo Or bgLogo.CancellationPending
        Catch ex As Exception
            ' Any exception ends the animation for this run. The message box uses the exception's
            ' Source as its caption. The Graphics is still released because its Dispose follows
            ' the Try block.
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK)
        End Try
        ' The bitmap is not disposed here because pic may still be showing it.
        ' bgLogo_ProgressChanged disposes it when the next run's bitmap replaces it.
        gppBotola.Dispose()

    End Sub
#End Region

#Region "Form Init"

    ''' <summary>
    ''' The browser control is disposed as soon as closing begins, before the form disposes its
    ''' other child controls.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        webBrowse.Dispose()
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The autoload menu item is synchronized with the value captured at construction.
        ToolStripMenuItem8.Checked = loadFavoritesOnLoad
        If loadFavoritesOnLoad Then
            ' With autoload on, each saved favorite is appended to ToolStripComboBox1 in stored
            ' order. An empty list gives a loop of 0 To -1, which runs zero times. Items already
            ' in the combo box are kept, not replaced.
            For ndx As Integer = 0 To My.Settings.Favorites_Menu.Count - 1
                ToolStripComboBox1.Items.Add(My.Settings.Favorites_Menu.Item(ndx))
            Next
        End If
    End Sub

#End Region

#Region "ToolStrip Navigation Events"

#Region "BtnBack"
    Private Sub tsBtnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' GoBack is called only when the history has an earlier page.
        If webBrowse.CanGoBack Then
            webBrowse.GoBack()
        End If
    End Sub
#End Region
#Region "BtnForward"
    Private Sub tsBtnForward_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If webBrowse.CanGoForward Then
            webBrowse.GoForward()
        End If
    End Sub
#End Region

#Region "BtnStop"
    Private Sub tsBtnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        webBrowse.Stop()
    End Sub
#End Region

#Region "tsDrpDwnRtBtnRefresh"
    ''' <summary>
    ''' The three refresh handlers differ only in the option. Normal lets the control reuse cached
    ''' content, IfExpired requests the page again only if the cached copy has expired, and
    ''' Completely reloads while bypassing the cache.
    ''' </summary>
    Private Sub tsRefreshNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        webBrowse.Refresh(WebBrowserRefreshOption.Normal)
    End Sub

    Private Sub tsRefreshComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        webBrowse.Refresh(WebBrowserRefreshOption.Completely)
    End Sub

    Private Sub tsRefreshExpired_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        webBrowse.Refresh(WebBrowserRefreshOption.IfExpired)
    End Sub

#End Region

#Region "BtnHome"
    ''' <summary>
    ''' GoHome and GoSearch open the home and search pages configured for the system's browser
    ''' settings, not addresses kept by this form.
    ''' </summary>
    Private Sub tsBtnHome_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        webBrowse.GoHome()
    End Sub
#End Region

#Region "BtnSearch"
    Private Sub tsBtnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        webBrowse.GoSearch()
    End Sub
#End Region

#End Region

#Region "Txt Url Address"
    Private Sub txtURL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtURL.KeyDown
        ' KeyData includes the modifier keys, so only a plain Enter matches; Shift+Enter or
        ' Ctrl+Enter does nothing here. Enter is routed through Button9 so that typing and
        ' clicking share Button9_Click_1. SuppressKeyPress stops the key press from reaching the
        ' text box.
        If e.KeyData = Keys.Enter Then
            Button9.PerformClick()
            e.SuppressKeyPress = True
        End If
    End Sub
#End Region

#Region "ToolStrip Edit Menu Events"

#Region "CopySelection"

    Private Sub tsCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsCopy.Click
        ' Each edit command acts on the current selection in the loaded document through
        ' ExecCommand. webBrowse.Document is used directly, so these handlers expect a page to
        ' have been loaded first.
        webBrowse.Document.ExecCommand("copy", False, Nothing)
    End Sub
#End Region

#Region "CutSelection"
    Private Sub tsCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsCut.Click
        webBrowse.Document.ExecCommand("cut", False, 0)
    End Sub
#End Region

#Region "BtnDeleteText"
    Private Sub tsBtnDeleteText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnDeleteText.Click
        webBrowse.Document.ExecCommand("delete", False, 0)
    End Sub
#End Region

#Region "PasteSelection"
    Private Sub tsPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsPaste.Click
        ' Only tsMnuPasteClipboard is consulted. When it is unchecked, the user is asked for the
        ' text, whether or not tsMnuPasteCustom is checked.
        If tsMnuPasteClipboard.Checked Then
            webBrowse.Document.ExecCommand("paste", False, Nothing)
        Else
            ' The paste command takes no value and always pastes the clipboard, so the text is put
            ' on the clipboard first. InputBox returns an empty string when the user cancels, and
            ' that string is still what gets pasted.
            Dim val As String = InputBox("Which text do you want to use for pasting?", "  Specifiy Paste Value", "..")
            ' SetDataObject without the copy flag keeps the text on the clipboard only while this
            ' application runs, and it replaces whatever the clipboard held before.
            Clipboard.SetDataObject(val)
            webBrowse.Document.ExecCommand("paste", False, Nothing)

        End If
    End Sub
#End Region

#End Region

#Region "ToolStrip File Menu Events"

#Region "Print"
    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        ' Prints the current document with the current print and page settings. mnuPrintSetup
        ' changes those settings through the control's own dialog, and the preview, Save As and
        ' properties items open the control's other built-in dialogs in the same way.
        webBrowse.Print()
    End Sub
#End Region

#Region "PageSetup"
    Private Sub mnuPrintSetup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrintSetup.Click
        webBrowse.ShowPageSetupDialog()
    End Sub
#End Region

#Region "PrintPreview"
    Private Sub mnuPrintPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click
        webBrowse.ShowPrintPreviewDialog()
    End Sub
#End Region

#Region "SaveAs"
    Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        webBrowse.ShowSaveAsDialog()
    End Sub
#End Region

#End Region

#Region "ToolStrip View Menu Events"

#Region "Properties"
    Private Sub mnuProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProperties.Click
        webBrowse.ShowPropertiesDialog()
    End Sub
#End Region

#Region "StatusBar"
    Private Sub mnuStatusBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatusBar.Click
        ' Reads Checked as it stands when Click is raised, so the status bar follows whatever
        ' state the menu item holds after the click.
        If mnuStatusBar.Checked = True Then
            sb.Show()
        Else
            sb.Hide()
        End If
    End Sub
#End Region

#Region "LaunchImageGrabber"
    Private Sub mnuImageGrabber_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Shows the default instance of the grabber form, so repeated clicks bring up the same
        ' window rather than new copies. The two handlers below follow the same pattern.
        frmImageGrabber.Show()
    End Sub
#End Region

#Region "LaunchLinkGrabber"
    Private Sub mnuLinkGrabber_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        frmLinkGrabber.Show()
    End Sub
#End Region

#Region "LaunchSourceCodeGrabber"
    Private Sub mnuSourceCodeGrabber_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        frmSourceGrabber.Show()
    End Sub
#End Region

#End Region

#Region "ToolStrip Window Menu Events"

#Region "New Window"

#Region "mnuNewClone"
    Private Sub mnuNewClone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNewClone.Click
        ' When tsMnuOpenDefault is unchecked, the current page is cloned into a new frmMain. That
        ' instance has its own fresh state: conta is 0, and favorites are loaded according to the
        ' autoload setting when its Load runs.
        If Not tsMnuOpenDefault.Checked Then
            Dim nextWindow As New frmMain
            ' The address comes from this window's current document, so this branch needs a page
            ' to be loaded here.
            nextWindow.webBrowse.Navigate(webBrowse.Document.Url)
            nextWindow.Show()
        Else
            ' With tsMnuOpenDefault checked, the True argument asks the control to open the same
            ' address in a separate browser window instead of a new frmMain.
            webBrowse.Navigate(webBrowse.Url, True)

        End If
    End Sub
#End Region

#Region "mnuWindowBlank"
    Private Sub mnuWindowBlank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWindowBlank.Click
        If Not tsMnuOpenDefault.Checked Then
            Dim nextWindow As New frmMain
            ' about:blank gives an empty page in the new frmMain, with the same fresh state as a
            ' cloned window.
            nextWindow.webBrowse.Navigate("about:blank")
            nextWindow.Show()
        Else
            ' In the default branch, the request goes through the current document's window
            ' object, the way a script's window.open would, so it also needs a loaded page.
            webBrowse.Document.Window.OpenNew("about:blank", Nothing)

        End If
    End Sub
#End Region

#End Region

#End Region

#Region "ToolStrip File Menu"

#Region "mnuOpen"
    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        Dim fsOpen As New OpenFileDialog
        With fsOpen
            .Filter = "All Files (*.*)|*.*"
            .Title = "Select the file you want to open"
        End With
        If fsOpen.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The chosen file is not loaded into webBrowse. Process.Start hands the path to the
            ' shell, which opens it with the program associated with its type. The filter offers
            ' every file type.
            Process.Start(fsOpen.FileName)
        End If

    End Sub
#End Region

#Region "mnuMini"
    Private Sub mnuMini_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMini.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
#End Region

#Region "mnuExit"
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        ' Shows Dialog6 modelessly. This handler neither closes the form nor ends the application
        ' itself, and Command4_Click does the same.
        Dialog6.Show()
    End Sub
#End Region

#Region "mnuAbout"
    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        ' Dialog4 is shown modally, so this window stays inactive until Dialog4 is closed.
        Dialog4.ShowDialog()

    End Sub
#End Region

#End Region

#Region "ToolStrip Edit Menu"

    Private Sub tsSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsSelectAll.Click
        ' Selects everything in the current document. It is the counterpart of
        ' tsBtnSelectionNone_Click, which sends unselect.
        webBrowse.Document.ExecCommand("selectall", True, Nothing)
    End Sub

#End Region

#Region "ToolStrip Favorites Menu Events"

#Region "mnuFavoritesAdd"
    Private Sub tsMnuAddFavorites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Adds the current address to the saved list and, as a new drop-down item, to the
        ' Favorites menu. There is no duplicate check, so adding the same page twice lists it
        ' twice. webBrowse.Url must already be set, meaning some page has been reached.
        My.Settings.Favorites_Menu.Add(webBrowse.Url.AbsoluteUri)
        FavoritesToolStripMenuItem.DropDownItems.Add(webBrowse.Url.AbsoluteUri)


    End Sub
#End Region

#Region "mnuFavoritesRemove"
    Private Sub tsMnuRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' favoritesCount is set to the size of the list at the moment frmFavorites opens. Passing
        ' Me makes this form its owner, so frmFavorites stays above it.
        favoritesCount = My.Settings.Favorites_Menu.Count
        frmFavorites.Show(Me)

    End Sub
#End Region

    Private Sub tsMnuAutoLoadFavorites_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tsMnuOpenNew_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tsMnuManualAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim val As String = InputBox("What is the URL of the Website to add?", "  Add URL", "http://www.")
        If val <> Nothing Then
            My.Settings.Favorites_Menu.Add(val)
            ToolStripComboBox1.Items.Add(val)
        End If

    End Sub

    Private Sub tsMnuManualLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

#End Region

#Region "BackgrounWorker Events"
    Private Sub bgLogo_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgLogo.DoWork
        ' DoWork runs on a thread-pool thread, so the whole animation loop, including its waits,
        ' runs off the form's thread. When drawActiveLogo returns, RunWorkerCompleted is raised
        ' back on the form's thread.
        drawActiveLogo()
    End Sub

    ''' <summary>
    ''' Shows a frame of the animation on the form's thread, and releases the previous run's bitmap
    ''' once pic no longer shows it.
    ''' </summary>
    Private Sub bgLogo_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgLogo.ProgressChanged
        ' Trace: on the first frame ever, pic.Image is Nothing, so only the assignment happens.
        ' Later frames of the same run pass the same bitmap, so oldImage and pic.Image are
        ' identical and nothing is disposed. The first frame of the next run brings a new bitmap,
        ' and the previous one is disposed.
        Dim oldImage As Image = pic.Image
        pic.Image = CType(e.UserState, Image)
        If oldImage IsNot Nothing AndAlso oldImage IsNot pic.Image Then oldImage.Dispose()
    End Sub

    Private Sub bgLogo_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgLogo.RunWorkerCompleted
        ' Whatever ended the run (cancellation, stopLogo or an exception caught in
        ' drawActiveLogo), the flag is left True, so the form reads as not animating until
        ' Navigating starts another run.
        stopLogo = True
    End Sub

#End Region

#Region "ToolStrip - Selection"

#Region "PasteClipboard"
    Private Sub tsMnuPasteClipboard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsMnuPasteClipboard.Click
        ' Each of the two paste-mode items clears the other when clicked, and tsPaste_Click reads
        ' only tsMnuPasteClipboard.Checked.
        tsMnuPasteCustom.Checked = False

    End Sub

    Private Sub tsMnuPasteCustom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsMnuPasteCustom.Click
        tsMnuPasteClipboard.Checked = False
    End Sub

    Private Sub tsMnuSmallText_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsMnuSmallText.Click
        ' FontSize takes the HTML size steps 1 to 7, where 3 is the normal size. The four
        ' text-size items map to 1, 3, 5 and 7 and apply to the current selection.
        webBrowse.Document.ExecCommand("FontSize", False, 1)

    End Sub

    Private Sub tsMnuMediumText_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsMnuMediumText.Click
        webBrowse.Document.ExecCommand("FontSize", False, 3)

    End Sub

    Private Sub tsMnuLargeText_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsMnuLargeText.Click
        webBrowse.Document.ExecCommand("FontSize", False, 5)

    End Sub

    Private Sub tsMnuLargestText_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsMnuLargestText.Click
        webBrowse.Document.ExecCommand("FontSize", False, 7)

    End Sub

#End Region

#Region "DeleteSelection"
    Private Sub tsBtnSelectionNone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnSelectionNone.Click
        ' Clears the selection without changing the document's content.
        webBrowse.Document.ExecCommand("unselect", False, Nothing)

    End Sub

#End Region

    Private Sub tsMnuBold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsMnuBold.Click
        ' bold, italic and underline each toggle their style on the current selection, so a second
        ' click on the same selection removes the style again.
        webBrowse.Document.ExecCommand("bold", False, Nothing)
    End Sub

    Private Sub tsMnuItalics_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsMnuItalics.Click
        webBrowse.Document.ExecCommand("italic", False, Nothing)

    End Sub

    Private Sub tsMnuUnderline_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsMnuUnderline.Click
        webBrowse.Document.ExecCommand("underline", False, Nothing)

    End Sub

    Private Sub tsMnuCreateLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsMnuCreateLink.Click
        ' createlink is sent with the UI flag True and no value, so the browser asks for the link
        ' address in its own dialog and then turns the selection into a link.
        webBrowse.Document.ExecCommand("createlink", True, Nothing)

    End Sub

#End Region

#Region "Design Buttons"

    Private Sub Command4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command4.Click
        Dialog6.Show()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Same behavior as tsBtnBack_Click: the CanGoBack test skips the call when there is no
        ' earlier page.
        If webBrowse.CanGoBack Then
            webBrowse.GoBack()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If webBrowse.CanGoForward Then
            webBrowse.GoForward()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        webBrowse.Stop()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        webBrowse.Refresh(WebBrowserRefreshOption.Completely)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        webBrowse.GoHome()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        webBrowse.GoSearch()

    End Sub

    Private Sub tsBtnFavorites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Unlike tsMnuAddFavorites_Click, which adds to the Favorites menu, this adds the current
    ''' address to ToolStripComboBox1. Like that handler, it needs a page to have been reached and
    ''' does not check for duplicates.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        My.Settings.Favorites_Menu.Add(webBrowse.Url.AbsoluteUri)
        ToolStripComboBox1.Items.Add(webBrowse.Url.AbsoluteUri)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        favoritesCount = My.Settings.Favorites_Menu.Count
        frmFavorites.Show(Me)

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Dim val As String = InputBox("What is the URL of the Website to add?", "  Add URL", "http://www.")
        ' In VB, comparing a String with Nothing treats Nothing as an empty string, so a cancelled
        ' InputBox, which returns an empty string, adds nothing. Accepting the unedited default
        ' prefix still adds that prefix as a favorite, because only emptiness is tested.
        If val <> Nothing Then
            My.Settings.Favorites_Menu.Add(val)
            ToolStripComboBox1.Items.Add(val)
        End If
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        ' Only the stored setting changes. This form's loadFavoritesOnLoad keeps its constructed
        ' value, and the combo box is neither filled nor cleared here. The value written is the
        ' item's Checked state when Click is raised.
        My.Settings.Favorites_AutoLoad = ToolStripMenuItem8.Checked
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Runs for both a click on Button9 and Enter in txtURL. The text goes to Navigate exactly
        ' as typed, and web_Navigated later rewrites the box with the address actually reached.
        webBrowse.Navigate(txtURL.Text)

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        My.Settings.Favorites_Menu.Add(webBrowse.Url.AbsoluteUri)
        ToolStripComboBox1.Items.Add(webBrowse.Url.AbsoluteUri)

    End Sub

    ''' <summary>
    ''' Wired to SelectedIndexChanged despite its name, so choosing a favorite navigates straight
    ''' away. Choosing the item that is already selected raises no event. The empty-text test skips
    ''' navigation when the combo's text is empty.
    ''' </summary>
    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        Dim val As String = ToolStripComboBox1.Text
        If val <> "" Then
            webBrowse.Navigate(val)

        End If
    End Sub

    ''' <summary>
    ''' Same behavior for ToolStripComboBox2. This class only reads its selection and removes items
    ''' from it; it never fills the list.
    ''' </summary>
    Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.SelectedIndexChanged
        Dim val As String = ToolStripComboBox2.Text
        If val <> "" Then
            webBrowse.Navigate(val)
        End If
    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Fixed start page. Entry 502 of the submission sequence opens the same address.
        webBrowse.Navigate("www.studio-beta.example")
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ' Rebuilds ToolStripComboBox1 from the saved list, whatever the autoload setting. Clearing
        ' first keeps entries already shown from appearing twice and brings back entries that were
        ' removed only from the combo box.
        ToolStripComboBox1.Items.Clear()
        For Each favorite As String In My.Settings.Favorites_Menu
            ToolStripComboBox1.Items.Add(favorite)
        Next
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        favoritesCount = My.Settings.Favorites_Menu.Count
        ' A third way into frmFavorites, identical to tsMnuRemove_Click.
        frmFavorites.Show(Me)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dialog4.ShowDialog()
    End Sub

    Private Sub ToolStripComboBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ToolStripComboBox2.Items.Remove(ToolStripComboBox2.SelectedItem)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Removes the selected entry from the combo box only. My.Settings.Favorites_Menu keeps it,
        ' so ToolStripMenuItem7_Click, or the next start with autoload on, brings it back.
        ToolStripComboBox1.Items.Remove(ToolStripComboBox1.SelectedItem)
    End Sub

    Private Sub tsMnuLeftRightNavigate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripComboBox2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.Click

    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' conta goes up by one per click and stops at 502. From 0, the first click makes it 1 and
        ' the 502nd makes it 502; every later click leaves it at 502. If conta already exceeds
        ' 502, it is left unchanged and none of the branches below match.
        If conta < 502 Then conta = conta + 1
        ' Label1 shows the position over the total, for example 1 / 502 after the first click and
        ' 502 / 502 from the end onward.
        Label1.Text = conta & " / 502"

        ' Each If is tested in turn rather than as an ElseIf chain, but conta does not change
        ' inside this method, so at most one branch runs per click. Navigate returns before the
        ' page has loaded, so clicking again while a page is loading advances conta and starts the
        ' next navigation in its place. Each call passes through web_Navigating and web_Navigated,
        ' so the address box and animation follow the sequence.
        If conta = 1 Then
            webBrowse.Navigate("http://www.freevistafiles.com/submit/")
        End If
        If conta = 2 Then
            webBrowse.Navigate("www.01download.net/submit.php")
        End If
        If conta = 3 Then
            webBrowse.Navigate("www.10000apps.com/submit.php")
        End If
        If conta = 4 Then
            webBrowse.Navigate("www.10000files.com/submit.php")
        End If
        If conta = 5 Then
            webBrowse.Navigate("www.1000apps.com/software/submit.php")
        End If
        If conta = 6 Then
            webBrowse.Navigate("www.1000files.com/addsoftware.html")
        End If
        If conta = 7 Then
            webBrowse.Navigate("www.123-free-download.com/devcenter.html")
        End If
        If conta = 8 Then
            webBrowse.Navigate("www.asp-shareware.org/pad/repository/user/submit.php")
        End If
        If conta = 9 Then
            webBrowse.Navigate("www.1st-download.com/devcenter.html")
        End If
        If conta = 10 Then
            webBrowse.Navigate("www.2000shareware.com/submit.html")
        End If
        If conta = 11 Then
            webBrowse.Navigate("www.2haveit.com/listings/index.php")
        End If
        If conta = 12 Then
            webBrowse.Navigate("3d2f.com/add_program/")
        End If
        If conta = 13 Then
            webBrowse.Navigate("www.4convert.com/submit.php ")
        End If
        If conta = 14 Then
            webBrowse.Navigate("www.4pcsoft.com/Submit-PAD.html ")
        End If
        If conta = 15 Then
            webBrowse.Navigate("www.4-software-downloads.com/authors ")
        End If
        If conta = 16 Then
            webBrowse.Navigate("www.5awards.com/submit.php")
        End If
        If conta = 17 Then
            webBrowse.Navigate("www.5cup.com/developer/index.jsp")
        End If
        If conta = 18 Then
            webBrowse.Navigate("www.5psoft.com/submit.asp")
        End If
        If conta = 19 Then
            webBrowse.Navigate("www.5starfiles.com/submit")
        End If
        If conta = 20 Then
            webBrowse.Navigate("www.5starshare.com/submit2.php")
        End If
        If conta = 21 Then
            webBrowse.Navigate("www.5star-shareware.com/docs/submit.html")
        End If
        If conta = 22 Then
            webBrowse.Navigate("www.5starsoft.com/developer/")
        End If
        If conta = 23 Then
            webBrowse.Navigate("www.8844download.com/submit.htm")
        End If
        If conta = 24 Then
            webBrowse.Navigate("www.ababasoft.com/catalog/submit.php")
        End If
        If conta = 25 Then
            webBrowse.Navigate("www.ab-archive.com/English/autoren/index.htm")
        End If
        If conta = 26 Then
            webBrowse.Navigate("www.acidfiles.com/submit.html ")
        End If
        If conta = 27 Then
            webBrowse.Navigate("www.activemerge.com/submit/")
        End If
        If conta = 28 Then
            webBrowse.Navigate("www.addprograms.com/mydata.php")
        End If
        If conta = 29 Then
            webBrowse.Navigate("www.adminfavorites.com/submit/")
        End If
        If conta = 30 Then
            webBrowse.Navigate("www.adresa.ro/common/padsubmit.asp")
        End If
        If conta = 31 Then
            webBrowse.Navigate("www.alienpicks.com/submit.php")
        End If
        If conta = 32 Then
            webBrowse.Navigate("www.alistdownloads.com/submit.asp")
        End If
        If conta = 33 Then
            webBrowse.Navigate("www.allandbest.com/submitfile.htm")
        End If
        If conta = 34 Then
            webBrowse.Navigate("www.allapp.com/submit-soft.php")
        End If
        If conta = 35 Then
            webBrowse.Navigate("www.allsoftshare.com/submit.html")
        End If
        If conta = 36 Then
            webBrowse.Navigate("www.allthesoft.com/submit.htm")
        End If
        If conta = 37 Then
            webBrowse.Navigate("www.alltopsoft.com/submit.html")
        End If
        If conta = 38 Then
            webBrowse.Navigate("www.allworldsoft.com/add_program/")
        End If
        If conta = 39 Then
            webBrowse.Navigate("www.alouwebdesign.ca/shareware/submit.php")
        End If
        If conta = 40 Then
            ' At each multiple of 40 from 40 through 400, the step also shows Dialog5 with Show,
            ' which is modeless. The handler therefore carries on at once, and the navigation on
            ' the next line starts while the dialog is open.
            Dialog5.Show()
            webBrowse.Navigate("www.portal-alpha.example")
        End If
        If conta = 41 Then
            webBrowse.Navigate("www.alphasoftup.com/submit.php")
        End If
        If conta = 42 Then
            webBrowse.Navigate("www.amazedgames.com/submit.php")
        End If
        If conta = 43 Then
            webBrowse.Navigate("www.amazingdownloads.com/submit.php")
        End If
        If conta = 44 Then
            webBrowse.Navigate("www.amazingfiles.com/submit.php")
        End If
        If conta = 45 Then
            webBrowse.Navigate("www.amazingfiles.psunrise.com")
        End If
        If conta = 46 Then
            webBrowse.Navigate("www.annesoft.com/submit.html")
        End If
        If conta = 47 Then
            webBrowse.Navigate("www.appdown.com/submit.php")
        End If
        If conta = 48 Then
            webBrowse.Navigate("www.aptcode.com/store/submit.php")
        End If
        If conta = 49 Then
            webBrowse.Navigate("www.askfiles.com/submit.html")
        End If
        If conta = 50 Then
            webBrowse.Navigate("www.asp-shareware.org")
        End If
        If conta = 51 Then
            webBrowse.Navigate("www.audiovideobox.com/submit.html")
        End If
        If conta = 52 Then
            webBrowse.Navigate("www.audio-video-tools.com/submit/")
        End If
        If conta = 53 Then
            webBrowse.Navigate("www.awardforbest.com/submitfile.htm")
        End If
        If conta = 54 Then
            webBrowse.Navigate("www.bestfreewaredownload.com/submit-pad-file.html")
        End If
        If conta = 55 Then
            webBrowse.Navigate("www.bestsecuritytips.com/modules/wfdownloads/submit.php")
        End If
        If conta = 56 Then
            webBrowse.Navigate("www.bestshareware.net/submit.htm")
        End If
        If conta = 57 Then
            webBrowse.Navigate("www.best-software.co.uk/submit.php")
        End If
        If conta = 58 Then
            webBrowse.Navigate("www.bestsoftware4download.com/submit-pad-file.html")
        End If
        If conta = 59 Then
            webBrowse.Navigate("http://www.bestvistadownloads.com/submit-pad-file.html")
        End If
        If conta = 60 Then
            webBrowse.Navigate("www.betterfiles.com/submit/")
        End If
        If conta = 61 Then
            webBrowse.Navigate("www.betterwindowssoftware.com/submit.php")
        End If
        If conta = 62 Then
            webBrowse.Navigate("www.bg-soft.net/Product/SubmitProduct.aspx")
        End If
        If conta = 63 Then
            webBrowse.Navigate("www.billssoftwarepicks.net/addpad.html")
        End If
        If conta = 64 Then
            webBrowse.Navigate("www.bluechillies.com/my.html")
        End If
        If conta = 65 Then
            webBrowse.Navigate("www.blueprograms.com/submit.php")
        End If
        If conta = 66 Then
            webBrowse.Navigate("www.bluesofts.com/submit.php")
        End If
        If conta = 67 Then
            webBrowse.Navigate("www.brothersoft.com/submit.asp")
        End If
        If conta = 68 Then
            webBrowse.Navigate("www.bselib.com/submit.php")
        End If
        If conta = 69 Then
            webBrowse.Navigate("www.butterflydownload.com/submit.php")
        End If
        If conta = 70 Then
            webBrowse.Navigate("www.byte-flow.com/submit.html")
        End If
        If conta = 71 Then
            webBrowse.Navigate("www.canadiancontent.net/tech/submit.php")
        End If
        If conta = 72 Then
            webBrowse.Navigate("www.caribooplanet.com/submit.php")
        End If
        If conta = 73 Then
            webBrowse.Navigate("www.catdownload.com/submit.php")
        End If
        If conta = 74 Then
            webBrowse.Navigate("www.cleansofts.com/submit.php")
        End If
        If conta = 75 Then
            webBrowse.Navigate("www.com-download.biz/submit-form.htm")
        End If
        If conta = 76 Then
            webBrowse.Navigate("www.coolscreens.com/submitfiles.html")
        End If
        If conta = 77 Then
            webBrowse.Navigate("www.criticalfiles.com/submit.html")
        End If
        If conta = 78 Then
            webBrowse.Navigate("www.dailysofts.com/submit.php")
        End If
        If conta = 79 Then
            webBrowse.Navigate("www.dakotadownloads.com/submit.php")
        End If
        If conta = 80 Then
            Dialog5.Show()
            webBrowse.Navigate("http://www.portal-alpha.example/free-computer-video-games-download-play-free-online-pc-games.html")
        End If
        If conta = 81 Then
            webBrowse.Navigate("www.daolnwod.com/submit.php")
        End If
        If conta = 82 Then
            webBrowse.Navigate("www.daolnwod.net/submit.php")
        End If
        If conta = 83 Then
            webBrowse.Navigate("www.ddimp.com/system-utilities/submit-utility.asp")
        End If
        If conta = 84 Then
            webBrowse.Navigate("www.ddipr.com/ddipr-soft-dir/submit-softwares.asp")
        End If
        If conta = 85 Then
            webBrowse.Navigate("www.ddirp.com/category/xml.asp")
        End If
        If conta = 86 Then
            webBrowse.Navigate("www.deskarsenal.com")
        End If
        If conta = 87 Then
            webBrowse.Navigate("www.desktopshareware.com/send.php")
        End If
        If conta = 88 Then
            webBrowse.Navigate("www.devgalaxy.com/submit.aspx")
        End If
        If conta = 89 Then
            webBrowse.Navigate("www.diamondslastforever.com/submit.php")
        End If
        If conta = 90 Then
            webBrowse.Navigate("www.digimodes.com/submit.php ")
        End If
        If conta = 91 Then
            webBrowse.Navigate("www.dirfile.com/submit.php ")
        End If
        If conta = 92 Then
            webBrowse.Navigate("www.discountfiles.com/submit.asp")
        End If
        If conta = 93 Then
            webBrowse.Navigate("www.discoveres.com/submitres ")
        End If
        If conta = 94 Then
            webBrowse.Navigate("www.dissoft.com/cgi-bin/submit.cgi ")
        End If
        If conta = 95 Then
            webBrowse.Navigate("www.dl32.com/submit.asp ")
        End If
        If conta = 96 Then
            webBrowse.Navigate("www.do-download.com/submit.php ")
        End If
        If conta = 97 Then
            webBrowse.Navigate("www.dodownload.com/submit/ ")
        End If
        If conta = 98 Then
            ' Entries 98 and 99 open the same path on the host, without and with the www prefix.
            webBrowse.Navigate("doupload.com/submit.htm")
        End If
        If conta = 99 Then
            webBrowse.Navigate("www.doupload.com/submit.htm ")
        End If
        If conta = 100 Then
            webBrowse.Navigate("www.down64.com/submit.htm ")
        End If
        If conta = 101 Then
            webBrowse.Navigate("www.downbroad.com/submit-software ")
        End If
        If conta = 102 Then
            webBrowse.Navigate("www.upload.com/")
        End If
        If conta = 103 Then
            webBrowse.Navigate("www.download.com.ph/submit.htm ")
        End If
        If conta = 104 Then
            webBrowse.Navigate("www.download.com.sg/login.php")
        End If
        If conta = 105 Then
            webBrowse.Navigate("www.download.lanctrl.com/submit.php ")
        End If
        If conta = 106 Then
            webBrowse.Navigate("www.download25.com/submit.php ")
        End If
        If conta = 107 Then
            webBrowse.Navigate("www.download2me.com/Login.php")
        End If
        If conta = 108 Then
            webBrowse.Navigate("www.download2you.com/submit_file.asp ")
        End If
        If conta = 109 Then
            webBrowse.Navigate("www.download3000.com/module.php?name=Developer&op=login")
        End If
        If conta = 110 Then
            webBrowse.Navigate("www.download32.com/submit.html")
        End If
        If conta = 111 Then
            webBrowse.Navigate("www.download3k.com/submit.php ")
        End If
        If conta = 112 Then
            webBrowse.Navigate("www.download4you.com/php/add.php")
        End If
        If conta = 113 Then
            webBrowse.Navigate("www.download5000.com/AddPAD.aspx ")
        End If
        If conta = 114 Then
            webBrowse.Navigate("www.downloadarsivi.com/asp/engprogram_ekle.asp ")
        End If
        If conta = 115 Then
            webBrowse.Navigate("www.downloadatoz.com/submit/")
        End If
        If conta = 116 Then
            webBrowse.Navigate("www.download-by.net/submit.html ")
        End If
        If conta = 117 Then
            webBrowse.Navigate("www.downloadchoice.com/submit/index.php")
        End If
        If conta = 118 Then
            webBrowse.Navigate("www.downloadery.com/submit.php ")
        End If
        If conta = 119 Then
            webBrowse.Navigate("www.downloadfreetrial.com/submit.html ")
        End If
        If conta = 120 Then
            Dialog5.Show()
            webBrowse.Navigate("http://www.portal-alpha.example/job-sites-find-search-get-jobs-job-opportunities-online-jobs-announcements.html")
        End If
        If conta = 121 Then
            ' A few entries, like this one, give only a host with no path, so the browser lands on
            ' that site's front page rather than on a particular form.
            webBrowse.Navigate("www.downloadhaven.com")
        End If
        If conta = 122 Then
            webBrowse.Navigate("www.downloadhotfile.com/submit.asp ")
        End If
        If conta = 123 Then
            webBrowse.Navigate("www.downloadjunction.com/submit_product ")
        End If
        If conta = 124 Then
            webBrowse.Navigate("www.downloadlover.com/submit.php ")
        End If
        If conta = 125 Then
            webBrowse.Navigate("www.download-max.com/submit.php ")
        End If
        If conta = 126 Then
            webBrowse.Navigate("www.downloadmost.com/submit.asp ")
        End If
        If conta = 127 Then
            webBrowse.Navigate("www.download-orchard.com/cgi-bin/submit.cgi ")
        End If
        If conta = 128 Then
            webBrowse.Navigate("www.downloadpipe.com.au/author/padlist.html ")
        End If
        If conta = 129 Then
            webBrowse.Navigate("www.download-point.com")
        End If
        If conta = 130 Then
            webBrowse.Navigate("www.downloadready.com/submit.php ")
        End If
        If conta = 131 Then
            webBrowse.Navigate("www.downloadry.com/submit.php ")
        End If
        If conta = 132 Then
            webBrowse.Navigate("http://www.downloads2.com/submit.php ")
        End If
        If conta = 133 Then
            webBrowse.Navigate("http://www.downloads2k.com/submit-software.html ")
        End If
        If conta = 134 Then
            webBrowse.Navigate("http://www.downloadsarea.com/DeveloperLogIn.asp ")
        End If
        If conta = 135 Then
            webBrowse.Navigate("http://www.downloadsbay.com/dom/submit.aspx ")
        End If
        If conta = 136 Then
            webBrowse.Navigate("http://www.downloadsfiles.com/addpad.shtml ")
        End If
        If conta = 137 Then
            webBrowse.Navigate("http://www.downloadshaft.com/submit-software.html ")
        End If
        If conta = 138 Then
            webBrowse.Navigate("http://www.downloadsland.com/Vendor/ProductSubmit.aspx")
        End If
        If conta = 139 Then
            webBrowse.Navigate("http://download-soft.com/developer.htm")
        End If
        If conta = 140 Then
            webBrowse.Navigate("http://www.download-soft.ru/submit-form.htm ")
        End If
        If conta = 141 Then
            webBrowse.Navigate("http://www.downloadsofts.com/submit-new-software.php ")
        End If
        If conta = 142 Then
            webBrowse.Navigate("http://www.downloadsoftware.us/submit-form.htm ")
        End If
        If conta = 143 Then
            webBrowse.Navigate("http://www.downloadsoftware4free.com/submit-soft.html ")
        End If
        If conta = 144 Then
            webBrowse.Navigate("http://www.download-software-search.com/submit.html ")
        End If
        If conta = 145 Then
            webBrowse.Navigate("http://www.downloadsoverviews.com/catalog_submit.php ")
        End If
        If conta = 146 Then
            webBrowse.Navigate("http://www.downloadspin.com/submit.php ")
        End If
        If conta = 147 Then
            webBrowse.Navigate("http://www.downloadsplaza.com/developer ")
        End If
        If conta = 148 Then
            webBrowse.Navigate("http://www.downloads-portal.com/submit.aspx ")
        End If
        If conta = 149 Then
            webBrowse.Navigate("http://www.downloadsreviews.com/catalog_submit.php ")
        End If
        If conta = 150 Then
            webBrowse.Navigate("http://www.downloadstation.net/pad/submit.php ")
        End If
        If conta = 151 Then
            webBrowse.Navigate("http://www.download-store.com/padexmpl/pex_subm.shtm ")
        End If
        If conta = 152 Then
            webBrowse.Navigate("http://www.downloadthat.com/submit")
        End If
        If conta = 153 Then
            webBrowse.Navigate("http://www.downloadtip.com/cgi-bin/addpad.pl ")
        End If
        If conta = 154 Then
            webBrowse.Navigate("http://www.downloadtopc.com/submit.php ")
        End If
        If conta = 155 Then
            webBrowse.Navigate("http://www.downloadtube.com/submit-software.php")
        End If
        If conta = 156 Then
            webBrowse.Navigate("http://www.download-up.com/submit.php ")
        End If
        If conta = 157 Then
            webBrowse.Navigate("http://www.downloadwasp.com/submit.php ")
        End If
        If conta = 158 Then
            webBrowse.Navigate("http://www.downzine.com/submit.php ")
        End If
        If conta = 159 Then
            webBrowse.Navigate("http://www.dvdtrades.net/software/submit.php ")
        End If
        If conta = 160 Then
            Dialog5.Show()
            webBrowse.Navigate("http://www.portal-alpha.example/travel-agencies-guides-cheap-hotels-last-minute-flights-map-holidays-low-cost.html")
        End If
        If conta = 161 Then
            webBrowse.Navigate("http://www.efreedown.com/submit.html ")
        End If
        If conta = 162 Then
            webBrowse.Navigate("http://www.efreedvd.com/submit.html ")
        End If
        If conta = 163 Then
            webBrowse.Navigate("http://www.egyfirst.com/submit.php")
        End If
        If conta = 164 Then
            webBrowse.Navigate("http://www.eurodownload.com/pad_submit.php ")
        End If
        If conta = 165 Then
            webBrowse.Navigate("http://www.ezesoftware.co.uk/submit.php ")
        End If
        If conta = 166 Then
            webBrowse.Navigate("http://www.familydownload.com/submit.html ")
        End If
        If conta = 167 Then
            webBrowse.Navigate("http://www.fast-download.info/submit.php ")
        End If
        If conta = 168 Then
            webBrowse.Navigate("http://www.fastshareware.com/submit.php ")
        End If
        If conta = 169 Then
            webBrowse.Navigate("http://www.fileaward.com/submit.php ")
        End If
        If conta = 170 Then
            webBrowse.Navigate("http://www.fileboost.net/submit/ ")
        End If
        If conta = 171 Then
            webBrowse.Navigate("http://www.filechase.com/submit.html ")
        End If
        If conta = 172 Then
            webBrowse.Navigate("http://www.filedomain.com/submit.php ")
        End If
        If conta = 173 Then
            webBrowse.Navigate("http://www.filedudes.com/submit ")
        End If
        If conta = 174 Then
            webBrowse.Navigate("http://www.fileedge.com/submit.html ")
        End If
        If conta = 175 Then
            webBrowse.Navigate("http://www.filefin.com/submit.php ")
        End If
        If conta = 176 Then
            webBrowse.Navigate("http://www.fileflash.com/submit ")
        End If
        If conta = 177 Then
            webBrowse.Navigate("http://www.filegets.com/submit.html ")
        End If
        If conta = 178 Then
            webBrowse.Navigate("http://www.fileguru.com/pad.html ")
        End If
        If conta = 179 Then
            webBrowse.Navigate("http://www.fileheap.com/submitpad.html")
        End If
        If conta = 180 Then
            webBrowse.Navigate("http://www.filehungry.com/pad/ ")
        End If
        If conta = 181 Then
            webBrowse.Navigate("http://www.fileoasis.com/AuthorsStart.aspx")
        End If
        If conta = 182 Then
            webBrowse.Navigate("http://www.fileparade.com/submit.php ")
        End If
        If conta = 183 Then
            webBrowse.Navigate("http://www.filepicks.com/submit.php ")
        End If
        If conta = 184 Then
            webBrowse.Navigate("http://www.fileplaza.com/addpad.html ")
        End If
        If conta = 185 Then
            webBrowse.Navigate("http://www.fileprofile.com/submit.htm ")
        End If
        If conta = 186 Then
            webBrowse.Navigate("http://www.sharewarejunction.com/submit/")
        End If
        If conta = 187 Then
            webBrowse.Navigate("http://www.files54.com/submit.php")
        End If
        If conta = 188 Then
            webBrowse.Navigate("http://www.filesarchive.com/Developer/DeveloperLogin.aspx")
        End If
        If conta = 189 Then
            webBrowse.Navigate("http://www.filesclub.com/submit.php ")
        End If
        If conta = 190 Then
            webBrowse.Navigate("http://www.fileshome.com/submit.php ")
        End If
        If conta = 191 Then
            webBrowse.Navigate("http://www.filesland.com/submit.html ")
        End If
        If conta = 192 Then
            webBrowse.Navigate("http://www.filesrepository.com/submit/ ")
        End If
        If conta = 193 Then
            webBrowse.Navigate("http://www.filesweb.com/addpad.html ")
        End If
        If conta = 194 Then
            webBrowse.Navigate("http://www.fileterra.com/submit.html ")
        End If
        If conta = 195 Then
            webBrowse.Navigate("http://www.filetransit.com/index.php?action=submit")
        End If
        If conta = 196 Then
            webBrowse.Navigate("http://www.filetrial.com/?p=submit ")
        End If
        If conta = 197 Then
            webBrowse.Navigate("http://www.filevalley.com/submit.html")
        End If
        If conta = 198 Then
            webBrowse.Navigate("http://www.filevolution.com/submitfile.php ")
        End If
        If conta = 199 Then
            webBrowse.Navigate("http://www.finaldownload.com/submit.php ")
        End If
        If conta = 200 Then
            Dialog5.Show()
            webBrowse.Navigate("http://www.portal-alpha.example/free-online-video-videos-download-video-player-amateur-home-funny-videos.html")
        End If
        If conta = 201 Then
            webBrowse.Navigate("http://www.findexe.com/?ipage=update_file ")
        End If
        If conta = 202 Then
            webBrowse.Navigate("http://www.findfiles.com/submit.php ")
        End If
        If conta = 203 Then
            webBrowse.Navigate("http://www.findfreewares.com/index.php?t=rregistration&cat=")
        End If
        If conta = 204 Then
            webBrowse.Navigate("http://www.findmysoft.com/submit_software.php ")
        End If
        If conta = 205 Then
            webBrowse.Navigate("http://www.findsharewares.com/index.php?t=rregistration&cat=")
        End If
        If conta = 206 Then
            webBrowse.Navigate("http://www.softdepia.com/submit.aspx")
        End If
        If conta = 207 Then
            webBrowse.Navigate("http://www.find-software.net/LogIn.php ")
        End If
        If conta = 208 Then
            webBrowse.Navigate("http://www.fivesign.com/vendors/submit-software.php ")
        End If
        If conta = 209 Then
            webBrowse.Navigate("http://www.force10soft.com/PADProject/submit.php ")
        End If
        If conta = 210 Then
            webBrowse.Navigate("http://www.fortedownloads.com/submit/ ")
        End If
        If conta = 211 Then
            webBrowse.Navigate("http://www.freebizfiles.com/pad.cfm ")
        End If
        If conta = 212 Then
            webBrowse.Navigate("http://www.freeddls.com/submit/ ")
        End If
        If conta = 213 Then
            webBrowse.Navigate("http://www.free-downloadable-software.com/submit.php ")
        End If
        If conta = 214 Then
            webBrowse.Navigate("http://www.free-download-game.com/submit.php")
        End If
        If conta = 215 Then
            webBrowse.Navigate("http://www.freedownloadmanager.org/downloads/submit.php ")
        End If
        If conta = 216 Then
            webBrowse.Navigate("http://www.freedownloads.be/html/suggest.php ")
        End If
        If conta = 217 Then
            webBrowse.Navigate("http://www.free-downloads.net/developers/developers.php ")
        End If
        If conta = 218 Then
            webBrowse.Navigate("http://www.freedownloadsarchive.com/submit/ ")
        End If
        If conta = 219 Then
            webBrowse.Navigate("http://www.freedownloadscenter.com/author.htm")
        End If
        If conta = 220 Then
            webBrowse.Navigate("http://www.free-downloads-planet.info/info/submit ")
        End If
        If conta = 221 Then
            webBrowse.Navigate("http://www.freefunfiles.com/pad.cfm ")
        End If
        If conta = 222 Then
            webBrowse.Navigate("http://www.freegamebox.com/padsubmit.html ")
        End If
        If conta = 223 Then
            webBrowse.Navigate("http://www.freesharewarecenter.com/submit.html ")
        End If
        If conta = 224 Then
            webBrowse.Navigate("http://www.freesharewaredepot.com/submit.asp ")
        End If
        If conta = 225 Then
            webBrowse.Navigate("http://www.free-soft-downloads.com/submit.html ")
        End If
        If conta = 226 Then
            webBrowse.Navigate("www.alphadownloads.com/submit-home.html")
        End If
        If conta = 227 Then
            webBrowse.Navigate("www.dalexis.com/PAD/submit.php")
        End If
        If conta = 228 Then
            webBrowse.Navigate("www.downloadfrenzy.com/AddPAD.aspx ")
        End If
        If conta = 229 Then
            webBrowse.Navigate("http://www.easysoftwaredownloadsite.com/submit.php ")
        End If
        If conta = 230 Then
            webBrowse.Navigate("http://www.findapp.com/fmgmt/ALog.aspx")
        End If
        If conta = 231 Then
            webBrowse.Navigate("http://www.free-software-programs.com/submit.html ")
        End If
        If conta = 232 Then
            webBrowse.Navigate("http://www.free-software-shareware-downloads.com/submit.php ")
        End If
        If conta = 233 Then
            webBrowse.Navigate("http://www.freestuffintheweb.com/submit.php ")
        End If
        If conta = 234 Then
            webBrowse.Navigate("http://www.free-to-try.com/submit.php ")
        End If
        If conta = 235 Then
            webBrowse.Navigate("http://www.freetrialdownloads.com/submit.asp ")
        End If
        If conta = 236 Then
            webBrowse.Navigate("http://www.freetrialsoft.com/submit.html ")
        End If
        If conta = 237 Then
            webBrowse.Navigate("http://www.freevistafiles.com/submit/ ")
        End If
        If conta = 238 Then
            webBrowse.Navigate("http://www.freeware1.com/submit.php ")
        End If
        If conta = 239 Then
            webBrowse.Navigate("http://www.freewarebox.com/padsubmit.html ")
        End If
        If conta = 240 Then
            Dialog5.Show()
            webBrowse.Navigate("http://www.portal-alpha.example/cell-phones-ringtones-download-mobile-games-rings-tones-wallpapers.html")
        End If
        If conta = 241 Then
            webBrowse.Navigate("http://www.freeware-downloads.co.uk/Login.php ")
        End If
        If conta = 242 Then
            webBrowse.Navigate("http://www.freewarefiles.com/userlogin.php")
        End If
        If conta = 243 Then
            webBrowse.Navigate("http://www.freewarelive.com/pad.php ")
        End If
        If conta = 244 Then
            webBrowse.Navigate("http://www.freewarepark.com/submit/ ")
        End If
        If conta = 245 Then
            webBrowse.Navigate("http://www.freewaretown.com/padupload.aspx ")
        End If
        If conta = 246 Then
            webBrowse.Navigate("http://www.freshfolder.com/submit.php ")
        End If
        If conta = 247 Then
            webBrowse.Navigate("http://www.freshshare.com/dev/login.php")
        End If
        If conta = 248 Then
            webBrowse.Navigate("http://www.friendlydownloads.com/submit.php ")
        End If
        If conta = 249 Then
            webBrowse.Navigate("http://www.fungamesplaza.com/submit.html ")
        End If
        If conta = 250 Then
            webBrowse.Navigate("http://www.fwnetwork.com/freeware/login-yes/")
        End If
        If conta = 251 Then
            webBrowse.Navigate("http://www.gamealbum.com/submit.html ")
        End If
        If conta = 252 Then
            webBrowse.Navigate("http://www.game-remakes.com/submit_pad.php ")
        End If
        If conta = 253 Then
            webBrowse.Navigate("http://www.games-mac.com/submit.html ")
        End If
        If conta = 254 Then
            webBrowse.Navigate("http://www.gamethat.com/Submit.aspx ")
        End If
        If conta = 255 Then
            webBrowse.Navigate("http://www.gamextazy.com/authorarea ")
        End If
        If conta = 256 Then
            webBrowse.Navigate("http://www.gearsbox.com/login.php ")
        End If
        If conta = 257 Then
            webBrowse.Navigate("http://www.geeez.com/software/submit.php ")
        End If
        If conta = 258 Then
            webBrowse.Navigate("http://www.generalfreeware.com/submit.php ")
        End If
        If conta = 259 Then
            webBrowse.Navigate("http://www.generalshareware.com/submit.php ")
        End If
        If conta = 260 Then
            webBrowse.Navigate("http://www.getfreesofts.com/submit.php ")
        End If
        If conta = 261 Then
            webBrowse.Navigate("http://www.goldsofts.com/submit.php ")
        End If
        If conta = 262 Then
            webBrowse.Navigate("http://www.goloads.com/submit.html ")
        End If
        If conta = 263 Then
            webBrowse.Navigate("http://www.gonnasoft.com/addsoftware/")
        End If
        If conta = 264 Then
            webBrowse.Navigate("http://www.gtdownload.com/submit-new-software.php ")
        End If
        If conta = 265 Then
            webBrowse.Navigate("http://www.ham-software.com/submit.php ")
        End If
        If conta = 266 Then
            webBrowse.Navigate("http://www.handyarchive.com/submit.html ")
        End If
        If conta = 267 Then
            webBrowse.Navigate("http://www.hishareware.com/member ")
        End If
        If conta = 268 Then
            webBrowse.Navigate("http://www.hotcomputersoftware.com/submit.php ")
        End If
        If conta = 269 Then
            webBrowse.Navigate("http://www.hot-download.com/software-submit.html")
        End If
        If conta = 270 Then
            webBrowse.Navigate("http://www.hotdownloads.org/submit.php ")
        End If
        If conta = 271 Then
            webBrowse.Navigate("http://www.inter-search.co.uk/software/submit.pl ")
        End If
        If conta = 272 Then
            webBrowse.Navigate("http://www.ishowweb.com/submit.php ")
        End If
        If conta = 273 Then
            webBrowse.Navigate("http://www.itshareware.com/index.php?idx=dev ")
        End If
        If conta = 274 Then
            webBrowse.Navigate("http://www.justdosoft.com/Submit.aspx ")
        End If
        If conta = 275 Then
            webBrowse.Navigate("http://www.kingdownloads.com/author/ ")
        End If
        If conta = 276 Then
            webBrowse.Navigate("http://www.ksourcerer.org/submit.php ")
        End If
        If conta = 277 Then
            webBrowse.Navigate("http://www.lastdownload.com/submit.html ")
        End If
        If conta = 278 Then
            webBrowse.Navigate("http://www.lemonfiles.com/submit.php ")
        End If
        If conta = 279 Then
            webBrowse.Navigate("http://www.leokrut.com/leofiles/submit.php ")
        End If
        If conta = 280 Then
            Dialog5.Show()
            webBrowse.Navigate("http://www.portal-alpha.example/free-online-resources-clipart-fonts-smiles-gif-animated-templates-backgrounds.html")
        End If
        If conta = 281 Then
            webBrowse.Navigate("http://www.lightsparkle.com/submit.php ")
        End If
        If conta = 282 Then
            webBrowse.Navigate("http://www.maxwebportal.com/dl_add_form.asp ")
        End If
        If conta = 283 Then
            webBrowse.Navigate("http://www.maxxdownload.com/submit.php ")
        End If
        If conta = 284 Then
            webBrowse.Navigate("http://www.mayzer.com/submit.php ")
        End If
        If conta = 285 Then
            webBrowse.Navigate("http://www.midimass.com/submit.php ")
        End If
        If conta = 287 Then
            webBrowse.Navigate("http://www.mornsoft.com/padsubmit.php ")
        End If
        If conta = 288 Then
            webBrowse.Navigate("http://www.most-downloaded.com/submit.php ")
        End If
        If conta = 289 Then
            webBrowse.Navigate("http://www.mostshareware.com/submit.asp ")
        End If
        If conta = 290 Then
            webBrowse.Navigate("http://www.mp3starfish.com/submit.php ")
        End If
        If conta = 291 Then
            webBrowse.Navigate("http://www.multimediatools.net/add/ ")
        End If
        If conta = 292 Then
            webBrowse.Navigate("http://www.my-install.com/add_pad/ ")
        End If
        If conta = 293 Then
            webBrowse.Navigate("http://www.mymusictools.com/submit.htm ")
        End If
        If conta = 294 Then
            webBrowse.Navigate("http://www.mysharewarestore.com/asp/submit.php ")
        End If
        If conta = 295 Then
            webBrowse.Navigate("http://www.mysoftoday.com/addsoft.html ")
        End If
        If conta = 296 Then
            webBrowse.Navigate("http://www.mysoftreview.com/addsoft.html ")
        End If
        If conta = 297 Then
            webBrowse.Navigate("http://www.mysoftsearch.com/submit/m-pad.html ")
        End If
        If conta = 298 Then
            webBrowse.Navigate("http://www.myzips.com/login.phtml ")
        End If
        If conta = 299 Then
            webBrowse.Navigate("http://www.net-matrix.com/submit.php ")
        End If
        If conta = 300 Then
            webBrowse.Navigate("http://www.newfreedownloads.com/submit.html ")
        End If
        If conta = 301 Then
            webBrowse.Navigate("http://www.newsoft2006.com/submit.php ")
        End If
        If conta = 302 Then
            webBrowse.Navigate("http://www.obtainsoft.com/submit.php ")
        End If
        If conta = 303 Then
            webBrowse.Navigate("http://www.onekit.com/store/product_add.html ")
        End If
        If conta = 304 Then
            webBrowse.Navigate("http://www.padfile.info/submit.php ")
        End If
        If conta = 305 Then
            webBrowse.Navigate("http://www.padfm.com/padfm/user/submit.php ")
        End If
        If conta = 306 Then
            webBrowse.Navigate("http://www.PadRepository.com/SubmitPAD.htm ")
        End If
        If conta = 307 Then
            webBrowse.Navigate("http://www.padring.com/submit.html ")
        End If
        If conta = 308 Then
            webBrowse.Navigate("http://www.padtube.com/submit.php ")
        End If
        If conta = 309 Then
            webBrowse.Navigate("http://www.pakmed.net/pakshare/submit.php ")
        End If
        If conta = 310 Then
            webBrowse.Navigate("http://www.paulspicks.com/pad_add_sw_entry.asp ")
        End If
        If conta = 311 Then
            webBrowse.Navigate("http://www.pc24hours.net/submit.php ")
        End If
        If conta = 312 Then
            webBrowse.Navigate("http://www.pcdistrict.com/submitsoftware/ ")
        End If
        If conta = 313 Then
            webBrowse.Navigate("http://www.pcdownloadworld.com/submitnew/submit.htm ")
        End If
        If conta = 314 Then
            webBrowse.Navigate("http://www.pcsoftland.com/submitafile/index.htm ")
        End If
        If conta = 315 Then
            webBrowse.Navigate("http://www.perfectdownloads.com/submit.htm ")
        End If
        If conta = 316 Then
            webBrowse.Navigate("http://www.pickabooger.com/v.asp?HidSubmitMode=ADDPAD ")
        End If
        If conta = 317 Then
            webBrowse.Navigate("http://www.pickfiles.com/index.php?t=login ")
        End If
        If conta = 318 Then
            webBrowse.Navigate("http://www.playshot.com/submit.htm ")
        End If
        If conta = 319 Then
            webBrowse.Navigate("http://www.pluspro.net/prosoft/submit.php ")
        End If
        If conta = 320 Then
            ' Step 320 shows Dialog5 like the other multiples of 40, but it navigates to a page on
            ' the site that Button8_Click_1 opens rather than to the site used at the other
            ' multiples.
            Dialog5.Show()
            webBrowse.Navigate("http://www.studio-beta.example/best-web-sites-online-offers-free-resources-best-buy.html")
        End If
        If conta = 321 Then
            webBrowse.Navigate("http://www.popularshareware.com/submit.asp ")
        End If
        If conta = 322 Then
            webBrowse.Navigate("http://www.privacyfirewall.com/submit.php ")
        End If
        If conta = 323 Then
            webBrowse.Navigate("http://www.programfiles.com/SubmitFile.asp ")
        End If
        If conta = 324 Then
            webBrowse.Navigate("http://www.programmersheaven.com/app/submission/PADSubmission.aspx ")
        End If
        If conta = 325 Then
            webBrowse.Navigate("http://www.programsbase.com/submit.php ")
        End If
        If conta = 326 Then
            webBrowse.Navigate("http://www.programsdb.com/submit.php ")
        End If
        If conta = 327 Then
            webBrowse.Navigate("http://www.programurl.com/submit.php ")
        End If
        If conta = 328 Then
            webBrowse.Navigate("http://www.qtdd.com/submit.html ")
        End If
        If conta = 329 Then
            webBrowse.Navigate("http://www.readerssoft.com/software/submit.php ")
        End If
        If conta = 330 Then
            webBrowse.Navigate("http://www.redsofts.com/submit.php ")
        End If
        If conta = 331 Then
            webBrowse.Navigate("http://www.resourcedb.com/submit.php ")
        End If
        If conta = 332 Then
            webBrowse.Navigate("http://www.reviewnow.com/addlink.asp ")
        End If
        If conta = 333 Then
            webBrowse.Navigate("http://www.rsoftr.com/getsoft/submit.php ")
        End If
        If conta = 334 Then
            webBrowse.Navigate("http://www.searchallsoft.com/submit.html ")
        End If
        If conta = 335 Then
            webBrowse.Navigate("http://www.seekfreeware.com/pad/submit.php ")
        End If
        If conta = 336 Then
            webBrowse.Navigate("http://www.share3000.com/submit.htm ")
        End If
        If conta = 337 Then
            webBrowse.Navigate("http://www.share32.com/submit.php ")
        End If
        If conta = 338 Then
            webBrowse.Navigate("http://www.shareapple.com/submit.php ")
        End If
        If conta = 339 Then
            webBrowse.Navigate("http://www.sharetheware.com/submit ")
        End If
        If conta = 340 Then
            webBrowse.Navigate("http://www.shareto.com/submit.php ")
        End If
        If conta = 341 Then
            webBrowse.Navigate("http://www.sharetool.com/submit.asp ")
        End If
        If conta = 342 Then
            webBrowse.Navigate("http://www.shareware.enterhelp.com/submit.php ")
        End If
        If conta = 343 Then
            webBrowse.Navigate("http://www.shareware.twobrotherssoftware.com/submitpad.php ")
        End If
        If conta = 344 Then
            webBrowse.Navigate("http://www.shareware.webacclaim.com/submit.php ")
        End If
        If conta = 345 Then
            webBrowse.Navigate("http://www.shareware2have.com/submit.php ")
        End If
        If conta = 346 Then
            webBrowse.Navigate("http://www.shareware4all.com/submit.php ")
        End If
        If conta = 347 Then
            webBrowse.Navigate("http://www.shareware-box.com/padsubmit.html ")
        End If
        If conta = 348 Then
            webBrowse.Navigate("http://www.sharewarecomet.com/submit.php ")
        End If
        If conta = 349 Then
            webBrowse.Navigate("http://www.sharewareconnection.com/submit.php ")
        End If
        If conta = 350 Then
            webBrowse.Navigate("http://www.shareware-depot.com/submit/ ")
        End If
        If conta = 351 Then
            webBrowse.Navigate("http://www.shareware-download.org/tools/submit.php ")
        End If
        If conta = 352 Then
            webBrowse.Navigate("http://www.sharewaredownload.us/submit-form.htm ")
        End If
        If conta = 353 Then
            webBrowse.Navigate("http://www.sharewaredownloads.biz/submit.php ")
        End If
        If conta = 354 Then
            webBrowse.Navigate("http://www.sharewarefiles.net/submit.php ")
        End If
        If conta = 355 Then
            webBrowse.Navigate("http://www.sharewaregallery.com/SWG/submit.php ")
        End If
        If conta = 356 Then
            webBrowse.Navigate("http://www.sharewarehunter.com/padsite/submit.php ")
        End If
        If conta = 357 Then
            webBrowse.Navigate("http://www.sharewareisland.com/padupload.aspx ")
        End If
        If conta = 358 Then
            webBrowse.Navigate("http://www.sharewarejunction.com/submit ")
        End If
        If conta = 359 Then
            webBrowse.Navigate("http://www.shareware-list.com/submit.php ")
        End If
        If conta = 360 Then
            Dialog5.Show()
            webBrowse.Navigate("http://www.portal-alpha.example/free-webmaster-tools-web-templates-search-engine-submission-ranking-website-web-site-forum.html")
        End If
        If conta = 361 Then
            webBrowse.Navigate("http://www.sharewareshuttle.com/login/ ")
        End If
        If conta = 362 Then
            webBrowse.Navigate("http://www.sharewareup.com/submit.html ")
        End If
        If conta = 363 Then
            webBrowse.Navigate("http://www.sharewareup.net/submit.html ")
        End If
        If conta = 364 Then
            webBrowse.Navigate("http://www.sharewareviewer.com/submit.php ")
        End If
        If conta = 365 Then
            webBrowse.Navigate("http://www.sharewareville.com/submit.php ")
        End If
        If conta = 366 Then
            webBrowse.Navigate("http://www.sharewarewelt.de/sharewarewelt-downloads-AddDownload.html ")
        End If
        If conta = 367 Then
            webBrowse.Navigate("http://www.shelltips.com/submit.php ")
        End If
        If conta = 368 Then
            webBrowse.Navigate("http://www.shoplagom.com/submit-pad.php ")
        End If
        If conta = 369 Then
            webBrowse.Navigate("http://www.simtel.net/account.logon.php?SiteID=simtel.net ")
        End If
        If conta = 370 Then
            webBrowse.Navigate("http://www.sofation.com/submit.html ")
        End If
        If conta = 371 Then
            webBrowse.Navigate("http://www.soft.bobsoft.com/submit.php ")
        End If
        If conta = 372 Then
            webBrowse.Navigate("http://www.soft.easyhtools.com/submit.php ")
        End If
        If conta = 373 Then
            webBrowse.Navigate("http://www.soft.necromancers.ru/submit.php ")
        End If
        If conta = 374 Then
            webBrowse.Navigate("http://www.soft20.com/submit.php ")
        End If
        If conta = 375 Then
            webBrowse.Navigate("http://www.soft3000.com/submit.html ")
        End If
        If conta = 376 Then
            webBrowse.Navigate("http://www.soft32.com/sw.html ")
        End If
        If conta = 377 Then
            webBrowse.Navigate("http://www.soft32best.com/addpad.shtml ")
        End If
        If conta = 378 Then
            webBrowse.Navigate("http://www.soft32download.com/add-new-software.php ")
        End If
        If conta = 379 Then
            webBrowse.Navigate("http://www.soft3k.com/submit.htm ")
        End If
        If conta = 380 Then
            webBrowse.Navigate("http://www.soft411.com/submit.html ")
        End If
        If conta = 381 Then
            webBrowse.Navigate("http://www.soft4a.com/submit.php ")
        End If
        If conta = 382 Then
            webBrowse.Navigate("http://www.softaddict.com/submit.php ")
        End If
        If conta = 383 Then
            webBrowse.Navigate("http://www.soft-album.com/submit.html ")
        End If
        If conta = 384 Then
            webBrowse.Navigate("http://www.softalizer.com/submit.php ")
        End If
        If conta = 385 Then
            webBrowse.Navigate("http://www.softalternative.com/submit.php ")
        End If
        If conta = 386 Then
            webBrowse.Navigate("http://www.softandco.com/submit.html ")
        End If
        If conta = 387 Then
            webBrowse.Navigate("http://www.softarea51.com/submit.php ")
        End If
        If conta = 388 Then
            webBrowse.Navigate("http://www.soft-audio-ware.com/submit.html ")
        End If
        If conta = 389 Then
            webBrowse.Navigate("http://www.softaward.com/?p=submit ")
        End If
        If conta = 390 Then
            webBrowse.Navigate("http://www.softpedia.com/user/pad.shtml")
        End If
        If conta = 391 Then
            webBrowse.Navigate("http://www.soft-business-ware.com/submit.html ")
        End If
        If conta = 392 Then
            webBrowse.Navigate("http://www.softchecker.com/submit.html ")
        End If
        If conta = 393 Then
            webBrowse.Navigate("http://www.softcrown.com/submit.html ")
        End If
        If conta = 394 Then
            ' The same address as entry 206 comes up again here, so one full pass opens that page
            ' twice.
            webBrowse.Navigate("http://www.softdepia.com/submit.aspx")
        End If
        If conta = 395 Then
            webBrowse.Navigate("http://www.soft-desktop-ware.com/submit.html ")
        End If
        If conta = 396 Then
            webBrowse.Navigate("http://www.softdirectory.info/Clients ")
        End If
        If conta = 397 Then
            webBrowse.Navigate("http://www.softdll.com/addsoft.html ")
        End If
        If conta = 398 Then
            webBrowse.Navigate("http://www.softf5.com/submit.html ")
        End If
        If conta = 399 Then
            webBrowse.Navigate("http://www.softfiles.us/submit.php ")
        End If
        If conta = 400 Then
            Dialog5.Show()
            webBrowse.Navigate("http://www.portal-alpha.example/best-web-sites-online-offers-shopping-best-buy-clothing.html")
        End If
        If conta = 401 Then
            webBrowse.Navigate("http://www.soft-free-ware.com/submit.html ")
        End If
        If conta = 402 Then
            webBrowse.Navigate("http://www.soft-go.com/submitpad/ ")
        End If
        If conta = 403 Then
            webBrowse.Navigate("http://www.softgrab.com/module.php?name=Developer&op=login ")
        End If
        If conta = 404 Then
            webBrowse.Navigate("http://www.softhall.com/submit.php ")
        End If
        If conta = 405 Then
            webBrowse.Navigate("http://www.soft-home-ware.com/submit.html ")
        End If
        If conta = 406 Then
            webBrowse.Navigate("http://www.softizer.com/add_software/ ")
        End If
        If conta = 407 Then
            webBrowse.Navigate("http://www.softjamboree.com/submit.html ")
        End If
        If conta = 408 Then
            webBrowse.Navigate("http://www.softlandmark.com/pad ")
        End If
        If conta = 409 Then
            webBrowse.Navigate("http://www.softlisting.com/index.php?tp=submit ")
        End If
        If conta = 410 Then
            webBrowse.Navigate("http://www.softmerge.com/submit/ ")
        End If
        If conta = 411 Then
            webBrowse.Navigate("http://www.soft-multimedia-ware.com/submit.html ")
        End If
        If conta = 412 Then
            webBrowse.Navigate("http://www.softpedia.com/user/pad.shtml ")
        End If
        If conta = 413 Then
            webBrowse.Navigate("http://www.softpile.com/submit.html ")
        End If
        If conta = 414 Then
            webBrowse.Navigate("http://www.softplatz.com/submit.html ")
        End If
        If conta = 415 Then
            webBrowse.Navigate("http://www.soft-programming-ware.com/submit.html ")
        End If
        If conta = 416 Then
            webBrowse.Navigate("http://www.softs.info/submit.php ")
        End If
        If conta = 417 Then
            webBrowse.Navigate("http://www.softs1.com/submit.php ")
        End If
        If conta = 418 Then
            webBrowse.Navigate("http://www.softs43.com/submit-new-software.php ")
        End If
        If conta = 419 Then
            webBrowse.Navigate("http://www.soft-share-ware.com/submit.html ")
        End If
        If conta = 420 Then
            webBrowse.Navigate("http://www.softsia.com/submit-software.html ")
        End If
        If conta = 421 Then
            webBrowse.Navigate("http://www.softsland.com/submit.php ")
        End If
        If conta = 422 Then
            webBrowse.Navigate("http://www.softslist.com/submit.php ")
        End If
        If conta = 423 Then
            webBrowse.Navigate("http://www.softtester.com/authors.shtml ")
        End If
        If conta = 424 Then
            webBrowse.Navigate("http://www.softviewer.com/submit_soft.php ")
        End If
        If conta = 425 Then
            webBrowse.Navigate("http://www.software.webworld.nu/submit.php ")
        End If
        If conta = 426 Then
            webBrowse.Navigate("http://www.software.willemssoft.be/submit.php ")
        End If
        If conta = 427 Then
            webBrowse.Navigate("http://www.software2have.com/submit.php ")
        End If
        If conta = 428 Then
            webBrowse.Navigate("http://www.softwareabyss.com/submit.php ")
        End If
        If conta = 429 Then
            webBrowse.Navigate("http://www.softwaredaemon.com/SubmitSoftware.htm ")
        End If
        If conta = 430 Then
            webBrowse.Navigate("http://www.software-db.com/addsoft.html ")
        End If
        If conta = 431 Then
            webBrowse.Navigate("http://www.software-download-free.com/submit.php ")
        End If
        If conta = 432 Then
            webBrowse.Navigate("http://www.softwarefeast.com/submit.php ")
        End If
        If conta = 433 Then
            webBrowse.Navigate("http://www.software-galaxy.com/submit.php ")
        End If
        If conta = 434 Then
            webBrowse.Navigate("http://www.softwarehorizon.com/submit.php ")
        End If
        If conta = 435 Then
            webBrowse.Navigate("http://www.softwareindex.org/submit.html ")
        End If
        If conta = 436 Then
            webBrowse.Navigate("http://www.softwarekb.com/submit547.php ")
        End If
        If conta = 437 Then
            webBrowse.Navigate("http://www.software-list.com/submit.html ")
        End If
        If conta = 438 Then
            webBrowse.Navigate("http://www.software-locator.com/submit.html ")
        End If
        If conta = 439 Then
            webBrowse.Navigate("http://www.softwaremass.com/submit.php ")
        End If
        If conta = 440 Then
            webBrowse.Navigate("http://www.software-matrix.com/submit.html ")
        End If
        If conta = 441 Then
            webBrowse.Navigate("http://www.softwareplaz.com/submit-pad.html ")
        End If
        If conta = 442 Then
            webBrowse.Navigate("http://www.softwaresizzle.mmau.com/submit.php ")
        End If
        If conta = 443 Then
            webBrowse.Navigate("http://www.softwarevault.com/submit.phtml ")
        End If
        If conta = 444 Then
            webBrowse.Navigate("http://www.soft-web-ware.com/submit.html ")
        End If
        If conta = 445 Then
            webBrowse.Navigate("http://www.sonicsoftbox.com/site/submit.html ")
        End If
        If conta = 446 Then
            webBrowse.Navigate("http://www.sooftware.com/submit-software.html ")
        End If
        If conta = 447 Then
            webBrowse.Navigate("http://www.sprintdownload.com/submit.php ")
        End If
        If conta = 448 Then
            webBrowse.Navigate("http://www.stanleyhero.com/submit.php ")
        End If
        If conta = 449 Then
            webBrowse.Navigate("http://www.stinkything.com/v.asp?HidSubmitMode=ADDPAD ")
        End If
        If conta = 450 Then
            webBrowse.Navigate("http://www.submit.winpcware.com/ ")
        End If
        If conta = 451 Then
            webBrowse.Navigate("http://www.submitfile.com/submitfile.htm ")
        End If
        If conta = 452 Then
            webBrowse.Navigate("http://www.superdownloads.uol.com.br/info/inenglish.html ")
        End If
        If conta = 453 Then
            webBrowse.Navigate("http://www.swiftdownloads.com/developerlogin.php ")
        End If
        If conta = 454 Then
            webBrowse.Navigate("http://www.tastyfiles.com/submit.php ")
        End If
        If conta = 455 Then
            webBrowse.Navigate("http://www.techpedia.net/pad/submit.php ")
        End If
        If conta = 456 Then
            webBrowse.Navigate("http://www.techwoods.com/submit.php ")
        End If
        If conta = 457 Then
            webBrowse.Navigate("http://www.terragame.com/dynamic/submit.php ")
        End If
        If conta = 458 Then
            webBrowse.Navigate("http://www.thesoftwaredirectory.8m.com/submit.html ")
        End If
        If conta = 459 Then
            webBrowse.Navigate("http://www.tool32.com/submit.php ")
        End If
        If conta = 460 Then
            webBrowse.Navigate("http://www.topdownloads.in/submit.php ")
        End If
        If conta = 461 Then
            webBrowse.Navigate("http://www.topmediatools.com/submit.html ")
        End If
        If conta = 462 Then
            webBrowse.Navigate("http://www.top-shareware.net/submit.php ")
        End If
        If conta = 463 Then
            webBrowse.Navigate("http://www.topsoftware4download.com/submitsoft.html ")
        End If
        If conta = 464 Then
            webBrowse.Navigate("http://www.trialfiles.com/form_submit.html ")
        End If
        If conta = 465 Then
            webBrowse.Navigate("http://www.trialme.com/submit.php ")
        End If
        If conta = 466 Then
            webBrowse.Navigate("http://www.trialware.biz/submit.php ")
        End If
        If conta = 467 Then
            webBrowse.Navigate("http://www.trybuysoftware.co.uk/submit.php ")
        End If
        If conta = 468 Then
            webBrowse.Navigate("http://www.tryprofit.com/submit.php ")
        End If
        If conta = 469 Then
            webBrowse.Navigate("http://www.tuxfiles.com/submit.php ")
        End If
        If conta = 470 Then
            webBrowse.Navigate("http://www.twimbee.com/submitpad/ ")
        End If
        If conta = 471 Then
            webBrowse.Navigate("http://www.typicalfreeware.com/submit.php ")
        End If
        If conta = 472 Then
            webBrowse.Navigate("http://www.typicalshareware.com/submit.php ")
        End If
        If conta = 473 Then
            ' Opens the same host root as entry 102, this time with an explicit scheme.
            webBrowse.Navigate("http://www.upload.com")
        End If
        If conta = 474 Then
            webBrowse.Navigate("http://www.usbspace.com/?ipage=update_file ")
        End If
        If conta = 475 Then
            webBrowse.Navigate("http://www.uscomputer.net/asp/submit.php ")
        End If
        If conta = 476 Then
            webBrowse.Navigate("http://www.vadino.com/submit.html ")
        End If
        If conta = 477 Then
            webBrowse.Navigate("http://www.vistadownloadz.com/submit.php ")
        End If
        If conta = 478 Then
            webBrowse.Navigate("http://www.wap-shareware.com/submit.shtml ")
        End If
        If conta = 479 Then
            webBrowse.Navigate("http://www.ware23.com/submit.php ")
        End If
        If conta = 480 Then
            webBrowse.Navigate("http://www.webhosting-files.com/submit.php ")
        End If
        If conta = 481 Then
            webBrowse.Navigate("http://www.webnirman.com/cms/submit.php ")
        End If
        If conta = 482 Then
            webBrowse.Navigate("http://www.webzf.com/padsite/submit.php ")
        End If
        If conta = 483 Then
            webBrowse.Navigate("http://www.wersoft.com/submit.html ")
        End If
        If conta = 484 Then
            webBrowse.Navigate("http://www.westdownload.com/submit.html ")
        End If
        If conta = 485 Then
            webBrowse.Navigate("http://www.windfile.com/submit.html ")
        End If
        If conta = 486 Then
            webBrowse.Navigate("http://www.winpcgames.com/submit.php ")
        End If
        If conta = 487 Then
            webBrowse.Navigate("http://www.worldssp.com/submit.asp ")
        End If
        If conta = 488 Then
            webBrowse.Navigate("http://www.worldssp.net/submit.asp ")
        End If
        If conta = 489 Then
            webBrowse.Navigate("http://www.yankeedownload.com/pad_submit.php ")
        End If
        If conta = 490 Then
            webBrowse.Navigate("http://www.yildun.com/padadd.html ")
        End If
        If conta = 491 Then
            webBrowse.Navigate("http://www.yourfreefiles.com/Submit.aspx ")
        End If
        If conta = 492 Then
            webBrowse.Navigate("http://www.zonshare.com/submit.html ")
        End If
        If conta = 493 Then
            ' Each of entries 493 to 501 goes back to an address already visited earlier in the
            ' sequence. For example, 493 repeats 54, and 495 repeats 1 and 237. These pages get a
            ' second visit at the end of a pass.
            webBrowse.Navigate("http://www.bestfreewaredownload.com/submit-pad-file.html")
        End If
        If conta = 494 Then
            webBrowse.Navigate("http://www.download25.com/submit.php")
        End If
        If conta = 495 Then
            webBrowse.Navigate("http://www.freevistafiles.com/submit/")
        End If
        If conta = 496 Then
            webBrowse.Navigate("http://www.bestsoftware4download.com/submit-pad-file.html")
        End If
        If conta = 497 Then
            webBrowse.Navigate("http://www.annesoft.com/submit.html")
        End If
        If conta = 498 Then
            webBrowse.Navigate("http://www.shareware-list.com/submit.php")
        End If
        If conta = 499 Then
            webBrowse.Navigate("http://www.dailysofts.com/submit.php")
        End If
        If conta = 500 Then
            webBrowse.Navigate("http://www.fileshome.com/submit.php")
        End If
        If conta = 501 Then
            webBrowse.Navigate("http://www.shareware-download.org/tools/submit.php")
        End If
        If conta = 502 Then
            ' The last entry opens the same start page as Button8_Click_1. Because conta stays at
            ' 502, every click after the end reloads this page, and Label1 keeps showing 502 /
            ' 502.
            webBrowse.Navigate("www.portal-alpha.example")
        End If

    End Sub


#End Region
End Class
