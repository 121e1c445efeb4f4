''' <summary>
''' Asks whether to exit, from File -> Exit and the Exit button. OK ends the program; Cancel
''' closes only this dialog.
''' </summary>
Public Class Dialog6

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Application.Exit()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

End Class
