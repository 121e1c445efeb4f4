<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImageGrabber
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstImages = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'lstImages
        '
        Me.lstImages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstImages.Name = "lstImages"
        '
        'frmImageGrabber
        '
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Text = "Image Grabber"
        Me.Controls.Add(Me.lstImages)
        Me.Name = "frmImageGrabber"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstImages As System.Windows.Forms.ListBox
End Class
