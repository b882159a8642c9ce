<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Capture
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pbFingerprint = New System.Windows.Forms.PictureBox
        CType(Me.pbFingerprint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbFingerprint
        '
        Me.pbFingerprint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbFingerprint.Name = "pbFingerprint"
        Me.pbFingerprint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbFingerprint.TabIndex = 0
        Me.pbFingerprint.TabStop = False
        '
        'Capture
        '
        Me.ClientSize = New System.Drawing.Size(320, 360)
        Me.Controls.Add(Me.pbFingerprint)
        Me.Name = "Capture"
        Me.Text = "Capture"
        CType(Me.pbFingerprint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents pbFingerprint As System.Windows.Forms.PictureBox
End Class
