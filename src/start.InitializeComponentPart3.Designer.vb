Partial Class start
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'btnReaderSelect
        '
        Me.btnReaderSelect.Location = New System.Drawing.Point(95, 174)
        Me.btnReaderSelect.Name = "btnReaderSelect"
        Me.btnReaderSelect.Size = New System.Drawing.Size(296, 28)
        Me.btnReaderSelect.TabIndex = 22
        Me.btnReaderSelect.Text = "Reader Selection"
        Me.btnReaderSelect.UseVisualStyleBackColor = False
        '
        'RFID
        '
        Me.RFID.BackColor = System.Drawing.Color.Gray
        Me.RFID.Controls.Add(Me.btn_RFID_receive)
        Me.RFID.Controls.Add(Me.Button_clear_RFIDMsg)
        Me.RFID.Controls.Add(Me.Label56)
        Me.RFID.Controls.Add(Me.TextBox_RFID)
        Me.RFID.Controls.Add(Me.Button_rfid_com_close)
        Me.RFID.Controls.Add(Me.listBox_com)
        Me.RFID.Controls.Add(Me.Button_rfid_com_open)
        Me.RFID.Location = New System.Drawing.Point(4, 25)
        Me.RFID.Name = "RFID"
        Me.RFID.Size = New System.Drawing.Size(512, 482)
        Me.RFID.TabIndex = 13
        Me.RFID.Text = "RFID"
        '
        'btn_RFID_receive
        '
        Me.btn_RFID_receive.Location = New System.Drawing.Point(220, 126)
        Me.btn_RFID_receive.Name = "btn_RFID_receive"
        Me.btn_RFID_receive.Size = New System.Drawing.Size(75, 23)
        Me.btn_RFID_receive.TabIndex = 6
        Me.btn_RFID_receive.Text = "receive"
        Me.btn_RFID_receive.UseVisualStyleBackColor = True
        '
        'Button_clear_RFIDMsg
        '
        Me.Button_clear_RFIDMsg.Location = New System.Drawing.Point(105, 385)
        Me.Button_clear_RFIDMsg.Name = "Button_clear_RFIDMsg"
        Me.Button_clear_RFIDMsg.Size = New System.Drawing.Size(75, 23)
        Me.Button_clear_RFIDMsg.TabIndex = 5
        Me.Button_clear_RFIDMsg.Text = "clear"
        Me.Button_clear_RFIDMsg.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(97, 151)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(96, 19)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "information"
        '
        'TextBox_RFID
        '
        Me.TextBox_RFID.Location = New System.Drawing.Point(100, 170)
        Me.TextBox_RFID.Multiline = True
        Me.TextBox_RFID.Name = "TextBox_RFID"
        Me.TextBox_RFID.ReadOnly = True
        Me.TextBox_RFID.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox_RFID.Size = New System.Drawing.Size(310, 198)
        Me.TextBox_RFID.TabIndex = 3
        '
        'Button_rfid_com_close
        '
        Me.Button_rfid_com_close.Location = New System.Drawing.Point(324, 76)
        Me.Button_rfid_com_close.Name = "Button_rfid_com_close"
        Me.Button_rfid_com_close.Size = New System.Drawing.Size(86, 24)
        Me.Button_rfid_com_close.TabIndex = 2
        Me.Button_rfid_com_close.Text = "close"
        Me.Button_rfid_com_close.UseVisualStyleBackColor = True
        '
        'listBox_com
        '
        Me.listBox_com.FormattingEnabled = True
        Me.listBox_com.Location = New System.Drawing.Point(100, 76)
        Me.listBox_com.Name = "listBox_com"
        Me.listBox_com.Size = New System.Drawing.Size(121, 24)
        Me.listBox_com.TabIndex = 1
        '
        'Button_rfid_com_open
        '
        Me.Button_rfid_com_open.Location = New System.Drawing.Point(236, 76)
        Me.Button_rfid_com_open.Name = "Button_rfid_com_open"
        Me.Button_rfid_com_open.Size = New System.Drawing.Size(86, 24)
        Me.Button_rfid_com_open.TabIndex = 0
        Me.Button_rfid_com_open.Text = "open"
        Me.Button_rfid_com_open.UseVisualStyleBackColor = True
        '
        'VFD
        '
        Me.VFD.BackColor = System.Drawing.Color.Gray
        Me.VFD.Controls.Add(Me.ComboBox_VFDDevice)
        Me.VFD.Controls.Add(Me.Label_VFDDevice)
        Me.VFD.Controls.Add(Me.now_lab)
        Me.VFD.Controls.Add(Me.info_ctl)
        Me.VFD.Controls.Add(Me.chk_rts)
        Me.VFD.Controls.Add(Me.ver_lab)
        Me.VFD.Controls.Add(Me.VFD_com_close)
        Me.VFD.Controls.Add(Me.VFD_com_open)
        Me.VFD.Controls.Add(Me.Label58)
        Me.VFD.Controls.Add(Me.VFD_Rate_Set)
        Me.VFD.Controls.Add(Me.Label57)
        Me.VFD.Controls.Add(Me.VFD_com_list)
        Me.VFD.Location = New System.Drawing.Point(4, 25)
        Me.VFD.Name = "VFD"
        Me.VFD.Size = New System.Drawing.Size(512, 482)
        Me.VFD.TabIndex = 14
        Me.VFD.Text = "VFD"
        '
        'ComboBox_VFDDevice
        '
        Me.ComboBox_VFDDevice.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_VFDDevice.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_VFDDevice.FormattingEnabled = True
        Me.ComboBox_VFDDevice.Items.AddRange(New Object() {"MB-4003", "LM930"})
        Me.ComboBox_VFDDevice.Location = New System.Drawing.Point(85, 12)
        Me.ComboBox_VFDDevice.Name = "ComboBox_VFDDevice"
        Me.ComboBox_VFDDevice.Size = New System.Drawing.Size(147, 24)
        Me.ComboBox_VFDDevice.TabIndex = 22
        '
        'Label_VFDDevice
        '
        Me.Label_VFDDevice.AutoSize = True
        Me.Label_VFDDevice.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_VFDDevice.Location = New System.Drawing.Point(16, 16)
        Me.Label_VFDDevice.Name = "Label_VFDDevice"
        Me.Label_VFDDevice.Size = New System.Drawing.Size(61, 16)
        Me.Label_VFDDevice.TabIndex = 21
        Me.Label_VFDDevice.Text = "Device:"
        '
        'now_lab
        '
        Me.now_lab.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.now_lab.Location = New System.Drawing.Point(14, 452)
        Me.now_lab.Name = "now_lab"
        Me.now_lab.Size = New System.Drawing.Size(256, 25)
        Me.now_lab.TabIndex = 20
        Me.now_lab.Text = "Close"
        Me.now_lab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'info_ctl
        '
        Me.info_ctl.Controls.Add(Me.cmdpage)
        Me.info_ctl.Controls.Add(Me.msgpage)
        Me.info_ctl.Controls.Add(Me.definepage)
        Me.info_ctl.Controls.Add(Me.sendpage)
        Me.info_ctl.Controls.Add(Me.isppage)
        Me.info_ctl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.info_ctl.Location = New System.Drawing.Point(3, 132)
        Me.info_ctl.Name = "info_ctl"
        Me.info_ctl.SelectedIndex = 0
        Me.info_ctl.Size = New System.Drawing.Size(506, 317)
        Me.info_ctl.TabIndex = 19
        '
        'cmdpage
        '
        Me.cmdpage.BackColor = System.Drawing.Color.Gray
        Me.cmdpage.Controls.Add(Me.charlab)
        Me.cmdpage.Controls.Add(Me.international_box)
        Me.cmdpage.Controls.Add(Me.international_lab)
        Me.cmdpage.Controls.Add(Me.Languagebox)
        Me.cmdpage.Controls.Add(Me.cmd_save)
        Me.cmdpage.Controls.Add(Me.send_btn)
        Me.cmdpage.Controls.Add(Me.cmd_load)
        Me.cmdpage.Controls.Add(Me.baudrate_box)
        Me.cmdpage.Controls.Add(Me.buadrate_lab)
        Me.cmdpage.Controls.Add(Me.cmdbox)
        Me.cmdpage.Controls.Add(Me.cmd_lab)
        Me.cmdpage.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmdpage.Location = New System.Drawing.Point(4, 24)
        Me.cmdpage.Name = "cmdpage"
        Me.cmdpage.Padding = New System.Windows.Forms.Padding(3)
        Me.cmdpage.Size = New System.Drawing.Size(498, 289)
        Me.cmdpage.TabIndex = 0
        Me.cmdpage.Text = "Mode Setting"
        '
        'charlab
        '
        Me.charlab.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.charlab.Location = New System.Drawing.Point(64, 230)
        Me.charlab.Name = "charlab"
        Me.charlab.Size = New System.Drawing.Size(85, 25)
        Me.charlab.TabIndex = 12
        Me.charlab.Text = "Codepage:"
        Me.charlab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'international_box
        '
        Me.international_box.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.international_box.FormattingEnabled = True
        Me.international_box.Location = New System.Drawing.Point(160, 37)
        Me.international_box.Name = "international_box"
        Me.international_box.Size = New System.Drawing.Size(137, 24)
        Me.international_box.TabIndex = 22
        '
        'international_lab
        '
        Me.international_lab.AutoSize = True
        Me.international_lab.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.international_lab.Location = New System.Drawing.Point(64, 40)
        Me.international_lab.Name = "international_lab"
        Me.international_lab.Size = New System.Drawing.Size(90, 16)
        Me.international_lab.TabIndex = 21
        Me.international_lab.Text = "International:"
        '
        'Languagebox
        '
        Me.Languagebox.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Languagebox.FormattingEnabled = True
        Me.Languagebox.Location = New System.Drawing.Point(160, 231)
        Me.Languagebox.Name = "Languagebox"
        Me.Languagebox.Size = New System.Drawing.Size(137, 24)
        Me.Languagebox.TabIndex = 13
        '
        'cmd_save
        '
        Me.cmd_save.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmd_save.Enabled = False
        Me.cmd_save.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmd_save.Location = New System.Drawing.Point(207, 165)
        Me.cmd_save.Name = "cmd_save"
        Me.cmd_save.Size = New System.Drawing.Size(79, 25)
        Me.cmd_save.TabIndex = 19
        Me.cmd_save.Text = "Save"
        Me.cmd_save.UseVisualStyleBackColor = True
        '
        'send_btn
        '
        Me.send_btn.Enabled = False
        Me.send_btn.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.send_btn.Location = New System.Drawing.Point(67, 165)
        Me.send_btn.Name = "send_btn"
        Me.send_btn.Size = New System.Drawing.Size(134, 25)
        Me.send_btn.TabIndex = 18
        Me.send_btn.Text = "Send To VFD"
        Me.send_btn.UseVisualStyleBackColor = True
        '
        'cmd_load
        '
        Me.cmd_load.Enabled = False
        Me.cmd_load.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmd_load.Location = New System.Drawing.Point(292, 165)
        Me.cmd_load.Name = "cmd_load"
        Me.cmd_load.Size = New System.Drawing.Size(82, 25)
        Me.cmd_load.TabIndex = 20
        Me.cmd_load.Text = "Load"
        Me.cmd_load.UseVisualStyleBackColor = True
        '
        'baudrate_box
        '
        Me.baudrate_box.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.baudrate_box.FormattingEnabled = True
        Me.baudrate_box.Items.AddRange(New Object() {"9600", "19200"})
        Me.baudrate_box.Location = New System.Drawing.Point(160, 118)
        Me.baudrate_box.Name = "baudrate_box"
        Me.baudrate_box.Size = New System.Drawing.Size(137, 24)
        Me.baudrate_box.TabIndex = 17
        '
        'buadrate_lab
        '
        Me.buadrate_lab.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.buadrate_lab.Location = New System.Drawing.Point(64, 117)
        Me.buadrate_lab.Name = "buadrate_lab"
        Me.buadrate_lab.Size = New System.Drawing.Size(85, 25)
        Me.buadrate_lab.TabIndex = 16
        Me.buadrate_lab.Text = "Baudrate:"
        Me.buadrate_lab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdbox
        '
        Me.cmdbox.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdbox.FormattingEnabled = True
        Me.cmdbox.Location = New System.Drawing.Point(160, 77)
        Me.cmdbox.Name = "cmdbox"
        Me.cmdbox.Size = New System.Drawing.Size(137, 24)
        Me.cmdbox.TabIndex = 15
        '
        'cmd_lab
        '
        Me.cmd_lab.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmd_lab.Location = New System.Drawing.Point(64, 81)
        Me.cmd_lab.Name = "cmd_lab"
        Me.cmd_lab.Size = New System.Drawing.Size(79, 20)
        Me.cmd_lab.TabIndex = 14
        Me.cmd_lab.Text = "Command:"
        '
        'msgpage
        '
        Me.msgpage.BackColor = System.Drawing.Color.Gray
        Me.msgpage.Controls.Add(Me.MSGHEX_G)
        Me.msgpage.Controls.Add(Me.msg_default)
        Me.msgpage.Controls.Add(Me.msg_send)
        Me.msgpage.Controls.Add(Me.MSG_ASCII)
        Me.msgpage.Controls.Add(Me.HEX_Chk)
        Me.msgpage.Controls.Add(Me.ASCII_Chk)
        Me.msgpage.Controls.Add(Me.scroll_chk)
        Me.msgpage.Controls.Add(Me.show_chk)
        Me.msgpage.Controls.Add(Me.scroll_lab)
        Me.msgpage.Location = New System.Drawing.Point(4, 24)
        Me.msgpage.Name = "msgpage"
        Me.msgpage.Padding = New System.Windows.Forms.Padding(3)
        Me.msgpage.Size = New System.Drawing.Size(498, 289)
        Me.msgpage.TabIndex = 1
        Me.msgpage.Text = "Welcome Msg"
        '
        'MSGHEX_G
        '
        Me.MSGHEX_G.Controls.Add(Me.w_text_H40)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H20)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H39)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H19)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H38)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H18)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H37)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H36)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H17)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H16)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H35)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H15)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H34)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H14)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H33)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H13)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H32)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H12)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H31)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H11)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H30)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H10)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H29)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H9)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H28)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H8)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H27)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H7)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H26)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H6)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H25)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H5)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H24)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H4)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H23)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H3)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H22)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H2)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H21)
        Me.MSGHEX_G.Controls.Add(Me.w_text_H1)
        Me.MSGHEX_G.Location = New System.Drawing.Point(6, 164)
        Me.MSGHEX_G.Name = "MSGHEX_G"
        Me.MSGHEX_G.Size = New System.Drawing.Size(486, 87)
        Me.MSGHEX_G.TabIndex = 21
        Me.MSGHEX_G.TabStop = False
        Me.MSGHEX_G.Text = "MSG-ASCII"
        '
        'w_text_H40
        '
        Me.w_text_H40.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H40.Location = New System.Drawing.Point(452, 52)
        Me.w_text_H40.MaxLength = 20
        Me.w_text_H40.Name = "w_text_H40"
        Me.w_text_H40.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H40.TabIndex = 38
        '
        'w_text_H20
        '
        Me.w_text_H20.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H20.Location = New System.Drawing.Point(452, 20)
        Me.w_text_H20.MaxLength = 20
        Me.w_text_H20.Name = "w_text_H20"
        Me.w_text_H20.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H20.TabIndex = 37
        '
        'w_text_H39
        '
        Me.w_text_H39.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H39.Location = New System.Drawing.Point(429, 52)
        Me.w_text_H39.MaxLength = 20
        Me.w_text_H39.Name = "w_text_H39"
        Me.w_text_H39.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H39.TabIndex = 36
        '
        'w_text_H19
        '
        Me.w_text_H19.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H19.Location = New System.Drawing.Point(429, 20)
        Me.w_text_H19.MaxLength = 20
        Me.w_text_H19.Name = "w_text_H19"
        Me.w_text_H19.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H19.TabIndex = 35
        '
        'w_text_H38
        '
        Me.w_text_H38.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H38.Location = New System.Drawing.Point(406, 52)
        Me.w_text_H38.MaxLength = 20
        Me.w_text_H38.Name = "w_text_H38"
        Me.w_text_H38.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H38.TabIndex = 34
        '
        'w_text_H18
        '
        Me.w_text_H18.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H18.Location = New System.Drawing.Point(406, 20)
        Me.w_text_H18.MaxLength = 20
        Me.w_text_H18.Name = "w_text_H18"
        Me.w_text_H18.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H18.TabIndex = 33
        '
        'w_text_H37
        '
        Me.w_text_H37.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H37.Location = New System.Drawing.Point(383, 52)
        Me.w_text_H37.MaxLength = 20
        Me.w_text_H37.Name = "w_text_H37"
        Me.w_text_H37.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H37.TabIndex = 23
        '
        'w_text_H36
        '
        Me.w_text_H36.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H36.Location = New System.Drawing.Point(360, 52)
        Me.w_text_H36.MaxLength = 20
        Me.w_text_H36.Name = "w_text_H36"
        Me.w_text_H36.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H36.TabIndex = 32
        '
        'w_text_H17
        '
        Me.w_text_H17.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H17.Location = New System.Drawing.Point(383, 20)
        Me.w_text_H17.MaxLength = 20
        Me.w_text_H17.Name = "w_text_H17"
        Me.w_text_H17.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H17.TabIndex = 22
        '
        'w_text_H16
        '
        Me.w_text_H16.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H16.Location = New System.Drawing.Point(360, 20)
        Me.w_text_H16.MaxLength = 20
        Me.w_text_H16.Name = "w_text_H16"
        Me.w_text_H16.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H16.TabIndex = 31
        '
        'w_text_H35
        '
        Me.w_text_H35.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H35.Location = New System.Drawing.Point(337, 52)
        Me.w_text_H35.MaxLength = 20
        Me.w_text_H35.Name = "w_text_H35"
        Me.w_text_H35.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H35.TabIndex = 30
        '
        'w_text_H15
        '
        Me.w_text_H15.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H15.Location = New System.Drawing.Point(337, 20)
        Me.w_text_H15.MaxLength = 20
        Me.w_text_H15.Name = "w_text_H15"
        Me.w_text_H15.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H15.TabIndex = 29
        '
        'w_text_H34
        '
        Me.w_text_H34.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H34.Location = New System.Drawing.Point(314, 52)
        Me.w_text_H34.MaxLength = 20
        Me.w_text_H34.Name = "w_text_H34"
        Me.w_text_H34.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H34.TabIndex = 28
        '
        'w_text_H14
        '
        Me.w_text_H14.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H14.Location = New System.Drawing.Point(314, 20)
        Me.w_text_H14.MaxLength = 20
        Me.w_text_H14.Name = "w_text_H14"
        Me.w_text_H14.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H14.TabIndex = 27
        '
        'w_text_H33
        '
        Me.w_text_H33.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H33.Location = New System.Drawing.Point(291, 52)
        Me.w_text_H33.MaxLength = 20
        Me.w_text_H33.Name = "w_text_H33"
        Me.w_text_H33.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H33.TabIndex = 26
        '
        'w_text_H13
        '
        Me.w_text_H13.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H13.Location = New System.Drawing.Point(291, 20)
        Me.w_text_H13.MaxLength = 20
        Me.w_text_H13.Name = "w_text_H13"
        Me.w_text_H13.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H13.TabIndex = 25
        '
        'w_text_H32
        '
        Me.w_text_H32.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H32.Location = New System.Drawing.Point(268, 52)
        Me.w_text_H32.MaxLength = 20
        Me.w_text_H32.Name = "w_text_H32"
        Me.w_text_H32.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H32.TabIndex = 24
        '
        'w_text_H12
        '
        Me.w_text_H12.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H12.Location = New System.Drawing.Point(268, 20)
        Me.w_text_H12.MaxLength = 20
        Me.w_text_H12.Name = "w_text_H12"
        Me.w_text_H12.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H12.TabIndex = 23
        '
        'w_text_H31
        '
        Me.w_text_H31.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H31.Location = New System.Drawing.Point(245, 52)
        Me.w_text_H31.MaxLength = 20
        Me.w_text_H31.Name = "w_text_H31"
        Me.w_text_H31.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H31.TabIndex = 22
        '
        'w_text_H11
        '
        Me.w_text_H11.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H11.Location = New System.Drawing.Point(245, 20)
        Me.w_text_H11.MaxLength = 20
        Me.w_text_H11.Name = "w_text_H11"
        Me.w_text_H11.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H11.TabIndex = 21
        '
        'w_text_H30
        '
        Me.w_text_H30.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H30.Location = New System.Drawing.Point(222, 52)
        Me.w_text_H30.MaxLength = 20
        Me.w_text_H30.Name = "w_text_H30"
        Me.w_text_H30.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H30.TabIndex = 20
        '
        'w_text_H10
        '
        Me.w_text_H10.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H10.Location = New System.Drawing.Point(222, 20)
        Me.w_text_H10.MaxLength = 20
        Me.w_text_H10.Name = "w_text_H10"
        Me.w_text_H10.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H10.TabIndex = 19
        '
        'w_text_H29
        '
        Me.w_text_H29.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H29.Location = New System.Drawing.Point(199, 52)
        Me.w_text_H29.MaxLength = 20
        Me.w_text_H29.Name = "w_text_H29"
        Me.w_text_H29.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H29.TabIndex = 18
        '
        'w_text_H9
        '
        Me.w_text_H9.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H9.Location = New System.Drawing.Point(199, 20)
        Me.w_text_H9.MaxLength = 20
        Me.w_text_H9.Name = "w_text_H9"
        Me.w_text_H9.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H9.TabIndex = 17
        '
        'w_text_H28
        '
        Me.w_text_H28.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H28.Location = New System.Drawing.Point(176, 52)
        Me.w_text_H28.MaxLength = 20
        Me.w_text_H28.Name = "w_text_H28"
        Me.w_text_H28.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H28.TabIndex = 16
        '
        'w_text_H8
        '
        Me.w_text_H8.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H8.Location = New System.Drawing.Point(176, 20)
        Me.w_text_H8.MaxLength = 20
        Me.w_text_H8.Name = "w_text_H8"
        Me.w_text_H8.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H8.TabIndex = 15
        '
        'w_text_H27
        '
        Me.w_text_H27.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H27.Location = New System.Drawing.Point(153, 52)
        Me.w_text_H27.MaxLength = 20
        Me.w_text_H27.Name = "w_text_H27"
        Me.w_text_H27.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H27.TabIndex = 14
        '
        'w_text_H7
        '
        Me.w_text_H7.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H7.Location = New System.Drawing.Point(153, 20)
        Me.w_text_H7.MaxLength = 20
        Me.w_text_H7.Name = "w_text_H7"
        Me.w_text_H7.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H7.TabIndex = 13
        '
        'w_text_H26
        '
        Me.w_text_H26.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H26.Location = New System.Drawing.Point(130, 52)
        Me.w_text_H26.MaxLength = 20
        Me.w_text_H26.Name = "w_text_H26"
        Me.w_text_H26.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H26.TabIndex = 12
        '
        'w_text_H6
        '
        Me.w_text_H6.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H6.Location = New System.Drawing.Point(130, 20)
        Me.w_text_H6.MaxLength = 20
        Me.w_text_H6.Name = "w_text_H6"
        Me.w_text_H6.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H6.TabIndex = 11
        '
        'w_text_H25
        '
        Me.w_text_H25.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H25.Location = New System.Drawing.Point(107, 52)
        Me.w_text_H25.MaxLength = 20
        Me.w_text_H25.Name = "w_text_H25"
        Me.w_text_H25.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H25.TabIndex = 10
        '
        'w_text_H5
        '
        Me.w_text_H5.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H5.Location = New System.Drawing.Point(107, 20)
        Me.w_text_H5.MaxLength = 20
        Me.w_text_H5.Name = "w_text_H5"
        Me.w_text_H5.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H5.TabIndex = 9
        '
        'w_text_H24
        '
        Me.w_text_H24.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H24.Location = New System.Drawing.Point(84, 52)
        Me.w_text_H24.MaxLength = 20
        Me.w_text_H24.Name = "w_text_H24"
        Me.w_text_H24.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H24.TabIndex = 8
        '
        'w_text_H4
        '
        Me.w_text_H4.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H4.Location = New System.Drawing.Point(84, 20)
        Me.w_text_H4.MaxLength = 20
        Me.w_text_H4.Name = "w_text_H4"
        Me.w_text_H4.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H4.TabIndex = 7
        '
        'w_text_H23
        '
        Me.w_text_H23.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H23.Location = New System.Drawing.Point(61, 52)
        Me.w_text_H23.MaxLength = 20
        Me.w_text_H23.Name = "w_text_H23"
        Me.w_text_H23.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H23.TabIndex = 6
        '
        'w_text_H3
        '
        Me.w_text_H3.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H3.Location = New System.Drawing.Point(61, 20)
        Me.w_text_H3.MaxLength = 20
        Me.w_text_H3.Name = "w_text_H3"
        Me.w_text_H3.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H3.TabIndex = 5
        '
        'w_text_H22
        '
        Me.w_text_H22.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H22.Location = New System.Drawing.Point(38, 52)
        Me.w_text_H22.MaxLength = 20
        Me.w_text_H22.Name = "w_text_H22"
        Me.w_text_H22.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H22.TabIndex = 4
        '
        'w_text_H2
        '
        Me.w_text_H2.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H2.Location = New System.Drawing.Point(38, 20)
        Me.w_text_H2.MaxLength = 20
        Me.w_text_H2.Name = "w_text_H2"
        Me.w_text_H2.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H2.TabIndex = 3
        '
        'w_text_H21
        '
        Me.w_text_H21.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H21.Location = New System.Drawing.Point(15, 52)
        Me.w_text_H21.MaxLength = 20
        Me.w_text_H21.Name = "w_text_H21"
        Me.w_text_H21.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H21.TabIndex = 1
        '
        'w_text_H1
        '
        Me.w_text_H1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.w_text_H1.Location = New System.Drawing.Point(15, 20)
        Me.w_text_H1.MaxLength = 20
        Me.w_text_H1.Name = "w_text_H1"
        Me.w_text_H1.Size = New System.Drawing.Size(20, 23)
        Me.w_text_H1.TabIndex = 0
        '
        'msg_default
        '
        Me.msg_default.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.msg_default.Location = New System.Drawing.Point(124, 258)
        Me.msg_default.Name = "msg_default"
        Me.msg_default.Size = New System.Drawing.Size(87, 25)
        Me.msg_default.TabIndex = 20
        Me.msg_default.Text = "Default"
        Me.msg_default.UseVisualStyleBackColor = True
        '
        'msg_send
        '
        Me.msg_send.Enabled = False
        Me.msg_send.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.msg_send.Location = New System.Drawing.Point(6, 258)
        Me.msg_send.Name = "msg_send"
        Me.msg_send.Size = New System.Drawing.Size(112, 25)
        Me.msg_send.TabIndex = 17
        Me.msg_send.Text = "Send To VFD"
        Me.msg_send.UseVisualStyleBackColor = True
        '
        'MSG_ASCII
        '
        Me.MSG_ASCII.Controls.Add(Me.msg_info)
        Me.MSG_ASCII.Controls.Add(Me.lower_msg)
        Me.MSG_ASCII.Controls.Add(Me.upper_msg)
        Me.MSG_ASCII.Location = New System.Drawing.Point(6, 44)
        Me.MSG_ASCII.Name = "MSG_ASCII"
        Me.MSG_ASCII.Size = New System.Drawing.Size(486, 87)
        Me.MSG_ASCII.TabIndex = 16
        Me.MSG_ASCII.TabStop = False
        Me.MSG_ASCII.Text = "MSG-ASCII"
        '
        'msg_info
        '
        Me.msg_info.BackColor = System.Drawing.Color.Gray
        Me.msg_info.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.msg_info.Location = New System.Drawing.Point(314, 15)
        Me.msg_info.Name = "msg_info"
        Me.msg_info.Size = New System.Drawing.Size(166, 69)
        Me.msg_info.TabIndex = 2
        '
        'lower_msg
        '
        Me.lower_msg.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.lower_msg.Location = New System.Drawing.Point(12, 50)
        Me.lower_msg.MaxLength = 20
        Me.lower_msg.Name = "lower_msg"
        Me.lower_msg.Size = New System.Drawing.Size(296, 26)
        Me.lower_msg.TabIndex = 1
        '
        'upper_msg
        '
        Me.upper_msg.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.upper_msg.Location = New System.Drawing.Point(12, 19)
        Me.upper_msg.MaxLength = 20
        Me.upper_msg.Name = "upper_msg"
        Me.upper_msg.Size = New System.Drawing.Size(296, 26)
        Me.upper_msg.TabIndex = 0
        '
        'HEX_Chk
        '
        Me.HEX_Chk.AutoSize = True
        Me.HEX_Chk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HEX_Chk.Location = New System.Drawing.Point(6, 141)
        Me.HEX_Chk.Name = "HEX_Chk"
        Me.HEX_Chk.Size = New System.Drawing.Size(47, 19)
        Me.HEX_Chk.TabIndex = 15
        Me.HEX_Chk.Text = "Hex"
        Me.HEX_Chk.UseVisualStyleBackColor = True
        '
        'ASCII_Chk
        '
        Me.ASCII_Chk.AutoSize = True
        Me.ASCII_Chk.Checked = True
        Me.ASCII_Chk.Location = New System.Drawing.Point(6, 25)
        Me.ASCII_Chk.Name = "ASCII_Chk"
        Me.ASCII_Chk.Size = New System.Drawing.Size(55, 19)
        Me.ASCII_Chk.TabIndex = 14
        Me.ASCII_Chk.TabStop = True
        Me.ASCII_Chk.Text = "ASCII"
        Me.ASCII_Chk.UseVisualStyleBackColor = True
        '
        'scroll_chk
        '
        Me.scroll_chk.AutoSize = True
        Me.scroll_chk.Checked = True
        Me.scroll_chk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.scroll_chk.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.scroll_chk.Location = New System.Drawing.Point(279, 2)
        Me.scroll_chk.Name = "scroll_chk"
        Me.scroll_chk.Size = New System.Drawing.Size(66, 22)
        Me.scroll_chk.TabIndex = 13
        Me.scroll_chk.Text = "Scroll"
        Me.scroll_chk.UseVisualStyleBackColor = True
        '
        'show_chk
        '
        Me.show_chk.AutoSize = True
        Me.show_chk.Checked = True
        Me.show_chk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.show_chk.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.show_chk.Location = New System.Drawing.Point(218, 2)
        Me.show_chk.Name = "show_chk"
        Me.show_chk.Size = New System.Drawing.Size(66, 22)
        Me.show_chk.TabIndex = 12
        Me.show_chk.Text = "Show"
        Me.show_chk.UseVisualStyleBackColor = True
        '
        'scroll_lab
        '
        Me.scroll_lab.AutoSize = True
        Me.scroll_lab.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.scroll_lab.Location = New System.Drawing.Point(117, 3)
        Me.scroll_lab.Name = "scroll_lab"
        Me.scroll_lab.Size = New System.Drawing.Size(105, 18)
        Me.scroll_lab.TabIndex = 11
        Me.scroll_lab.Text = "Effect Setting:"
        '
        'definepage
        '
        Me.definepage.BackColor = System.Drawing.Color.Gray
        Me.definepage.Controls.Add(Me.Char_cancel)
        Me.definepage.Controls.Add(Me.Char_Set)
        Me.definepage.Controls.Add(Me.char_send)
        Me.definepage.Controls.Add(Me.charid)
        Me.definepage.Controls.Add(Me.lab4)
        Me.definepage.Controls.Add(Me.lab3)
        Me.definepage.Controls.Add(Me.char_id)
        Me.definepage.Controls.Add(Me.LEDC)
        Me.definepage.Controls.Add(Me.LEDP)
        Me.definepage.Location = New System.Drawing.Point(4, 24)
        Me.definepage.Name = "definepage"
        Me.definepage.Padding = New System.Windows.Forms.Padding(3)
        Me.definepage.Size = New System.Drawing.Size(498, 289)
        Me.definepage.TabIndex = 2
        Me.definepage.Text = "Define Character"
        '
        'Char_cancel
        '
        Me.Char_cancel.Enabled = False
        Me.Char_cancel.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Char_cancel.Location = New System.Drawing.Point(384, 137)
        Me.Char_cancel.Name = "Char_cancel"
        Me.Char_cancel.Size = New System.Drawing.Size(87, 25)
        Me.Char_cancel.TabIndex = 16
        Me.Char_cancel.Text = "Cancel"
        Me.Char_cancel.UseVisualStyleBackColor = True
        '
        'Char_Set
        '
        Me.Char_Set.Enabled = False
        Me.Char_Set.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Char_Set.Location = New System.Drawing.Point(281, 156)
        Me.Char_Set.Name = "Char_Set"
        Me.Char_Set.Size = New System.Drawing.Size(87, 25)
        Me.Char_Set.TabIndex = 15
        Me.Char_Set.Text = "Set"
        Me.Char_Set.UseVisualStyleBackColor = True
        '
        'char_send
        '
        Me.char_send.Enabled = False
        Me.char_send.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.char_send.Location = New System.Drawing.Point(281, 125)
        Me.char_send.Name = "char_send"
        Me.char_send.Size = New System.Drawing.Size(87, 25)
        Me.char_send.TabIndex = 14
        Me.char_send.Text = "Send"
        Me.char_send.UseVisualStyleBackColor = True
        '
        'charid
        '
        Me.charid.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.charid.Location = New System.Drawing.Point(386, 86)
        Me.charid.MaxLength = 2
        Me.charid.Name = "charid"
        Me.charid.Size = New System.Drawing.Size(32, 26)
        Me.charid.TabIndex = 13
        Me.charid.Text = "20"
        Me.charid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lab4
        '
        Me.lab4.AutoSize = True
        Me.lab4.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lab4.Location = New System.Drawing.Point(424, 91)
        Me.lab4.Name = "lab4"
        Me.lab4.Size = New System.Drawing.Size(47, 16)
        Me.lab4.TabIndex = 12
        Me.lab4.Text = "≦7Fh"
        Me.lab4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lab3
        '
        Me.lab3.AutoSize = True
        Me.lab3.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lab3.Location = New System.Drawing.Point(339, 91)
        Me.lab3.Name = "lab3"
        Me.lab3.Size = New System.Drawing.Size(46, 16)
        Me.lab3.TabIndex = 11
        Me.lab3.Text = "20h≦"
        Me.lab3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'char_id
        '
        Me.char_id.AutoSize = True
        Me.char_id.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.char_id.Location = New System.Drawing.Point(278, 91)
        Me.char_id.Name = "char_id"
        Me.char_id.Size = New System.Drawing.Size(64, 16)
        Me.char_id.TabIndex = 10
        Me.char_id.Text = "Char_ID:"
        '
        'LEDC
        '
        Me.LEDC.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LEDC.Location = New System.Drawing.Point(23, 243)
        Me.LEDC.Name = "LEDC"
        Me.LEDC.Size = New System.Drawing.Size(87, 25)
        Me.LEDC.TabIndex = 3
        Me.LEDC.Text = "Clear"
        Me.LEDC.UseVisualStyleBackColor = True
        '
        'LEDP
        '
        Me.LEDP.Controls.Add(Me.Line7_5)
        Me.LEDP.Controls.Add(Me.Line7_4)
        Me.LEDP.Controls.Add(Me.Line7_3)
        Me.LEDP.Controls.Add(Me.Line7_2)
        Me.LEDP.Controls.Add(Me.Line7_1)
        Me.LEDP.Controls.Add(Me.Line6_5)
        Me.LEDP.Controls.Add(Me.Line6_4)
        Me.LEDP.Controls.Add(Me.Line6_3)
        Me.LEDP.Controls.Add(Me.Line6_2)
        Me.LEDP.Controls.Add(Me.Line6_1)
        Me.LEDP.Controls.Add(Me.Line5_5)
        Me.LEDP.Controls.Add(Me.Line5_4)
        Me.LEDP.Controls.Add(Me.Line5_3)
        Me.LEDP.Controls.Add(Me.Line5_2)
        Me.LEDP.Controls.Add(Me.Line5_1)
        Me.LEDP.Controls.Add(Me.Line4_5)
        Me.LEDP.Controls.Add(Me.Line4_4)
        Me.LEDP.Controls.Add(Me.Line4_3)
        Me.LEDP.Controls.Add(Me.Line4_2)
        Me.LEDP.Controls.Add(Me.Line4_1)
        Me.LEDP.Controls.Add(Me.Line3_5)
        Me.LEDP.Controls.Add(Me.Line3_4)
        Me.LEDP.Controls.Add(Me.Line3_3)
        Me.LEDP.Controls.Add(Me.Line3_2)
        Me.LEDP.Controls.Add(Me.Line3_1)
        Me.LEDP.Controls.Add(Me.Line2_5)
        Me.LEDP.Controls.Add(Me.Line2_4)
        Me.LEDP.Controls.Add(Me.Line2_3)
        Me.LEDP.Controls.Add(Me.Line2_2)
        Me.LEDP.Controls.Add(Me.Line2_1)
        Me.LEDP.Controls.Add(Me.Line1_5)
        Me.LEDP.Controls.Add(Me.Line1_4)
        Me.LEDP.Controls.Add(Me.Line1_3)
        Me.LEDP.Controls.Add(Me.Line1_2)
        Me.LEDP.Controls.Add(Me.Line1_1)
        Me.LEDP.Location = New System.Drawing.Point(23, 19)
        Me.LEDP.Name = "LEDP"
        Me.LEDP.Size = New System.Drawing.Size(227, 218)
        Me.LEDP.TabIndex = 2
        Me.LEDP.TabStop = False
        Me.LEDP.Text = "Led Poistion"
        '
        'Line7_5
        '
        Me.Line7_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line7_5.BackColor = System.Drawing.Color.Transparent
        Me.Line7_5.Location = New System.Drawing.Point(31, 172)
        Me.Line7_5.Name = "Line7_5"
        Me.Line7_5.Size = New System.Drawing.Size(33, 26)
        Me.Line7_5.TabIndex = 34
        Me.Line7_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line7_5.UseVisualStyleBackColor = False
        '
        'Line7_4
        '
        Me.Line7_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line7_4.BackColor = System.Drawing.Color.Transparent
        Me.Line7_4.Location = New System.Drawing.Point(63, 172)
        Me.Line7_4.Name = "Line7_4"
        Me.Line7_4.Size = New System.Drawing.Size(33, 26)
        Me.Line7_4.TabIndex = 33
        Me.Line7_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line7_4.UseVisualStyleBackColor = False
        '
        'Line7_3
        '
        Me.Line7_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line7_3.BackColor = System.Drawing.Color.Transparent
        Me.Line7_3.Location = New System.Drawing.Point(95, 172)
        Me.Line7_3.Name = "Line7_3"
        Me.Line7_3.Size = New System.Drawing.Size(33, 26)
        Me.Line7_3.TabIndex = 32
        Me.Line7_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line7_3.UseVisualStyleBackColor = False
        '
        'Line7_2
        '
        Me.Line7_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line7_2.BackColor = System.Drawing.Color.Transparent
        Me.Line7_2.Location = New System.Drawing.Point(127, 172)
        Me.Line7_2.Name = "Line7_2"
        Me.Line7_2.Size = New System.Drawing.Size(33, 26)
        Me.Line7_2.TabIndex = 31
        Me.Line7_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line7_2.UseVisualStyleBackColor = False
        '
        'Line7_1
        '
        Me.Line7_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line7_1.BackColor = System.Drawing.Color.Transparent
        Me.Line7_1.Location = New System.Drawing.Point(159, 172)
        Me.Line7_1.Name = "Line7_1"
        Me.Line7_1.Size = New System.Drawing.Size(33, 26)
        Me.Line7_1.TabIndex = 30
        Me.Line7_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line7_1.UseVisualStyleBackColor = False
        '
        'Line6_5
        '
        Me.Line6_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line6_5.BackColor = System.Drawing.Color.Transparent
        Me.Line6_5.Location = New System.Drawing.Point(31, 147)
        Me.Line6_5.Name = "Line6_5"
        Me.Line6_5.Size = New System.Drawing.Size(33, 26)
        Me.Line6_5.TabIndex = 29
        Me.Line6_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line6_5.UseVisualStyleBackColor = False
        '
        'Line6_4
        '
        Me.Line6_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line6_4.BackColor = System.Drawing.Color.Transparent
        Me.Line6_4.Location = New System.Drawing.Point(63, 147)
        Me.Line6_4.Name = "Line6_4"
        Me.Line6_4.Size = New System.Drawing.Size(33, 26)
        Me.Line6_4.TabIndex = 28
        Me.Line6_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line6_4.UseVisualStyleBackColor = False
        '
        'Line6_3
        '
        Me.Line6_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line6_3.BackColor = System.Drawing.Color.Transparent
        Me.Line6_3.Location = New System.Drawing.Point(95, 147)
        Me.Line6_3.Name = "Line6_3"
        Me.Line6_3.Size = New System.Drawing.Size(33, 26)
        Me.Line6_3.TabIndex = 27
        Me.Line6_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line6_3.UseVisualStyleBackColor = False
        '
        'Line6_2
        '
        Me.Line6_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line6_2.BackColor = System.Drawing.Color.Transparent
        Me.Line6_2.Location = New System.Drawing.Point(127, 147)
        Me.Line6_2.Name = "Line6_2"
        Me.Line6_2.Size = New System.Drawing.Size(33, 26)
        Me.Line6_2.TabIndex = 26
        Me.Line6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line6_2.UseVisualStyleBackColor = False
        '
        'Line6_1
        '
        Me.Line6_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line6_1.BackColor = System.Drawing.Color.Transparent
        Me.Line6_1.Location = New System.Drawing.Point(159, 147)
        Me.Line6_1.Name = "Line6_1"
        Me.Line6_1.Size = New System.Drawing.Size(33, 26)
        Me.Line6_1.TabIndex = 25
        Me.Line6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line6_1.UseVisualStyleBackColor = False
        '
        'Line5_5
        '
        Me.Line5_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line5_5.BackColor = System.Drawing.Color.Transparent
        Me.Line5_5.Location = New System.Drawing.Point(31, 122)
        Me.Line5_5.Name = "Line5_5"
        Me.Line5_5.Size = New System.Drawing.Size(33, 26)
        Me.Line5_5.TabIndex = 24
        Me.Line5_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line5_5.UseVisualStyleBackColor = False
        '
        'Line5_4
        '
        Me.Line5_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line5_4.BackColor = System.Drawing.Color.Transparent
        Me.Line5_4.Location = New System.Drawing.Point(63, 122)
        Me.Line5_4.Name = "Line5_4"
        Me.Line5_4.Size = New System.Drawing.Size(33, 26)
        Me.Line5_4.TabIndex = 23
        Me.Line5_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line5_4.UseVisualStyleBackColor = False
        '
        'Line5_3
        '
        Me.Line5_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line5_3.BackColor = System.Drawing.Color.Transparent
        Me.Line5_3.Location = New System.Drawing.Point(95, 122)
        Me.Line5_3.Name = "Line5_3"
        Me.Line5_3.Size = New System.Drawing.Size(33, 26)
        Me.Line5_3.TabIndex = 22
        Me.Line5_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line5_3.UseVisualStyleBackColor = False
        '
        'Line5_2
        '
        Me.Line5_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line5_2.BackColor = System.Drawing.Color.Transparent
        Me.Line5_2.Location = New System.Drawing.Point(127, 122)
        Me.Line5_2.Name = "Line5_2"
        Me.Line5_2.Size = New System.Drawing.Size(33, 26)
        Me.Line5_2.TabIndex = 21
        Me.Line5_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line5_2.UseVisualStyleBackColor = False
        '
        'Line5_1
        '
        Me.Line5_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line5_1.BackColor = System.Drawing.Color.Transparent
        Me.Line5_1.Location = New System.Drawing.Point(159, 122)
        Me.Line5_1.Name = "Line5_1"
        Me.Line5_1.Size = New System.Drawing.Size(33, 26)
        Me.Line5_1.TabIndex = 20
        Me.Line5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line5_1.UseVisualStyleBackColor = False
        '
        'Line4_5
        '
        Me.Line4_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line4_5.BackColor = System.Drawing.Color.Transparent
        Me.Line4_5.Location = New System.Drawing.Point(31, 97)
        Me.Line4_5.Name = "Line4_5"
        Me.Line4_5.Size = New System.Drawing.Size(33, 26)
        Me.Line4_5.TabIndex = 19
        Me.Line4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line4_5.UseVisualStyleBackColor = False
        '
        'Line4_4
        '
        Me.Line4_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line4_4.BackColor = System.Drawing.Color.Transparent
        Me.Line4_4.Location = New System.Drawing.Point(63, 97)
        Me.Line4_4.Name = "Line4_4"
        Me.Line4_4.Size = New System.Drawing.Size(33, 26)
        Me.Line4_4.TabIndex = 18
        Me.Line4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line4_4.UseVisualStyleBackColor = False
        '
        'Line4_3
        '
        Me.Line4_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line4_3.BackColor = System.Drawing.Color.Transparent
        Me.Line4_3.Location = New System.Drawing.Point(95, 97)
        Me.Line4_3.Name = "Line4_3"
        Me.Line4_3.Size = New System.Drawing.Size(33, 26)
        Me.Line4_3.TabIndex = 17
        Me.Line4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line4_3.UseVisualStyleBackColor = False
        '
        'Line4_2
        '
        Me.Line4_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Line4_2.BackColor = System.Drawing.Color.Transparent
        Me.Line4_2.Location = New System.Drawing.Point(127, 97)
        Me.Line4_2.Name = "Line4_2"
        Me.Line4_2.Size = New System.Drawing.Size(33, 26)
        Me.Line4_2.TabIndex = 16
        Me.Line4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Line4_2.UseVisualStyleBackColor = False
        '
        'Line4_1
        '
        Me.Line4_1.Appearance = System.Windows.Forms.Appearance.Button
    End Sub

End Class
