Partial Class start
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(start))
        '
        'T103
        '
        Me.T103.Name = "T103"
        Me.T103.Size = New System.Drawing.Size(20, 22)
        Me.T103.TabIndex = 559
        '
        'T110
        '
        Me.T110.Location = New System.Drawing.Point(366, 208)
        Me.T110.Name = "T110"
        Me.T110.Size = New System.Drawing.Size(20, 22)
        Me.T110.TabIndex = 560
        '
        'T109
        '
        Me.T109.Location = New System.Drawing.Point(340, 208)
        Me.T109.Name = "T109"
        Me.T109.Size = New System.Drawing.Size(20, 22)
        Me.T109.TabIndex = 561
        '
        'T108
        '
        Me.T108.Location = New System.Drawing.Point(314, 208)
        Me.T108.Name = "T108"
        Me.T108.Size = New System.Drawing.Size(20, 22)
        Me.T108.TabIndex = 562
        '
        'T107
        '
        Me.T107.Location = New System.Drawing.Point(288, 208)
        Me.T107.Name = "T107"
        Me.T107.Size = New System.Drawing.Size(20, 22)
        Me.T107.TabIndex = 563
        '
        'T106
        '
        Me.T106.Location = New System.Drawing.Point(262, 208)
        Me.T106.Name = "T106"
        Me.T106.Size = New System.Drawing.Size(20, 22)
        Me.T106.TabIndex = 564
        '
        'T105
        '
        Me.T105.Location = New System.Drawing.Point(236, 208)
        Me.T105.Name = "T105"
        Me.T105.Size = New System.Drawing.Size(20, 22)
        Me.T105.TabIndex = 565
        '
        'T104
        '
        Me.T104.Location = New System.Drawing.Point(210, 208)
        Me.T104.Name = "T104"
        Me.T104.Size = New System.Drawing.Size(20, 22)
        Me.T104.TabIndex = 566
        '
        'T111
        '
        Me.T111.Location = New System.Drawing.Point(392, 208)
        Me.T111.Name = "T111"
        Me.T111.Size = New System.Drawing.Size(20, 22)
        Me.T111.TabIndex = 567
        '
        'T112
        '
        Me.T112.Location = New System.Drawing.Point(418, 208)
        Me.T112.Name = "T112"
        Me.T112.Size = New System.Drawing.Size(20, 22)
        Me.T112.TabIndex = 568
        '
        'T113
        '
        Me.T113.Location = New System.Drawing.Point(21, 236)
        Me.T113.Name = "T113"
        Me.T113.Size = New System.Drawing.Size(20, 22)
        Me.T113.TabIndex = 569
        '
        'T114
        '
        Me.T114.Location = New System.Drawing.Point(49, 236)
        Me.T114.Name = "T114"
        Me.T114.Size = New System.Drawing.Size(20, 22)
        Me.T114.TabIndex = 570
        '
        'T115
        '
        Me.T115.Location = New System.Drawing.Point(75, 236)
        Me.T115.Name = "T115"
        Me.T115.Size = New System.Drawing.Size(20, 22)
        Me.T115.TabIndex = 571
        '
        'T116
        '
        Me.T116.Location = New System.Drawing.Point(101, 236)
        Me.T116.Name = "T116"
        Me.T116.Size = New System.Drawing.Size(20, 22)
        Me.T116.TabIndex = 572
        '
        'T117
        '
        Me.T117.Location = New System.Drawing.Point(130, 236)
        Me.T117.Name = "T117"
        Me.T117.Size = New System.Drawing.Size(20, 22)
        Me.T117.TabIndex = 573
        '
        'T118
        '
        Me.T118.Location = New System.Drawing.Point(156, 236)
        Me.T118.Name = "T118"
        Me.T118.Size = New System.Drawing.Size(20, 22)
        Me.T118.TabIndex = 574
        '
        'T119
        '
        Me.T119.Location = New System.Drawing.Point(182, 236)
        Me.T119.Name = "T119"
        Me.T119.Size = New System.Drawing.Size(20, 22)
        Me.T119.TabIndex = 575
        '
        'T126
        '
        Me.T126.Location = New System.Drawing.Point(366, 236)
        Me.T126.Name = "T126"
        Me.T126.Size = New System.Drawing.Size(20, 22)
        Me.T126.TabIndex = 576
        '
        'T125
        '
        Me.T125.Location = New System.Drawing.Point(340, 236)
        Me.T125.Name = "T125"
        Me.T125.Size = New System.Drawing.Size(20, 22)
        Me.T125.TabIndex = 577
        '
        'T124
        '
        Me.T124.Location = New System.Drawing.Point(314, 236)
        Me.T124.Name = "T124"
        Me.T124.Size = New System.Drawing.Size(20, 22)
        Me.T124.TabIndex = 578
        '
        'T123
        '
        Me.T123.Location = New System.Drawing.Point(288, 236)
        Me.T123.Name = "T123"
        Me.T123.Size = New System.Drawing.Size(20, 22)
        Me.T123.TabIndex = 579
        '
        'T122
        '
        Me.T122.Location = New System.Drawing.Point(262, 236)
        Me.T122.Name = "T122"
        Me.T122.Size = New System.Drawing.Size(20, 22)
        Me.T122.TabIndex = 580
        '
        'T121
        '
        Me.T121.Location = New System.Drawing.Point(236, 236)
        Me.T121.Name = "T121"
        Me.T121.Size = New System.Drawing.Size(20, 22)
        Me.T121.TabIndex = 581
        '
        'T120
        '
        Me.T120.Location = New System.Drawing.Point(210, 236)
        Me.T120.Name = "T120"
        Me.T120.Size = New System.Drawing.Size(20, 22)
        Me.T120.TabIndex = 582
        '
        'T127
        '
        Me.T127.Location = New System.Drawing.Point(392, 236)
        Me.T127.Name = "T127"
        Me.T127.Size = New System.Drawing.Size(20, 22)
        Me.T127.TabIndex = 583
        '
        'T128
        '
        Me.T128.Location = New System.Drawing.Point(418, 236)
        Me.T128.Name = "T128"
        Me.T128.Size = New System.Drawing.Size(20, 22)
        Me.T128.TabIndex = 584
        '
        'IBTN_ID
        '
        Me.IBTN_ID.AutoSize = True
        Me.IBTN_ID.BackColor = System.Drawing.Color.Gray
        Me.IBTN_ID.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IBTN_ID.Location = New System.Drawing.Point(40, 137)
        Me.IBTN_ID.Name = "IBTN_ID"
        Me.IBTN_ID.Size = New System.Drawing.Size(21, 22)
        Me.IBTN_ID.TabIndex = 20
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(28, 105)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(150, 22)
        Me.Label54.TabIndex = 21
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(28, 33)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(51, 22)
        Me.Label50.TabIndex = 22
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(100, 33)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(199, 22)
        Me.Label47.TabIndex = 23
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(305, 33)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(125, 22)
        Me.Label35.TabIndex = 24
        '
        'CRCTXT
        '
        Me.CRCTXT.AutoSize = True
        Me.CRCTXT.BackColor = System.Drawing.Color.Gray
        Me.CRCTXT.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CRCTXT.Location = New System.Drawing.Point(40, 64)
        Me.CRCTXT.Name = "CRCTXT"
        Me.CRCTXT.Size = New System.Drawing.Size(21, 22)
        Me.CRCTXT.TabIndex = 25
        '
        'sNumtxt
        '
        Me.sNumtxt.AutoSize = True
        Me.sNumtxt.BackColor = System.Drawing.Color.Gray
        Me.sNumtxt.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sNumtxt.Location = New System.Drawing.Point(100, 64)
        Me.sNumtxt.Name = "sNumtxt"
        Me.sNumtxt.Size = New System.Drawing.Size(21, 22)
        Me.sNumtxt.TabIndex = 26
        '
        'Famtxt
        '
        Me.Famtxt.AutoSize = True
        Me.Famtxt.BackColor = System.Drawing.Color.Gray
        Me.Famtxt.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Famtxt.Location = New System.Drawing.Point(316, 64)
        Me.Famtxt.Name = "Famtxt"
        Me.Famtxt.Size = New System.Drawing.Size(21, 22)
        Me.Famtxt.TabIndex = 27
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 16)
        Me.Label6.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(14, 63)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 16)
        Me.Label14.TabIndex = 13
        '
        'Dinput
        '
        Me.Dinput.AutoSize = True
        Me.Dinput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dinput.Location = New System.Drawing.Point(144, 33)
        Me.Dinput.Name = "Dinput"
        Me.Dinput.Size = New System.Drawing.Size(58, 16)
        Me.Dinput.TabIndex = 16
        '
        'Doutput
        '
        Me.Doutput.AutoSize = True
        Me.Doutput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Doutput.Location = New System.Drawing.Point(144, 63)
        Me.Doutput.Name = "Doutput"
        Me.Doutput.Size = New System.Drawing.Size(58, 16)
        Me.Doutput.TabIndex = 15
        '
        'ValText
        '
        Me.ValText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValText.Location = New System.Drawing.Point(133, 29)
        Me.ValText.MinimumSize = New System.Drawing.Size(4, 4)
        Me.ValText.Name = "ValText"
        Me.ValText.Size = New System.Drawing.Size(86, 22)
        Me.ValText.TabIndex = 16
        '
        'IO_Mean
        '
        Me.IO_Mean.AutoSize = True
        Me.IO_Mean.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IO_Mean.Location = New System.Drawing.Point(240, 35)
        Me.IO_Mean.Name = "IO_Mean"
        Me.IO_Mean.Size = New System.Drawing.Size(41, 16)
        Me.IO_Mean.TabIndex = 18
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(66, 84)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(47, 16)
        Me.Label44.TabIndex = 17
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(35, 32)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(77, 16)
        Me.Label42.TabIndex = 19
        '
        'IORead
        '
        Me.IORead.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IORead.Location = New System.Drawing.Point(52, 144)
        Me.IORead.Name = "IORead"
        Me.IORead.Size = New System.Drawing.Size(78, 41)
        Me.IORead.TabIndex = 21
        Me.IORead.Text = "Read"
        Me.IORead.UseVisualStyleBackColor = True
        '
        'IOWrite
        '
        Me.IOWrite.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IOWrite.Location = New System.Drawing.Point(193, 144)
        Me.IOWrite.Name = "IOWrite"
        Me.IOWrite.Size = New System.Drawing.Size(78, 41)
        Me.IOWrite.TabIndex = 20
        Me.IOWrite.Text = "Write"
        Me.IOWrite.UseVisualStyleBackColor = True
        '
        'IO_Result
        '
        Me.IO_Result.AutoSize = True
        Me.IO_Result.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IO_Result.Location = New System.Drawing.Point(146, 84)
        Me.IO_Result.Name = "IO_Result"
        Me.IO_Result.Size = New System.Drawing.Size(76, 16)
        Me.IO_Result.TabIndex = 22
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(75, 40)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 18)
        Me.Label46.TabIndex = 0
        '
        'GPort
        '
        Me.GPort.Location = New System.Drawing.Point(189, 38)
        Me.GPort.Name = "GPort"
        Me.GPort.Size = New System.Drawing.Size(78, 22)
        Me.GPort.TabIndex = 1
        '
        'Set_GPDirect
        '
        Me.Set_GPDirect.Location = New System.Drawing.Point(177, 122)
        Me.Set_GPDirect.Name = "Set_GPDirect"
        Me.Set_GPDirect.Size = New System.Drawing.Size(103, 39)
        Me.Set_GPDirect.TabIndex = 2
        Me.Set_GPDirect.Text = "Set Direction"
        Me.Set_GPDirect.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(110, 83)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(47, 16)
        Me.Label49.TabIndex = 23
        '
        'PGP_Result
        '
        Me.PGP_Result.AutoSize = True
        Me.PGP_Result.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGP_Result.Location = New System.Drawing.Point(190, 83)
        Me.PGP_Result.Name = "PGP_Result"
        Me.PGP_Result.Size = New System.Drawing.Size(76, 16)
        Me.PGP_Result.TabIndex = 24
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(289, 42)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(41, 16)
        Me.Label52.TabIndex = 24
        '
        'start
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(743, 539)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.Page)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "start"
        Me.ShowIcon = False
        Me.Text = "Dorvanex API Package (Demo)"
        Me.Page.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Digital.ResumeLayout(False)
        Me.Digital.PerformLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProgramGPIO.ResumeLayout(False)
        Me.ProgramGPIO.PerformLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SMBUS_Page.ResumeLayout(False)
        Me.SMBUS_Page.PerformLayout()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cash_Page.ResumeLayout(False)
        Me.Cash_Page.PerformLayout()
        Me.Cashdrawer2.ResumeLayout(False)
        Me.Cashdrawer2.PerformLayout()
        Me.Cashdrawer1.ResumeLayout(False)
        Me.Cashdrawer1.PerformLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Watchdog_Page.ResumeLayout(False)
        Me.Watchdog_Page.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.WDT_MSGroup.ResumeLayout(False)
        Me.WDT_MSGroup.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Monitor_Page.ResumeLayout(False)
        Me.Monitor_Page.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SBSBattery.ResumeLayout(False)
        Me.SBSBattery.PerformLayout()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ibutton.ResumeLayout(False)
        Me.ibutton.PerformLayout()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FingerPrint.ResumeLayout(False)
        Me.FingerPrint.PerformLayout()
        Me.RFID.ResumeLayout(False)
        Me.RFID.PerformLayout()
        Me.VFD.ResumeLayout(False)
        Me.VFD.PerformLayout()
        Me.info_ctl.ResumeLayout(False)
        Me.cmdpage.ResumeLayout(False)
        Me.cmdpage.PerformLayout()
        Me.msgpage.ResumeLayout(False)
        Me.msgpage.PerformLayout()
        Me.MSGHEX_G.ResumeLayout(False)
        Me.MSGHEX_G.PerformLayout()
        Me.MSG_ASCII.ResumeLayout(False)
        Me.MSG_ASCII.PerformLayout()
        Me.definepage.ResumeLayout(False)
        Me.definepage.PerformLayout()
        Me.LEDP.ResumeLayout(False)
        Me.sendpage.ResumeLayout(False)
        Me.sendpage.PerformLayout()
        Me.isppage.ResumeLayout(False)
        Me.isppage.PerformLayout()
        Me.MSR.ResumeLayout(False)
        Me.MSR.PerformLayout()
        Me.About.ResumeLayout(False)
        Me.About.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
