''' <summary>
''' Shown modeless by the walker at steps 40, 80, ... 400, whose page is one of our own sites.
''' </summary>
Public Class Dialog5

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
