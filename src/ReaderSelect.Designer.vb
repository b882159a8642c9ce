<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReaderSelect
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cboReaders = New System.Windows.Forms.ComboBox
        Me.btnSelect = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cboReaders
        '
        Me.cboReaders.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReaders.Location = New System.Drawing.Point(12, 12)
        Me.cboReaders.Name = "cboReaders"
        Me.cboReaders.Size = New System.Drawing.Size(260, 21)
        Me.cboReaders.TabIndex = 0
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(197, 45)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 23)
        Me.btnSelect.TabIndex = 1
        Me.btnSelect.Text = "Select"
        '
        'ReaderSelect
        '
        Me.ClientSize = New System.Drawing.Size(284, 80)
        Me.Controls.Add(Me.cboReaders)
        Me.Controls.Add(Me.btnSelect)
        Me.Name = "ReaderSelect"
        Me.Text = "Reader Selection"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents cboReaders As System.Windows.Forms.ComboBox
    Friend WithEvents btnSelect As System.Windows.Forms.Button
End Class
