<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFavorites
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstFavorites = New System.Windows.Forms.ListBox
        Me.btnRemove = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lstFavorites
        '
        Me.lstFavorites.Location = New System.Drawing.Point(12, 12)
        Me.lstFavorites.Size = New System.Drawing.Size(360, 199)
        Me.lstFavorites.Name = "lstFavorites"
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(297, 220)
        Me.btnRemove.Size = New System.Drawing.Size(75, 23)
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.Name = "btnRemove"
        '
        'frmFavorites
        '
        Me.ClientSize = New System.Drawing.Size(384, 255)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit favorites"
        Me.Controls.Add(Me.lstFavorites)
        Me.Controls.Add(Me.btnRemove)
        Me.Name = "frmFavorites"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstFavorites As System.Windows.Forms.ListBox
    Friend WithEvents btnRemove As System.Windows.Forms.Button
End Class
