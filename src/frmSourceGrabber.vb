''' <summary>
''' Shows the HTML of the main window's current page.
''' </summary>
Public Class frmSourceGrabber

    Private Sub frmSourceGrabber_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        txtSource.Text = frmMain.webBrowse.Document.Body.Parent.OuterHtml
    End Sub

End Class
