' Drives a serial-connected display from the form: it opens and probes a port, pushes display
' settings and two-line messages, and saves or loads those settings as a small binary file.
' Opening creates com_VFD, sets receviving, starts DoReceive_VFD on a background thread, and then
' judges success from check_ack and the bytes in check_data. close_port reverses this: it clears
' receviving, closes the port and joins that thread. Every send routine writes raw bytes to
' com_VFD, so each needs a successful open first. Device index 0 and index 1 use different byte
' framing throughout.
Imports System.IO
Imports System.IO.Ports
Imports System.Threading
Imports System.Text
Partial Public Class start
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigned only when a port opens. close_port joins it, so closing is only valid after a
    ''' successful open has started it.
    ''' </summary>
    Dim thread_VFD As Thread

    Private Sub VFD_com_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VFD_com_open.Click
        ' Six-byte probe for device 0. Device 1 reuses this buffer with the first byte replaced
        ' and sends only that one byte.
        Dim read_cmd(5) As Byte
        read_cmd(0) = &H1C
        read_cmd(1) = &H29
        read_cmd(2) = &H42
        read_cmd(3) = &H1C
        read_cmd(4) = &H29
        read_cmd(5) = &H41
        Dim tempbuffer1() As Byte
        Dim tempbuffer2() As Byte
        Dim out_str As String
        Dim temp_str As String
        VFD_baud = Convert.ToInt32(VFD_Rate_Set.SelectedItem.ToString)
        ' The port runs at 8 data bits, no parity and one stop bit, at the baud read just above.
        ' com_VFD_name is the name last picked in VFD_com_list.
        com_VFD = New SerialPort(com_VFD_name, VFD_baud, Parity.None, 8, StopBits.One)
        Try
            com_VFD.Open()
            ' The handshake is set after Open, on the already-open port.
            If chk_rts.Checked = True Then
                com_VFD.Handshake = Handshake.RequestToSend
            Else
                com_VFD.Handshake = Handshake.None
            End If
            com_VFD.ReadTimeout = 200
            com_VFD.WriteTimeout = 5000
            Delay(100)

            ' receviving must be True before the thread starts. check_type 1 and check_ptr 0 put
            ' the shared reply state into probe mode before the probe is written.
            If com_VFD.IsOpen = True Then
                VFD_com_open.Enabled = False
                receviving = True
                thread_VFD = New Thread(AddressOf DoReceive_VFD)
                thread_VFD.IsBackground = True
                thread_VFD.Start()
                check_type = 1
                check_ptr = 0
            End If
        Catch ex As Exception
            ' Any exception from Open or the settings after it lands here, and every control is
            ' left as it was.
            now_lab.Text = "Open Fail"
            Return
        End Try


        If check_type = 1 Then  'for readable
            Try
                If ComboBox_VFDDevice.SelectedIndex = 0 Then
                    com_VFD.Write(read_cmd, 0, 6)
                ElseIf ComboBox_VFDDevice.SelectedIndex = 1 Then
                    read_cmd(0) = &H1F

                    com_VFD.Write(read_cmd, 0, 1)
                End If


            Catch
                ' A failed probe write undoes the open fully: it resets the shared state, clears
                ' receviving, closes the port and re-enables Open.
                MessageBox.Show("please check your hardware ")
                check_ptr = 0
                VFD_buffer = 0
                check_type = 0


                receviving = False
                open_success = 0
                com_VFD.Close()
                now_lab.Text = "Open Fail"
                VFD_com_open.Enabled = True
                Return
            End Try
            Delay(50)


            ' A first check_ack result of 0 accepts the port at once, without checking the reply
            ' text. Languagebox stays disabled on this path. For device 1, the three pages it
            ' lacks are removed again.
            If check_ack(10) = 0 Then
                check_ptr = 0
                VFD_buffer = 0
                check_type = 0
                VFD_com_close.Enabled = True
                VFD_com_open.Enabled = False
                Languagebox.Enabled = False
                init_Btn()
                ComboBox_VFDDevice.Enabled = False
                VFD_com_list.Enabled = False
                VFD_Rate_Set.Enabled = False
                CMD_Clear.Enabled = True

                If ComboBox_VFDDevice.SelectedIndex = 1 Then
                    info_ctl.TabPages.Remove(cmdpage)
                    info_ctl.TabPages.Remove(isppage)
                    info_ctl.TabPages.Remove(definepage)
                End If

                Array.Clear(check_data, 0, 64)
                now_lab.Text = "Open Success"
                open_success = 1

                Return
            Else
                VFD_buffer = 0
            End If

            ' Otherwise check_ack(10) runs a second time. Here a result of 0 means failure: the
            ' port is closed and Open is offered again.
            If check_ack(10) = 0 Then
                check_ptr = 0
                VFD_buffer = 0
                check_type = 0
                receviving = False
                open_success = 0
                com_VFD.Close()
                Array.Clear(check_data, 0, 64)
                now_lab.Text = "Open Fail"
                MessageBox.Show("please check your hardware")
                VFD_com_open.Enabled = True

            Else
                VFD_buffer = 0
                tempbuffer1 = New Byte(5) {}
                out_str = String.Empty
                ' The first five reply bytes are decoded with the system default code page. The
                ' device is accepted only if they equal "P4000".
                Array.Copy(check_data, 0, tempbuffer1, 0, 5)
                out_str = System.Text.Encoding.Default.GetString(tempbuffer1)

                If String.Compare(out_str, "P4000") = 0 Then
                    If ComboBox_VFDDevice.SelectedIndex = 0 Then
                        tempbuffer2 = New Byte(22) {}
                        temp_str = String.Empty
                        ' For device 0, 22 bytes starting at offset 14 (&HE) are appended to
                        ' ver_lab as version text. close_port later resets ver_lab to
                        ' fw_ver_title.
                        Array.Copy(check_data, &HE, tempbuffer2, 0, 22)
                        temp_str = System.Text.Encoding.Default.GetString(tempbuffer2)
                        ver_lab.Text += temp_str
                    End If

                    Languagebox.Enabled = True
                    VFD_com_open.Enabled = False
                    VFD_com_close.Enabled = True
                    ComboBox_VFDDevice.Enabled = False
                    VFD_com_list.Enabled = False
                    VFD_Rate_Set.Enabled = False
                    open_success = 1
                    init_Btn()

                    show_chk.Enabled = True
                    scroll_chk.Enabled = True

                    now_lab.Text = "Open Success"
                    open_success = 1

                Else

                    check_type = 0
                    now_lab.Text = "Open Fail"
                    receviving = False
                    check_ptr = 0
                    com_VFD.Close()
                    open_success = 0
                    MessageBox.Show("please check your device")
                    Array.Clear(check_data, 0, 64)
                    VFD_com_open.Enabled = True
                    VFD_com_close.Enabled = False
                End If
                ' Both outcomes put check_ptr and check_type back to 0, so probe mode ends whether
                ' or not the device was accepted.
                check_ptr = 0
                check_type = 0
            End If
        End If
    End Sub


    ''' <summary>
    ''' Stores the port name for the next open and enables Open once a port is chosen.
    ''' </summary>
    Private Sub VFD_com_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VFD_com_list.SelectedIndexChanged
        com_VFD_name = VFD_com_list.SelectedItem.ToString
        VFD_com_open.Enabled = True
    End Sub

    ''' <summary>
    ''' The LM930 (index 1) has no settings, user character or firmware pages; the MB-4003 has all five.
    ''' </summary>
    Private Sub ComboBox_VFDDevice_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_VFDDevice.SelectedIndexChanged
        ' The page list is cleared first so the chosen set never piles up on top of an earlier
        ' one.
        info_ctl.TabPages.Clear()
        If ComboBox_VFDDevice.SelectedIndex = 1 Then
            info_ctl.TabPages.AddRange(New TabPage() {msgpage, sendpage})
        Else
            info_ctl.TabPages.AddRange(New TabPage() {cmdpage, msgpage, definepage, sendpage, isppage})
        End If
    End Sub

    Private Sub VFD_Rate_Set_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VFD_Rate_Set.SelectedIndexChanged
        ' VFD_Rate_Set is read again at open, so this value matters only until the next open.
        VFD_baud = Convert.ToInt32(VFD_Rate_Set.SelectedItem.ToString)

    End Sub


    ''' <summary>
    ''' Returns every settings box to index 0 and disables the send controls before closing, so the
    ''' next open starts from defaults. receviving is cleared first. Join then waits on the UI
    ''' thread until DoReceive_VFD returns.
    ''' </summary>
    Public Sub close_port()
        Dim c As System.Windows.Forms.Control

        receviving = False
        open_success = 0
        now_lab.Text = "Close"
        Languagebox.SelectedIndex = 0
        cmdbox.SelectedIndex = 0
        international_box.SelectedIndex = 0
        baudrate_box.SelectedIndex = 0
        send_btn.Enabled = False
        cmd_save.Enabled = False
        cmd_load.Enabled = False
        msg_send.Enabled = False
        CMD_EDIT.Text = String.Empty
        CMD_Send.Enabled = False
        char_send.Enabled = False
        up_btn.Enabled = False
        Char_Set.Enabled = False
        Char_cancel.Enabled = False
        ver_lab.Text = fw_ver_title

        com_VFD.Close()
        VFD_com_open.Enabled = True
        chk_rts.Checked = False
        Languagebox.Enabled = False
        file_route.Text = String.Empty
        Array.Clear(check_data, 0, 64)

        For Each c In LEDP.Controls
        Next

        load_btn.Enabled = False
        VFD_com_close.Enabled = False
        check_ptr = 0
        check_type = 0
        thread_VFD.Join()
        Delay(200)

    End Sub
    Private Sub VFD_com_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VFD_com_close.Click
        ' Also unlocks the device, port and baud pickers that a successful open disabled.
        close_port()
        ComboBox_VFDDevice.Enabled = True
        VFD_com_list.Enabled = True
        VFD_Rate_Set.Enabled = True
        show_chk.Enabled = False
        scroll_chk.Enabled = False
    End Sub

    Private Sub VFD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VFD.Click

    End Sub
    Private Sub send_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles send_btn.Click

        Dim tempbuffer() As Byte
        Dim temp_font As Byte
        Dim temp_rate As Byte
        Dim temp_type As Byte = 0
        temp_rate = 0
        temp_font = 0
        send_btn.Enabled = False
        ' The three box indexes go out as raw bytes. Each box needs a selection, because CByte of
        ' -1 throws OverflowException.
        temp_font = CByte(international_box.SelectedIndex)
        temp_type = CByte(cmdbox.SelectedIndex)
        temp_rate = CByte(baudrate_box.SelectedIndex)
        '1c 18 lan n 1c 1b font type
        If Languagebox.Enabled = True Then
            Dim temp As Byte
            temp = CByte(Languagebox.SelectedIndex)
            Dim Code(4) As Byte
            ' Index 0 sends 0 and 0; any other index n sends 1 and n-1. For example, index 3 is
            ' sent as 1, 2.
            If temp = 0 Then
                Code(0) = &H1C
                Code(1) = &H18
                Code(2) = 0
                Code(3) = 0
            Else
                Code(0) = &H1C
                Code(1) = &H18
                Code(2) = 1
                Code(3) = CByte(temp - 1)
            End If
            ' Only the first four of Code's five bytes are written.
            com_VFD.Write(Code, 0, 4)
            Delay(3000)
        End If


        tempbuffer = New Byte(4) {}
        tempbuffer(0) = &H1C
        tempbuffer(1) = &H1B
        tempbuffer(2) = temp_font
        tempbuffer(3) = temp_type
        tempbuffer(4) = temp_rate

        ' Five bytes are sent in the order font, type, rate, after the two-byte prefix.
        com_VFD.Write(tempbuffer, 0, 5)


        now_lab.Text = "Setting"
        ' Refresh repaints the form so "Setting" shows before the wait begins.
        Me.Refresh()
        Delay(4000)
        now_lab.Text = "Finish"
        MessageBox.Show("Finish")
        send_btn.Enabled = True
    End Sub
    Public Sub Get_Index_Message()
        ' Each box needs a selection, because CByte of -1 throws OverflowException.
        pFont = CByte(international_box.SelectedIndex)
        pType = CByte(cmdbox.SelectedIndex)
        pRate = CByte(baudrate_box.SelectedIndex)
        pcodepage = CByte(Languagebox.SelectedIndex)
    End Sub

    Private Sub cmd_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_save.Click
        Dim save_file As New SaveFileDialog
        Dim file_exist As Boolean
        save_file.FileName = "VFD.bin"
        file_exist = False

        Get_Index_Message() 'readindex
        save_file.Filter = "File (*.bin)|*.bin|All File (*.*)|*.*"

        If save_file.ShowDialog = Windows.Forms.DialogResult.OK Then
            file_exist = IO.File.Exists(save_file.FileName)
            If file_exist = False Then
                ' The file layout is 7 bytes: three zeros, then font, code page, type and rate.
                ' New files are made with CreateNew.
                Dim savefile_stream As New FileStream(save_file.FileName, FileMode.CreateNew)
                Dim save_writer As New BinaryWriter(savefile_stream)
                Dim l_data(6) As Byte
                l_data(0) = &H0
                l_data(1) = &H0
                l_data(2) = &H0
                l_data(3) = pFont
                l_data(4) = pcodepage
                l_data(5) = pType
                l_data(6) = pRate

                save_writer.Write(l_data, 0, 7)
                save_writer.Close()
            Else
                ' FileMode.Open without truncation overwrites only the first 7 bytes. A longer
                ' existing file keeps its tail.
                Dim savefile_stream As New FileStream(save_file.FileName, FileMode.Open, FileAccess.Write)
                Dim save_writer As New BinaryWriter(savefile_stream)
                Dim l_data(6) As Byte
                l_data(0) = &H0
                l_data(1) = &H0
                l_data(2) = &H0
                l_data(3) = pFont
                l_data(4) = pcodepage
                l_data(5) = pType
                l_data(6) = pRate
                save_writer.Write(l_data, 0, 7)
                save_writer.Close()
                savefile_stream.Close()

            End If

        End If

    End Sub

    Private Sub cmd_load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_load.Click
        Dim load_file As New OpenFileDialog
        load_file.FileName = "VFD.bin"
        load_file.Filter = "File (*.bin)|*.bin|All File (*.*)|*.*"

        If load_file.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim loadfile_stream As New FileStream(load_file.FileName, FileMode.Open, FileAccess.Read)
            Dim load_reader As New BinaryReader(loadfile_stream)
            Dim temp As Byte = 0

            ' Skips the three leading zero bytes. A file under 7 bytes makes ReadByte throw
            ' EndOfStreamException, and a stored value past a box's item count makes SelectedIndex
            ' throw. The error is shown, and the file is closed either way.
            Try
                ' Values are read in the same order the save writes them: font, code page, type,
                ' rate.
                loadfile_stream.Seek(3, SeekOrigin.Begin)
                temp = load_reader.ReadByte
                international_box.SelectedIndex = temp
                temp = load_reader.ReadByte
                Languagebox.SelectedIndex = temp
                temp = load_reader.ReadByte
                cmdbox.SelectedIndex = temp
                temp = load_reader.ReadByte
                baudrate_box.SelectedIndex = temp

            Catch ex As Exception
                MessageBox.Show("Error:  " & ex.Message)
            Finally
                load_reader.Close()
                loadfile_stream.Close()
            End Try
        End If
    End Sub

    Private Function UnicodeStringToBytes(ByVal str As String) As Byte()
        ' Encoding.Unicode is UTF-16 little-endian, so each character up to U+FFFF becomes two
        ' bytes.
        Return System.Text.Encoding.Unicode.GetBytes(str)
    End Function

    Public Function HexStringToByteArray(ByVal hex As String) As Byte()
        ' Spaces are removed first, so "1C 1A" gives {&H1C, &H1A}.
        hex = hex.Replace(" ", "")

        ' Length is half the digit count; i is always even, so i \ 2 is an exact index.
        Dim bytes((hex.Length / 2) - 1) As Byte
        Dim i As Integer = 0
        Do While (i <= (hex.Length - 1))
            bytes(i \ 2) = Convert.ToByte(hex.Substring(i, 2), 16)
            i = (i + 2)
        Loop
        Return bytes
    End Function

    Public Function HexStringToByte(ByVal hex As String) As Byte
        hex = hex.Replace(" ", "")
        ' Parses one byte, so "FF" gives 255. A value above FF throws OverflowException.
        Return Convert.ToByte(hex, 16)
    End Function

    Public Function ASCII_To_Hex(ByVal ascii As String) As String
        Dim sb As New StringBuilder()
        ' Each UTF-8 byte becomes two lowercase hex digits. For example, "A" gives "41" and "é"
        ' gives "c3a9".
        Dim byStr() As Byte = System.Text.Encoding.UTF8.GetBytes(ascii)

        For Each b As Byte In byStr
            sb.Append(String.Format("{0:x2}", b))
        Next

        Return sb.ToString()
    End Function

    Function HEX2ASCII(ByVal hex As String) As String
        Dim ASCIIFunction As String = String.Empty
        Dim Index As Integer
        ' Each two-digit pair becomes one character code, so "4142" gives "AB". An odd length
        ' makes Substring throw on the last pair.
        For Index = 0 To hex.Length - 1 Step 2

            Dim StringChar As String = hex.Substring(Index, 2)
            Dim dec As Integer = Convert.ToInt32(StringChar, 16)

            Dim c As Char = ChrW(dec)
            ASCIIFunction += c.ToString()

        Next
        Return ASCIIFunction
    End Function
    Private Sub msg_send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msg_send.Click
        Dim tempbinary() As Byte
        Dim tempbinary_2() As Byte
        Dim line1_ch() As Byte
        Dim line2_ch() As Byte
        Dim temp_hexconvert As String
        Dim hex_text As String
        Dim tempbuffer_hex() As Byte
        Dim tempbuffer_hex2() As Byte
        Dim tempSR_ascii() As Byte
        msg_send.Enabled = False

        ' Five-byte buffer. Device 0 sends the first four: two prefix bytes, the show flag and the
        ' scroll flag.
        tempbinary = New Byte(4) {}
        If ComboBox_VFDDevice.SelectedIndex = 0 Then
            tempbinary(0) = &H1C
            tempbinary(1) = &H1D

            If show_chk.Checked = True Then
                tempbinary(2) = 1
            Else
                tempbinary(2) = 0
            End If

            ' Scrolling is sent as on only when showing is also on.
            If scroll_chk.Checked = True And show_chk.Checked = True Then
                tempbinary(3) = 1
            Else
                tempbinary(3) = 0
            End If
            com_VFD.Write(tempbinary, 0, 4)
        Else
            tempbinary(0) = &H1F
            com_VFD.Write(tempbinary, 0, 1)
        End If
        If ASCII_Chk.Checked = True Then
            ' 2 line
            If System.Text.Encoding.Default.GetByteCount(upper_msg.Text) > 20 Then
                MessageBox.Show("upper line length is over")
                msg_send.Enabled = True
                Return
            End If

            If System.Text.Encoding.Default.GetByteCount(lower_msg.Text) > 20 Then
                MessageBox.Show("lower line length is over")
                msg_send.Enabled = True
                Return
            End If
            tempSR_ascii = System.Text.Encoding.Default.GetBytes((upper_msg.Text))
            tempbinary_2 = System.Text.Encoding.Default.GetBytes((lower_msg.Text))

            tempbinary = New Byte(2) {}
            ' The buffers are zero-filled and exactly 20 bytes are written. So "HELLO" goes out as
            ' 5 text bytes followed by 15 zero bytes.
            line1_ch = New Byte(30) {}
            line2_ch = New Byte(30) {}
            tempbinary(0) = &H1C
            tempbinary(1) = &H1A
            Array.Copy(tempSR_ascii, 0, line1_ch, 0, tempSR_ascii.Length)
            Array.Copy(tempbinary_2, 0, line2_ch, 0, tempbinary_2.Length)

            ' Device 1 gets the two lines without this two-byte prefix. Its single header byte was
            ' already sent above.
            If ComboBox_VFDDevice.SelectedIndex = 0 Then
                com_VFD.Write(tempbinary, 0, 2)
            End If
            com_VFD.Write(line1_ch, 0, 20)
            com_VFD.Write(line2_ch, 0, 20)

        End If
        ' If both ASCII and HEX are checked, both blocks run, the text lines first.
        If HEX_Chk.Checked = True Then
            temp_hexconvert = "1C1A"
            hex_text = String.Empty
            If ComboBox_VFDDevice.SelectedIndex = 0 Then
                hex_text = temp_hexconvert
                ' "1C1A" adds 2 bytes. With two hex digits in each of the 40 boxes the buffer is
                ' 42 bytes. Write throws ArgumentException if the boxes yield fewer bytes.
                hex_text = hex_text + w_text_H1.Text + w_text_H2.Text + w_text_H3.Text + w_text_H4.Text + w_text_H5.Text + w_text_H6.Text + w_text_H7.Text + w_text_H8.Text + w_text_H9.Text + w_text_H10.Text + w_text_H11.Text + w_text_H12.Text + w_text_H13.Text + w_text_H14.Text + w_text_H15.Text + w_text_H16.Text + w_text_H17.Text + w_text_H18.Text + w_text_H19.Text + w_text_H20.Text + w_text_H21.Text + w_text_H22.Text + w_text_H23.Text + w_text_H24.Text + w_text_H25.Text + w_text_H26.Text + w_text_H27.Text + w_text_H28.Text + w_text_H29.Text + w_text_H30.Text + w_text_H31.Text + w_text_H32.Text + w_text_H33.Text + w_text_H34.Text + w_text_H35.Text + w_text_H36.Text + w_text_H37.Text + w_text_H38.Text + w_text_H39.Text + w_text_H40.Text
                tempbuffer_hex = HexStringToByteArray(hex_text)
                com_VFD.Write(tempbuffer_hex, 0, 42)
            ElseIf ComboBox_VFDDevice.SelectedIndex = 1 Then
                hex_text = hex_text + w_text_H1.Text + w_text_H2.Text + w_text_H3.Text + w_text_H4.Text + w_text_H5.Text + w_text_H6.Text + w_text_H7.Text + w_text_H8.Text + w_text_H9.Text + w_text_H10.Text + w_text_H11.Text + w_text_H12.Text + w_text_H13.Text + w_text_H14.Text + w_text_H15.Text + w_text_H16.Text + w_text_H17.Text + w_text_H18.Text + w_text_H19.Text + w_text_H20.Text + w_text_H21.Text + w_text_H22.Text + w_text_H23.Text + w_text_H24.Text + w_text_H25.Text + w_text_H26.Text + w_text_H27.Text + w_text_H28.Text + w_text_H29.Text + w_text_H30.Text + w_text_H31.Text + w_text_H32.Text + w_text_H33.Text + w_text_H34.Text + w_text_H35.Text + w_text_H36.Text + w_text_H37.Text + w_text_H38.Text + w_text_H39.Text + w_text_H40.Text
                tempbuffer_hex2 = HexStringToByteArray(hex_text)
                ' There is no prefix here, so 40 boxes of two digits each fill exactly 40 bytes.
                com_VFD.Write(tempbuffer_hex2, 0, 40)
            End If

        End If
        Delay(1500)
        ' Only device 0 gets this trailing 3-byte command, and only after the wait. The buffer
        ' holds four bytes, of which three are written.
        If ComboBox_VFDDevice.SelectedIndex = 0 Then
            Dim color_data() As Byte
            color_data = New Byte(3) {}
            color_data(0) = &H1C
            color_data(1) = &H2C
            color_data(2) = &HC

            com_VFD.Write(color_data, 0, 3)
        End If
        msg_send.Enabled = True
    End Sub

End Class
