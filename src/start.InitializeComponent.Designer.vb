Partial Public Class start
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(start))
        Me.Page = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.Fwatch = New System.Windows.Forms.Label
        Me.Hchip = New System.Windows.Forms.Label
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.IO_TYPE = New System.Windows.Forms.Label
        Me.FCashdrw = New System.Windows.Forms.Label
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.Digital = New System.Windows.Forms.TabPage
        Me.DInitial = New System.Windows.Forms.Label
        Me.IO_Initial = New System.Windows.Forms.Button
        Me.IOName = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.ProgramGPIO = New System.Windows.Forms.TabPage
        Me.IO_Initial1 = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.SMBUS_Page = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Write_Data = New System.Windows.Forms.TextBox
        Me.Write_Index = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.smclear = New System.Windows.Forms.Button
        Me.smwrite = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Readlimite = New System.Windows.Forms.TextBox
        Me.Smread = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.SMbasedadd = New System.Windows.Forms.TextBox
        Me.Writetext = New System.Windows.Forms.TextBox
        Me.Readtext = New System.Windows.Forms.TextBox
        Me.SMBUS_Initial = New System.Windows.Forms.Button
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.Cash_Page = New System.Windows.Forms.TabPage
        Me.Label53 = New System.Windows.Forms.Label
        Me.Cashdrawer2 = New System.Windows.Forms.GroupBox
        Me.textDrawer2 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.cash_btn2 = New System.Windows.Forms.Button
        Me.Cashdrawer1 = New System.Windows.Forms.GroupBox
        Me.textDrawer1 = New System.Windows.Forms.Label
        Me.cash_btn1 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.Watchdog_Page = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.WDT_Delay = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.SetTimeout = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.WDT_MSGroup = New System.Windows.Forms.GroupBox
        Me.WDT_MIN = New System.Windows.Forms.RadioButton
        Me.WDT_SEC = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Count_SEC = New System.Windows.Forms.Label
        Me.watchdog_stop = New System.Windows.Forms.Button
        Me.watchdog_reset = New System.Windows.Forms.Button
        Me.watchdog_start = New System.Windows.Forms.Button
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.Monitor_Page = New System.Windows.Forms.TabPage
        Me.CPUtemp3 = New System.Windows.Forms.Label
        Me.CPUtemp2 = New System.Windows.Forms.Label
        Me.T_CPU3 = New System.Windows.Forms.Label
        Me.T_CPU2 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.FanSpeed2 = New System.Windows.Forms.Label
        Me.FanSpeed1 = New System.Windows.Forms.Label
        Me.CPUtemp1 = New System.Windows.Forms.Label
        Me.Voltage09 = New System.Windows.Forms.Label
        Me.Voltage08 = New System.Windows.Forms.Label
        Me.Voltage07 = New System.Windows.Forms.Label
        Me.Voltage06 = New System.Windows.Forms.Label
        Me.Voltage05 = New System.Windows.Forms.Label
        Me.Voltage04 = New System.Windows.Forms.Label
        Me.Voltage03 = New System.Windows.Forms.Label
        Me.Voltage02 = New System.Windows.Forms.Label
        Me.Voltage01 = New System.Windows.Forms.Label
        Me.T_CPU1 = New System.Windows.Forms.Label
        Me.FAN2 = New System.Windows.Forms.Label
        Me.FAN1 = New System.Windows.Forms.Label
        Me.Vlab9 = New System.Windows.Forms.Label
        Me.Vlab8 = New System.Windows.Forms.Label
        Me.Vlab7 = New System.Windows.Forms.Label
        Me.Vlab6 = New System.Windows.Forms.Label
        Me.Vlab5 = New System.Windows.Forms.Label
        Me.Vlab4 = New System.Windows.Forms.Label
        Me.Vlab3 = New System.Windows.Forms.Label
        Me.Vlab2 = New System.Windows.Forms.Label
        Me.Vlab1 = New System.Windows.Forms.Label
        Me.Monitor = New System.Windows.Forms.Button
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.SBSBattery = New System.Windows.Forms.TabPage
        Me.BatteryBtn = New System.Windows.Forms.Button
        Me.BatteryList = New System.Windows.Forms.ListBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.ibutton = New System.Windows.Forms.TabPage
        Me.IBT_data = New System.Windows.Forms.Label
        Me.Label_IBTdata = New System.Windows.Forms.Label
        Me.Label_IBT_text = New System.Windows.Forms.Label
        Me.IBT_com_close = New System.Windows.Forms.Button
        Me.CBBox_IBT_comlist = New System.Windows.Forms.ComboBox
        Me.PictureBox40 = New System.Windows.Forms.PictureBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.IBT_com_open = New System.Windows.Forms.Button
        Me.FingerPrint = New System.Windows.Forms.TabPage
        Me.btnIdentificationControl = New System.Windows.Forms.Button
        Me.btnEnrollmentControl = New System.Windows.Forms.Button
        Me.txtReaderSelected = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.btnEnroll = New System.Windows.Forms.Button
        Me.btnIdentify = New System.Windows.Forms.Button
        Me.btnVerify = New System.Windows.Forms.Button
        Me.btnStreaming = New System.Windows.Forms.Button
        Me.btnCapture = New System.Windows.Forms.Button
        Me.btnReaderSelect = New System.Windows.Forms.Button
        Me.RFID = New System.Windows.Forms.TabPage
        Me.btn_RFID_receive = New System.Windows.Forms.Button
        Me.Button_clear_RFIDMsg = New System.Windows.Forms.Button
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox_RFID = New System.Windows.Forms.TextBox
        Me.Button_rfid_com_close = New System.Windows.Forms.Button
        Me.listBox_com = New System.Windows.Forms.ComboBox
        Me.Button_rfid_com_open = New System.Windows.Forms.Button
        Me.VFD = New System.Windows.Forms.TabPage
        Me.ComboBox_VFDDevice = New System.Windows.Forms.ComboBox
        Me.Label_VFDDevice = New System.Windows.Forms.Label
        Me.now_lab = New System.Windows.Forms.Label
        Me.info_ctl = New System.Windows.Forms.TabControl
        Me.cmdpage = New System.Windows.Forms.TabPage
        Me.charlab = New System.Windows.Forms.Label
        Me.international_box = New System.Windows.Forms.ComboBox
        Me.international_lab = New System.Windows.Forms.Label
        Me.Languagebox = New System.Windows.Forms.ComboBox
        Me.cmd_save = New System.Windows.Forms.Button
        Me.send_btn = New System.Windows.Forms.Button
        Me.cmd_load = New System.Windows.Forms.Button
        Me.baudrate_box = New System.Windows.Forms.ComboBox
        Me.buadrate_lab = New System.Windows.Forms.Label
        Me.cmdbox = New System.Windows.Forms.ComboBox
        Me.cmd_lab = New System.Windows.Forms.Label
        Me.msgpage = New System.Windows.Forms.TabPage
        Me.MSGHEX_G = New System.Windows.Forms.GroupBox
        Me.w_text_H40 = New System.Windows.Forms.TextBox
        Me.w_text_H20 = New System.Windows.Forms.TextBox
        Me.w_text_H39 = New System.Windows.Forms.TextBox
        Me.w_text_H19 = New System.Windows.Forms.TextBox
        Me.w_text_H38 = New System.Windows.Forms.TextBox
        Me.w_text_H18 = New System.Windows.Forms.TextBox
        Me.w_text_H37 = New System.Windows.Forms.TextBox
        Me.w_text_H36 = New System.Windows.Forms.TextBox
        Me.w_text_H17 = New System.Windows.Forms.TextBox
        Me.w_text_H16 = New System.Windows.Forms.TextBox
        Me.w_text_H35 = New System.Windows.Forms.TextBox
        Me.w_text_H15 = New System.Windows.Forms.TextBox
        Me.w_text_H34 = New System.Windows.Forms.TextBox
        Me.w_text_H14 = New System.Windows.Forms.TextBox
        Me.w_text_H33 = New System.Windows.Forms.TextBox
        Me.w_text_H13 = New System.Windows.Forms.TextBox
        Me.w_text_H32 = New System.Windows.Forms.TextBox
        Me.w_text_H12 = New System.Windows.Forms.TextBox
        Me.w_text_H31 = New System.Windows.Forms.TextBox
        Me.w_text_H11 = New System.Windows.Forms.TextBox
        Me.w_text_H30 = New System.Windows.Forms.TextBox
        Me.w_text_H10 = New System.Windows.Forms.TextBox
        Me.w_text_H29 = New System.Windows.Forms.TextBox
        Me.w_text_H9 = New System.Windows.Forms.TextBox
        Me.w_text_H28 = New System.Windows.Forms.TextBox
        Me.w_text_H8 = New System.Windows.Forms.TextBox
        Me.w_text_H27 = New System.Windows.Forms.TextBox
        Me.w_text_H7 = New System.Windows.Forms.TextBox
        Me.w_text_H26 = New System.Windows.Forms.TextBox
        Me.w_text_H6 = New System.Windows.Forms.TextBox
        Me.w_text_H25 = New System.Windows.Forms.TextBox
        Me.w_text_H5 = New System.Windows.Forms.TextBox
        Me.w_text_H24 = New System.Windows.Forms.TextBox
        Me.w_text_H4 = New System.Windows.Forms.TextBox
        Me.w_text_H23 = New System.Windows.Forms.TextBox
        Me.w_text_H3 = New System.Windows.Forms.TextBox
        Me.w_text_H22 = New System.Windows.Forms.TextBox
        Me.w_text_H2 = New System.Windows.Forms.TextBox
        Me.w_text_H21 = New System.Windows.Forms.TextBox
        Me.w_text_H1 = New System.Windows.Forms.TextBox
        Me.msg_default = New System.Windows.Forms.Button
        Me.msg_send = New System.Windows.Forms.Button
        Me.MSG_ASCII = New System.Windows.Forms.GroupBox
        Me.msg_info = New System.Windows.Forms.Label
        Me.lower_msg = New System.Windows.Forms.TextBox
        Me.upper_msg = New System.Windows.Forms.TextBox
        Me.HEX_Chk = New System.Windows.Forms.RadioButton
        Me.ASCII_Chk = New System.Windows.Forms.RadioButton
        Me.scroll_chk = New System.Windows.Forms.CheckBox
        Me.show_chk = New System.Windows.Forms.CheckBox
        Me.scroll_lab = New System.Windows.Forms.Label
        Me.definepage = New System.Windows.Forms.TabPage
        Me.Char_cancel = New System.Windows.Forms.Button
        Me.Char_Set = New System.Windows.Forms.Button
        Me.char_send = New System.Windows.Forms.Button
        Me.charid = New System.Windows.Forms.TextBox
        Me.lab4 = New System.Windows.Forms.Label
        Me.lab3 = New System.Windows.Forms.Label
        Me.char_id = New System.Windows.Forms.Label
        Me.LEDC = New System.Windows.Forms.Button
        Me.LEDP = New System.Windows.Forms.GroupBox
        Me.Line7_5 = New System.Windows.Forms.CheckBox
        Me.Line7_4 = New System.Windows.Forms.CheckBox
        Me.Line7_3 = New System.Windows.Forms.CheckBox
        Me.Line7_2 = New System.Windows.Forms.CheckBox
        Me.Line7_1 = New System.Windows.Forms.CheckBox
        Me.Line6_5 = New System.Windows.Forms.CheckBox
        Me.Line6_4 = New System.Windows.Forms.CheckBox
        Me.Line6_3 = New System.Windows.Forms.CheckBox
        Me.Line6_2 = New System.Windows.Forms.CheckBox
        Me.Line6_1 = New System.Windows.Forms.CheckBox
        Me.Line5_5 = New System.Windows.Forms.CheckBox
        Me.Line5_4 = New System.Windows.Forms.CheckBox
        Me.Line5_3 = New System.Windows.Forms.CheckBox
        Me.Line5_2 = New System.Windows.Forms.CheckBox
        Me.Line5_1 = New System.Windows.Forms.CheckBox
        Me.Line4_5 = New System.Windows.Forms.CheckBox
        Me.Line4_4 = New System.Windows.Forms.CheckBox
        Me.Line4_3 = New System.Windows.Forms.CheckBox
        Me.Line4_2 = New System.Windows.Forms.CheckBox
        Me.Line4_1 = New System.Windows.Forms.CheckBox
        Me.Line3_5 = New System.Windows.Forms.CheckBox
        Me.Line3_4 = New System.Windows.Forms.CheckBox
        Me.Line3_3 = New System.Windows.Forms.CheckBox
        Me.Line3_2 = New System.Windows.Forms.CheckBox
        Me.Line3_1 = New System.Windows.Forms.CheckBox
        Me.Line2_5 = New System.Windows.Forms.CheckBox
        Me.Line2_4 = New System.Windows.Forms.CheckBox
        Me.Line2_3 = New System.Windows.Forms.CheckBox
        Me.Line2_2 = New System.Windows.Forms.CheckBox
        Me.Line2_1 = New System.Windows.Forms.CheckBox
        Me.Line1_5 = New System.Windows.Forms.CheckBox
        Me.Line1_4 = New System.Windows.Forms.CheckBox
        Me.Line1_3 = New System.Windows.Forms.CheckBox
        Me.Line1_2 = New System.Windows.Forms.CheckBox
        Me.Line1_1 = New System.Windows.Forms.CheckBox
        Me.sendpage = New System.Windows.Forms.TabPage
        Me.M_Hex = New System.Windows.Forms.RadioButton
        Me.CMD_EDIT = New System.Windows.Forms.TextBox
        Me.M_Ascii = New System.Windows.Forms.RadioButton
        Me.ascii_edit = New System.Windows.Forms.TextBox
        Me.CMD_Clear = New System.Windows.Forms.Button
        Me.CMD_Send = New System.Windows.Forms.Button
        Me.isppage = New System.Windows.Forms.TabPage
        Me.percent_bar = New System.Windows.Forms.ProgressBar
        Me.file_route = New System.Windows.Forms.TextBox
        Me.load_btn = New System.Windows.Forms.Button
        Me.up_btn = New System.Windows.Forms.Button
        Me.chk_rts = New System.Windows.Forms.CheckBox
        Me.ver_lab = New System.Windows.Forms.Label
        Me.VFD_com_close = New System.Windows.Forms.Button
        Me.VFD_com_open = New System.Windows.Forms.Button
        Me.Label58 = New System.Windows.Forms.Label
        Me.VFD_Rate_Set = New System.Windows.Forms.ComboBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.VFD_com_list = New System.Windows.Forms.ComboBox
        Me.MSR = New System.Windows.Forms.TabPage
        Me.ButtonMSRclear = New System.Windows.Forms.Button
        Me.MSRTestBlock = New System.Windows.Forms.TextBox
        Me.About = New System.Windows.Forms.TabPage
        Me.VersionText = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.WDT_Time = New System.Windows.Forms.Timer(Me.components)
        Me.HardWare = New System.Windows.Forms.Timer(Me.components)
        Me.BtnXML = New System.Windows.Forms.Button
        Me.XmlView = New System.Windows.Forms.ListBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.T1 = New System.Windows.Forms.TextBox
        Me.T2 = New System.Windows.Forms.TextBox
        Me.T3 = New System.Windows.Forms.TextBox
        Me.T4 = New System.Windows.Forms.TextBox
        Me.T5 = New System.Windows.Forms.TextBox
        Me.T6 = New System.Windows.Forms.TextBox
        Me.T7 = New System.Windows.Forms.TextBox
        Me.T14 = New System.Windows.Forms.TextBox
        Me.T13 = New System.Windows.Forms.TextBox
        Me.T12 = New System.Windows.Forms.TextBox
        Me.T11 = New System.Windows.Forms.TextBox
        Me.T10 = New System.Windows.Forms.TextBox
        Me.T9 = New System.Windows.Forms.TextBox
        Me.T8 = New System.Windows.Forms.TextBox
        Me.T15 = New System.Windows.Forms.TextBox
        Me.T16 = New System.Windows.Forms.TextBox
        Me.T17 = New System.Windows.Forms.TextBox
        Me.T18 = New System.Windows.Forms.TextBox
        Me.T19 = New System.Windows.Forms.TextBox
        Me.T20 = New System.Windows.Forms.TextBox
        Me.T21 = New System.Windows.Forms.TextBox
        Me.T22 = New System.Windows.Forms.TextBox
        Me.T23 = New System.Windows.Forms.TextBox
        Me.T30 = New System.Windows.Forms.TextBox
        Me.T29 = New System.Windows.Forms.TextBox
        Me.T28 = New System.Windows.Forms.TextBox
        Me.T27 = New System.Windows.Forms.TextBox
        Me.T26 = New System.Windows.Forms.TextBox
        Me.T25 = New System.Windows.Forms.TextBox
        Me.T24 = New System.Windows.Forms.TextBox
        Me.T31 = New System.Windows.Forms.TextBox
        Me.T32 = New System.Windows.Forms.TextBox
        Me.T33 = New System.Windows.Forms.TextBox
        Me.T34 = New System.Windows.Forms.TextBox
        Me.T35 = New System.Windows.Forms.TextBox
        Me.T36 = New System.Windows.Forms.TextBox
        Me.T37 = New System.Windows.Forms.TextBox
        Me.T38 = New System.Windows.Forms.TextBox
        Me.T39 = New System.Windows.Forms.TextBox
        Me.T46 = New System.Windows.Forms.TextBox
        Me.T45 = New System.Windows.Forms.TextBox
        Me.T44 = New System.Windows.Forms.TextBox
        Me.T43 = New System.Windows.Forms.TextBox
        Me.T42 = New System.Windows.Forms.TextBox
        Me.T41 = New System.Windows.Forms.TextBox
        Me.T40 = New System.Windows.Forms.TextBox
        Me.T47 = New System.Windows.Forms.TextBox
        Me.T48 = New System.Windows.Forms.TextBox
        Me.T49 = New System.Windows.Forms.TextBox
        Me.T50 = New System.Windows.Forms.TextBox
        Me.T51 = New System.Windows.Forms.TextBox
        Me.T52 = New System.Windows.Forms.TextBox
        Me.T53 = New System.Windows.Forms.TextBox
        Me.T54 = New System.Windows.Forms.TextBox
        Me.T55 = New System.Windows.Forms.TextBox
        Me.T62 = New System.Windows.Forms.TextBox
        Me.T61 = New System.Windows.Forms.TextBox
        Me.T60 = New System.Windows.Forms.TextBox
        Me.T59 = New System.Windows.Forms.TextBox
        Me.T58 = New System.Windows.Forms.TextBox
        Me.T57 = New System.Windows.Forms.TextBox
        Me.T56 = New System.Windows.Forms.TextBox
        Me.T63 = New System.Windows.Forms.TextBox
        Me.T64 = New System.Windows.Forms.TextBox
        Me.T65 = New System.Windows.Forms.TextBox
        Me.T66 = New System.Windows.Forms.TextBox
        Me.T67 = New System.Windows.Forms.TextBox
        Me.T68 = New System.Windows.Forms.TextBox
        Me.T69 = New System.Windows.Forms.TextBox
        Me.T70 = New System.Windows.Forms.TextBox
        Me.T71 = New System.Windows.Forms.TextBox
        Me.T78 = New System.Windows.Forms.TextBox
        Me.T77 = New System.Windows.Forms.TextBox
        Me.T76 = New System.Windows.Forms.TextBox
        Me.T75 = New System.Windows.Forms.TextBox
        Me.T74 = New System.Windows.Forms.TextBox
        Me.T73 = New System.Windows.Forms.TextBox
        Me.T72 = New System.Windows.Forms.TextBox
        Me.T79 = New System.Windows.Forms.TextBox
        Me.T80 = New System.Windows.Forms.TextBox
        Me.T81 = New System.Windows.Forms.TextBox
        Me.T82 = New System.Windows.Forms.TextBox
        Me.T83 = New System.Windows.Forms.TextBox
        Me.T84 = New System.Windows.Forms.TextBox
        Me.T85 = New System.Windows.Forms.TextBox
        Me.T86 = New System.Windows.Forms.TextBox
        Me.T87 = New System.Windows.Forms.TextBox
        Me.T94 = New System.Windows.Forms.TextBox
        Me.T93 = New System.Windows.Forms.TextBox
        Me.T92 = New System.Windows.Forms.TextBox
        Me.T91 = New System.Windows.Forms.TextBox
        Me.T90 = New System.Windows.Forms.TextBox
        Me.T89 = New System.Windows.Forms.TextBox
        Me.T88 = New System.Windows.Forms.TextBox
        Me.T95 = New System.Windows.Forms.TextBox
        Me.T96 = New System.Windows.Forms.TextBox
        Me.T97 = New System.Windows.Forms.TextBox
        Me.T98 = New System.Windows.Forms.TextBox
        Me.T99 = New System.Windows.Forms.TextBox
        Me.T100 = New System.Windows.Forms.TextBox
        Me.T101 = New System.Windows.Forms.TextBox
        Me.T102 = New System.Windows.Forms.TextBox
        Me.T103 = New System.Windows.Forms.TextBox
        Me.T110 = New System.Windows.Forms.TextBox
        Me.T109 = New System.Windows.Forms.TextBox
        Me.T108 = New System.Windows.Forms.TextBox
        Me.T107 = New System.Windows.Forms.TextBox
        Me.T106 = New System.Windows.Forms.TextBox
        Me.T105 = New System.Windows.Forms.TextBox
        Me.T104 = New System.Windows.Forms.TextBox
        Me.T111 = New System.Windows.Forms.TextBox
        Me.T112 = New System.Windows.Forms.TextBox
        Me.T113 = New System.Windows.Forms.TextBox
        Me.T114 = New System.Windows.Forms.TextBox
        Me.T115 = New System.Windows.Forms.TextBox
        Me.T116 = New System.Windows.Forms.TextBox
        Me.T117 = New System.Windows.Forms.TextBox
        Me.T118 = New System.Windows.Forms.TextBox
        Me.T119 = New System.Windows.Forms.TextBox
        Me.T126 = New System.Windows.Forms.TextBox
        Me.T125 = New System.Windows.Forms.TextBox
        Me.T124 = New System.Windows.Forms.TextBox
        Me.T123 = New System.Windows.Forms.TextBox
        Me.T122 = New System.Windows.Forms.TextBox
        Me.T121 = New System.Windows.Forms.TextBox
        Me.T120 = New System.Windows.Forms.TextBox
        Me.T127 = New System.Windows.Forms.TextBox
        Me.T128 = New System.Windows.Forms.TextBox
        Me.IBTN_ID = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.CRCTXT = New System.Windows.Forms.Label
        Me.sNumtxt = New System.Windows.Forms.Label
        Me.Famtxt = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Dinput = New System.Windows.Forms.Label
        Me.Doutput = New System.Windows.Forms.Label
        Me.ValText = New System.Windows.Forms.TextBox
        Me.IO_Mean = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.IORead = New System.Windows.Forms.Button
        Me.IOWrite = New System.Windows.Forms.Button
        Me.IO_Result = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.GPort = New System.Windows.Forms.TextBox
        Me.Set_GPDirect = New System.Windows.Forms.Button
        Me.Label49 = New System.Windows.Forms.Label
        Me.PGP_Result = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Page.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Digital.SuspendLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProgramGPIO.SuspendLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SMBUS_Page.SuspendLayout()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cash_Page.SuspendLayout()
        Me.Cashdrawer2.SuspendLayout()
        Me.Cashdrawer1.SuspendLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Watchdog_Page.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.WDT_MSGroup.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Monitor_Page.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SBSBattery.SuspendLayout()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ibutton.SuspendLayout()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FingerPrint.SuspendLayout()
        Me.RFID.SuspendLayout()
        Me.VFD.SuspendLayout()
        Me.info_ctl.SuspendLayout()
        Me.cmdpage.SuspendLayout()
        Me.msgpage.SuspendLayout()
        Me.MSGHEX_G.SuspendLayout()
        Me.MSG_ASCII.SuspendLayout()
        Me.definepage.SuspendLayout()
        Me.LEDP.SuspendLayout()
        Me.sendpage.SuspendLayout()
        Me.isppage.SuspendLayout()
        Me.MSR.SuspendLayout()
        Me.About.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Page
        '
        Me.Page.Controls.Add(Me.TabPage1)
        Me.Page.Controls.Add(Me.Digital)
        Me.Page.Controls.Add(Me.ProgramGPIO)
        Me.Page.Controls.Add(Me.SMBUS_Page)
        Me.Page.Controls.Add(Me.Cash_Page)
        Me.Page.Controls.Add(Me.Watchdog_Page)
        Me.Page.Controls.Add(Me.Monitor_Page)
        Me.Page.Controls.Add(Me.SBSBattery)
        Me.Page.Controls.Add(Me.ibutton)
        Me.Page.Controls.Add(Me.FingerPrint)
        Me.Page.Controls.Add(Me.RFID)
        Me.Page.Controls.Add(Me.VFD)
        Me.Page.Controls.Add(Me.MSR)
        Me.Page.Controls.Add(Me.About)
        Me.Page.Cursor = System.Windows.Forms.Cursors.Default
        Me.Page.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Page.Location = New System.Drawing.Point(211, 18)
        Me.Page.Name = "Page"
        Me.Page.SelectedIndex = 0
        Me.Page.Size = New System.Drawing.Size(520, 511)
        Me.Page.TabIndex = 36
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Gray
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Fwatch)
        Me.TabPage1.Controls.Add(Me.Hchip)
        Me.TabPage1.Controls.Add(Me.PictureBox31)
        Me.TabPage1.Controls.Add(Me.PictureBox26)
        Me.TabPage1.Controls.Add(Me.PictureBox24)
        Me.TabPage1.Controls.Add(Me.PictureBox23)
        Me.TabPage1.Controls.Add(Me.PictureBox22)
        Me.TabPage1.Controls.Add(Me.PictureBox21)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.IO_TYPE)
        Me.TabPage1.Controls.Add(Me.FCashdrw)
        Me.TabPage1.Controls.Add(Me.PictureBox27)
        Me.TabPage1.Controls.Add(Me.PictureBox25)
        Me.TabPage1.Controls.Add(Me.PictureBox28)
        Me.TabPage1.Controls.Add(Me.PictureBox30)
        Me.TabPage1.Controls.Add(Me.PictureBox32)
        Me.TabPage1.Controls.Add(Me.PictureBox29)
        Me.TabPage1.Controls.Add(Me.PictureBox33)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(512, 482)
        Me.TabPage1.TabIndex = 6
        Me.TabPage1.Text = "System"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(85, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 29)
        Me.Label1.TabIndex = 80
        '
        'Fwatch
        '
        Me.Fwatch.AutoSize = True
        Me.Fwatch.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fwatch.Location = New System.Drawing.Point(232, 348)
        Me.Fwatch.Name = "Fwatch"
        Me.Fwatch.Size = New System.Drawing.Size(0, 19)
        Me.Fwatch.TabIndex = 82
        '
        'Hchip
        '
        Me.Hchip.AutoSize = True
        Me.Hchip.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hchip.Location = New System.Drawing.Point(232, 295)
        Me.Hchip.Name = "Hchip"
        Me.Hchip.Size = New System.Drawing.Size(0, 19)
        Me.Hchip.TabIndex = 81
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = My.Resources.Resources.AP4
        Me.PictureBox31.Location = New System.Drawing.Point(20, 366)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(473, 27)
        Me.PictureBox31.TabIndex = 78
        Me.PictureBox31.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = My.Resources.Resources.AP6
        Me.PictureBox26.Location = New System.Drawing.Point(19, 317)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(473, 27)
        Me.PictureBox26.TabIndex = 73
        Me.PictureBox26.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = My.Resources.Resources.AP5
        Me.PictureBox24.Location = New System.Drawing.Point(19, 265)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(473, 27)
        Me.PictureBox24.TabIndex = 71
        Me.PictureBox24.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = My.Resources.Resources.AP3
        Me.PictureBox23.Location = New System.Drawing.Point(18, 213)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(473, 27)
        Me.PictureBox23.TabIndex = 70
        Me.PictureBox23.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = My.Resources.Resources.AP2
        Me.PictureBox22.Location = New System.Drawing.Point(18, 161)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(473, 27)
        Me.PictureBox22.TabIndex = 69
        Me.PictureBox22.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resources.AP11
        Me.PictureBox21.Location = New System.Drawing.Point(18, 108)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(473, 27)
        Me.PictureBox21.TabIndex = 68
        Me.PictureBox21.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(232, 191)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(0, 19)
        Me.Label15.TabIndex = 67
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(232, 396)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 19)
        Me.Label13.TabIndex = 65
        '
        'IO_TYPE
        '
        Me.IO_TYPE.AutoSize = True
        Me.IO_TYPE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IO_TYPE.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.IO_TYPE.Location = New System.Drawing.Point(232, 142)
        Me.IO_TYPE.Name = "IO_TYPE"
        Me.IO_TYPE.Size = New System.Drawing.Size(0, 19)
        Me.IO_TYPE.TabIndex = 64
        '
        'FCashdrw
        '
        Me.FCashdrw.AutoSize = True
        Me.FCashdrw.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FCashdrw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FCashdrw.Location = New System.Drawing.Point(232, 246)
        Me.FCashdrw.Name = "FCashdrw"
        Me.FCashdrw.Size = New System.Drawing.Size(0, 19)
        Me.FCashdrw.TabIndex = 63
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = My.Resources.Resources.AP7
        Me.PictureBox27.Location = New System.Drawing.Point(18, 135)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(473, 27)
        Me.PictureBox27.TabIndex = 74
        Me.PictureBox27.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = My.Resources.Resources.AP7
        Me.PictureBox25.Location = New System.Drawing.Point(18, 187)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(473, 27)
        Me.PictureBox25.TabIndex = 72
        Me.PictureBox25.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = My.Resources.Resources.AP7
        Me.PictureBox28.Location = New System.Drawing.Point(19, 240)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(473, 27)
        Me.PictureBox28.TabIndex = 75
        Me.PictureBox28.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = My.Resources.Resources.AP7
        Me.PictureBox30.Location = New System.Drawing.Point(20, 345)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(473, 27)
        Me.PictureBox30.TabIndex = 77
        Me.PictureBox30.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.Image = My.Resources.Resources.AP7
        Me.PictureBox32.Location = New System.Drawing.Point(21, 393)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(473, 27)
        Me.PictureBox32.TabIndex = 79
        Me.PictureBox32.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = My.Resources.Resources.AP7
        Me.PictureBox29.Location = New System.Drawing.Point(19, 291)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(473, 27)
        Me.PictureBox29.TabIndex = 76
        Me.PictureBox29.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(18, 32)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(72, 82)
        Me.PictureBox33.TabIndex = 83
        Me.PictureBox33.TabStop = False
        '
        'Digital
        '
        Me.Digital.BackColor = System.Drawing.Color.Gray
        Me.Digital.Controls.Add(Me.DInitial)
        Me.Digital.Controls.Add(Me.IO_Initial)
        Me.Digital.Controls.Add(Me.IOName)
        Me.Digital.Controls.Add(Me.Label43)
        Me.Digital.Controls.Add(Me.GroupBox7)
        Me.Digital.Controls.Add(Me.GroupBox6)
        Me.Digital.Controls.Add(Me.PictureBox36)
        Me.Digital.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digital.Location = New System.Drawing.Point(4, 25)
        Me.Digital.Name = "Digital"
        Me.Digital.Size = New System.Drawing.Size(512, 482)
        Me.Digital.TabIndex = 7
        Me.Digital.Text = "IOControl"
        '
        'DInitial
        '
        Me.DInitial.AutoSize = True
        Me.DInitial.Location = New System.Drawing.Point(32, 255)
        Me.DInitial.Name = "DInitial"
        Me.DInitial.Size = New System.Drawing.Size(0, 19)
        Me.DInitial.TabIndex = 18
        '
        'IO_Initial
        '
        Me.IO_Initial.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IO_Initial.Location = New System.Drawing.Point(23, 233)
        Me.IO_Initial.Name = "IO_Initial"
        Me.IO_Initial.Size = New System.Drawing.Size(78, 41)
        Me.IO_Initial.TabIndex = 17
        Me.IO_Initial.Text = "Initial"
        Me.IO_Initial.UseVisualStyleBackColor = True
        '
        'IOName
        '
        Me.IOName.AutoSize = True
        Me.IOName.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IOName.Location = New System.Drawing.Point(25, 163)
        Me.IOName.Name = "IOName"
        Me.IOName.Size = New System.Drawing.Size(0, 19)
        Me.IOName.TabIndex = 16
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(25, 120)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(0, 19)
        Me.Label43.TabIndex = 15
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label42)
        Me.GroupBox7.Controls.Add(Me.ValText)
        Me.GroupBox7.Controls.Add(Me.IO_Mean)
        Me.GroupBox7.Controls.Add(Me.Label44)
        Me.GroupBox7.Controls.Add(Me.IO_Result)
        Me.GroupBox7.Controls.Add(Me.IORead)
        Me.GroupBox7.Controls.Add(Me.IOWrite)
        Me.GroupBox7.Location = New System.Drawing.Point(128, 134)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(329, 205)
        Me.GroupBox7.TabIndex = 9
        Me.GroupBox7.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Dinput)
        Me.GroupBox6.Controls.Add(Me.Doutput)
        Me.GroupBox6.Location = New System.Drawing.Point(128, 28)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(329, 97)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.PictureBox36.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(111, 125)
        Me.PictureBox36.TabIndex = 12
        Me.PictureBox36.TabStop = False
        '
        'ProgramGPIO
        '
        Me.ProgramGPIO.BackColor = System.Drawing.Color.Gray
        Me.ProgramGPIO.Controls.Add(Me.IO_Initial1)
        Me.ProgramGPIO.Controls.Add(Me.GroupBox8)
        Me.ProgramGPIO.Controls.Add(Me.Label45)
        Me.ProgramGPIO.Controls.Add(Me.PictureBox37)
        Me.ProgramGPIO.Location = New System.Drawing.Point(4, 25)
        Me.ProgramGPIO.Name = "ProgramGPIO"
        Me.ProgramGPIO.Size = New System.Drawing.Size(512, 482)
        Me.ProgramGPIO.TabIndex = 9
        Me.ProgramGPIO.Text = "ProgramGPIO"
        '
        'IO_Initial1
        '
        Me.IO_Initial1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IO_Initial1.Location = New System.Drawing.Point(28, 170)
        Me.IO_Initial1.Name = "IO_Initial1"
        Me.IO_Initial1.Size = New System.Drawing.Size(78, 41)
        Me.IO_Initial1.TabIndex = 19
        Me.IO_Initial1.Text = "Initial"
        Me.IO_Initial1.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.GPort)
        Me.GroupBox8.Controls.Add(Me.Set_GPDirect)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.PGP_Result)
        Me.GroupBox8.Controls.Add(Me.Label52)
        Me.GroupBox8.Location = New System.Drawing.Point(136, 22)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(355, 196)
        Me.GroupBox8.TabIndex = 17
        Me.GroupBox8.TabStop = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(17, 93)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(0, 19)
        Me.Label45.TabIndex = 16
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = My.Resources.Resources.two_arrows_switch
        Me.PictureBox37.Location = New System.Drawing.Point(3, -15)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(117, 125)
        Me.PictureBox37.TabIndex = 13
        Me.PictureBox37.TabStop = False
        '
        'SMBUS_Page
        '
        Me.SMBUS_Page.BackColor = System.Drawing.Color.Gray
        Me.SMBUS_Page.Controls.Add(Me.Label5)
        Me.SMBUS_Page.Controls.Add(Me.GroupBox1)
        Me.SMBUS_Page.Controls.Add(Me.Label36)
        Me.SMBUS_Page.Controls.Add(Me.Label37)
        Me.SMBUS_Page.Controls.Add(Me.Label38)
        Me.SMBUS_Page.Controls.Add(Me.Label39)
        Me.SMBUS_Page.Controls.Add(Me.Label40)
        Me.SMBUS_Page.Controls.Add(Me.Label41)
        Me.SMBUS_Page.Controls.Add(Me.Label27)
        Me.SMBUS_Page.Controls.Add(Me.Label18)
        Me.SMBUS_Page.Controls.Add(Me.Write_Data)
        Me.SMBUS_Page.Controls.Add(Me.Write_Index)
        Me.SMBUS_Page.Controls.Add(Me.Label17)
        Me.SMBUS_Page.Controls.Add(Me.Label16)
        Me.SMBUS_Page.Controls.Add(Me.smclear)
        Me.SMBUS_Page.Controls.Add(Me.smwrite)
        Me.SMBUS_Page.Controls.Add(Me.Label7)
        Me.SMBUS_Page.Controls.Add(Me.Readlimite)
        Me.SMBUS_Page.Controls.Add(Me.Smread)
        Me.SMBUS_Page.Controls.Add(Me.Label8)
        Me.SMBUS_Page.Controls.Add(Me.Label9)
        Me.SMBUS_Page.Controls.Add(Me.Label10)
        Me.SMBUS_Page.Controls.Add(Me.SMbasedadd)
        Me.SMBUS_Page.Controls.Add(Me.Writetext)
        Me.SMBUS_Page.Controls.Add(Me.Readtext)
        Me.SMBUS_Page.Controls.Add(Me.SMBUS_Initial)
        Me.SMBUS_Page.Controls.Add(Me.PictureBox35)
        Me.SMBUS_Page.Location = New System.Drawing.Point(4, 25)
        Me.SMBUS_Page.Name = "SMBUS_Page"
        Me.SMBUS_Page.Padding = New System.Windows.Forms.Padding(3)
        Me.SMBUS_Page.Size = New System.Drawing.Size(512, 482)
        Me.SMBUS_Page.TabIndex = 1
        Me.SMBUS_Page.Text = "SMBUS"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(77, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 22)
        Me.Label5.TabIndex = 465
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(18, 171)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(462, 283)
        Me.GroupBox1.TabIndex = 464
        Me.GroupBox1.TabStop = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(169, 114)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(0, 16)
        Me.Label36.TabIndex = 463
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(169, 82)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(0, 16)
        Me.Label37.TabIndex = 462
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(15, 112)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(0, 16)
        Me.Label38.TabIndex = 461
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(15, 143)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(0, 16)
        Me.Label39.TabIndex = 460
        Me.Label39.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(225, 12)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(0, 16)
        Me.Label40.TabIndex = 459
        Me.Label40.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(15, 84)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(0, 16)
        Me.Label41.TabIndex = 458
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(12, 164)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 16)
        Me.Label27.TabIndex = 457
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(54, 152)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(0, 16)
        Me.Label18.TabIndex = 448
        '
        'Write_Data
        '
        Me.Write_Data.Location = New System.Drawing.Point(278, 108)
        Me.Write_Data.Name = "Write_Data"
        Me.Write_Data.Size = New System.Drawing.Size(46, 22)
        Me.Write_Data.TabIndex = 202
        '
        'Write_Index
        '
        Me.Write_Index.Location = New System.Drawing.Point(278, 80)
        Me.Write_Index.Name = "Write_Index"
        Me.Write_Index.Size = New System.Drawing.Size(46, 22)
        Me.Write_Index.TabIndex = 201
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(177, 148)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(0, 16)
        Me.Label17.TabIndex = 200
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(177, 117)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 16)
        Me.Label16.TabIndex = 199
        '
        'smclear
        '
        Me.smclear.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.smclear.Location = New System.Drawing.Point(411, 113)
        Me.smclear.Name = "smclear"
        Me.smclear.Size = New System.Drawing.Size(69, 45)
        Me.smclear.TabIndex = 198
        Me.smclear.Text = "Clear"
        Me.smclear.UseVisualStyleBackColor = True
        '
        'smwrite
        '
        Me.smwrite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.smwrite.Location = New System.Drawing.Point(411, 62)
        Me.smwrite.Name = "smwrite"
        Me.smwrite.Size = New System.Drawing.Size(69, 45)
        Me.smwrite.TabIndex = 197
        Me.smwrite.Text = "Write"
        Me.smwrite.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(9, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 16)
        Me.Label7.TabIndex = 196
        '
        'Readlimite
        '
        Me.Readlimite.Location = New System.Drawing.Point(120, 111)
        Me.Readlimite.Name = "Readlimite"
        Me.Readlimite.Size = New System.Drawing.Size(46, 22)
        Me.Readlimite.TabIndex = 195
        '
        'Smread
        '
        Me.Smread.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Smread.Location = New System.Drawing.Point(336, 113)
        Me.Smread.Name = "Smread"
        Me.Smread.Size = New System.Drawing.Size(69, 45)
        Me.Smread.TabIndex = 194
        Me.Smread.Text = "Read"
        Me.Smread.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(9, 108)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 16)
        Me.Label8.TabIndex = 193
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
