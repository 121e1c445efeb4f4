''' <summary>
''' Lists the addresses of the images on the main window's current page.
''' </summary>
Public Class frmImageGrabber

    Private Sub frmImageGrabber_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        For Each img As HtmlElement In frmMain.webBrowse.Document.Images
            lstImages.Items.Add(img.GetAttribute("src"))
        Next
    End Sub

End Class
