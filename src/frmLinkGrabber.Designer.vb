<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLinkGrabber
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstLinks = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'lstLinks
        '
        Me.lstLinks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstLinks.Name = "lstLinks"
        '
        'frmLinkGrabber
        '
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Text = "Link Grabber"
        Me.Controls.Add(Me.lstLinks)
        Me.Name = "frmLinkGrabber"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstLinks As System.Windows.Forms.ListBox
End Class
