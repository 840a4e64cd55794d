<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.ConnectionLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ConnectionLabel
        '
        Me.ConnectionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConnectionLabel.Name = "ConnectionLabel"
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(520, 80)
        Me.Controls.Add(Me.ConnectionLabel)
        Me.Name = "MainForm"
        Me.Text = "Encryption"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConnectionLabel As System.Windows.Forms.Label
End Class
