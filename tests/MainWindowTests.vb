''' <summary>
''' Tests the main window by driving its controls the way a user would. Each test opens a main
''' window with ShowMain, clicks buttons and menu items with PerformClick, and uses WaitFor to pump
''' messages so that dialogs opened by a click can appear. The constructor resets the shared saved
''' favorites and turns autoload on, and Dispose closes every window afterwards, so each test starts
''' from the same state.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Public Sub New()
        ' The settings object is shared and can be saved between tests, so clearing it here keeps
        ' favorites from an earlier test out of the next one.
        Settings().Favorites_Menu.Clear()
        Settings().Favorites_AutoLoad = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing everything keeps leftover dialogs from being found by OpenForm in a later test.
        CloseAll()
    End Sub

    <Fact>
    Public Sub OpensAtTheStartOfTheList()
        Dim main As frmMain = ShowMain()
        Assert.True(main.Visible)
        Assert.Equal("0 / 502", main.Label1.Text)
    End Sub

    <Fact>
    Public Sub WalkerShowsDialog5AtStepForty()
        Dim main As frmMain = ShowMain()
        For n As Integer = 1 To 39
            main.Button4.PerformClick()
        Next
        ' The condition never holds, so this only pumps messages for one second, which gives any
        ' dialog raised by the 39 clicks time to show before the assertion.
        WaitFor(Function() False, 1)
        Assert.Null(OpenForm(Of Dialog5)())
        main.Button4.PerformClick()
        WaitFor(Function() OpenForm(Of Dialog5)() IsNot Nothing)
        Assert.NotNull(OpenForm(Of Dialog5)())
        Assert.Equal("40 / 502", main.Label1.Text)
    End Sub

    <Fact>
    Public Sub InfoAboutUsOpensDialog4()
        Dim main As frmMain = ShowMain()
        Dim seen As Dialog4 = Nothing
        ' PerformClick does not return until the click's handler ends, so the test cannot close
        ' the dialog itself. The timer's Tick runs on the UI thread inside whatever message loop
        ' is active, records Dialog4, stops itself and presses OK so the click can return.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    seen = OpenForm(Of Dialog4)()
                                    If seen IsNot Nothing Then
                                        closer.Stop()
                                        seen.OK_Button.PerformClick()
                                    End If
                                End Sub
        closer.Start()
        main.mnuAbout.PerformClick()
        closer.Dispose()
        Assert.NotNull(seen)
        Assert.Contains("1.0.1", seen.lblInfo.Text)
    End Sub

    <Fact>
    Public Sub ExitCancelLeavesTheWindowOpen()
        Dim main As frmMain = ShowMain()
        main.Command4.PerformClick()
        WaitFor(Function() OpenForm(Of Dialog6)() IsNot Nothing)
        OpenForm(Of Dialog6)().Cancel_Button.PerformClick()
        WaitFor(Function() OpenForm(Of Dialog6)() Is Nothing)
        Assert.Null(OpenForm(Of Dialog6)())
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub EditFavoritesRemovesTheSelectedOne()
        Settings().Favorites_Menu.AddRange({"http://a.example/", "http://b.example/"})
        Dim main As frmMain = ShowMain()
        main.ToolStripMenuItem3.PerformClick()
        WaitFor(Function() OpenForm(Of frmFavorites)() IsNot Nothing)
        Dim favorites As frmFavorites = OpenForm(Of frmFavorites)()
        Assert.Equal(2, favorites.lstFavorites.Items.Count)

        ' Nothing is selected yet, so Remove must leave both saved entries in place.
        favorites.btnRemove.PerformClick()
        Assert.Equal(2, Settings().Favorites_Menu.Count)

        favorites.lstFavorites.SelectedItem = "http://a.example/"
        favorites.btnRemove.PerformClick()
        Assert.Equal({"http://b.example/"}, Settings().Favorites_Menu.Cast(Of String)())
        ' A removal must update both the saved list and the main window's combo box.
        Assert.Equal({"http://b.example/"}, main.ToolStripComboBox1.Items.Cast(Of String)())

        ' Saving and then reloading shows that the removal persists beyond the in-memory
        ' collection.
        Settings().Save()
        Settings().Reload()
        Assert.Equal({"http://b.example/"}, Settings().Favorites_Menu.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub ManualLoadListsTheSavedFavoritesOnce()
        Settings().Favorites_Menu.AddRange({"http://a.example/", "http://b.example/"})
        Settings().Favorites_AutoLoad = False
        Dim main As frmMain = ShowMain()
        Assert.Empty(main.ToolStripComboBox1.Items)
        main.ToolStripMenuItem7.PerformClick()
        ' The second click must not append duplicates, so the list still holds each favorite once.
        main.ToolStripMenuItem7.PerformClick()
        Assert.Equal({"http://a.example/", "http://b.example/"}, main.ToolStripComboBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub LoadAtStartupOffLeavesTheNextWindowEmpty()
        Settings().Favorites_Menu.Add("http://a.example/")
        Dim main As frmMain = ShowMain()
        Assert.True(main.ToolStripMenuItem8.Checked)
        main.ToolStripMenuItem8.PerformClick()
        Assert.False(Settings().Favorites_AutoLoad)

        ' A new window reads the changed setting when it starts, so it loads no favorites and
        ' shows the option unchecked.
        Dim nextWindow As frmMain = ShowMain()
        Assert.Empty(nextWindow.ToolStripComboBox1.Items)
        Assert.False(nextWindow.ToolStripMenuItem8.Checked)
    End Sub

End Class
