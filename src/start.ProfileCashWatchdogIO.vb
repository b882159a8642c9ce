' Sets up and drives a hardware test form. At load it lists the machine profiles found under the
' XML File folder and the serial ports. When a profile is chosen, its Initial.xml is copied beside
' the program and its fields are decoded through extern_dll.Initial_XML into labels.
' detemin_mechine then shows only the tab pages those fields allow. The other handlers call
' extern_dll for the cash drawers, watchdog, digital or GPIO lines and hardware monitor readings.
' XmlView and ArrXMLFILE are filled in the same order, so SelectIndex taken from the list also
' indexes the matching path, and the decoded IO_TYPE text later picks the Digital or GPIO calls.
Imports System.IO
Imports System.IO.Ports
Imports System.Text
Imports System.Runtime.InteropServices
Imports DPCtlUruNet
Imports DPUruNet
Partial Public Class start
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the form at startup. It shows Version.ini, lists the profile folders and loads
    ''' Initial.xml if present. It also fills the serial port and display option lists and sets the
    ''' starting enabled or visible state of the buttons. Failures while reading Version.ini or the
    ''' profile folder are caught and ignored, so the form still opens with those parts empty.
    ''' </summary>
    Private Sub start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono a label without text has no window shown and keeps its place below the row
        ' pictures; each is brought in front once it shows text, where it stands on Windows.
        For Each field As Label In Monitor_Page.Controls.OfType(Of Label)().Concat(TabPage1.Controls.OfType(Of Label)())
            AddHandler field.SizeChanged, Sub() field.BringToFront()
        Next
        Dim mystring As String
        ' mystring holds the folder whose entries become the selectable profiles; each entry is
        ' later combined with Initial.xml in BtnXML_Click.
        mystring = System.IO.Path.Combine(System.Environment.CurrentDirectory(), "XML File")
        Dim file As String
        Dim ini As Integer

        Try
            Dim versionInfo As String
            Dim line As String
            versionInfo = ""
            line = ""
            ' The whole of Version.ini is read line by line with the system default encoding, and
            ' each line gets a newline appended. For a two-line file "A" and "B" the label shows
            ' "A", newline, "B", newline.
            Dim Objsr As New System.IO.StreamReader( _
                        System.IO.Path.Combine(System.Environment.CurrentDirectory, "Version.ini"), System.Text.Encoding.Default)
            Do While Not Objsr.EndOfStream
                versionInfo = versionInfo + Objsr.ReadLine() + vbNewLine
            Loop
            Objsr.Close()
            VersionText.Text = versionInfo
        Catch ex As Exception

        End Try

        ini = 0

        Try
            ' Each entry is a full path, and ini keeps its index so ArrXMLFILE and XmlView stay
            ' aligned entry for entry.
            For Each file In System.IO.Directory.GetFileSystemEntries(mystring)

                Console.WriteLine(file)
                Dim strHead(2) As String
                ' Splitting on "XML File" plus the separator leaves the part after the folder in
                ' strHead(1). For example, a path ending in XML File, separator, BoardA gives
                ' "BoardA", which is the text shown in the list.
                strHead = Split(file, "XML File" & System.IO.Path.DirectorySeparatorChar)

                XmlView.Items.Add(strHead(1))
                ' ArrXMLFILE keeps the full path at the same index as its display name, because
                ' BtnXML_Click looks it up by the list's selected index.
                ArrXMLFILE.Insert(ini, file)

                ini = ini + 1
            Next
        Catch ex As Exception

        End Try

        Dim path As String = System.Environment.CurrentDirectory()
        Dim fin As New FileInfo(System.IO.Path.Combine(path, "Initial.xml"))
        ' LoadXML runs only when an Initial.xml already sits in the working folder; otherwise a
        ' message box reports the missing file and the form continues.
        If (fin.Exists) Then
            LoadXML()
        Else
            MsgBox("Can't Find Initial.xml")
        End If

        ' With no profile entries there is nothing for BtnXML_Click to copy, so the button is
        ' disabled.
        If ArrXMLFILE.Count = 0 Then
            BtnXML.Enabled = False
        End If

        'Use for loop to display serial ports
        For Each sp As String In My.Computer.Ports.SerialPortNames
            ' The same serial port names feed the RFID, IBT and VFD port lists, so each list
            ' offers the same ports in the same order.
            listBox_com.Items.Add(sp)
            CBBox_IBT_comlist.Items.Add(sp)
            VFD_com_list.Items.Add(sp)
        Next
        ' The open and close buttons for each port start disabled, and the RFID receive button
        ' starts hidden.
        Button_rfid_com_open.Enabled = False
        Button_rfid_com_close.Enabled = False
        btn_RFID_receive.Visible = False

        IBT_com_open.Enabled = False
        IBT_com_close.Enabled = False

        VFD_com_open.Enabled = False
        VFD_com_close.Enabled = False
        VFD_Rate_Set.SelectedIndex = 0

        'International Character
        international_box.Items.Add("USA")
        international_box.Items.Add("FRANCE")
        international_box.Items.Add("GERMANY")
        international_box.Items.Add("UK")
        international_box.Items.Add("DENMARK_I")
        international_box.Items.Add("SWEDEN")
        international_box.Items.Add("ITALY")
        international_box.Items.Add("SPAIN")
        international_box.Items.Add("JAPAN")
        international_box.Items.Add("NORWAY")
        international_box.Items.Add("DENMARK_II")
        international_box.Items.Add("RUSSIA")
        international_box.Items.Add("SLAVONIC")
        international_box.Items.Add("TURKISH")

        Languagebox.Items.Add("None")
        cmdbox.Items.Add("EPSON")
        cmdbox.Items.Add("P4000")
        cmdbox.Items.Add("UTCS")
        cmdbox.Items.Add("UTCE")
        cmdbox.Items.Add("AEDEX")
        cmdbox.Items.Add("ADM788")
        cmdbox.Items.Add("DSP800")
        cmdbox.Items.Add("CD5220")
        cmdbox.Items.Add("EMAX") ' Add EMAX & LOGIC
        cmdbox.Items.Add("LOGIC")
        ' Selecting index 0 is guarded here because an empty port list would throw on
        ' SelectedIndex = 0.
        If VFD_com_list.Items.Count > 0 Then VFD_com_list.SelectedIndex = 0
        VFD_Rate_Set.SelectedIndex = 0
        baudrate_box.SelectedIndex = 0
        ASCII_Chk.Checked = True
        VFD_com_close.Enabled = False
        load_btn.Enabled = False
        file_route.Enabled = False
        international_box.SelectedIndex = 0
        Languagebox.SelectedIndex = 0
        cmdbox.SelectedIndex = 0
        baudrate_box.SelectedIndex = 0
        ' The text is appended to whatever msg_info already holds, not assigned in its place.
        msg_info.Text = msg_info.Text + "Only support ASCII code"
        upper_msg.Text = "  Dorvanex---System  "
        lower_msg.Text = "  **VFD--Display**  "
        ' The fingerprint verify, identify and enroll buttons start hidden, together with the
        ' language selector and its label.
        btnVerify.Visible = False
        btnIdentify.Visible = False
        btnIdentificationControl.Visible = False
        btnEnroll.Visible = False
        btnEnrollmentControl.Visible = False
        charlab.Visible = False
        Languagebox.Visible = False

        ' ComboBox_VFDDevice must already hold at least one item from the designer, or this
        ' assignment throws.
        ComboBox_VFDDevice.SelectedIndex = 0
        CMD_Clear.Enabled = False

        show_chk.Enabled = False
        scroll_chk.Enabled = False
        Call Delay(100)

    End Sub
    ''' <summary>
    ''' Runs after BtnXML_Click has decoded a profile. It cleans the decoded label texts and then
    ''' shows or hides tab pages from them. Each supported page is removed and then added back, so
    ''' it is never duplicated and lands at the end of the tab strip in the order of these checks.
    ''' About is removed first and added last, so it always ends up as the final tab.
    ''' </summary>
    Public Sub detemin_mechine()
        ' The profile fields are decoded from whole zero-filled buffers. Windows ends a control's
        ' text at its first NUL; each field is cut there too, so it reads and shows alike everywhere.
        For Each field As Label In New Label() {Label15, IOName, Doutput, Dinput, IO_TYPE, FCashdrw, Label13, Hchip, Fwatch, _
                Vlab1, Vlab2, Vlab3, Vlab4, Vlab5, Vlab6, Vlab7, Vlab8, Vlab9, T_CPU1, T_CPU2, T_CPU3, FAN1, FAN2}
            field.Text = field.Text.Split(ChrW(0))(0)
        Next
        ' SMBUS_Page is taken out and is not added back anywhere in this method.
        Page.TabPages.Remove(SMBUS_Page)
        Page.TabPages.Remove(SBSBattery)
        Page.TabPages.Remove(About)

        'Digital IO ONLY for Atom 
        If (IO_TYPE.Text = "Digital") Then
            Page.TabPages.Remove(ProgramGPIO)
            Page.TabPages.Remove(Digital)
            Page.TabPages.Add(Digital)

        ElseIf (IO_TYPE.Text = "") Then
            Page.TabPages.Remove(ProgramGPIO)
            Page.TabPages.Remove(Digital)
            IO_TYPE.Text = "No Support"

        ElseIf (IO_TYPE.Text = "N/A") Then
            Page.TabPages.Remove(ProgramGPIO)
            Page.TabPages.Remove(Digital)

        ElseIf (IO_TYPE.Text = "GPIO") Then
            Page.TabPages.Remove(ProgramGPIO)
            Page.TabPages.Remove(Digital)
            Page.TabPages.Add(ProgramGPIO)
            Page.TabPages.Add(Digital)
        End If


        'Cash Support Function_1.It's N/A, There's no cash suporting
        'Cash Support Function_2.It's Blank, There's no cash suporting
        'Cash Drawer Function_1.It's One ports    
        'Cash Drawer Function_2.It's two ports    

        If (FCashdrw.Text = "") Then
            Page.TabPages.Remove(Cash_Page)
            FCashdrw.Text = "No Support"

        ElseIf (FCashdrw.Text = "1PORT") Then
            Page.TabPages.Remove(Cash_Page)
            Page.TabPages.Add(Cash_Page)
            Cashdrawer2.Visible = False

        ElseIf (FCashdrw.Text = "2PORT") Then
            Page.TabPages.Remove(Cash_Page)
            Page.TabPages.Add(Cash_Page)
            Cashdrawer2.Visible = True

        ElseIf (FCashdrw.Text = "N/A") Then
            Page.TabPages.Remove(Cash_Page)
            FCashdrw.Text = "No Support"

        End If

        'WatchDog Support Funciton_1.It's 0x00, There's no watchdog suporting
        'WatchDog Support Funciton_2.It's Blank, There's no watchdog suporting
        'WatchDog Support Funciton_3.It's 0x01, Watchdog is supported

        If (Fwatch.Text = "0x00") Then
            Page.TabPages.Remove(Watchdog_Page)
            Fwatch.Text = "No Support"

        ElseIf (Fwatch.Text = "") Then
            Page.TabPages.Remove(Watchdog_Page)
            Fwatch.Text = "No Support"

        ElseIf (Fwatch.Text = "N/A") Then
            Page.TabPages.Remove(Watchdog_Page)
            Fwatch.Text = "No Support"

        ElseIf (Fwatch.Text = "0x01") Then
            Page.TabPages.Remove(Watchdog_Page)
            Page.TabPages.Add(Watchdog_Page)
            Fwatch.Text = "Support"

        End If

        'Hardware Moniter Function_1.It'0x00, Hardware does not support monitor function
        'Hardware Moniter Function_2.It's Blank, There's no hardware supporitn 
        'Hardware Moniter Function_3.It's 0x01, Hardware support monitor function

        If (Hchip.Text = "") Then
            Page.TabPages.Remove(Monitor_Page)
            Hchip.Text = "No Support"
        ElseIf (Hchip.Text = "N/A") Then
            Page.TabPages.Remove(Monitor_Page)
            Hchip.Text = "No Support"
        ElseIf (Hchip.Text = "0x01") Then
            Page.TabPages.Remove(Monitor_Page)
            Page.TabPages.Add(Monitor_Page)
            Hchip.Text = "Support"
        End If

        ' Both "0x01" and an empty value display as Support; any other value is shown as decoded.
        If (Label13.Text = "0x01") Then
            Label13.Text = "Support"
        ElseIf (Label13.Text = "") Then
            Label13.Text = "Support"
        End If


        ' Battery_ControlFlag holds only the first character of its decoded field, so only a
        ' leading "Y" shows the battery page.
        If (Battery_ControlFlag = "Y") Then
            Page.TabPages.Add(SBSBattery)
        Else
            Page.TabPages.Remove(SBSBattery)
        End If

        Page.TabPages.Add(About)

    End Sub

    Private Sub cash_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cash_btn1.Click
        ' Opens drawer 1 and turns on polling, so Timer1_Tick starts refreshing both drawer status
        ' boxes.
        extern_dll.fnPxCashDrawerOpen(1)
        Flag_CashDetect = True
        Timer1.Start() 'Detect status

    End Sub

    Private Sub cash_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cash_btn2.Click
        extern_dll.fnPxCashDrawerOpen(2)
        Flag_CashDetect = True
        Timer1.Start() 'Detect status
    End Sub

    ''' <summary>
    ''' Reads drawer 1's status but discards the result.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        extern_dll.fnPxGetCashDrawerStatus(1)
    End Sub

    Private Sub initial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        extern_dll.Initial_CashDrawer()

    End Sub

    ''' <summary>
    ''' While Flag_CashDetect is set, each tick polls drawers 1 and 2 and shows True as Open and
    ''' anything else as Close. Both drawers are polled even on a one-port profile.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Timer1.Tick
        If Flag_CashDetect = True Then
            Dim C1 As Boolean
            C1 = extern_dll.fnPxGetCashDrawerStatus(1)
            If (C1 = True) Then
                textDrawer1.Text = "Open"
            Else
                textDrawer1.Text = "Close"
            End If
            C1 = extern_dll.fnPxGetCashDrawerStatus(2)
            If (C1 = True) Then
                textDrawer2.Text = "Open"
            Else
                textDrawer2.Text = "Close"
            End If
        End If

        If Flag_Ibutton = True Then
        End If
    End Sub

    ''' <summary>
    ''' Initialises the line type named by IO_TYPE: "GPIO" goes to the GPIO call and sets IO_INDEX
    ''' True, and any other text goes to the digital call and sets IO_INDEX False.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim IOResult As Boolean
        If (IO_TYPE.Text = "GPIO") Then
            IOResult = extern_dll.ProxGPIO_Initial()
            If (IOResult = True) Then
                MsgBox("GPIO Initial ok")
            Else
                MsgBox("GPIO Initial false")
            End If
            IO_INDEX = True
        Else
            IOResult = extern_dll.ProxDigital_Initial()
            If (IOResult = True) Then
                MsgBox("Digital IO Initial ok")
            Else
                MsgBox("Digital IO Initial false")
            End If
            IO_INDEX = False
        End If
    End Sub


    'WatchDog START
    Private Sub watchdog_start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles watchdog_start.Click
        Dim Timeout As Short
        Timeout = 0
        ' The on-screen counter is zeroed before validation, so even a rejected entry resets
        ' SEC_VALUE.
        SEC_VALUE = 0

        If Not Integer.TryParse(SetTimeout.Text, Nothing) Then
            MessageBox.Show("Please type in number.")
            Exit Sub
        End If

        If Convert.ToInt32(SetTimeout.Text) > 255 Then
            Exit Sub
        End If

        If Convert.ToInt32(SetTimeout.Text) < 0 Then
            Exit Sub
        End If

        Timeout = CInt(SetTimeout.Text)


        extern_dll.Setwatchdog(Timeout)
        WDT_Time.Start()

        'Reset/Stop watchdog is openable after watchdog start
        watchdog_reset.Enabled = True
        watchdog_stop.Enabled = True
    End Sub

    Private Sub watchdog_reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles watchdog_reset.Click
        ' Restarts the hardware countdown and zeroes the displayed count together, so the count
        ' shows the time since the last restart.
        extern_dll.RecountWatchdog()
        SEC_VALUE = 0
        Count_SEC.Text = "0"
        WDT_Time.Start()
    End Sub

    Private Sub watchdog_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles watchdog_stop.Click
        extern_dll.Stopwatchdog()
        WDT_Time.Stop()
        Count_SEC.Text = "0"
        SEC_VALUE = 0
    End Sub

    ''' <summary>
    ''' Only the checked radio button sends a value: 1 when WDT_SEC is checked, 2 when WDT_MIN is
    ''' checked. The unchecking event of the other button sends nothing.
    ''' </summary>
    Private Sub WDT_SEC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WDT_SEC.CheckedChanged
        If WDT_SEC.Checked = True Then
            extern_dll.SetMinSec(1)
        End If
    End Sub

    Private Sub WDT_MIN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WDT_MIN.CheckedChanged
        If WDT_MIN.Checked = True Then
            extern_dll.SetMinSec(2)
        End If
    End Sub

    Private Sub WDT_Time_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WDT_Time.Tick
        ' Counts ticks of WDT_Time; Count_SEC shows the total since the last start, reset or stop.
        SEC_VALUE = SEC_VALUE + 1
        Count_SEC.Text = SEC_VALUE
    End Sub
    'WatchDog END

    'HardwareMonitor
    Private Sub Monitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Monitor.Click
        ' The button text doubles as state. The first press, while it reads "Monitor", sets a 1000
        ' ms interval and starts polling. Later presses toggle between "Stop" and "Start", keeping
        ' that interval.
        If Monitor.Text = "Monitor" Then
            Monitor.Text = "Stop"
            HardWare.Interval = 1000
            HardWare.Start()
        ElseIf Monitor.Text = "Stop" Then
            Monitor.Text = "Start"
            HardWare.Stop()

        ElseIf Monitor.Text = "Start" Then
            Monitor.Text = "Stop"
            HardWare.Start()
        End If
    End Sub
    Private Sub Dsingle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        IO_Mean.Text = "(Hex)"
        ValText.MaxLength = 8

    End Sub

    ''' <summary>
    ''' Writes the typed value to the lines. The text is uppercased before converter.String_to_hex.
    ''' IO_TYPE "Digital" picks the digital call, and any other text picks the GPIO call.
    ''' </summary>
    Private Sub IOWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IOWrite.Click
        Dim ValString As String 'use in string case
        Dim Val As Long
        Val = 0
        ValString = ValText.Text.ToUpper
        Val = converter.String_to_hex(ValString)
        If (IO_TYPE.Text = "Digital") Then
            extern_dll.ProxDigital_Set(Val)
        Else
            extern_dll.ProxGPIO_Set(Val)
        End If
    End Sub

    Private Sub IORead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IORead.Click
        Dim IOValue As Long
        IO_Result.Text = ""
        If (IO_TYPE.Text = "Digital") Then
            IOValue = extern_dll.ProxDigital_Get()
        Else
            IOValue = extern_dll.ProxGPIO_Get()
        End If
        ' Only the low 16 bits are shown. For example, a read of &H12345 is masked to &H2345 and
        ' displayed as "2345".
        IOValue = IOValue And &HFFFF
        IO_Result.Text = Hex(IOValue)
    End Sub

    Private Sub IO_Initial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IO_Initial.Click
        Dim IOResult As Boolean
        If (IO_TYPE.Text = "Digital") Then
            IOResult = extern_dll.ProxDigital_Initial()
        Else
            IOResult = extern_dll.ProxGPIO_Initial()
        End If
        ' Only success changes the button text; a failed initialisation leaves it unchanged.
        If (IOResult = True) Then
            IO_Initial.Text = "Initial OK!"
        End If
    End Sub

    Private Sub ProgramGPIO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramGPIO.Click
        Dim IOResult As Boolean
        IOResult = extern_dll.ProxGPIO_Initial()
        If (IOResult = True) Then
            IO_Initial1.Text = "Initial OK!"
        End If
    End Sub

    Private Sub Set_GPDirect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set_GPDirect.Click
        Dim ValString As String 'use in string case
        Dim Val As Long 'X86/X86_64
        Val = 0
        Dim IOResult As Boolean
        ' An empty port field returns before conversion, so ProxGPIO_SetPort is not called.
        If (GPort.Text = "") Then
            Exit Sub
        End If

        ValString = GPort.Text.ToUpper
        Val = converter.String_to_hex(ValString)
        IOResult = extern_dll.ProxGPIO_SetPort(Val)
        If (IOResult = True) Then
            PGP_Result.Text = "True"
        Else
            PGP_Result.Text = "False"
        End If
    End Sub

    Private Sub IO_Initial1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IO_Initial1.Click
        Dim IOResult As Boolean
        If (IO_TYPE.Text = "Digital") Then
            IOResult = extern_dll.ProxDigital_Initial()
        Else
            IOResult = extern_dll.ProxGPIO_Initial()
        End If
        If (IOResult = True) Then
            IO_Initial1.Text = "Initial OK!"
        End If
    End Sub

    ''' <summary>
    ''' Polls the monitor once per HardWare tick. Voltage channels 1 to 7 and fans 1 and 2 are
    ''' rounded to two decimals, so 12.1874 shows as 12.19. The two temperatures are shown
    ''' unrounded.
    ''' </summary>
    Private Sub HardWare_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HardWare.Tick
        Dim HWMV01 As Double
        Dim HWMV02 As Double
        Dim HWMV03 As Double
        Dim HWMV04 As Double
        Dim HWMV05 As Double
        Dim HWMV06 As Double
        Dim HWMV07 As Double
        Dim Fanspeed01 As Double
        Dim Fanspeed02 As Double
        Dim CPUTMP01 As Double
        Dim CPUTMP02 As Double
        HWMV01 = extern_dll.ProxHWMGetVoltage(1)
        HWMV01 = Math.Round(HWMV01, 2)
        Voltage01.Text = HWMV01.ToString

        HWMV02 = extern_dll.ProxHWMGetVoltage(2)
        HWMV02 = Math.Round(HWMV02, 2)
        Voltage02.Text = HWMV02.ToString

        HWMV03 = extern_dll.ProxHWMGetVoltage(3)
        HWMV03 = Math.Round(HWMV03, 2)
        Voltage03.Text = HWMV03.ToString

        HWMV04 = extern_dll.ProxHWMGetVoltage(4)
        HWMV04 = Math.Round(HWMV04, 2)
        Voltage04.Text = HWMV04.ToString

        HWMV05 = extern_dll.ProxHWMGetVoltage(5)
        HWMV05 = Math.Round(HWMV05, 2)
        Voltage05.Text = HWMV05.ToString

        HWMV06 = extern_dll.ProxHWMGetVoltage(6)
        HWMV06 = Math.Round(HWMV06, 2)
        Voltage06.Text = HWMV06.ToString

        HWMV07 = extern_dll.ProxHWMGetVoltage(7)
        HWMV07 = Math.Round(HWMV07, 2)
        Voltage07.Text = HWMV07.ToString

        Fanspeed01 = extern_dll.ProxHWMGetFanSpeed(1)
        Fanspeed01 = Math.Round(Fanspeed01, 2)
        FanSpeed1.Text = Fanspeed01.ToString

        Fanspeed02 = extern_dll.ProxHWMGetFanSpeed(2)
        Fanspeed02 = Math.Round(Fanspeed02, 2)
        FanSpeed2.Text = Fanspeed02.ToString

        CPUTMP01 = extern_dll.ProxHWMGetTemperature(1)
        CPUtemp1.Text = CPUTMP01.ToString

        CPUTMP02 = extern_dll.ProxHWMGetTemperature(2)
        CPUtemp2.Text = CPUTMP02.ToString
    End Sub
  

    'XML_START
    Private Sub BtnXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnXML.Click
        If ArrXMLFILE.Count = 0 Then
            Exit Sub
        End If
        Dim route As String
        route = Path.Combine(ArrXMLFILE.Item(SelectIndex), "Initial.xml")
        Dim dir_select = System.Environment.CurrentDirectory()
        'Copy file to current path
        Dim foi As New FileInfo(route)
        If Not foi.Exists Then
            MsgBox("Can't Find Initial.xml")
            Exit Sub
        End If
        ' The copy overwrites any existing Initial.xml in the working folder, and this happens
        ' before the fields are decoded.
        foi.CopyTo(Path.Combine(dir_select, "Initial.xml"), True)

        ' ByteRead(100) gives a 101-byte buffer, indices 0 to 100, which extern_dll.Initial_XML
        ' fills for the field id in its third argument.
        Dim ByteRead(100) As Byte
        Dim GetString As ASCIIEncoding
        Dim field_id As Integer
        Dim j As Integer
        Dim LNUM As Integer

        Dim i As Integer
        Dim str_label(9) As String


        Dim dataStr As String


        Label15.Text = ""

        extern_dll.Initial_XML(ByteRead, 0, 1)

        GetString = New ASCIIEncoding

        ' The whole buffer is decoded, trailing zero bytes included; the NUL characters this
        ' leaves are cut off later in detemin_mechine.
        Label15.Text = Label15.Text + GetString.GetString(ByteRead)
        j = 0

        Do

            Label15.Text = Label15.Text + GetString.GetString(ByteRead, j, j)
            j = j + 1

        Loop Until j > &H32
        IOName.Text = Label15.Text

        ' Each field is decoded into a freshly allocated, zero-filled buffer, so bytes from the
        ' previous field cannot carry over.
        ReDim ByteRead(100)


        extern_dll.Initial_XML(ByteRead, 0, 600)
        Doutput.Text = ""
        Doutput.Text = GetString.GetString(ByteRead)



        ReDim ByteRead(100)
        extern_dll.Initial_XML(ByteRead, 0, 601)

        Dinput.Text = ""
        Dinput.Text = GetString.GetString(ByteRead)


        'IO Type (Digital or GPIO)
        IO_TYPE.Text = ""

        ReDim ByteRead(100)
        extern_dll.Initial_XML(ByteRead, 0, 2)


        IO_TYPE.Text = IO_TYPE.Text + GetString.GetString(ByteRead)
        j = 0

        Do

            IO_TYPE.Text = IO_TYPE.Text + GetString.GetString(ByteRead, j, j)
            j = j + 1

        Loop Until j > &H32

        FCashdrw.Text = ""

        ReDim ByteRead(100)
        extern_dll.Initial_XML(ByteRead, 0, 5)

        FCashdrw.Text = FCashdrw.Text + GetString.GetString(ByteRead)
        j = 0

        Do

            FCashdrw.Text = FCashdrw.Text + GetString.GetString(ByteRead, j, j)
            j = j + 1

        Loop Until j > &H32
        'Spec Version
        Label13.Text = ""

        ReDim ByteRead(100)
        extern_dll.Initial_XML(ByteRead, 0, &H34)

        Label13.Text = Label13.Text + GetString.GetString(ByteRead)
        j = 0

        Do

            Label13.Text = Label13.Text + GetString.GetString(ByteRead, j, j)
            j = j + 1

        Loop Until j > &H32


        Hchip.Text = ""

        ReDim ByteRead(100)
        extern_dll.Initial_XML(ByteRead, 0, &H36)

        Hchip.Text = Hchip.Text + GetString.GetString(ByteRead)
        j = 0

        Do

            Hchip.Text = Hchip.Text + GetString.GetString(ByteRead, j, j)
            j = j + 1

        Loop Until j > &H32

        Fwatch.Text = ""

        ReDim ByteRead(100)
        extern_dll.Initial_XML(ByteRead, 0, &H35)

        Fwatch.Text = Fwatch.Text + GetString.GetString(ByteRead)
        j = 0

        Do

            Fwatch.Text = Fwatch.Text + GetString.GetString(ByteRead, j, j)
            j = j + 1

        Loop Until j > &H32
        Dim IC As String
        IC = ""

        ReDim ByteRead(100)
        extern_dll.Initial_XML(ByteRead, 0, &H38)

        IC = IC + GetString.GetString(ByteRead)
        j = 0

        Do

            IC = IC + GetString.GetString(ByteRead, j, j)
            j = j + 1

        Loop Until j > &H32
        ' Only the first character is kept. A leading "N" disables the watchdog unit selector, and
        ' anything else enables it, including a buffer whose first byte is zero.
        IC = Microsoft.VisualBasic.Left(IC, 1)
        If IC = "N" Then
            WDT_MSGroup.Enabled = False
        Else
            WDT_MSGroup.Enabled = True
        End If
        'Battery Control Flag
        Battery_ControlFlag = ""

        ReDim ByteRead(100)
        extern_dll.Initial_XML(ByteRead, 0, &H39)

        Battery_ControlFlag = Battery_ControlFlag + GetString.GetString(ByteRead)
        j = 0

        Do

            Battery_ControlFlag = Battery_ControlFlag + GetString.GetString(ByteRead, j, j)
            j = j + 1

        Loop Until j > &H32
        ' Reduced to one character because detemin_mechine compares the flag with "Y" alone.
        Battery_ControlFlag = Microsoft.VisualBasic.Left(Battery_ControlFlag, 1)

        'IButton Control Flag
        IButton_ControlFlag = ""

        ReDim ByteRead(100)
        extern_dll.Initial_XML(ByteRead, 0, &H3A)

        IButton_ControlFlag = IButton_ControlFlag + GetString.GetString(ByteRead)
        j = 0

        Do

            IButton_ControlFlag = IButton_ControlFlag + GetString.GetString(ByteRead, j, j)
            j = j + 1

        Loop Until j > &H32
        ' IButton_ControlFlag is cut to its first character, like the battery flag.
        IButton_ControlFlag = Microsoft.VisualBasic.Left(IButton_ControlFlag, 1)

        'Get Voltage Labels

        dataStr = ""
        ReDim ByteRead(100)

        LNUM = 0

        ' Ten fields, field_id 451 to 460, fill str_label(0) to str_label(9). The array is then reused as
        ' scratch for the CPU and fan labels.
        Do
            field_id = 451 + LNUM
            extern_dll.Initial_XML(ByteRead, 0, field_id)
            i = 0
            Do

                ' Each character is appended before the zero test, so a label that ends on a zero
                ' byte keeps one NUL character. detemin_mechine cuts that character away.
                dataStr = dataStr + GetString.GetString(ByteRead, i, 1)
                If ByteRead(i) = 0 Then
                    Exit Do
                End If

                i = i + 1
                i = i + 1

            Loop Until i > 50

            ' dataStr is cleared after each field, so every str_label entry holds only its own
            ' field's text.
            str_label(LNUM) = dataStr
            dataStr = ""
            LNUM = LNUM + 1
        Loop Until LNUM > 9
        Vlab1.Text = str_label(0)
        Vlab2.Text = str_label(1)
        Vlab3.Text = str_label(2)
        Vlab4.Text = str_label(3)
        Vlab5.Text = str_label(4)
        Vlab6.Text = str_label(5)
        Vlab7.Text = str_label(6)
        Vlab8.Text = str_label(7)
        Vlab9.Text = str_label(8)

        LNUM = 0

        ' field_id 470 to 472 go to T_CPU1 to T_CPU3.
        Do
            field_id = 470 + LNUM
            extern_dll.Initial_XML(ByteRead, 0, field_id)
            i = 0
            Do

                dataStr = dataStr + GetString.GetString(ByteRead, i, 1)
                If ByteRead(i) = 0 Then
                    Exit Do
                End If

                i = i + 1
                i = i + 1

            Loop Until i > 50

            str_label(LNUM) = dataStr
            dataStr = ""
            LNUM = LNUM + 1
        Loop Until LNUM > 2
        T_CPU1.Text = str_label(0)
        T_CPU2.Text = str_label(1)
        T_CPU3.Text = str_label(2)
        LNUM = 0

        ' field_id 480 and 481 go to FAN1 and FAN2.
        Do
            field_id = 480 + LNUM
            extern_dll.Initial_XML(ByteRead, 0, field_id)
            i = 0
            Do

                dataStr = dataStr + GetString.GetString(ByteRead, i, 1)
                If ByteRead(i) = 0 Then
                    Exit Do
                End If

                i = i + 1
                i = i + 1

            Loop Until i > 50

            str_label(LNUM) = dataStr
            dataStr = ""
            LNUM = LNUM + 1
        Loop Until LNUM > 1
        FAN1.Text = str_label(0)
        FAN2.Text = str_label(1)

        ' This call must come after every label and flag above is filled, because it reads them to
        ' decide which pages to show.
        detemin_mechine()


        Count_SEC.Text = ""
        ' SEC_VALUE starts at 1 here, while Count_SEC is blank and the reset and stop buttons stay
        ' disabled until watchdog_start succeeds.
        SEC_VALUE = 1
        textDrawer1.Text = ""
        textDrawer2.Text = ""
        watchdog_reset.Enabled = False
        watchdog_stop.Enabled = False

    End Sub

    Private Sub XmlView_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmlView.SelectedIndexChanged
        ' SelectIndex is what BtnXML_Click uses to index ArrXMLFILE; it is -1 when nothing in the
        ' list is selected.
        SelectIndex = XmlView.SelectedIndex
        Console.Write(SelectIndex)
    End Sub

End Class
