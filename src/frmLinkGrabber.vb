''' <summary>
''' Lists the addresses of the links on the main window's current page.
''' </summary>
Public Class frmLinkGrabber

    Private Sub frmLinkGrabber_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        For Each link As HtmlElement In frmMain.webBrowse.Document.Links
            lstLinks.Items.Add(link.GetAttribute("href"))
        Next
    End Sub

End Class
