Imports System.Diagnostics
Imports System.IO
Imports System.IO.Ports

''' <summary>
''' The serial devices, over the virtual ports of stubs/serial/vports.sh: the program opens
''' /dev/ttyUSB70 (iButton), 71 (RFID) or 72 (VFD); the test or the VFD stand-in holds the peer end.
''' </summary>
Public Class SerialTests
    Implements IDisposable

    ''' <summary>
    ''' Last peer end opened by Peer; Dispose closes it.
    ''' </summary>
    Private _peer As SerialPort
    Private _vfd As Process
    ''' <summary>
    ''' Form opened by OpenVfd, which Dispose uses to close a VFD port the test left open.
    ''' </summary>
    Private _form As NorvaVio.start

    ''' <summary>
    ''' Opens the test's end of virtual port 70, 71 or 72 at 9600 baud and discards whatever input
    ''' waits there. A test therefore sees only bytes sent after this call.
    ''' </summary>
    Private Function Peer(ByVal number As Integer) As SerialPort
        _peer = New SerialPort("/tmp/norvavio-peer" & number, 9600)
        _peer.Open()
        _peer.DiscardInBuffer()
        Return _peer
    End Function

    ''' <summary>Starts the VFD stand-in on port 72's peer, logging to vfd.log in the working folder.</summary>
    Private Sub StartVfd(ByVal model As String, ByVal id As String)
        Dim info As New ProcessStartInfo("mono", String.Format("""{0}"" /tmp/norvavio-peer72 ""{1}"" ""{2}""", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VfdStandIn.exe"), model, id))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.WorkingDirectory = Environment.CurrentDirectory
        _vfd = Process.Start(info)
        _vfd.StandardOutput.ReadLine()
    End Sub

    ''' <summary>What the stand-in logged after the open probe, once its last burst is in.</summary>
    Private Function VfdLog() As String
        Threading.Thread.Sleep(300)
        Return If(File.Exists("vfd.log"), File.ReadAllText("vfd.log").Replace(Environment.NewLine, " "), "")
    End Function

    Private Function OpenVfd(ByVal model As String, Optional ByVal device As Integer = 0) As NorvaVio.start
        Dim form = Ui.Open("PX-D100")
        Using program As New SerialPort("/dev/ttyUSB72")
            program.Open()
            program.DiscardInBuffer()
        End Using
        StartVfd(model, "FWV-4003-A01-21-202008")
        Ui.Reach(Of ComboBox)(form, "ComboBox_VFDDevice").SelectedIndex = device
        Ui.Reach(Of ComboBox)(form, "VFD_com_list").SelectedItem = "/dev/ttyUSB72"
        Ui.Click(form, "VFD_com_open")
        _form = form
        Return form
    End Function

    ''' <summary>Closes the VFD port that a test left open, so no receive thread outlives its test.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Pressed only while the close button is enabled, that is, while the test has left the
        ' port open.
        If _form IsNot Nothing AndAlso Ui.Find(Of Button)(_form, "VFD_com_close").Enabled Then Ui.Find(Of Button)(_form, "VFD_com_close").PerformClick()
        If _peer IsNot Nothing Then _peer.Close()
        If _vfd IsNot Nothing Then
            _vfd.Kill()
            _vfd.WaitForExit()
        End If
    End Sub

    <Fact>
    Public Sub IButtonShowsTheKeyData()
        Dim form = Ui.Open("PX-D100")
        Ui.Reach(Of ComboBox)(form, "CBBox_IBT_comlist").SelectedItem = "/dev/ttyUSB70"
        Ui.Click(form, "IBT_com_open")
        ' The 16 characters written at the peer must appear unchanged in IBT_data.
        Peer(70).Write("01A2B3C4D5E6F708")
        Assert.True(Ui.WaitFor(Function() Ui.Text(form, "IBT_data") = "01A2B3C4D5E6F708"))
        Ui.Click(form, "IBT_com_close")
        Assert.True(Ui.Find(Of Button)(form, "IBT_com_open").Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub RfidListsCardNumbers()
        Dim form = Ui.Open("PX-D100")
        Dim box = Ui.Find(Of TextBox)(form, "TextBox_RFID")
        Ui.Reach(Of ComboBox)(form, "listBox_com").SelectedItem = "/dev/ttyUSB71"
        Ui.Click(form, "Button_rfid_com_open")
        Assert.Equal("/dev/ttyUSB71 opened" & Environment.NewLine, box.Text)
        Ui.Click(form, "Button_clear_RFIDMsg")
        Peer(71).Write("0012-3456" & vbCrLf)
        ' "0012-3456" must show as 00123456, so the dash is dropped. The second card is appended
        ' after the first, and closing appends a closed line after both.
        Assert.True(Ui.WaitFor(Function() box.Text = "Card number: 00123456" & Environment.NewLine))
        _peer.Write("9876543210" & vbCrLf)
        Assert.True(Ui.WaitFor(Function() box.Text.EndsWith("Card number: 9876543210" & Environment.NewLine)))
        Ui.Click(form, "Button_rfid_com_close")
        Assert.EndsWith("/dev/ttyUSB71 closed" & Environment.NewLine, box.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub OpeningAPortThatIsGoneFails()
        ' A port that is listed at start and gone when it is opened, as an unplugged adapter.
        Process.Start("ln", "-sf /tmp/norvavio-gone /dev/ttyUSB79").WaitForExit()
        ' The link points at a file that does not exist. Finally removes it even when an assertion
        ' fails.
        Try
            Dim form = Ui.Open("PX-D100")
            Ui.Reach(Of ComboBox)(form, "CBBox_IBT_comlist").SelectedItem = "/dev/ttyUSB79"
            Ui.Click(form, "IBT_com_open")
            Ui.Reach(Of ComboBox)(form, "listBox_com").SelectedItem = "/dev/ttyUSB79"
            Ui.Click(form, "Button_rfid_com_open")
            Assert.Equal({"opened fail ...", "opened fail ..."}, Ui.Messages)
            ' iButton and RFID each report "opened fail ...". The VFD reports failure only in
            ' now_lab and leaves its open button enabled.
            Ui.Reach(Of ComboBox)(form, "VFD_com_list").SelectedItem = "/dev/ttyUSB79"
            Ui.Click(form, "VFD_com_open")
            Assert.Equal("Open Fail", Ui.Text(form, "now_lab"))
            Assert.True(Ui.Find(Of Button)(form, "VFD_com_open").Enabled)
            form.Close()
        Finally
            File.Delete("/dev/ttyUSB79")
        End Try
    End Sub

    <Fact>
    Public Sub VfdOpensWithTheFirmwareVersionAndCloses()
        Dim form = OpenVfd("P4000 MB-4003")
        Assert.Empty(Ui.Messages)
        Assert.Equal("Open Success", Ui.Text(form, "now_lab"))
        Assert.Contains("FWV-4003-A01-21-202008", Ui.Text(form, "ver_lab"))
        ' On open the program asks for the model line (1C 29 42) first and then the firmware ID
        ' (1C 29 41). The ID it receives must appear in ver_lab.
        Assert.StartsWith("1C 29 42 1C 29 41", VfdLog())
        Ui.Click(form, "VFD_com_close")
        Assert.Equal("Close", Ui.Text(form, "now_lab"))
        form.Close()
    End Sub

    <Fact>
    Public Sub VfdThatIsNoP4000IsRefused()
        Dim form = OpenVfd("M2000 MB-4003")
        Assert.Equal({"please check your device"}, Ui.Messages)
        Assert.Equal("Open Fail", Ui.Text(form, "now_lab"))
        form.Close()
    End Sub

    <Fact>
    Public Sub Lm930HasOnlyTheMessageAndCommandPages()
        Dim form = OpenVfd("P4000 MB-4003", 1)
        Dim pages = Ui.Find(Of TabControl)(form, "info_ctl")
        Assert.Equal({"msgpage", "sendpage"}, pages.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name).ToArray())
        Assert.Equal("Open Success", Ui.Text(form, "now_lab"))
        Assert.StartsWith("1F", VfdLog())
        Ui.Click(form, "VFD_com_close")
        Ui.Reach(Of ComboBox)(form, "ComboBox_VFDDevice").SelectedIndex = 0
        Assert.Equal({"cmdpage", "msgpage", "definepage", "sendpage", "isppage"}, pages.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name).ToArray())
        form.Close()
    End Sub

    <Fact>
    Public Sub VfdSettingsAreSentSavedAndLoaded()
        Dim form = OpenVfd("P4000 MB-4003")
        Dim international = Ui.Reach(Of ComboBox)(form, "international_box")
        Dim command = Ui.Reach(Of ComboBox)(form, "cmdbox")
        Dim baud = Ui.Reach(Of ComboBox)(form, "baudrate_box")
        international.SelectedIndex = 2
        command.SelectedIndex = 1
        baud.SelectedIndex = 1
        Ui.Click(form, "send_btn")
        Assert.Equal({"Finish"}, Ui.Messages)
        ' Indices 2, 1 and 1 are sent as 02 01 01 after 1C 1B, preceded by 1C 18 00 00.
        Assert.EndsWith("1C 18 00 00 1C 1B 02 01 01 ", VfdLog())
        Ui.OnDialog = Ui.ChooseFile(Path.GetFullPath("VFD.bin"))
        Ui.Click(form, "cmd_save")
        ' The saved file is seven bytes with the three indices at offsets 3, 5 and 6, and loading
        ' it restores them. A four-byte file makes the load fail with a second message starting
        ' "Error:  ".
        Assert.Equal(New Byte() {0, 0, 0, 2, 0, 1, 1}, File.ReadAllBytes("VFD.bin"))
        international.SelectedIndex = 0
        command.SelectedIndex = 0
        baud.SelectedIndex = 0
        Ui.OnDialog = Ui.ChooseFile(Path.GetFullPath("VFD.bin"))
        Ui.Click(form, "cmd_load")
        Assert.Equal({2, 1, 1}, {international.SelectedIndex, command.SelectedIndex, baud.SelectedIndex})
        File.WriteAllBytes("VFD.bin", New Byte() {0, 0, 0, 1})
        Ui.OnDialog = Ui.ChooseFile(Path.GetFullPath("VFD.bin"))
        Ui.Click(form, "cmd_load")
        Assert.Equal(2, Ui.Messages.Count)
        Assert.StartsWith("Error:  ", Ui.Messages(1))
        form.Close()
    End Sub

    <Fact>
    Public Sub VfdMessageLinesAreSentAndConverted()
        Dim form = OpenVfd("P4000 MB-4003")
        Dim upper = Ui.Reach(Of TextBox)(form, "upper_msg")
        upper.Text = "HELLO"
        Ui.Reach(Of TextBox)(form, "lower_msg").Text = "WORLD"
        Ui.Reach(Of CheckBox)(form, "show_chk").Checked = True
        Ui.Reach(Of CheckBox)(form, "scroll_chk").Checked = True
        Ui.Click(form, "msg_send")
        Dim zeros = String.Concat(Enumerable.Repeat(" 00", 15))
        ' Each line is sent as 20 bytes padded with 00: HELLO is 48 45 4C 4C 4F plus fifteen
        ' zeros, and WORLD the same. The two lines sit between 1C 1D 01 01 1C 1A and the closing
        ' 1C 2C 0C.
        Assert.EndsWith("1C 1D 01 01 1C 1A 48 45 4C 4C 4F" & zeros & " 57 4F 52 4C 44" & zeros & " 1C 2C 0C ", VfdLog())
        Ui.Reach(Of RadioButton)(form, "HEX_Chk").Checked = True
        ' The hex view has one box per character, with the lower line starting at box 21 (57 for
        ' W). Box 6, just past HELLO, shows 20, a space, not the 00 that was sent.
        Assert.Equal("48", Ui.Text(form, "w_text_H1"))
        Assert.Equal("20", Ui.Text(form, "w_text_H6"))
        Assert.Equal("57", Ui.Text(form, "w_text_H21"))
        Ui.Reach(Of TextBox)(form, "w_text_H1").Text = "4A"
        Ui.Reach(Of RadioButton)(form, "ASCII_Chk").Checked = True
        ' Changing box 1 to 4A and switching back to ASCII turns HELLO into JELLO, so edits made
        ' in the hex boxes carry back to the text.
        Assert.Equal("JELLO", upper.Text.Trim())
        upper.Text = New String("x"c, 21)
        Ui.Click(form, "msg_send")
        ' Twenty é characters are within the limit by count, yet they get the same refusal as 21
        ' x's. The length is therefore not judged by character count alone.
        upper.Text = New String(ChrW(&HE9), 20)
        Ui.Click(form, "msg_send")
        Assert.Equal({"upper line length is over", "upper line length is over"}, Ui.Messages)
        Ui.Click(form, "msg_default")
        Assert.Equal("  Dorvanex---System  ", upper.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub VfdUserCharacterIsDefinedAndSwitched()
        Dim form = OpenVfd("P4000 MB-4003")
        Ui.Reach(Of CheckBox)(form, "Line1_1").Checked = True
        Ui.Reach(Of CheckBox)(form, "Line1_5").Checked = True
        Ui.Reach(Of CheckBox)(form, "Line7_3").Checked = True
        Ui.Reach(Of TextBox)(form, "charid").Text = "41"
        Ui.Click(form, "char_send")
        Ui.Click(form, "Char_Set")
        Ui.Click(form, "Char_cancel")
        ' Each of the seven rows is one byte, with column n at bit 8 - n. Row 1 with columns 1 and
        ' 5 gives 80 + 08 = 88, and row 7 with column 3 gives 20. The id 41 appears twice after 1B
        ' 26 01. Char_Set then sends 1B 25 01 and cancel sends 1B 25 00.
        Assert.EndsWith("1B 26 01 41 41 88 00 00 00 00 00 20 1B 25 01 1B 25 00 ", VfdLog())
        Ui.Click(form, "LEDC")
        ' LEDC clears the whole grid.
        Assert.False(Ui.Find(Of CheckBox)(form, "Line1_1").Checked)
        form.Close()
    End Sub

    <Fact>
    Public Sub VfdCommandsAreSentInHexOrAscii()
        Dim form = OpenVfd("P4000 MB-4003", 1)
        Ui.Reach(Of RadioButton)(form, "M_Hex").Checked = True
        Dim hex = Ui.Reach(Of TextBox)(form, "CMD_EDIT")
        hex.Text = "1B4"
        Ui.Click(form, "CMD_Send")
        ' An odd number of hex digits is refused and nothing is sent. The log then ends with the
        ' open's 1F, the hex 1B 40, and ASCII AB as 41 42 followed by 0C.
        Assert.Equal({"Please input even the integer"}, Ui.Messages)
        hex.Text = "1B40"
        Ui.Click(form, "CMD_Send")
        Ui.Reach(Of RadioButton)(form, "M_Ascii").Checked = True
        Ui.Reach(Of TextBox)(form, "ascii_edit").Text = "AB"
        Ui.Click(form, "CMD_Send")
        Ui.Click(form, "CMD_Clear")
        Assert.EndsWith("1F 1B 40 41 42 0C ", VfdLog())
        Assert.Equal("", Ui.Text(form, "ascii_edit"))
        form.Close()
    End Sub

    ''' <summary>
    ''' Random is seeded with the size, so a given size yields the same bytes on every run. The full
    ''' path is returned because the program shows it in file_route.
    ''' </summary>
    Private Function Firmware(ByVal name As String, ByVal size As Integer) As String
        Dim data(size - 1) As Byte
        Call New Random(size).NextBytes(data)
        File.WriteAllBytes(name, data)
        Return Path.GetFullPath(name)
    End Function

    <Fact>
    Public Sub VfdFirmwareIsWrittenToTheDisplay()
        Dim form = OpenVfd("P4000 MB-4003")
        Dim file = Firmware("FWV-4003-A02-21-202101.bin", 1000)
        Ui.OnDialog = Ui.ChooseFile(file)
        Ui.Click(form, "load_btn")
        Assert.Equal(file, Ui.Text(form, "file_route"))
        Ui.Click(form, "up_btn")
        Assert.Equal({"Update Finish"}, Ui.Messages)
        Assert.Equal(100, Ui.Find(Of ProgressBar)(form, "percent_bar").Value)
        Assert.True(Ui.WaitFor(Function() IO.File.Exists("vfd-firmware.bin")))
        Assert.Equal(IO.File.ReadAllBytes(file), IO.File.ReadAllBytes("vfd-firmware.bin"))
        Assert.Contains("1C 20 0C", VfdLog())
        form.Close()
    End Sub

    <Fact>
    Public Sub VfdFirmwareFileIsChecked()
        Dim form = OpenVfd("P4000 MB-4003")
        Ui.OnDialog = Ui.ChooseFile(Firmware("FWV-4004-A02-21-202101.bin", 1000))
        Ui.Click(form, "load_btn")
        Ui.OnDialog = Ui.ChooseFile(Firmware("FWV-4003-A03-21-202102.bin", 65025))
        Ui.Click(form, "load_btn")
        Ui.OnDialog = Ui.ChooseFile(Firmware("FWV-4003.bin", 1000))
        Ui.Click(form, "load_btn")
        ' The file name decides compatibility: FWV-4004 and a name without version parts are both
        ' refused, and a matching name with 65025 bytes is refused as too large. None of them is
        ' kept, so the path stays empty and update stays disabled.
        Assert.Equal({"Device and Firmware incompatible", "File Over Range", "Device and Firmware incompatible"}, Ui.Messages)
        Assert.Equal("", Ui.Text(form, "file_route"))
        Assert.False(Ui.Find(Of Button)(form, "up_btn").Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub MsrClearEmptiesTheSwipeBox()
        Dim form = Ui.Open("PX-D100")
        Dim block = Ui.Reach(Of TextBox)(form, "MSRTestBlock")
        block.Text = "%B4111111111111111^CARD/TEST^2912101?" & vbCrLf
        ' Clear must empty a box that holds a full swipe line with its CR LF.
        Ui.Click(form, "ButtonMSRclear")
        Assert.Equal("", block.Text)
        form.Close()
    End Sub
End Class
