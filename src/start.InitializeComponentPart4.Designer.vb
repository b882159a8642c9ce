Partial Class start
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Line4_1
        '
        Me.Line4_1.BackColor = System.Drawing.Color.Transparent
        Me.Line4_1.Location = New System.Drawing.Point(159, 97)
        Me.Line4_1.Name = "Line4_1"
        Me.Line4_1.Size = New System.Drawing.Size(33, 26)
        Me.Line4_1.TabIndex = 15
        Me.Line4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line4_1.UseVisualStyleBackColor = False
        '
        'Line3_5
        '
        Me.Line3_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line3_5.BackColor = System.Drawing.Color.Transparent
        Me.Line3_5.Location = New System.Drawing.Point(31, 72)
        Me.Line3_5.Name = "Line3_5"
        Me.Line3_5.Size = New System.Drawing.Size(33, 26)
        Me.Line3_5.TabIndex = 14
        Me.Line3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line3_5.UseVisualStyleBackColor = False
        '
        'Line3_4
        '
        Me.Line3_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line3_4.BackColor = System.Drawing.Color.Transparent
        Me.Line3_4.Location = New System.Drawing.Point(63, 72)
        Me.Line3_4.Name = "Line3_4"
        Me.Line3_4.Size = New System.Drawing.Size(33, 26)
        Me.Line3_4.TabIndex = 13
        Me.Line3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line3_4.UseVisualStyleBackColor = False
        '
        'Line3_3
        '
        Me.Line3_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line3_3.BackColor = System.Drawing.Color.Transparent
        Me.Line3_3.Location = New System.Drawing.Point(95, 72)
        Me.Line3_3.Name = "Line3_3"
        Me.Line3_3.Size = New System.Drawing.Size(33, 26)
        Me.Line3_3.TabIndex = 12
        Me.Line3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line3_3.UseVisualStyleBackColor = False
        '
        'Line3_2
        '
        Me.Line3_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line3_2.BackColor = System.Drawing.Color.Transparent
        Me.Line3_2.Location = New System.Drawing.Point(127, 72)
        Me.Line3_2.Name = "Line3_2"
        Me.Line3_2.Size = New System.Drawing.Size(33, 26)
        Me.Line3_2.TabIndex = 11
        Me.Line3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line3_2.UseVisualStyleBackColor = False
        '
        'Line3_1
        '
        Me.Line3_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line3_1.BackColor = System.Drawing.Color.Transparent
        Me.Line3_1.Location = New System.Drawing.Point(159, 72)
        Me.Line3_1.Name = "Line3_1"
        Me.Line3_1.Size = New System.Drawing.Size(33, 26)
        Me.Line3_1.TabIndex = 10
        Me.Line3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line3_1.UseVisualStyleBackColor = False
        '
        'Line2_5
        '
        Me.Line2_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line2_5.BackColor = System.Drawing.Color.Transparent
        Me.Line2_5.Location = New System.Drawing.Point(31, 47)
        Me.Line2_5.Name = "Line2_5"
        Me.Line2_5.Size = New System.Drawing.Size(33, 26)
        Me.Line2_5.TabIndex = 9
        Me.Line2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line2_5.UseVisualStyleBackColor = False
        '
        'Line2_4
        '
        Me.Line2_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line2_4.BackColor = System.Drawing.Color.Transparent
        Me.Line2_4.Location = New System.Drawing.Point(63, 47)
        Me.Line2_4.Name = "Line2_4"
        Me.Line2_4.Size = New System.Drawing.Size(33, 26)
        Me.Line2_4.TabIndex = 8
        Me.Line2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line2_4.UseVisualStyleBackColor = False
        '
        'Line2_3
        '
        Me.Line2_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line2_3.BackColor = System.Drawing.Color.Transparent
        Me.Line2_3.Location = New System.Drawing.Point(95, 47)
        Me.Line2_3.Name = "Line2_3"
        Me.Line2_3.Size = New System.Drawing.Size(33, 26)
        Me.Line2_3.TabIndex = 7
        Me.Line2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line2_3.UseVisualStyleBackColor = False
        '
        'Line2_2
        '
        Me.Line2_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line2_2.BackColor = System.Drawing.Color.Transparent
        Me.Line2_2.Location = New System.Drawing.Point(127, 47)
        Me.Line2_2.Name = "Line2_2"
        Me.Line2_2.Size = New System.Drawing.Size(33, 26)
        Me.Line2_2.TabIndex = 6
        Me.Line2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line2_2.UseVisualStyleBackColor = False
        '
        'Line2_1
        '
        Me.Line2_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line2_1.BackColor = System.Drawing.Color.Transparent
        Me.Line2_1.Location = New System.Drawing.Point(159, 47)
        Me.Line2_1.Name = "Line2_1"
        Me.Line2_1.Size = New System.Drawing.Size(33, 26)
        Me.Line2_1.TabIndex = 5
        Me.Line2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line2_1.UseVisualStyleBackColor = False
        '
        'Line1_5
        '
        Me.Line1_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line1_5.BackColor = System.Drawing.Color.Transparent
        Me.Line1_5.ForeColor = System.Drawing.Color.DarkRed
        Me.Line1_5.Location = New System.Drawing.Point(31, 22)
        Me.Line1_5.Name = "Line1_5"
        Me.Line1_5.Size = New System.Drawing.Size(33, 26)
        Me.Line1_5.TabIndex = 4
        Me.Line1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line1_5.UseVisualStyleBackColor = False
        '
        'Line1_4
        '
        Me.Line1_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line1_4.BackColor = System.Drawing.Color.Transparent
        Me.Line1_4.Location = New System.Drawing.Point(63, 22)
        Me.Line1_4.Name = "Line1_4"
        Me.Line1_4.Size = New System.Drawing.Size(33, 26)
        Me.Line1_4.TabIndex = 3
        Me.Line1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line1_4.UseVisualStyleBackColor = False
        '
        'Line1_3
        '
        Me.Line1_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line1_3.BackColor = System.Drawing.Color.Transparent
        Me.Line1_3.Location = New System.Drawing.Point(95, 22)
        Me.Line1_3.Name = "Line1_3"
        Me.Line1_3.Size = New System.Drawing.Size(33, 26)
        Me.Line1_3.TabIndex = 2
        Me.Line1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line1_3.UseVisualStyleBackColor = False
        '
        'Line1_2
        '
        Me.Line1_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line1_2.BackColor = System.Drawing.Color.Transparent
        Me.Line1_2.Location = New System.Drawing.Point(127, 22)
        Me.Line1_2.Name = "Line1_2"
        Me.Line1_2.Size = New System.Drawing.Size(33, 26)
        Me.Line1_2.TabIndex = 1
        Me.Line1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line1_2.UseVisualStyleBackColor = False
        '
        'Line1_1
        '
        Me.Line1_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line1_1.BackColor = System.Drawing.Color.Transparent
        Me.Line1_1.Location = New System.Drawing.Point(159, 22)
        Me.Line1_1.Name = "Line1_1"
        Me.Line1_1.Size = New System.Drawing.Size(33, 26)
        Me.Line1_1.TabIndex = 0
        Me.Line1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line1_1.UseVisualStyleBackColor = False
        '
        'sendpage
        '
        Me.sendpage.BackColor = System.Drawing.Color.Gray
        Me.sendpage.Controls.Add(Me.M_Hex)
        Me.sendpage.Controls.Add(Me.CMD_EDIT)
        Me.sendpage.Controls.Add(Me.M_Ascii)
        Me.sendpage.Controls.Add(Me.ascii_edit)
        Me.sendpage.Controls.Add(Me.CMD_Clear)
        Me.sendpage.Controls.Add(Me.CMD_Send)
        Me.sendpage.Location = New System.Drawing.Point(4, 24)
        Me.sendpage.Name = "sendpage"
        Me.sendpage.Padding = New System.Windows.Forms.Padding(3)
        Me.sendpage.Size = New System.Drawing.Size(498, 289)
        Me.sendpage.TabIndex = 3
        Me.sendpage.Text = "CMD Send"
        '
        'M_Hex
        '
        Me.M_Hex.AutoSize = True
        Me.M_Hex.Checked = True
        Me.M_Hex.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.M_Hex.Location = New System.Drawing.Point(21, 102)
        Me.M_Hex.Name = "M_Hex"
        Me.M_Hex.Size = New System.Drawing.Size(124, 20)
        Me.M_Hex.TabIndex = 1
        Me.M_Hex.TabStop = True
        Me.M_Hex.Text = "Hex (command)"
        Me.M_Hex.UseVisualStyleBackColor = True
        '
        'CMD_EDIT
        '
        Me.CMD_EDIT.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CMD_EDIT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CMD_EDIT.Location = New System.Drawing.Point(17, 128)
        Me.CMD_EDIT.MaxLength = 100
        Me.CMD_EDIT.Multiline = True
        Me.CMD_EDIT.Name = "CMD_EDIT"
        Me.CMD_EDIT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CMD_EDIT.Size = New System.Drawing.Size(450, 58)
        Me.CMD_EDIT.TabIndex = 9
        '
        'M_Ascii
        '
        Me.M_Ascii.AutoSize = True
        Me.M_Ascii.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.M_Ascii.Location = New System.Drawing.Point(21, 23)
        Me.M_Ascii.Name = "M_Ascii"
        Me.M_Ascii.Size = New System.Drawing.Size(150, 20)
        Me.M_Ascii.TabIndex = 0
        Me.M_Ascii.Text = "ASCII (only English)"
        Me.M_Ascii.UseVisualStyleBackColor = True
        '
        'ascii_edit
        '
        Me.ascii_edit.Enabled = False
        Me.ascii_edit.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ascii_edit.Location = New System.Drawing.Point(17, 49)
        Me.ascii_edit.MaxLength = 20
        Me.ascii_edit.Name = "ascii_edit"
        Me.ascii_edit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ascii_edit.Size = New System.Drawing.Size(450, 23)
        Me.ascii_edit.TabIndex = 8
        '
        'CMD_Clear
        '
        Me.CMD_Clear.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.CMD_Clear.Location = New System.Drawing.Point(110, 192)
        Me.CMD_Clear.Name = "CMD_Clear"
        Me.CMD_Clear.Size = New System.Drawing.Size(87, 25)
        Me.CMD_Clear.TabIndex = 7
        Me.CMD_Clear.Text = "Clear"
        Me.CMD_Clear.UseVisualStyleBackColor = True
        '
        'CMD_Send
        '
        Me.CMD_Send.Enabled = False
        Me.CMD_Send.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.CMD_Send.Location = New System.Drawing.Point(17, 192)
        Me.CMD_Send.Name = "CMD_Send"
        Me.CMD_Send.Size = New System.Drawing.Size(87, 25)
        Me.CMD_Send.TabIndex = 6
        Me.CMD_Send.Text = "Send"
        Me.CMD_Send.UseVisualStyleBackColor = True
        '
        'isppage
        '
        Me.isppage.BackColor = System.Drawing.Color.Gray
        Me.isppage.Controls.Add(Me.percent_bar)
        Me.isppage.Controls.Add(Me.file_route)
        Me.isppage.Controls.Add(Me.load_btn)
        Me.isppage.Controls.Add(Me.up_btn)
        Me.isppage.Location = New System.Drawing.Point(4, 24)
        Me.isppage.Name = "isppage"
        Me.isppage.Padding = New System.Windows.Forms.Padding(3)
        Me.isppage.Size = New System.Drawing.Size(498, 289)
        Me.isppage.TabIndex = 4
        Me.isppage.Text = "F/W Update"
        '
        'percent_bar
        '
        Me.percent_bar.Location = New System.Drawing.Point(6, 139)
        Me.percent_bar.Name = "percent_bar"
        Me.percent_bar.Size = New System.Drawing.Size(391, 25)
        Me.percent_bar.TabIndex = 15
        '
        'file_route
        '
        Me.file_route.BackColor = System.Drawing.Color.White
        Me.file_route.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.file_route.Location = New System.Drawing.Point(6, 103)
        Me.file_route.Name = "file_route"
        Me.file_route.ReadOnly = True
        Me.file_route.ShortcutsEnabled = False
        Me.file_route.Size = New System.Drawing.Size(391, 23)
        Me.file_route.TabIndex = 14
        '
        'load_btn
        '
        Me.load_btn.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.load_btn.Location = New System.Drawing.Point(403, 103)
        Me.load_btn.Name = "load_btn"
        Me.load_btn.Size = New System.Drawing.Size(87, 25)
        Me.load_btn.TabIndex = 13
        Me.load_btn.Text = "Load"
        Me.load_btn.UseVisualStyleBackColor = True
        '
        'up_btn
        '
        Me.up_btn.Enabled = False
        Me.up_btn.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.up_btn.Location = New System.Drawing.Point(403, 139)
        Me.up_btn.Name = "up_btn"
        Me.up_btn.Size = New System.Drawing.Size(87, 25)
        Me.up_btn.TabIndex = 12
        Me.up_btn.Text = "Update"
        Me.up_btn.UseVisualStyleBackColor = True
        '
        'chk_rts
        '
        Me.chk_rts.AutoSize = True
        Me.chk_rts.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.chk_rts.Location = New System.Drawing.Point(307, 63)
        Me.chk_rts.Name = "chk_rts"
        Me.chk_rts.Size = New System.Drawing.Size(154, 22)
        Me.chk_rts.TabIndex = 18
        Me.chk_rts.Text = "Flow_Control:RTS"
        Me.chk_rts.UseVisualStyleBackColor = True
        '
        'ver_lab
        '
        Me.ver_lab.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ver_lab.ForeColor = System.Drawing.Color.Black
        Me.ver_lab.Location = New System.Drawing.Point(14, 93)
        Me.ver_lab.Name = "ver_lab"
        Me.ver_lab.Size = New System.Drawing.Size(479, 25)
        Me.ver_lab.TabIndex = 17
        Me.ver_lab.Text = "Device FW Version:  "
        Me.ver_lab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VFD_com_close
        '
        Me.VFD_com_close.Location = New System.Drawing.Point(385, 23)
        Me.VFD_com_close.Name = "VFD_com_close"
        Me.VFD_com_close.Size = New System.Drawing.Size(102, 34)
        Me.VFD_com_close.TabIndex = 5
        Me.VFD_com_close.Text = "close"
        Me.VFD_com_close.UseVisualStyleBackColor = True
        '
        'VFD_com_open
        '
        Me.VFD_com_open.Location = New System.Drawing.Point(277, 23)
        Me.VFD_com_open.Name = "VFD_com_open"
        Me.VFD_com_open.Size = New System.Drawing.Size(102, 34)
        Me.VFD_com_open.TabIndex = 4
        Me.VFD_com_open.Text = "open"
        Me.VFD_com_open.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(155, 47)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(66, 16)
        Me.Label58.TabIndex = 3
        Me.Label58.Text = "Baudrate"
        '
        'VFD_Rate_Set
        '
        Me.VFD_Rate_Set.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.VFD_Rate_Set.FormattingEnabled = True
        Me.VFD_Rate_Set.Items.AddRange(New Object() {"9600", "19200"})
        Me.VFD_Rate_Set.Location = New System.Drawing.Point(140, 66)
        Me.VFD_Rate_Set.Name = "VFD_Rate_Set"
        Me.VFD_Rate_Set.Size = New System.Drawing.Size(97, 24)
        Me.VFD_Rate_Set.TabIndex = 2
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(49, 47)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(38, 16)
        Me.Label57.TabIndex = 1
        Me.Label57.Text = "COM"
        '
        'VFD_com_list
        '
        Me.VFD_com_list.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.VFD_com_list.ForeColor = System.Drawing.Color.Black
        Me.VFD_com_list.FormattingEnabled = True
        Me.VFD_com_list.Location = New System.Drawing.Point(20, 66)
        Me.VFD_com_list.Name = "VFD_com_list"
        Me.VFD_com_list.Size = New System.Drawing.Size(97, 24)
        Me.VFD_com_list.TabIndex = 0
        '
        'MSR
        '
        Me.MSR.BackColor = System.Drawing.Color.Gray
        Me.MSR.Controls.Add(Me.ButtonMSRclear)
        Me.MSR.Controls.Add(Me.MSRTestBlock)
        Me.MSR.Location = New System.Drawing.Point(4, 25)
        Me.MSR.Name = "MSR"
        Me.MSR.Size = New System.Drawing.Size(512, 482)
        Me.MSR.TabIndex = 15
        Me.MSR.Text = "MSR"
        '
        'ButtonMSRclear
        '
        Me.ButtonMSRclear.Location = New System.Drawing.Point(16, 426)
        Me.ButtonMSRclear.Name = "ButtonMSRclear"
        Me.ButtonMSRclear.Size = New System.Drawing.Size(102, 31)
        Me.ButtonMSRclear.TabIndex = 1
        Me.ButtonMSRclear.Text = "Clear"
        Me.ButtonMSRclear.UseVisualStyleBackColor = True
        '
        'MSRTestBlock
        '
        Me.MSRTestBlock.Location = New System.Drawing.Point(16, 12)
        Me.MSRTestBlock.Multiline = True
        Me.MSRTestBlock.Name = "MSRTestBlock"
        Me.MSRTestBlock.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MSRTestBlock.Size = New System.Drawing.Size(482, 408)
        Me.MSRTestBlock.TabIndex = 0
        Me.MSRTestBlock.Text = "Click here to start test..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'About
        '
        Me.About.BackColor = System.Drawing.Color.Gray
        Me.About.Controls.Add(Me.VersionText)
        Me.About.Controls.Add(Me.Label3)
        Me.About.Controls.Add(Me.PictureBox1)
        Me.About.Location = New System.Drawing.Point(4, 25)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(512, 482)
        Me.About.TabIndex = 5
        Me.About.Text = "About"
        '
        'VersionText
        '
        Me.VersionText.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.VersionText.Location = New System.Drawing.Point(23, 122)
        Me.VersionText.Multiline = True
        Me.VersionText.Name = "VersionText"
        Me.VersionText.Size = New System.Drawing.Size(456, 186)
        Me.VersionText.TabIndex = 60
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(24, 189)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 16)
        Me.Label3.TabIndex = 56
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Dorvanex
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(23, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(331, 91)
        Me.PictureBox1.TabIndex = 34
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'WDT_Time
        '
        Me.WDT_Time.Interval = 1000
        '
        'BtnXML
        '
        Me.BtnXML.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnXML.Location = New System.Drawing.Point(11, 366)
        Me.BtnXML.Name = "BtnXML"
        Me.BtnXML.Size = New System.Drawing.Size(164, 43)
        Me.BtnXML.TabIndex = 40
        Me.BtnXML.Text = "Load XML"
        Me.BtnXML.UseVisualStyleBackColor = True
        '
        'XmlView
        '
        Me.XmlView.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XmlView.FormattingEnabled = True
        Me.XmlView.ItemHeight = 16
        Me.XmlView.Location = New System.Drawing.Point(11, 37)
        Me.XmlView.Name = "XmlView"
        Me.XmlView.Size = New System.Drawing.Size(164, 308)
        Me.XmlView.TabIndex = 39
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.BtnXML)
        Me.GroupBox9.Controls.Add(Me.XmlView)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(7, 18)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(186, 436)
        Me.GroupBox9.TabIndex = 41
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Machine Type Load"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(190, 74)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(151, 41)
        Me.Button1.TabIndex = 115
        Me.Button1.Text = "Monitor"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(111, 121)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(318, 340)
        Me.ListBox1.TabIndex = 114
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(252, 437)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(0, 12)
        Me.Label31.TabIndex = 113
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(85, 23)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(169, 22)
        Me.Label33.TabIndex = 82
        Me.Label33.Text = "Battery Information"
        '
        'PictureBox39
        '
        Me.PictureBox39.Image = My.Resources.Resources.laptop_battery
        Me.PictureBox39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox39.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(76, 68)
        Me.PictureBox39.TabIndex = 81
        Me.PictureBox39.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(13, 27)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 16)
        Me.Label19.TabIndex = 449
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(13, 55)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(0, 16)
        Me.Label20.TabIndex = 450
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(13, 83)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(0, 16)
        Me.Label21.TabIndex = 451
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(13, 111)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(0, 16)
        Me.Label22.TabIndex = 452
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(13, 139)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(0, 16)
        Me.Label23.TabIndex = 453
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(13, 167)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(0, 16)
        Me.Label24.TabIndex = 454
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(13, 195)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(0, 16)
        Me.Label25.TabIndex = 455
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(13, 223)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(0, 16)
        Me.Label26.TabIndex = 456
        '
        'T1
        '
        Me.T1.Location = New System.Drawing.Point(21, 40)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(20, 22)
        Me.T1.TabIndex = 457
        '
        'T2
        '
        Me.T2.Location = New System.Drawing.Point(49, 40)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(20, 22)
        Me.T2.TabIndex = 458
        '
        'T3
        '
        Me.T3.Location = New System.Drawing.Point(75, 40)
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(20, 22)
        Me.T3.TabIndex = 459
        '
        'T4
        '
        Me.T4.Location = New System.Drawing.Point(101, 40)
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(20, 22)
        Me.T4.TabIndex = 460
        '
        'T5
        '
        Me.T5.Location = New System.Drawing.Point(130, 40)
        Me.T5.Name = "T5"
        Me.T5.Size = New System.Drawing.Size(20, 22)
        Me.T5.TabIndex = 461
        '
        'T6
        '
        Me.T6.Location = New System.Drawing.Point(156, 40)
        Me.T6.Name = "T6"
        Me.T6.Size = New System.Drawing.Size(20, 22)
        Me.T6.TabIndex = 462
        '
        'T7
        '
        Me.T7.Location = New System.Drawing.Point(182, 40)
        Me.T7.Name = "T7"
        Me.T7.Size = New System.Drawing.Size(20, 22)
        Me.T7.TabIndex = 463
        '
        'T14
        '
        Me.T14.Location = New System.Drawing.Point(366, 40)
        Me.T14.Name = "T14"
        Me.T14.Size = New System.Drawing.Size(20, 22)
        Me.T14.TabIndex = 464
        '
        'T13
        '
        Me.T13.Location = New System.Drawing.Point(340, 40)
        Me.T13.Name = "T13"
        Me.T13.Size = New System.Drawing.Size(20, 22)
        Me.T13.TabIndex = 465
        '
        'T12
        '
        Me.T12.Location = New System.Drawing.Point(314, 40)
        Me.T12.Name = "T12"
        Me.T12.Size = New System.Drawing.Size(20, 22)
        Me.T12.TabIndex = 466
        '
        'T11
        '
        Me.T11.Location = New System.Drawing.Point(288, 40)
        Me.T11.Name = "T11"
        Me.T11.Size = New System.Drawing.Size(20, 22)
        Me.T11.TabIndex = 467
        '
        'T10
        '
        Me.T10.Location = New System.Drawing.Point(262, 40)
        Me.T10.Name = "T10"
        Me.T10.Size = New System.Drawing.Size(20, 22)
        Me.T10.TabIndex = 468
        '
        'T9
        '
        Me.T9.Location = New System.Drawing.Point(236, 40)
        Me.T9.Name = "T9"
        Me.T9.Size = New System.Drawing.Size(20, 22)
        Me.T9.TabIndex = 469
        '
        'T8
        '
        Me.T8.Location = New System.Drawing.Point(210, 40)
        Me.T8.Name = "T8"
        Me.T8.Size = New System.Drawing.Size(20, 22)
        Me.T8.TabIndex = 470
        '
        'T15
        '
        Me.T15.Location = New System.Drawing.Point(392, 40)
        Me.T15.Name = "T15"
        Me.T15.Size = New System.Drawing.Size(20, 22)
        Me.T15.TabIndex = 471
        '
        'T16
        '
        Me.T16.Location = New System.Drawing.Point(418, 40)
        Me.T16.Name = "T16"
        Me.T16.Size = New System.Drawing.Size(20, 22)
        Me.T16.TabIndex = 472
        '
        'T17
        '
        Me.T17.Location = New System.Drawing.Point(21, 68)
        Me.T17.Name = "T17"
        Me.T17.Size = New System.Drawing.Size(20, 22)
        Me.T17.TabIndex = 473
        '
        'T18
        '
        Me.T18.Location = New System.Drawing.Point(49, 68)
        Me.T18.Name = "T18"
        Me.T18.Size = New System.Drawing.Size(20, 22)
        Me.T18.TabIndex = 474
        '
        'T19
        '
        Me.T19.Location = New System.Drawing.Point(75, 68)
        Me.T19.Name = "T19"
        Me.T19.Size = New System.Drawing.Size(20, 22)
        Me.T19.TabIndex = 475
        '
        'T20
        '
        Me.T20.Location = New System.Drawing.Point(101, 68)
        Me.T20.Name = "T20"
        Me.T20.Size = New System.Drawing.Size(20, 22)
        Me.T20.TabIndex = 476
        '
        'T21
        '
        Me.T21.Location = New System.Drawing.Point(130, 68)
        Me.T21.Name = "T21"
        Me.T21.Size = New System.Drawing.Size(20, 22)
        Me.T21.TabIndex = 477
        '
        'T22
        '
        Me.T22.Location = New System.Drawing.Point(156, 68)
        Me.T22.Name = "T22"
        Me.T22.Size = New System.Drawing.Size(20, 22)
        Me.T22.TabIndex = 478
        '
        'T23
        '
        Me.T23.Location = New System.Drawing.Point(182, 68)
        Me.T23.Name = "T23"
        Me.T23.Size = New System.Drawing.Size(20, 22)
        Me.T23.TabIndex = 479
        '
        'T30
        '
        Me.T30.Location = New System.Drawing.Point(366, 68)
        Me.T30.Name = "T30"
        Me.T30.Size = New System.Drawing.Size(20, 22)
        Me.T30.TabIndex = 480
        '
        'T29
        '
        Me.T29.Location = New System.Drawing.Point(340, 68)
        Me.T29.Name = "T29"
        Me.T29.Size = New System.Drawing.Size(20, 22)
        Me.T29.TabIndex = 481
        '
        'T28
        '
        Me.T28.Location = New System.Drawing.Point(314, 68)
        Me.T28.Name = "T28"
        Me.T28.Size = New System.Drawing.Size(20, 22)
        Me.T28.TabIndex = 482
        '
        'T27
        '
        Me.T27.Location = New System.Drawing.Point(288, 68)
        Me.T27.Name = "T27"
        Me.T27.Size = New System.Drawing.Size(20, 22)
        Me.T27.TabIndex = 483
        '
        'T26
        '
        Me.T26.Location = New System.Drawing.Point(262, 68)
        Me.T26.Name = "T26"
        Me.T26.Size = New System.Drawing.Size(20, 22)
        Me.T26.TabIndex = 484
        '
        'T25
        '
        Me.T25.Location = New System.Drawing.Point(236, 68)
        Me.T25.Name = "T25"
        Me.T25.Size = New System.Drawing.Size(20, 22)
        Me.T25.TabIndex = 485
        '
        'T24
        '
        Me.T24.Location = New System.Drawing.Point(210, 68)
        Me.T24.Name = "T24"
        Me.T24.Size = New System.Drawing.Size(20, 22)
        Me.T24.TabIndex = 486
        '
        'T31
        '
        Me.T31.Location = New System.Drawing.Point(392, 68)
        Me.T31.Name = "T31"
        Me.T31.Size = New System.Drawing.Size(20, 22)
        Me.T31.TabIndex = 487
        '
        'T32
        '
        Me.T32.Location = New System.Drawing.Point(418, 68)
        Me.T32.Name = "T32"
        Me.T32.Size = New System.Drawing.Size(20, 22)
        Me.T32.TabIndex = 488
        '
        'T33
        '
        Me.T33.Location = New System.Drawing.Point(21, 96)
        Me.T33.Name = "T33"
        Me.T33.Size = New System.Drawing.Size(20, 22)
        Me.T33.TabIndex = 489
        '
        'T34
        '
        Me.T34.Location = New System.Drawing.Point(49, 96)
        Me.T34.Name = "T34"
        Me.T34.Size = New System.Drawing.Size(20, 22)
        Me.T34.TabIndex = 490
        '
        'T35
        '
        Me.T35.Location = New System.Drawing.Point(75, 96)
        Me.T35.Name = "T35"
        Me.T35.Size = New System.Drawing.Size(20, 22)
        Me.T35.TabIndex = 491
        '
        'T36
        '
        Me.T36.Location = New System.Drawing.Point(101, 96)
        Me.T36.Name = "T36"
        Me.T36.Size = New System.Drawing.Size(20, 22)
        Me.T36.TabIndex = 492
        '
        'T37
        '
        Me.T37.Location = New System.Drawing.Point(130, 96)
        Me.T37.Name = "T37"
        Me.T37.Size = New System.Drawing.Size(20, 22)
        Me.T37.TabIndex = 493
        '
        'T38
        '
        Me.T38.Location = New System.Drawing.Point(156, 96)
        Me.T38.Name = "T38"
        Me.T38.Size = New System.Drawing.Size(20, 22)
        Me.T38.TabIndex = 494
        '
        'T39
        '
        Me.T39.Location = New System.Drawing.Point(182, 96)
        Me.T39.Name = "T39"
        Me.T39.Size = New System.Drawing.Size(20, 22)
        Me.T39.TabIndex = 495
        '
        'T46
        '
        Me.T46.Location = New System.Drawing.Point(366, 96)
        Me.T46.Name = "T46"
        Me.T46.Size = New System.Drawing.Size(20, 22)
        Me.T46.TabIndex = 496
        '
        'T45
        '
        Me.T45.Location = New System.Drawing.Point(340, 96)
        Me.T45.Name = "T45"
        Me.T45.Size = New System.Drawing.Size(20, 22)
        Me.T45.TabIndex = 497
        '
        'T44
        '
        Me.T44.Location = New System.Drawing.Point(314, 96)
        Me.T44.Name = "T44"
        Me.T44.Size = New System.Drawing.Size(20, 22)
        Me.T44.TabIndex = 498
        '
        'T43
        '
        Me.T43.Location = New System.Drawing.Point(288, 96)
        Me.T43.Name = "T43"
        Me.T43.Size = New System.Drawing.Size(20, 22)
        Me.T43.TabIndex = 499
        '
        'T42
        '
        Me.T42.Location = New System.Drawing.Point(262, 96)
        Me.T42.Name = "T42"
        Me.T42.Size = New System.Drawing.Size(20, 22)
        Me.T42.TabIndex = 500
        '
        'T41
        '
        Me.T41.Location = New System.Drawing.Point(236, 96)
        Me.T41.Name = "T41"
        Me.T41.Size = New System.Drawing.Size(20, 22)
        Me.T41.TabIndex = 501
        '
        'T40
        '
        Me.T40.Location = New System.Drawing.Point(210, 96)
        Me.T40.Name = "T40"
        Me.T40.Size = New System.Drawing.Size(20, 22)
        Me.T40.TabIndex = 502
        '
        'T47
        '
        Me.T47.Location = New System.Drawing.Point(392, 96)
        Me.T47.Name = "T47"
        Me.T47.Size = New System.Drawing.Size(20, 22)
        Me.T47.TabIndex = 503
        '
        'T48
        '
        Me.T48.Location = New System.Drawing.Point(418, 96)
        Me.T48.Name = "T48"
        Me.T48.Size = New System.Drawing.Size(20, 22)
        Me.T48.TabIndex = 504
        '
        'T49
        '
        Me.T49.Location = New System.Drawing.Point(21, 124)
        Me.T49.Name = "T49"
        Me.T49.Size = New System.Drawing.Size(20, 22)
        Me.T49.TabIndex = 505
        '
        'T50
        '
        Me.T50.Location = New System.Drawing.Point(49, 124)
        Me.T50.Name = "T50"
        Me.T50.Size = New System.Drawing.Size(20, 22)
        Me.T50.TabIndex = 506
        '
        'T51
        '
        Me.T51.Location = New System.Drawing.Point(75, 124)
        Me.T51.Name = "T51"
        Me.T51.Size = New System.Drawing.Size(20, 22)
        Me.T51.TabIndex = 507
        '
        'T52
        '
        Me.T52.Location = New System.Drawing.Point(101, 124)
        Me.T52.Name = "T52"
        Me.T52.Size = New System.Drawing.Size(20, 22)
        Me.T52.TabIndex = 508
        '
        'T53
        '
        Me.T53.Location = New System.Drawing.Point(130, 124)
        Me.T53.Name = "T53"
        Me.T53.Size = New System.Drawing.Size(20, 22)
        Me.T53.TabIndex = 509
        '
        'T54
        '
        Me.T54.Location = New System.Drawing.Point(156, 124)
        Me.T54.Name = "T54"
        Me.T54.Size = New System.Drawing.Size(20, 22)
        Me.T54.TabIndex = 510
        '
        'T55
        '
        Me.T55.Location = New System.Drawing.Point(182, 124)
        Me.T55.Name = "T55"
        Me.T55.Size = New System.Drawing.Size(20, 22)
        Me.T55.TabIndex = 511
        '
        'T62
        '
        Me.T62.Location = New System.Drawing.Point(366, 124)
        Me.T62.Name = "T62"
        Me.T62.Size = New System.Drawing.Size(20, 22)
        Me.T62.TabIndex = 512
        '
        'T61
        '
        Me.T61.Location = New System.Drawing.Point(340, 124)
        Me.T61.Name = "T61"
        Me.T61.Size = New System.Drawing.Size(20, 22)
        Me.T61.TabIndex = 513
        '
        'T60
        '
        Me.T60.Location = New System.Drawing.Point(314, 124)
        Me.T60.Name = "T60"
        Me.T60.Size = New System.Drawing.Size(20, 22)
        Me.T60.TabIndex = 514
        '
        'T59
        '
        Me.T59.Location = New System.Drawing.Point(288, 124)
        Me.T59.Name = "T59"
        Me.T59.Size = New System.Drawing.Size(20, 22)
        Me.T59.TabIndex = 515
        '
        'T58
        '
        Me.T58.Location = New System.Drawing.Point(262, 124)
        Me.T58.Name = "T58"
        Me.T58.Size = New System.Drawing.Size(20, 22)
        Me.T58.TabIndex = 516
        '
        'T57
        '
        Me.T57.Location = New System.Drawing.Point(236, 124)
        Me.T57.Name = "T57"
        Me.T57.Size = New System.Drawing.Size(20, 22)
        Me.T57.TabIndex = 517
        '
        'T56
        '
        Me.T56.Location = New System.Drawing.Point(210, 124)
        Me.T56.Name = "T56"
        Me.T56.Size = New System.Drawing.Size(20, 22)
        Me.T56.TabIndex = 518
        '
        'T63
        '
        Me.T63.Location = New System.Drawing.Point(392, 124)
        Me.T63.Name = "T63"
        Me.T63.Size = New System.Drawing.Size(20, 22)
        Me.T63.TabIndex = 519
        '
        'T64
        '
        Me.T64.Location = New System.Drawing.Point(418, 124)
        Me.T64.Name = "T64"
        Me.T64.Size = New System.Drawing.Size(20, 22)
        Me.T64.TabIndex = 520
        '
        'T65
        '
        Me.T65.Location = New System.Drawing.Point(21, 152)
        Me.T65.Name = "T65"
        Me.T65.Size = New System.Drawing.Size(20, 22)
        Me.T65.TabIndex = 521
        '
        'T66
        '
        Me.T66.Location = New System.Drawing.Point(49, 152)
        Me.T66.Name = "T66"
        Me.T66.Size = New System.Drawing.Size(20, 22)
        Me.T66.TabIndex = 522
        '
        'T67
        '
        Me.T67.Location = New System.Drawing.Point(75, 152)
        Me.T67.Name = "T67"
        Me.T67.Size = New System.Drawing.Size(20, 22)
        Me.T67.TabIndex = 523
        '
        'T68
        '
        Me.T68.Location = New System.Drawing.Point(101, 152)
        Me.T68.Name = "T68"
        Me.T68.Size = New System.Drawing.Size(20, 22)
        Me.T68.TabIndex = 524
        '
        'T69
        '
        Me.T69.Location = New System.Drawing.Point(130, 152)
        Me.T69.Name = "T69"
        Me.T69.Size = New System.Drawing.Size(20, 22)
        Me.T69.TabIndex = 525
        '
        'T70
        '
        Me.T70.Location = New System.Drawing.Point(156, 152)
        Me.T70.Name = "T70"
        Me.T70.Size = New System.Drawing.Size(20, 22)
        Me.T70.TabIndex = 526
        '
        'T71
        '
        Me.T71.Location = New System.Drawing.Point(182, 152)
        Me.T71.Name = "T71"
        Me.T71.Size = New System.Drawing.Size(20, 22)
        Me.T71.TabIndex = 527
        '
        'T78
        '
        Me.T78.Location = New System.Drawing.Point(366, 152)
        Me.T78.Name = "T78"
        Me.T78.Size = New System.Drawing.Size(20, 22)
        Me.T78.TabIndex = 528
        '
        'T77
        '
        Me.T77.Location = New System.Drawing.Point(340, 152)
        Me.T77.Name = "T77"
        Me.T77.Size = New System.Drawing.Size(20, 22)
        Me.T77.TabIndex = 529
        '
        'T76
        '
        Me.T76.Location = New System.Drawing.Point(314, 152)
        Me.T76.Name = "T76"
        Me.T76.Size = New System.Drawing.Size(20, 22)
        Me.T76.TabIndex = 530
        '
        'T75
        '
        Me.T75.Location = New System.Drawing.Point(288, 152)
        Me.T75.Name = "T75"
        Me.T75.Size = New System.Drawing.Size(20, 22)
        Me.T75.TabIndex = 531
        '
        'T74
        '
        Me.T74.Location = New System.Drawing.Point(262, 152)
        Me.T74.Name = "T74"
        Me.T74.Size = New System.Drawing.Size(20, 22)
        Me.T74.TabIndex = 532
        '
        'T73
        '
        Me.T73.Location = New System.Drawing.Point(236, 152)
        Me.T73.Name = "T73"
        Me.T73.Size = New System.Drawing.Size(20, 22)
        Me.T73.TabIndex = 533
        '
        'T72
        '
        Me.T72.Location = New System.Drawing.Point(210, 152)
        Me.T72.Name = "T72"
        Me.T72.Size = New System.Drawing.Size(20, 22)
        Me.T72.TabIndex = 534
        '
        'T79
        '
        Me.T79.Location = New System.Drawing.Point(392, 152)
        Me.T79.Name = "T79"
        Me.T79.Size = New System.Drawing.Size(20, 22)
        Me.T79.TabIndex = 535
        '
        'T80
        '
        Me.T80.Location = New System.Drawing.Point(418, 152)
        Me.T80.Name = "T80"
        Me.T80.Size = New System.Drawing.Size(20, 22)
        Me.T80.TabIndex = 536
        '
        'T81
        '
        Me.T81.Location = New System.Drawing.Point(21, 180)
        Me.T81.Name = "T81"
        Me.T81.Size = New System.Drawing.Size(20, 22)
        Me.T81.TabIndex = 537
        '
        'T82
        '
        Me.T82.Location = New System.Drawing.Point(49, 180)
        Me.T82.Name = "T82"
        Me.T82.Size = New System.Drawing.Size(20, 22)
        Me.T82.TabIndex = 538
        '
        'T83
        '
        Me.T83.Location = New System.Drawing.Point(75, 180)
        Me.T83.Name = "T83"
        Me.T83.Size = New System.Drawing.Size(20, 22)
        Me.T83.TabIndex = 539
        '
        'T84
        '
        Me.T84.Location = New System.Drawing.Point(101, 180)
        Me.T84.Name = "T84"
        Me.T84.Size = New System.Drawing.Size(20, 22)
        Me.T84.TabIndex = 540
        '
        'T85
        '
        Me.T85.Location = New System.Drawing.Point(130, 180)
        Me.T85.Name = "T85"
        Me.T85.Size = New System.Drawing.Size(20, 22)
        Me.T85.TabIndex = 541
        '
        'T86
        '
        Me.T86.Location = New System.Drawing.Point(156, 180)
        Me.T86.Name = "T86"
        Me.T86.Size = New System.Drawing.Size(20, 22)
        Me.T86.TabIndex = 542
        '
        'T87
        '
        Me.T87.Location = New System.Drawing.Point(182, 180)
        Me.T87.Name = "T87"
        Me.T87.Size = New System.Drawing.Size(20, 22)
        Me.T87.TabIndex = 543
        '
        'T94
        '
        Me.T94.Location = New System.Drawing.Point(366, 180)
        Me.T94.Name = "T94"
        Me.T94.Size = New System.Drawing.Size(20, 22)
        Me.T94.TabIndex = 544
        '
        'T93
        '
        Me.T93.Location = New System.Drawing.Point(340, 180)
        Me.T93.Name = "T93"
        Me.T93.Size = New System.Drawing.Size(20, 22)
        Me.T93.TabIndex = 545
        '
        'T92
        '
        Me.T92.Location = New System.Drawing.Point(314, 180)
        Me.T92.Name = "T92"
        Me.T92.Size = New System.Drawing.Size(20, 22)
        Me.T92.TabIndex = 546
        '
        'T91
        '
        Me.T91.Location = New System.Drawing.Point(288, 180)
        Me.T91.Name = "T91"
        Me.T91.Size = New System.Drawing.Size(20, 22)
        Me.T91.TabIndex = 547
        '
        'T90
        '
        Me.T90.Location = New System.Drawing.Point(262, 180)
        Me.T90.Name = "T90"
        Me.T90.Size = New System.Drawing.Size(20, 22)
        Me.T90.TabIndex = 548
        '
        'T89
        '
        Me.T89.Location = New System.Drawing.Point(236, 180)
        Me.T89.Name = "T89"
        Me.T89.Size = New System.Drawing.Size(20, 22)
        Me.T89.TabIndex = 549
        '
        'T88
        '
        Me.T88.Location = New System.Drawing.Point(210, 180)
        Me.T88.Name = "T88"
        Me.T88.Size = New System.Drawing.Size(20, 22)
        Me.T88.TabIndex = 550
        '
        'T95
        '
        Me.T95.Location = New System.Drawing.Point(392, 180)
        Me.T95.Name = "T95"
        Me.T95.Size = New System.Drawing.Size(20, 22)
        Me.T95.TabIndex = 551
        '
        'T96
        '
        Me.T96.Location = New System.Drawing.Point(418, 180)
        Me.T96.Name = "T96"
        Me.T96.Size = New System.Drawing.Size(20, 22)
        Me.T96.TabIndex = 552
        '
        'T97
        '
        Me.T97.Location = New System.Drawing.Point(21, 208)
        Me.T97.Name = "T97"
        Me.T97.Size = New System.Drawing.Size(20, 22)
        Me.T97.TabIndex = 553
        '
        'T98
        '
        Me.T98.Location = New System.Drawing.Point(49, 208)
        Me.T98.Name = "T98"
        Me.T98.Size = New System.Drawing.Size(20, 22)
        Me.T98.TabIndex = 554
        '
        'T99
        '
        Me.T99.Location = New System.Drawing.Point(75, 208)
        Me.T99.Name = "T99"
        Me.T99.Size = New System.Drawing.Size(20, 22)
        Me.T99.TabIndex = 555
        '
        'T100
        '
        Me.T100.Location = New System.Drawing.Point(101, 208)
        Me.T100.Name = "T100"
        Me.T100.Size = New System.Drawing.Size(20, 22)
        Me.T100.TabIndex = 556
        '
        'T101
        '
        Me.T101.Location = New System.Drawing.Point(130, 208)
        Me.T101.Name = "T101"
        Me.T101.Size = New System.Drawing.Size(20, 22)
        Me.T101.TabIndex = 557
        '
        'T102
        '
        Me.T102.Location = New System.Drawing.Point(156, 208)
        Me.T102.Name = "T102"
        Me.T102.Size = New System.Drawing.Size(20, 22)
        Me.T102.TabIndex = 558
        '
        'T103
        '
        Me.T103.Location = New System.Drawing.Point(182, 208)
    End Sub

End Class
