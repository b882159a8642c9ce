Partial Class start
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(start))
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(177, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 16)
        Me.Label9.TabIndex = 191
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(8, 53)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 16)
        Me.Label10.TabIndex = 190
        '
        'SMbasedadd
        '
        Me.SMbasedadd.Location = New System.Drawing.Point(120, 140)
        Me.SMbasedadd.Name = "SMbasedadd"
        Me.SMbasedadd.Size = New System.Drawing.Size(46, 22)
        Me.SMbasedadd.TabIndex = 189
        Me.SMbasedadd.Visible = False
        '
        'Writetext
        '
        Me.Writetext.Location = New System.Drawing.Point(330, 9)
        Me.Writetext.Name = "Writetext"
        Me.Writetext.Size = New System.Drawing.Size(46, 22)
        Me.Writetext.TabIndex = 188
        Me.Writetext.Visible = False
        '
        'Readtext
        '
        Me.Readtext.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Readtext.Location = New System.Drawing.Point(120, 81)
        Me.Readtext.Name = "Readtext"
        Me.Readtext.Size = New System.Drawing.Size(46, 22)
        Me.Readtext.TabIndex = 187
        '
        'SMBUS_Initial
        '
        Me.SMBUS_Initial.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SMBUS_Initial.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SMBUS_Initial.Location = New System.Drawing.Point(336, 62)
        Me.SMBUS_Initial.Name = "SMBUS_Initial"
        Me.SMBUS_Initial.Size = New System.Drawing.Size(69, 42)
        Me.SMBUS_Initial.TabIndex = 186
        Me.SMBUS_Initial.Text = "Initial"
        Me.SMBUS_Initial.UseVisualStyleBackColor = True
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.Location = New System.Drawing.Point(7, 10)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(89, 71)
        Me.PictureBox35.TabIndex = 466
        Me.PictureBox35.TabStop = False
        '
        'Cash_Page
        '
        Me.Cash_Page.BackColor = System.Drawing.Color.Gray
        Me.Cash_Page.Controls.Add(Me.Label53)
        Me.Cash_Page.Controls.Add(Me.Cashdrawer2)
        Me.Cash_Page.Controls.Add(Me.Cashdrawer1)
        Me.Cash_Page.Controls.Add(Me.PictureBox34)
        Me.Cash_Page.Location = New System.Drawing.Point(4, 25)
        Me.Cash_Page.Name = "Cash_Page"
        Me.Cash_Page.Size = New System.Drawing.Size(512, 482)
        Me.Cash_Page.TabIndex = 2
        Me.Cash_Page.Text = "Cash Drawer"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(106, 58)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(160, 22)
        Me.Label53.TabIndex = 25
        Me.Label53.Text = "Cash Drawer Test"
        '
        'Cashdrawer2
        '
        Me.Cashdrawer2.Controls.Add(Me.textDrawer2)
        Me.Cashdrawer2.Controls.Add(Me.Label12)
        Me.Cashdrawer2.Controls.Add(Me.cash_btn2)
        Me.Cashdrawer2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cashdrawer2.Location = New System.Drawing.Point(92, 296)
        Me.Cashdrawer2.Name = "Cashdrawer2"
        Me.Cashdrawer2.Size = New System.Drawing.Size(324, 129)
        Me.Cashdrawer2.TabIndex = 3
        Me.Cashdrawer2.TabStop = False
        Me.Cashdrawer2.Text = "Cash Drawer 2"
        '
        'textDrawer2
        '
        Me.textDrawer2.AutoSize = True
        Me.textDrawer2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.textDrawer2.Location = New System.Drawing.Point(184, 73)
        Me.textDrawer2.Name = "textDrawer2"
        Me.textDrawer2.Size = New System.Drawing.Size(66, 16)
        Me.textDrawer2.TabIndex = 10
        Me.textDrawer2.Text = "Label28"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(147, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(152, 18)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Cash Drawer Status:"
        '
        'cash_btn2
        '
        Me.cash_btn2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cash_btn2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cash_btn2.Location = New System.Drawing.Point(20, 23)
        Me.cash_btn2.Name = "cash_btn2"
        Me.cash_btn2.Size = New System.Drawing.Size(90, 97)
        Me.cash_btn2.TabIndex = 7
        Me.cash_btn2.Text = "OPEN"
        Me.cash_btn2.UseVisualStyleBackColor = True
        '
        'Cashdrawer1
        '
        Me.Cashdrawer1.Controls.Add(Me.textDrawer1)
        Me.Cashdrawer1.Controls.Add(Me.cash_btn1)
        Me.Cashdrawer1.Controls.Add(Me.Label11)
        Me.Cashdrawer1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Cashdrawer1.Location = New System.Drawing.Point(92, 121)
        Me.Cashdrawer1.Name = "Cashdrawer1"
        Me.Cashdrawer1.Size = New System.Drawing.Size(324, 132)
        Me.Cashdrawer1.TabIndex = 2
        Me.Cashdrawer1.TabStop = False
        Me.Cashdrawer1.Text = "Cash Drawer1"
        '
        'textDrawer1
        '
        Me.textDrawer1.AutoSize = True
        Me.textDrawer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.textDrawer1.Location = New System.Drawing.Point(184, 77)
        Me.textDrawer1.Name = "textDrawer1"
        Me.textDrawer1.Size = New System.Drawing.Size(57, 16)
        Me.textDrawer1.TabIndex = 46
        Me.textDrawer1.Text = "Label4"
        '
        'cash_btn1
        '
        Me.cash_btn1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cash_btn1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cash_btn1.Location = New System.Drawing.Point(18, 26)
        Me.cash_btn1.Name = "cash_btn1"
        Me.cash_btn1.Size = New System.Drawing.Size(92, 97)
        Me.cash_btn1.TabIndex = 43
        Me.cash_btn1.Text = "OPEN"
        Me.cash_btn1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(147, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(152, 18)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "Cash Drawer Status:"
        '
        'PictureBox34
        '
        Me.PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), System.Drawing.Image)
        Me.PictureBox34.Location = New System.Drawing.Point(48, 39)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(52, 59)
        Me.PictureBox34.TabIndex = 26
        Me.PictureBox34.TabStop = False
        '
        'Watchdog_Page
        '
        Me.Watchdog_Page.BackColor = System.Drawing.Color.Gray
        Me.Watchdog_Page.Controls.Add(Me.GroupBox3)
        Me.Watchdog_Page.Controls.Add(Me.Label51)
        Me.Watchdog_Page.Controls.Add(Me.WDT_MSGroup)
        Me.Watchdog_Page.Controls.Add(Me.GroupBox2)
        Me.Watchdog_Page.Controls.Add(Me.PictureBox20)
        Me.Watchdog_Page.Location = New System.Drawing.Point(4, 25)
        Me.Watchdog_Page.Name = "Watchdog_Page"
        Me.Watchdog_Page.Size = New System.Drawing.Size(512, 482)
        Me.Watchdog_Page.TabIndex = 3
        Me.Watchdog_Page.Text = "Watch_dog"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.WDT_Delay)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.SetTimeout)
        Me.GroupBox3.Location = New System.Drawing.Point(64, 162)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(394, 81)
        Me.GroupBox3.TabIndex = 25
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Setting Time"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(238, 56)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(69, 16)
        Me.Label28.TabIndex = 28
        Me.Label28.Text = "(max 255)"
        Me.Label28.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(40, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Delay time:"
        Me.Label4.Visible = False
        '
        'WDT_Delay
        '
        Me.WDT_Delay.Location = New System.Drawing.Point(166, 50)
        Me.WDT_Delay.Name = "WDT_Delay"
        Me.WDT_Delay.Size = New System.Drawing.Size(66, 22)
        Me.WDT_Delay.TabIndex = 26
        Me.WDT_Delay.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(238, 23)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(69, 16)
        Me.Label30.TabIndex = 25
        Me.Label30.Text = "(max 255)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(40, 20)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(91, 16)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "Set Timeout :"
        '
        'SetTimeout
        '
        Me.SetTimeout.Location = New System.Drawing.Point(166, 17)
        Me.SetTimeout.Name = "SetTimeout"
        Me.SetTimeout.Size = New System.Drawing.Size(66, 22)
        Me.SetTimeout.TabIndex = 23
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(108, 33)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(157, 22)
        Me.Label51.TabIndex = 24
        Me.Label51.Text = "Watch Dog Timer"
        '
        'WDT_MSGroup
        '
        Me.WDT_MSGroup.Controls.Add(Me.WDT_MIN)
        Me.WDT_MSGroup.Controls.Add(Me.WDT_SEC)
        Me.WDT_MSGroup.Location = New System.Drawing.Point(64, 94)
        Me.WDT_MSGroup.Name = "WDT_MSGroup"
        Me.WDT_MSGroup.Size = New System.Drawing.Size(395, 62)
        Me.WDT_MSGroup.TabIndex = 19
        Me.WDT_MSGroup.TabStop = False
        Me.WDT_MSGroup.Text = "Count Mode"
        '
        'WDT_MIN
        '
        Me.WDT_MIN.AutoSize = True
        Me.WDT_MIN.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.WDT_MIN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WDT_MIN.Location = New System.Drawing.Point(269, 21)
        Me.WDT_MIN.Name = "WDT_MIN"
        Me.WDT_MIN.Size = New System.Drawing.Size(55, 23)
        Me.WDT_MIN.TabIndex = 2
        Me.WDT_MIN.TabStop = True
        Me.WDT_MIN.Text = "min"
        Me.WDT_MIN.UseVisualStyleBackColor = True
        '
        'WDT_SEC
        '
        Me.WDT_SEC.AutoSize = True
        Me.WDT_SEC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.WDT_SEC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WDT_SEC.Location = New System.Drawing.Point(77, 21)
        Me.WDT_SEC.Name = "WDT_SEC"
        Me.WDT_SEC.Size = New System.Drawing.Size(54, 23)
        Me.WDT_SEC.TabIndex = 1
        Me.WDT_SEC.TabStop = True
        Me.WDT_SEC.Text = "sec"
        Me.WDT_SEC.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.watchdog_stop)
        Me.GroupBox2.Controls.Add(Me.watchdog_reset)
        Me.GroupBox2.Controls.Add(Me.watchdog_start)
        Me.GroupBox2.Location = New System.Drawing.Point(64, 249)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(395, 196)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Watch Dog Control"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Count_SEC)
        Me.GroupBox5.Location = New System.Drawing.Point(119, 45)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(166, 55)
        Me.GroupBox5.TabIndex = 12
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Timeout Value"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(118, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(39, 18)
        Me.Label32.TabIndex = 6
        Me.Label32.Text = "SEC"
        '
        'Count_SEC
        '
        Me.Count_SEC.AutoSize = True
        Me.Count_SEC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Count_SEC.Location = New System.Drawing.Point(43, 26)
        Me.Count_SEC.Name = "Count_SEC"
        Me.Count_SEC.Size = New System.Drawing.Size(58, 16)
        Me.Count_SEC.TabIndex = 11
        Me.Count_SEC.Text = "Label31"
        '
        'watchdog_stop
        '
        Me.watchdog_stop.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.watchdog_stop.Location = New System.Drawing.Point(269, 131)
        Me.watchdog_stop.Name = "watchdog_stop"
        Me.watchdog_stop.Size = New System.Drawing.Size(101, 36)
        Me.watchdog_stop.TabIndex = 4
        Me.watchdog_stop.Text = "STOP"
        Me.watchdog_stop.UseVisualStyleBackColor = True
        '
        'watchdog_reset
        '
        Me.watchdog_reset.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.watchdog_reset.Location = New System.Drawing.Point(147, 131)
        Me.watchdog_reset.Name = "watchdog_reset"
        Me.watchdog_reset.Size = New System.Drawing.Size(101, 36)
        Me.watchdog_reset.TabIndex = 2
        Me.watchdog_reset.Text = "REFRESH"
        Me.watchdog_reset.UseVisualStyleBackColor = True
        '
        'watchdog_start
        '
        Me.watchdog_start.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.watchdog_start.Location = New System.Drawing.Point(30, 131)
        Me.watchdog_start.Name = "watchdog_start"
        Me.watchdog_start.Size = New System.Drawing.Size(101, 36)
        Me.watchdog_start.TabIndex = 0
        Me.watchdog_start.Text = "START"
        Me.watchdog_start.UseVisualStyleBackColor = True
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resources.WatchDog3
        Me.PictureBox20.Location = New System.Drawing.Point(26, 3)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(76, 72)
        Me.PictureBox20.TabIndex = 23
        Me.PictureBox20.TabStop = False
        '
        'Monitor_Page
        '
        Me.Monitor_Page.BackColor = System.Drawing.Color.Gray
        Me.Monitor_Page.Controls.Add(Me.CPUtemp3)
        Me.Monitor_Page.Controls.Add(Me.CPUtemp2)
        Me.Monitor_Page.Controls.Add(Me.T_CPU3)
        Me.Monitor_Page.Controls.Add(Me.T_CPU2)
        Me.Monitor_Page.Controls.Add(Me.Label48)
        Me.Monitor_Page.Controls.Add(Me.FanSpeed2)
        Me.Monitor_Page.Controls.Add(Me.FanSpeed1)
        Me.Monitor_Page.Controls.Add(Me.CPUtemp1)
        Me.Monitor_Page.Controls.Add(Me.Voltage09)
        Me.Monitor_Page.Controls.Add(Me.Voltage08)
        Me.Monitor_Page.Controls.Add(Me.Voltage07)
        Me.Monitor_Page.Controls.Add(Me.Voltage06)
        Me.Monitor_Page.Controls.Add(Me.Voltage05)
        Me.Monitor_Page.Controls.Add(Me.Voltage04)
        Me.Monitor_Page.Controls.Add(Me.Voltage03)
        Me.Monitor_Page.Controls.Add(Me.Voltage02)
        Me.Monitor_Page.Controls.Add(Me.Voltage01)
        Me.Monitor_Page.Controls.Add(Me.T_CPU1)
        Me.Monitor_Page.Controls.Add(Me.FAN2)
        Me.Monitor_Page.Controls.Add(Me.FAN1)
        Me.Monitor_Page.Controls.Add(Me.Vlab9)
        Me.Monitor_Page.Controls.Add(Me.Vlab8)
        Me.Monitor_Page.Controls.Add(Me.Vlab7)
        Me.Monitor_Page.Controls.Add(Me.Vlab6)
        Me.Monitor_Page.Controls.Add(Me.Vlab5)
        Me.Monitor_Page.Controls.Add(Me.Vlab4)
        Me.Monitor_Page.Controls.Add(Me.Vlab3)
        Me.Monitor_Page.Controls.Add(Me.Vlab2)
        Me.Monitor_Page.Controls.Add(Me.Vlab1)
        Me.Monitor_Page.Controls.Add(Me.Monitor)
        Me.Monitor_Page.Controls.Add(Me.PictureBox18)
        Me.Monitor_Page.Controls.Add(Me.PictureBox17)
        Me.Monitor_Page.Controls.Add(Me.PictureBox15)
        Me.Monitor_Page.Controls.Add(Me.PictureBox14)
        Me.Monitor_Page.Controls.Add(Me.PictureBox12)
        Me.Monitor_Page.Controls.Add(Me.PictureBox11)
        Me.Monitor_Page.Controls.Add(Me.PictureBox10)
        Me.Monitor_Page.Controls.Add(Me.PictureBox9)
        Me.Monitor_Page.Controls.Add(Me.PictureBox8)
        Me.Monitor_Page.Controls.Add(Me.PictureBox7)
        Me.Monitor_Page.Controls.Add(Me.PictureBox6)
        Me.Monitor_Page.Controls.Add(Me.PictureBox5)
        Me.Monitor_Page.Controls.Add(Me.PictureBox4)
        Me.Monitor_Page.Controls.Add(Me.PictureBox3)
        Me.Monitor_Page.Controls.Add(Me.PictureBox16)
        Me.Monitor_Page.Controls.Add(Me.PictureBox13)
        Me.Monitor_Page.Controls.Add(Me.PictureBox2)
        Me.Monitor_Page.Controls.Add(Me.PictureBox19)
        Me.Monitor_Page.Location = New System.Drawing.Point(4, 25)
        Me.Monitor_Page.Name = "Monitor_Page"
        Me.Monitor_Page.Size = New System.Drawing.Size(512, 482)
        Me.Monitor_Page.TabIndex = 4
        Me.Monitor_Page.Text = " Hardware Monitor"
        '
        'CPUtemp3
        '
        Me.CPUtemp3.AutoSize = True
        Me.CPUtemp3.Location = New System.Drawing.Point(203, 339)
        Me.CPUtemp3.Name = "CPUtemp3"
        Me.CPUtemp3.Size = New System.Drawing.Size(0, 16)
        Me.CPUtemp3.TabIndex = 85
        '
        'CPUtemp2
        '
        Me.CPUtemp2.AutoSize = True
        Me.CPUtemp2.Location = New System.Drawing.Point(204, 320)
        Me.CPUtemp2.Name = "CPUtemp2"
        Me.CPUtemp2.Size = New System.Drawing.Size(0, 16)
        Me.CPUtemp2.TabIndex = 84
        '
        'T_CPU3
        '
        Me.T_CPU3.AutoSize = True
        Me.T_CPU3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.T_CPU3.Location = New System.Drawing.Point(30, 339)
        Me.T_CPU3.Name = "T_CPU3"
        Me.T_CPU3.Size = New System.Drawing.Size(0, 16)
        Me.T_CPU3.TabIndex = 83
        '
        'T_CPU2
        '
        Me.T_CPU2.AutoSize = True
        Me.T_CPU2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.T_CPU2.Location = New System.Drawing.Point(30, 320)
        Me.T_CPU2.Name = "T_CPU2"
        Me.T_CPU2.Size = New System.Drawing.Size(0, 16)
        Me.T_CPU2.TabIndex = 82
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(82, 35)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(0, 22)
        Me.Label48.TabIndex = 81
        '
        'FanSpeed2
        '
        Me.FanSpeed2.AutoSize = True
        Me.FanSpeed2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FanSpeed2.Location = New System.Drawing.Point(204, 405)
        Me.FanSpeed2.Name = "FanSpeed2"
        Me.FanSpeed2.Size = New System.Drawing.Size(0, 16)
        Me.FanSpeed2.TabIndex = 79
        '
        'FanSpeed1
        '
        Me.FanSpeed1.AutoSize = True
        Me.FanSpeed1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FanSpeed1.Location = New System.Drawing.Point(204, 386)
        Me.FanSpeed1.Name = "FanSpeed1"
        Me.FanSpeed1.Size = New System.Drawing.Size(0, 16)
        Me.FanSpeed1.TabIndex = 78
        '
        'CPUtemp1
        '
        Me.CPUtemp1.AutoSize = True
        Me.CPUtemp1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CPUtemp1.Location = New System.Drawing.Point(204, 301)
        Me.CPUtemp1.Name = "CPUtemp1"
        Me.CPUtemp1.Size = New System.Drawing.Size(0, 16)
        Me.CPUtemp1.TabIndex = 77
        '
        'Voltage09
        '
        Me.Voltage09.AutoSize = True
        Me.Voltage09.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Voltage09.Location = New System.Drawing.Point(204, 252)
        Me.Voltage09.Name = "Voltage09"
        Me.Voltage09.Size = New System.Drawing.Size(0, 16)
        Me.Voltage09.TabIndex = 76
        '
        'Voltage08
        '
        Me.Voltage08.AutoSize = True
        Me.Voltage08.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Voltage08.Location = New System.Drawing.Point(204, 234)
        Me.Voltage08.Name = "Voltage08"
        Me.Voltage08.Size = New System.Drawing.Size(0, 16)
        Me.Voltage08.TabIndex = 75
        '
        'Voltage07
        '
        Me.Voltage07.AutoSize = True
        Me.Voltage07.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Voltage07.Location = New System.Drawing.Point(204, 214)
        Me.Voltage07.Name = "Voltage07"
        Me.Voltage07.Size = New System.Drawing.Size(0, 16)
        Me.Voltage07.TabIndex = 74
        '
        'Voltage06
        '
        Me.Voltage06.AutoSize = True
        Me.Voltage06.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Voltage06.Location = New System.Drawing.Point(204, 196)
        Me.Voltage06.Name = "Voltage06"
        Me.Voltage06.Size = New System.Drawing.Size(0, 16)
        Me.Voltage06.TabIndex = 73
        '
        'Voltage05
        '
        Me.Voltage05.AutoSize = True
        Me.Voltage05.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Voltage05.Location = New System.Drawing.Point(203, 178)
        Me.Voltage05.Name = "Voltage05"
        Me.Voltage05.Size = New System.Drawing.Size(0, 16)
        Me.Voltage05.TabIndex = 72
        '
        'Voltage04
        '
        Me.Voltage04.AutoSize = True
        Me.Voltage04.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Voltage04.Location = New System.Drawing.Point(202, 159)
        Me.Voltage04.Name = "Voltage04"
        Me.Voltage04.Size = New System.Drawing.Size(0, 16)
        Me.Voltage04.TabIndex = 71
        '
        'Voltage03
        '
        Me.Voltage03.AutoSize = True
        Me.Voltage03.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Voltage03.Location = New System.Drawing.Point(202, 140)
        Me.Voltage03.Name = "Voltage03"
        Me.Voltage03.Size = New System.Drawing.Size(0, 16)
        Me.Voltage03.TabIndex = 70
        '
        'Voltage02
        '
        Me.Voltage02.AutoSize = True
        Me.Voltage02.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Voltage02.Location = New System.Drawing.Point(202, 123)
        Me.Voltage02.Name = "Voltage02"
        Me.Voltage02.Size = New System.Drawing.Size(0, 16)
        Me.Voltage02.TabIndex = 69
        '
        'Voltage01
        '
        Me.Voltage01.AutoSize = True
        Me.Voltage01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Voltage01.Location = New System.Drawing.Point(201, 103)
        Me.Voltage01.Name = "Voltage01"
        Me.Voltage01.Size = New System.Drawing.Size(0, 16)
        Me.Voltage01.TabIndex = 68
        '
        'T_CPU1
        '
        Me.T_CPU1.AutoSize = True
        Me.T_CPU1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.T_CPU1.Location = New System.Drawing.Point(29, 301)
        Me.T_CPU1.Name = "T_CPU1"
        Me.T_CPU1.Size = New System.Drawing.Size(0, 16)
        Me.T_CPU1.TabIndex = 28
        '
        'FAN2
        '
        Me.FAN2.AutoSize = True
        Me.FAN2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FAN2.Location = New System.Drawing.Point(26, 407)
        Me.FAN2.Name = "FAN2"
        Me.FAN2.Size = New System.Drawing.Size(0, 16)
        Me.FAN2.TabIndex = 29
        '
        'FAN1
        '
        Me.FAN1.AutoSize = True
        Me.FAN1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FAN1.Location = New System.Drawing.Point(26, 388)
        Me.FAN1.Name = "FAN1"
        Me.FAN1.Size = New System.Drawing.Size(0, 16)
        Me.FAN1.TabIndex = 29
        '
        'Vlab9
        '
        Me.Vlab9.AutoSize = True
        Me.Vlab9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Vlab9.Location = New System.Drawing.Point(37, 252)
        Me.Vlab9.Name = "Vlab9"
        Me.Vlab9.Size = New System.Drawing.Size(0, 16)
        Me.Vlab9.TabIndex = 67
        '
        'Vlab8
        '
        Me.Vlab8.AutoSize = True
        Me.Vlab8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Vlab8.Location = New System.Drawing.Point(37, 232)
        Me.Vlab8.Name = "Vlab8"
        Me.Vlab8.Size = New System.Drawing.Size(0, 16)
        Me.Vlab8.TabIndex = 67
        '
        'Vlab7
        '
        Me.Vlab7.AutoSize = True
        Me.Vlab7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Vlab7.Location = New System.Drawing.Point(36, 214)
        Me.Vlab7.Name = "Vlab7"
        Me.Vlab7.Size = New System.Drawing.Size(0, 16)
        Me.Vlab7.TabIndex = 67
        '
        'Vlab6
        '
        Me.Vlab6.AutoSize = True
        Me.Vlab6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Vlab6.Location = New System.Drawing.Point(36, 195)
        Me.Vlab6.Name = "Vlab6"
        Me.Vlab6.Size = New System.Drawing.Size(0, 16)
        Me.Vlab6.TabIndex = 67
        '
        'Vlab5
        '
        Me.Vlab5.AutoSize = True
        Me.Vlab5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Vlab5.Location = New System.Drawing.Point(36, 177)
        Me.Vlab5.Name = "Vlab5"
        Me.Vlab5.Size = New System.Drawing.Size(0, 16)
        Me.Vlab5.TabIndex = 67
        '
        'Vlab4
        '
        Me.Vlab4.AutoSize = True
        Me.Vlab4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Vlab4.Location = New System.Drawing.Point(36, 159)
        Me.Vlab4.Name = "Vlab4"
        Me.Vlab4.Size = New System.Drawing.Size(0, 16)
        Me.Vlab4.TabIndex = 67
        '
        'Vlab3
        '
        Me.Vlab3.AutoSize = True
        Me.Vlab3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Vlab3.Location = New System.Drawing.Point(36, 141)
        Me.Vlab3.Name = "Vlab3"
        Me.Vlab3.Size = New System.Drawing.Size(0, 16)
        Me.Vlab3.TabIndex = 67
        '
        'Vlab2
        '
        Me.Vlab2.AutoSize = True
        Me.Vlab2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Vlab2.Location = New System.Drawing.Point(37, 123)
        Me.Vlab2.Name = "Vlab2"
        Me.Vlab2.Size = New System.Drawing.Size(0, 16)
        Me.Vlab2.TabIndex = 67
        '
        'Vlab1
        '
        Me.Vlab1.AutoSize = True
        Me.Vlab1.BackColor = System.Drawing.Color.Transparent
        Me.Vlab1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Vlab1.Location = New System.Drawing.Point(37, 101)
        Me.Vlab1.Name = "Vlab1"
        Me.Vlab1.Size = New System.Drawing.Size(0, 16)
        Me.Vlab1.TabIndex = 46
        '
        'Monitor
        '
        Me.Monitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Monitor.Location = New System.Drawing.Point(362, 18)
        Me.Monitor.Name = "Monitor"
        Me.Monitor.Size = New System.Drawing.Size(134, 46)
        Me.Monitor.TabIndex = 20
        Me.Monitor.Text = "Monitor"
        Me.Monitor.UseVisualStyleBackColor = True
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox18.Location = New System.Drawing.Point(4, 405)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox18.TabIndex = 30
        Me.PictureBox18.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox17.Location = New System.Drawing.Point(4, 386)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox17.TabIndex = 30
        Me.PictureBox17.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox15.Location = New System.Drawing.Point(3, 336)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox15.TabIndex = 30
        Me.PictureBox15.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox14.Location = New System.Drawing.Point(3, 317)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox14.TabIndex = 30
        Me.PictureBox14.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox12.Location = New System.Drawing.Point(3, 299)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox12.TabIndex = 30
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox11.Location = New System.Drawing.Point(3, 251)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox11.TabIndex = 30
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox10.Location = New System.Drawing.Point(3, 232)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox10.TabIndex = 30
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox9.Location = New System.Drawing.Point(3, 213)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox9.TabIndex = 30
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox8.Location = New System.Drawing.Point(3, 194)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox8.TabIndex = 30
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox7.Location = New System.Drawing.Point(3, 176)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox7.TabIndex = 30
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox6.Location = New System.Drawing.Point(3, 157)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox6.TabIndex = 30
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox5.Location = New System.Drawing.Point(3, 139)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox5.TabIndex = 30
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox4.Location = New System.Drawing.Point(3, 120)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox4.TabIndex = 30
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Hardmonitor2
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(3, 101)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(504, 21)
        Me.PictureBox3.TabIndex = 30
        Me.PictureBox3.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.Hardmonitor41
        Me.PictureBox16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox16.Location = New System.Drawing.Point(4, 355)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(504, 34)
        Me.PictureBox16.TabIndex = 29
        Me.PictureBox16.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.Hardmonitor31
        Me.PictureBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox13.Location = New System.Drawing.Point(4, 270)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(504, 34)
        Me.PictureBox13.TabIndex = 29
        Me.PictureBox13.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Hardmonitor11
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(3, 70)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(504, 34)
        Me.PictureBox2.TabIndex = 29
        Me.PictureBox2.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resources.Hardmonitor51
        Me.PictureBox19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox19.Location = New System.Drawing.Point(4, 0)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(76, 73)
        Me.PictureBox19.TabIndex = 80
        Me.PictureBox19.TabStop = False
        '
        'SBSBattery
        '
        Me.SBSBattery.BackColor = System.Drawing.Color.Gray
        Me.SBSBattery.Controls.Add(Me.BatteryBtn)
        Me.SBSBattery.Controls.Add(Me.BatteryList)
        Me.SBSBattery.Controls.Add(Me.Label68)
        Me.SBSBattery.Controls.Add(Me.Label2)
        Me.SBSBattery.Controls.Add(Me.PictureBox38)
        Me.SBSBattery.Location = New System.Drawing.Point(4, 25)
        Me.SBSBattery.Name = "SBSBattery"
        Me.SBSBattery.Size = New System.Drawing.Size(512, 482)
        Me.SBSBattery.TabIndex = 10
        Me.SBSBattery.Text = "Battery"
        '
        'BatteryBtn
        '
        Me.BatteryBtn.Location = New System.Drawing.Point(190, 74)
        Me.BatteryBtn.Name = "BatteryBtn"
        Me.BatteryBtn.Size = New System.Drawing.Size(151, 41)
        Me.BatteryBtn.TabIndex = 115
        Me.BatteryBtn.Text = "Monitor"
        Me.BatteryBtn.UseVisualStyleBackColor = True
        '
        'BatteryList
        '
        Me.BatteryList.FormattingEnabled = True
        Me.BatteryList.ItemHeight = 16
        Me.BatteryList.Location = New System.Drawing.Point(111, 121)
        Me.BatteryList.Name = "BatteryList"
        Me.BatteryList.Size = New System.Drawing.Size(318, 340)
        Me.BatteryList.TabIndex = 114
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(252, 437)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(0, 16)
        Me.Label68.TabIndex = 113
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(85, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 22)
        Me.Label2.TabIndex = 82
        '
        'PictureBox38
        '
        Me.PictureBox38.Image = My.Resources.Resources.laptop_battery
        Me.PictureBox38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox38.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(76, 68)
        Me.PictureBox38.TabIndex = 81
        Me.PictureBox38.TabStop = False
        '
        'ibutton
        '
        Me.ibutton.BackColor = System.Drawing.Color.Gray
        Me.ibutton.Controls.Add(Me.IBT_data)
        Me.ibutton.Controls.Add(Me.Label_IBTdata)
        Me.ibutton.Controls.Add(Me.Label_IBT_text)
        Me.ibutton.Controls.Add(Me.IBT_com_close)
        Me.ibutton.Controls.Add(Me.CBBox_IBT_comlist)
        Me.ibutton.Controls.Add(Me.PictureBox40)
        Me.ibutton.Controls.Add(Me.Label34)
        Me.ibutton.Controls.Add(Me.IBT_com_open)
        Me.ibutton.Location = New System.Drawing.Point(4, 25)
        Me.ibutton.Name = "ibutton"
        Me.ibutton.Size = New System.Drawing.Size(512, 482)
        Me.ibutton.TabIndex = 11
        Me.ibutton.Text = "IButton"
        '
        'IBT_data
        '
        Me.IBT_data.AutoSize = True
        Me.IBT_data.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Me.IBT_data.Location = New System.Drawing.Point(49, 225)
        Me.IBT_data.Name = "IBT_data"
        Me.IBT_data.Size = New System.Drawing.Size(0, 26)
        Me.IBT_data.TabIndex = 32
        '
        'Label_IBTdata
        '
        Me.Label_IBTdata.AutoSize = True
        Me.Label_IBTdata.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label_IBTdata.Location = New System.Drawing.Point(49, 229)
        Me.Label_IBTdata.Name = "Label_IBTdata"
        Me.Label_IBTdata.Size = New System.Drawing.Size(0, 22)
        Me.Label_IBTdata.TabIndex = 31
        '
        'Label_IBT_text
        '
        Me.Label_IBT_text.AutoSize = True
        Me.Label_IBT_text.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label_IBT_text.Location = New System.Drawing.Point(49, 181)
        Me.Label_IBT_text.Name = "Label_IBT_text"
        Me.Label_IBT_text.Size = New System.Drawing.Size(149, 26)
        Me.Label_IBT_text.TabIndex = 30
        Me.Label_IBT_text.Text = "I-button  Data"
        '
        'IBT_com_close
        '
        Me.IBT_com_close.Location = New System.Drawing.Point(330, 60)
        Me.IBT_com_close.Name = "IBT_com_close"
        Me.IBT_com_close.Size = New System.Drawing.Size(90, 42)
        Me.IBT_com_close.TabIndex = 29
        Me.IBT_com_close.Text = "close"
        Me.IBT_com_close.UseVisualStyleBackColor = True
        '
        'CBBox_IBT_comlist
        '
        Me.CBBox_IBT_comlist.FormattingEnabled = True
        Me.CBBox_IBT_comlist.Location = New System.Drawing.Point(96, 70)
        Me.CBBox_IBT_comlist.Name = "CBBox_IBT_comlist"
        Me.CBBox_IBT_comlist.Size = New System.Drawing.Size(121, 24)
        Me.CBBox_IBT_comlist.TabIndex = 28
        '
        'PictureBox40
        '
        Me.PictureBox40.Image = My.Resources.Resources.ibutton3
        Me.PictureBox40.Location = New System.Drawing.Point(14, 12)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(76, 72)
        Me.PictureBox40.TabIndex = 27
        Me.PictureBox40.TabStop = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(85, 39)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(0, 22)
        Me.Label34.TabIndex = 26
        '
        'IBT_com_open
        '
        Me.IBT_com_open.Location = New System.Drawing.Point(234, 60)
        Me.IBT_com_open.Name = "IBT_com_open"
        Me.IBT_com_open.Size = New System.Drawing.Size(90, 42)
        Me.IBT_com_open.TabIndex = 21
        Me.IBT_com_open.Text = "open"
        Me.IBT_com_open.UseVisualStyleBackColor = True
        '
        'FingerPrint
        '
        Me.FingerPrint.BackColor = System.Drawing.Color.Gray
        Me.FingerPrint.Controls.Add(Me.btnIdentificationControl)
        Me.FingerPrint.Controls.Add(Me.btnEnrollmentControl)
        Me.FingerPrint.Controls.Add(Me.txtReaderSelected)
        Me.FingerPrint.Controls.Add(Me.Label55)
        Me.FingerPrint.Controls.Add(Me.btnEnroll)
        Me.FingerPrint.Controls.Add(Me.btnIdentify)
        Me.FingerPrint.Controls.Add(Me.btnVerify)
        Me.FingerPrint.Controls.Add(Me.btnStreaming)
        Me.FingerPrint.Controls.Add(Me.btnCapture)
        Me.FingerPrint.Controls.Add(Me.btnReaderSelect)
        Me.FingerPrint.Location = New System.Drawing.Point(4, 25)
        Me.FingerPrint.Name = "FingerPrint"
        Me.FingerPrint.Size = New System.Drawing.Size(512, 482)
        Me.FingerPrint.TabIndex = 12
        Me.FingerPrint.Text = "FingerPrint"
        '
        'btnIdentificationControl
        '
        Me.btnIdentificationControl.BackColor = System.Drawing.Color.Transparent
        Me.btnIdentificationControl.Enabled = False
        Me.btnIdentificationControl.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIdentificationControl.Location = New System.Drawing.Point(246, 372)
        Me.btnIdentificationControl.Name = "btnIdentificationControl"
        Me.btnIdentificationControl.Size = New System.Drawing.Size(145, 28)
        Me.btnIdentificationControl.TabIndex = 29
        Me.btnIdentificationControl.Text = "Identification GUI"
        Me.btnIdentificationControl.UseVisualStyleBackColor = False
        '
        'btnEnrollmentControl
        '
        Me.btnEnrollmentControl.BackColor = System.Drawing.Color.Transparent
        Me.btnEnrollmentControl.Enabled = False
        Me.btnEnrollmentControl.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnrollmentControl.Location = New System.Drawing.Point(95, 372)
        Me.btnEnrollmentControl.Name = "btnEnrollmentControl"
        Me.btnEnrollmentControl.Size = New System.Drawing.Size(145, 28)
        Me.btnEnrollmentControl.TabIndex = 28
        Me.btnEnrollmentControl.Text = "Enrollment GUI"
        Me.btnEnrollmentControl.UseVisualStyleBackColor = False
        '
        'txtReaderSelected
        '
        Me.txtReaderSelected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReaderSelected.Location = New System.Drawing.Point(95, 136)
        Me.txtReaderSelected.Name = "txtReaderSelected"
        Me.txtReaderSelected.ReadOnly = True
        Me.txtReaderSelected.Size = New System.Drawing.Size(296, 22)
        Me.txtReaderSelected.TabIndex = 21
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(92, 118)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(236, 15)
        Me.Label55.TabIndex = 30
        Me.Label55.Text = "Selected Reader:"
        '
        'btnEnroll
        '
        Me.btnEnroll.BackColor = System.Drawing.Color.Transparent
        Me.btnEnroll.Enabled = False
        Me.btnEnroll.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnroll.Location = New System.Drawing.Point(95, 338)
        Me.btnEnroll.Name = "btnEnroll"
        Me.btnEnroll.Size = New System.Drawing.Size(145, 28)
        Me.btnEnroll.TabIndex = 26
        Me.btnEnroll.Text = "Enrollment"
        Me.btnEnroll.UseVisualStyleBackColor = False
        '
        'btnIdentify
        '
        Me.btnIdentify.BackColor = System.Drawing.Color.Transparent
        Me.btnIdentify.Enabled = False
        Me.btnIdentify.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIdentify.Location = New System.Drawing.Point(246, 338)
        Me.btnIdentify.Name = "btnIdentify"
        Me.btnIdentify.Size = New System.Drawing.Size(145, 28)
        Me.btnIdentify.TabIndex = 25
        Me.btnIdentify.Text = "Identification"
        Me.btnIdentify.UseVisualStyleBackColor = False
        '
        'btnVerify
        '
        Me.btnVerify.BackColor = System.Drawing.Color.Transparent
        Me.btnVerify.Enabled = False
        Me.btnVerify.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVerify.Location = New System.Drawing.Point(95, 304)
        Me.btnVerify.Name = "btnVerify"
        Me.btnVerify.Size = New System.Drawing.Size(145, 28)
        Me.btnVerify.TabIndex = 24
        Me.btnVerify.Text = "Verification"
        Me.btnVerify.UseVisualStyleBackColor = False
        '
        'btnStreaming
        '
        Me.btnStreaming.BackColor = System.Drawing.Color.Transparent
        Me.btnStreaming.Enabled = False
        Me.btnStreaming.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStreaming.Location = New System.Drawing.Point(95, 242)
        Me.btnStreaming.Name = "btnStreaming"
        Me.btnStreaming.Size = New System.Drawing.Size(296, 28)
        Me.btnStreaming.TabIndex = 27
        Me.btnStreaming.Text = "Streaming"
        Me.btnStreaming.UseVisualStyleBackColor = False
        '
        'btnCapture
        '
        Me.btnCapture.BackColor = System.Drawing.Color.Transparent
        Me.btnCapture.Enabled = False
        Me.btnCapture.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCapture.Location = New System.Drawing.Point(95, 208)
        Me.btnCapture.Name = "btnCapture"
        Me.btnCapture.Size = New System.Drawing.Size(296, 28)
        Me.btnCapture.TabIndex = 23
        Me.btnCapture.Text = "Capture"
        Me.btnCapture.UseVisualStyleBackColor = False
        '
        'btnReaderSelect
        '
        Me.btnReaderSelect.BackColor = System.Drawing.Color.Transparent
        Me.btnReaderSelect.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
