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

    Public Function ShowMain() As frmMain
        Dim main As New frmMain
        main.Show()
        WaitFor(Function() main.Visible)
        Return main
    End Function

End Module
