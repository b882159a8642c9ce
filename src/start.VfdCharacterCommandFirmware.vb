' Drives a character display over the serial port com_VFD and updates its firmware. The 40 hex
' boxes and the two 20-character text lines are converted into each other. A 7-by-5 grid of
' checkboxes becomes seven bytes in Led_tmp, which Get_Led_Set must fill before char_send_Click
' sends a user character. Free commands are sent in ASCII or hex. For firmware, load_btn_Click
' queries the device ID into check_data, checks the chosen file against it and sets dev_name and
' file_route. Only after that can up_btn_Click enter ISP mode, erase the flash, send 64-byte
' checksummed blocks and reset the display.
Imports System.Text
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.Threading
Imports DPCtlUruNet
Imports DPUruNet

Partial Public Class start
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the 40 hex boxes into text: each box's value passes through HexStringToByte and ChrW,
    ''' and an empty box becomes a space. Boxes 1 to 20 are appended to upper_msg and boxes 21 to 40
    ''' to lower_msg, so existing text is kept in front. For example, a box holding "41" gives 'A'.
    ''' </summary>
    Private Sub ASCII_Chk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ASCII_Chk.CheckedChanged
        ' Declared with upper bound 40, so it has 41 elements; only indexes 0 to 39 are filled and
        ' read.
        Dim line(40) As Char ' 放16進制文字
        Dim i As Integer
        If ASCII_Chk.Checked Then
            If w_text_H1.Text <> "" Then
                line(0) = ChrW(HexStringToByte((w_text_H1.Text)))
            Else
                line(0) = " "
            End If

            If w_text_H2.Text <> "" Then
                line(1) = ChrW(HexStringToByte((w_text_H2.Text)))
            Else
                line(1) = " "
            End If

            If w_text_H3.Text <> "" Then
                line(2) = ChrW(HexStringToByte((w_text_H3.Text)))
            Else
                line(2) = " "
            End If
            If w_text_H4.Text <> "" Then
                line(3) = ChrW(HexStringToByte((w_text_H4.Text)))
            Else
                line(3) = " "
            End If
            If w_text_H5.Text <> "" Then
                line(4) = ChrW(HexStringToByte((w_text_H5.Text)))
            Else
                line(4) = " "
            End If
            If w_text_H6.Text <> "" Then
                line(5) = ChrW(HexStringToByte((w_text_H6.Text)))
            Else
                line(5) = " "
            End If
            If w_text_H7.Text <> "" Then
                line(6) = ChrW(HexStringToByte((w_text_H7.Text)))
            Else
                line(6) = " "
            End If
            If w_text_H8.Text <> "" Then
                line(7) = ChrW(HexStringToByte((w_text_H8.Text)))
            Else
                line(7) = " "
            End If
            If w_text_H9.Text <> "" Then
                line(8) = ChrW(HexStringToByte((w_text_H9.Text)))
            Else
                line(8) = " "
            End If
            If w_text_H10.Text <> "" Then
                line(9) = ChrW(HexStringToByte((w_text_H10.Text)))
            Else
                line(9) = " "
            End If
            If w_text_H11.Text <> "" Then
                line(10) = ChrW(HexStringToByte((w_text_H11.Text)))
            Else
                line(10) = " "
            End If
            If w_text_H12.Text <> "" Then
                line(11) = ChrW(HexStringToByte((w_text_H12.Text)))
            Else
                line(11) = " "
            End If
            If w_text_H13.Text <> "" Then
                line(12) = ChrW(HexStringToByte((w_text_H13.Text)))
            Else
                line(12) = " "
            End If
            If w_text_H14.Text <> "" Then
                line(13) = ChrW(HexStringToByte((w_text_H14.Text)))
            Else
                line(13) = " "
            End If
            If w_text_H15.Text <> "" Then
                line(14) = ChrW(HexStringToByte((w_text_H15.Text)))
            Else
                line(14) = " "
            End If
            If w_text_H16.Text <> "" Then
                line(15) = ChrW(HexStringToByte((w_text_H16.Text)))
            Else
                line(15) = " "
            End If
            If w_text_H17.Text <> "" Then
                line(16) = ChrW(HexStringToByte((w_text_H17.Text)))
            Else
                line(16) = " "
            End If
            If w_text_H18.Text <> "" Then
                line(17) = ChrW(HexStringToByte((w_text_H18.Text)))
            Else
                line(17) = " "
            End If
            If w_text_H19.Text <> "" Then
                line(18) = ChrW(HexStringToByte((w_text_H19.Text)))
            Else
                line(18) = " "
            End If
            If w_text_H20.Text <> "" Then
                line(19) = ChrW(HexStringToByte((w_text_H20.Text)))
            Else
                line(19) = " "
            End If
            If w_text_H21.Text <> "" Then
                line(20) = ChrW(HexStringToByte((w_text_H21.Text)))
            Else
                line(20) = " "
            End If
            If w_text_H22.Text <> "" Then
                line(21) = ChrW(HexStringToByte((w_text_H22.Text)))
            Else
                line(21) = " "
            End If
            If w_text_H23.Text <> "" Then
                line(22) = ChrW(HexStringToByte((w_text_H23.Text)))
            Else
                line(22) = " "
            End If
            If w_text_H24.Text <> "" Then
                line(23) = ChrW(HexStringToByte((w_text_H24.Text)))
            Else
                line(23) = " "
            End If

            If w_text_H25.Text <> "" Then
                line(24) = ChrW(HexStringToByte((w_text_H25.Text)))
            Else
                line(24) = " "
            End If
            If w_text_H26.Text <> "" Then
                line(25) = ChrW(HexStringToByte((w_text_H26.Text)))
            Else
                line(25) = " "
            End If
            If w_text_H27.Text <> "" Then
                line(26) = ChrW(HexStringToByte((w_text_H27.Text)))
            Else
                line(26) = " "
            End If
            If w_text_H28.Text <> "" Then
                line(27) = ChrW(HexStringToByte((w_text_H28.Text)))
            Else
                line(27) = " "
            End If

            If w_text_H29.Text <> "" Then
                line(28) = ChrW(HexStringToByte((w_text_H29.Text)))
            Else
                line(28) = " "
            End If

            If w_text_H30.Text <> "" Then
                line(29) = ChrW(HexStringToByte((w_text_H30.Text)))
            Else
                line(29) = " "
            End If

            If w_text_H31.Text <> "" Then
                line(30) = ChrW(HexStringToByte((w_text_H31.Text)))
            Else
                line(30) = " "
            End If

            If w_text_H32.Text <> "" Then
                line(31) = ChrW(HexStringToByte((w_text_H32.Text)))
            Else
                line(31) = " "
            End If
            If w_text_H33.Text <> "" Then
                line(32) = ChrW(HexStringToByte((w_text_H33.Text)))
            Else
                line(32) = " "
            End If

            If w_text_H34.Text <> "" Then
                line(33) = ChrW(HexStringToByte((w_text_H34.Text)))
            Else
                line(33) = " "
            End If
            If w_text_H35.Text <> "" Then
                line(34) = ChrW(HexStringToByte((w_text_H35.Text)))
            Else
                line(34) = " "
            End If

            If w_text_H36.Text <> "" Then
                line(35) = ChrW(HexStringToByte((w_text_H36.Text)))
            Else
                line(35) = " "
            End If

            If w_text_H37.Text <> "" Then
                line(36) = ChrW(HexStringToByte((w_text_H37.Text)))
            Else
                line(36) = " "
            End If
            If w_text_H38.Text <> "" Then
                line(37) = ChrW(HexStringToByte((w_text_H38.Text)))
            Else
                line(37) = " "
            End If
            If w_text_H39.Text <> "" Then
                line(38) = ChrW(HexStringToByte((w_text_H39.Text)))
            Else
                line(38) = " "
            End If
            If w_text_H40.Text <> "" Then
                line(39) = ChrW(HexStringToByte((w_text_H40.Text)))
            Else
                line(39) = " "
            End If

            ' Any character code of 128 or more is appended as "?" instead of the character
            ' itself; all others are appended as they are.
            For i = 0 To 19
                If (Convert.ToByte(line(i)) >= 128) Then
                    upper_msg.Text &= "?" '[電腦_在VFD只會顯示？
                Else
                    upper_msg.Text &= line(i).ToString()
                End If
            Next

            For i = 0 To 19
                If (Convert.ToByte(line(i + 20)) >= 128) Then
                    lower_msg.Text &= "?" '[電腦_在VFD只會顯示？
                Else
                    lower_msg.Text &= line(i + 20).ToString()
                End If
            Next

            ' After the conversion each box is set to a single space, not emptied, so on the next
            ' conversion it no longer takes the empty-box branch.
            w_text_H1.Text = " "
            w_text_H2.Text = " "

            w_text_H3.Text = " "

            w_text_H4.Text = " "

            w_text_H5.Text = " "

            w_text_H6.Text = " "

            w_text_H7.Text = " "

            w_text_H8.Text = " "

            w_text_H9.Text = " "

            w_text_H10.Text = " "

            w_text_H11.Text = " "

            w_text_H12.Text = " "

            w_text_H13.Text = " "

            w_text_H14.Text = " "

            w_text_H15.Text = " "

            w_text_H16.Text = " "

            w_text_H17.Text = " "

            w_text_H18.Text = " "

            w_text_H19.Text = " "

            w_text_H20.Text = " "

            w_text_H21.Text = " "

            w_text_H22.Text = " "

            w_text_H23.Text = " "

            w_text_H24.Text = " "

            w_text_H25.Text = " "

            w_text_H26.Text = " "

            w_text_H27.Text = " "

            w_text_H28.Text = " "

            w_text_H29.Text = " "


            w_text_H30.Text = " "

            w_text_H31.Text = " "

            w_text_H32.Text = " "

            w_text_H33.Text = " "


            w_text_H34.Text = " "

            w_text_H35.Text = " "

            w_text_H36.Text = " "

            w_text_H37.Text = " "

            w_text_H38.Text = " "

            w_text_H39.Text = " "

            w_text_H40.Text = " "

        End If

        ' These lines run whether ASCII_Chk was checked or cleared. The caret goes to position 20,
        ' the end of a full line, and lower_msg gets focus because it is focused last.
        upper_msg.SelectionStart = 20
        upper_msg.ScrollToCaret()
        upper_msg.Focus()

        lower_msg.SelectionStart = 20
        lower_msg.ScrollToCaret()
        lower_msg.Focus()

    End Sub

    ''' <summary>
    ''' The reverse of the ASCII conversion, done only when HEX_Chk becomes checked. Each line is
    ''' padded with spaces to 20 characters and encoded with Encoding.Default. The first 20 bytes of
    ''' the upper line fill boxes 1 to 20 and those of the lower line fill boxes 21 to 40. Both
    ''' lines are then emptied, so any bytes past the twentieth are dropped.
    ''' </summary>
    Private Sub HEX_Chk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HEX_Chk.CheckedChanged
        Dim line() As Byte ' 放16進制文字

        Dim line1() As Byte
        Dim i As Integer
        Dim k As Integer

        If HEX_Chk.Checked Then

            ' Padding ensures each encoded line has at least 20 bytes, so indexes 0 to 19 below
            ' exist.
            If upper_msg.Text.Length < 20 Then
                k = 20 - upper_msg.Text.Length

                For i = 0 To (k - 1)
                    upper_msg.Text &= " "

                Next
            End If

            If lower_msg.Text.Length < 20 Then
                k = 20 - lower_msg.Text.Length

                For i = 0 To (k - 1)
                    lower_msg.Text &= " "
                Next
            End If

            ' With a multi-byte ANSI code page one character can produce two bytes, so the 20
            ' bytes may cover fewer than 20 characters.
            line = System.Text.Encoding.Default.GetBytes(upper_msg.Text)
            line1 = System.Text.Encoding.Default.GetBytes(lower_msg.Text)

            ' Convert.ToString(byte, 16) gives lowercase hex without a leading zero: 'H' gives
            ' "48", a space gives "20" and byte 10 gives "a".
            w_text_H1.Text = Convert.ToString(line(0), 16)
            w_text_H2.Text = Convert.ToString(line(1), 16)
            w_text_H3.Text = Convert.ToString(line(2), 16)
            w_text_H4.Text = Convert.ToString(line(3), 16)
            w_text_H5.Text = Convert.ToString(line(4), 16)
            w_text_H6.Text = Convert.ToString(line(5), 16)
            w_text_H7.Text = Convert.ToString(line(6), 16)
            w_text_H8.Text = Convert.ToString(line(7), 16)
            w_text_H9.Text = Convert.ToString(line(8), 16)
            w_text_H10.Text = Convert.ToString(line(9), 16)
            w_text_H11.Text = Convert.ToString(line(10), 16)
            w_text_H12.Text = Convert.ToString(line(11), 16)
            w_text_H13.Text = Convert.ToString(line(12), 16)
            w_text_H14.Text = Convert.ToString(line(13), 16)
            w_text_H15.Text = Convert.ToString(line(14), 16)
            w_text_H16.Text = Convert.ToString(line(15), 16)
            w_text_H17.Text = Convert.ToString(line(16), 16)
            w_text_H18.Text = Convert.ToString(line(17), 16)
            w_text_H19.Text = Convert.ToString(line(18), 16)
            w_text_H20.Text = Convert.ToString(line(19), 16)
            w_text_H21.Text = Convert.ToString(line1(0), 16)
            w_text_H22.Text = Convert.ToString(line1(1), 16)
            w_text_H23.Text = Convert.ToString(line1(2), 16)
            w_text_H24.Text = Convert.ToString(line1(3), 16)
            w_text_H25.Text = Convert.ToString(line1(4), 16)
            w_text_H26.Text = Convert.ToString(line1(5), 16)
            w_text_H27.Text = Convert.ToString(line1(6), 16)
            w_text_H28.Text = Convert.ToString(line1(7), 16)
            w_text_H29.Text = Convert.ToString(line1(8), 16)
            w_text_H30.Text = Convert.ToString(line1(9), 16)
            w_text_H31.Text = Convert.ToString(line1(10), 16)
            w_text_H32.Text = Convert.ToString(line1(11), 16)
            w_text_H33.Text = Convert.ToString(line1(12), 16)
            w_text_H34.Text = Convert.ToString(line1(13), 16)
            w_text_H35.Text = Convert.ToString(line1(14), 16)
            w_text_H36.Text = Convert.ToString(line1(15), 16)
            w_text_H37.Text = Convert.ToString(line1(16), 16)
            w_text_H38.Text = Convert.ToString(line1(17), 16)
            w_text_H39.Text = Convert.ToString(line1(18), 16)
            w_text_H40.Text = Convert.ToString(line1(19), 16)

            upper_msg.Text = String.Empty
            lower_msg.Text = String.Empty

        End If

    End Sub

    ''' <summary>
    ''' ASCII_Chk is set before the texts are assigned, so any text its handler appends is
    ''' overwritten. The upper text has 21 characters and the lower one has 20; a hex conversion
    ''' keeps only the first 20 bytes of each.
    ''' </summary>
    Private Sub msg_default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msg_default.Click
        ASCII_Chk.Checked = True
        upper_msg.Text = "  Dorvanex---System  "
        lower_msg.Text = "  **VFD--Display**  "
        HEX_Chk.Checked = False
    End Sub
    ''' <summary>
    ''' Builds one byte per grid row in Led_tmp(0) to Led_tmp(6). Rows come from Line1 to Line7, and
    ''' columns _1 to _5 set bits &amp;H8, &amp;H10, &amp;H20, &amp;H40 and &amp;H80. The three low
    ''' bits always stay 0. For example, checking only Line3_1 and Line3_5 makes Led_tmp(2) =
    ''' &amp;H88.
    ''' </summary>
    Public Sub Get_Led_Set()

        ' Every row starts at zero, so boxes cleared since the last call drop out of the pattern.
        Led_tmp(0) = 0
        Led_tmp(1) = 0
        Led_tmp(2) = 0
        Led_tmp(3) = 0
        Led_tmp(4) = 0
        Led_tmp(5) = 0
        Led_tmp(6) = 0

        If Line1_1.Checked Then
            Led_tmp(0) = Led_tmp(0) Or &H8
        End If

        If Line1_2.Checked Then
            Led_tmp(0) = Led_tmp(0) Or &H10
        End If

        If Line1_3.Checked Then
            Led_tmp(0) = Led_tmp(0) Or &H20
        End If

        If Line1_4.Checked Then
            Led_tmp(0) = Led_tmp(0) Or &H40
        End If

        If Line1_5.Checked Then
            Led_tmp(0) = Led_tmp(0) Or &H80
        End If

        If Line2_1.Checked Then
            Led_tmp(1) = Led_tmp(1) Or &H8
        End If

        If Line2_2.Checked Then
            Led_tmp(1) = Led_tmp(1) Or &H10
        End If

        If Line2_3.Checked Then
            Led_tmp(1) = Led_tmp(1) Or &H20
        End If

        If Line2_4.Checked Then
            Led_tmp(1) = Led_tmp(1) Or &H40
        End If
        If Line2_5.Checked Then
            Led_tmp(1) = Led_tmp(1) Or &H80
        End If

        If Line3_1.Checked Then
            Led_tmp(2) = Led_tmp(2) Or &H8
        End If

        If Line3_2.Checked Then
            Led_tmp(2) = Led_tmp(2) Or &H10
        End If

        If Line3_3.Checked Then
            Led_tmp(2) = Led_tmp(2) Or &H20
        End If

        If Line3_4.Checked Then
            Led_tmp(2) = Led_tmp(2) Or &H40
        End If

        If Line3_5.Checked Then
            Led_tmp(2) = Led_tmp(2) Or &H80
        End If

        If Line4_1.Checked Then
            Led_tmp(3) = Led_tmp(3) Or &H8
        End If

        If Line4_2.Checked Then
            Led_tmp(3) = Led_tmp(3) Or &H10
        End If

        If Line4_3.Checked Then
            Led_tmp(3) = Led_tmp(3) Or &H20
        End If

        If Line4_4.Checked Then
            Led_tmp(3) = Led_tmp(3) Or &H40
        End If

        If Line4_5.Checked Then
            Led_tmp(3) = Led_tmp(3) Or &H80
        End If

        If Line5_1.Checked Then
            Led_tmp(4) = Led_tmp(4) Or &H8
        End If
        If Line5_2.Checked Then
            Led_tmp(4) = Led_tmp(4) Or &H10
        End If

        If Line5_3.Checked Then
            Led_tmp(4) = Led_tmp(4) Or &H20
        End If

        If Line5_4.Checked Then
            Led_tmp(4) = Led_tmp(4) Or &H40
        End If
        If Line5_5.Checked Then
            Led_tmp(4) = Led_tmp(4) Or &H80
        End If

        If Line6_1.Checked Then
            Led_tmp(5) = Led_tmp(5) Or &H8
        End If
        If Line6_2.Checked Then
            Led_tmp(5) = Led_tmp(5) Or &H10
        End If

        If Line6_3.Checked Then
            Led_tmp(5) = Led_tmp(5) Or &H20
        End If
        If Line6_4.Checked Then
            Led_tmp(5) = Led_tmp(5) Or &H40
        End If

        If Line6_5.Checked Then
            Led_tmp(5) = Led_tmp(5) Or &H80
        End If

        If Line7_1.Checked Then
            Led_tmp(6) = Led_tmp(6) Or &H8
        End If
        If Line7_2.Checked Then
            Led_tmp(6) = Led_tmp(6) Or &H10
        End If

        If Line7_3.Checked Then
            Led_tmp(6) = Led_tmp(6) Or &H20
        End If

        If Line7_4.Checked Then
            Led_tmp(6) = Led_tmp(6) Or &H40
        End If

        If Line7_5.Checked Then
            Led_tmp(6) = Led_tmp(6) Or &H80
        End If

    End Sub
    ''' <summary>
    ''' Sends a 12-byte user-character command: ESC, &amp;H26, 1, the code from charid twice, then
    ''' the seven row bytes. Get_Led_Set runs first so that the row bytes match the grid as it is
    ''' now.
    ''' </summary>
    Private Sub char_send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles char_send.Click
        ' The array has 13 elements, but only the first 12 are written.
        Dim theData(12) As Byte
        Call Get_Led_Set()

        theData(0) = &H1B
        theData(1) = &H26
        theData(2) = 1
        theData(3) = HexStringToByte(charid.Text)
        theData(4) = HexStringToByte(charid.Text)
        theData(5) = Led_tmp(0)
        theData(6) = Led_tmp(1)
        theData(7) = Led_tmp(2)
        theData(8) = Led_tmp(3)
        theData(9) = Led_tmp(4)
        theData(10) = Led_tmp(5)
        theData(11) = Led_tmp(6)
        com_VFD.Write(theData, 0, 12)
    End Sub

    ''' <summary>
    ''' ESC, &amp;H25, 1. It differs from Char_cancel_Click only in its last byte, which is 0 there.
    ''' </summary>
    Private Sub Char_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Char_Set.Click
        Dim theData(3) As Byte
        theData(0) = &H1B
        theData(1) = &H25
        theData(2) = &H1
        com_VFD.Write(theData, 0, 3)
    End Sub

    Private Sub Char_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Char_cancel.Click
        Dim theData(3) As Byte
        theData(0) = &H1B
        theData(1) = &H25
        theData(2) = 0
        com_VFD.Write(theData, 0, 3)
    End Sub

    ''' <summary>
    ''' Clears every checkbox in LEDP. Each change raises CheckedChanged below, which also resets
    ''' the box colour. Every child of LEDP must be a CheckBox for the assignment at the cast to
    ''' work.
    ''' </summary>
    Private Sub LEDC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LEDC.Click
        Dim childcontrol As Control
        Dim MyCheckBox As CheckBox

        For Each childcontrol In LEDP.Controls
            MyCheckBox = childcontrol
            MyCheckBox.Checked = False
        Next
    End Sub
    ''' <summary>
    ''' One handler for all 35 grid boxes. It colours a box red while checked and transparent
    ''' otherwise, so the grid shows the glyph being drawn.
    ''' </summary>
    Private Sub CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Line1_5.CheckedChanged,
                                    Line1_4.CheckedChanged, Line1_3.CheckedChanged, Line1_2.CheckedChanged, Line1_1.CheckedChanged,
                                    Line2_5.CheckedChanged, Line2_4.CheckedChanged, Line2_3.CheckedChanged, Line2_2.CheckedChanged, Line2_1.CheckedChanged,
                                    Line3_5.CheckedChanged, Line3_4.CheckedChanged, Line3_3.CheckedChanged, Line3_2.CheckedChanged, Line3_1.CheckedChanged,
                                    Line4_5.CheckedChanged, Line4_4.CheckedChanged, Line4_3.CheckedChanged, Line4_2.CheckedChanged, Line4_1.CheckedChanged,
                                    Line5_5.CheckedChanged, Line5_4.CheckedChanged, Line5_3.CheckedChanged, Line5_2.CheckedChanged, Line5_1.CheckedChanged,
                                    Line6_5.CheckedChanged, Line6_4.CheckedChanged, Line6_3.CheckedChanged, Line6_2.CheckedChanged, Line6_1.CheckedChanged,
                                    Line7_5.CheckedChanged, Line7_4.CheckedChanged, Line7_3.CheckedChanged, Line7_2.CheckedChanged, Line7_1.CheckedChanged

        Dim firstcb As CheckBox

        If Not IsDBNull(sender) Then
            firstcb = DirectCast(sender, CheckBox)

            If firstcb.Checked = True Then firstcb.BackColor = Color.Red Else firstcb.BackColor = Color.Transparent
        End If

    End Sub

    ''' <summary>
    ''' In ASCII mode the text of ascii_edit is sent as its Encoding.Default bytes. In hex mode
    ''' CMD_EDIT needs an even number of characters, two per byte. For example, "1B40" is four
    ''' characters and is sent as two bytes, while "1B4" shows the message and sends nothing.
    ''' </summary>
    Private Sub CMD_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Send.Click
        Dim cmd_content As String
        Dim data() As Byte
        Dim cmd_len As Integer

        If M_Ascii.Checked = True Then
            cmd_content = ascii_edit.Text
            data = System.Text.Encoding.Default.GetBytes(cmd_content)
            com_VFD.Write(data, 0, data.Length)
        End If


        If M_Hex.Checked = True Then
            cmd_len = CMD_EDIT.TextLength
            cmd_len = cmd_len Mod 2
            If cmd_len > 0 Then
                MessageBox.Show("Please input even the integer")
                Return
            End If

            data = HexStringToByteArray(CMD_EDIT.Text)
            com_VFD.Write(data, 0, data.Length)
        End If

    End Sub

    ''' <summary>
    ''' Clears both editors and sends the single byte 12.
    ''' </summary>
    Private Sub CMD_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Clear.Click
        ' The array has two elements, but only tmp(0) is written.
        Dim tmp(1) As Byte
        CMD_EDIT.Text = String.Empty
        ascii_edit.Text = String.Empty

        tmp(0) = 12
        com_VFD.Write(tmp, 0, 1)
    End Sub

    ''' <summary>
    ''' ASCII mode: only ascii_edit can be edited, and the hex editor is emptied.
    ''' </summary>
    Private Sub M_Ascii_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Ascii.CheckedChanged
        CMD_EDIT.Enabled = False
        ascii_edit.Enabled = True
        CMD_EDIT.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Hex mode: only CMD_EDIT can be edited, and the ASCII editor is emptied.
    ''' </summary>
    Private Sub M_Hex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Hex.CheckedChanged
        CMD_EDIT.Enabled = True
        ascii_edit.Enabled = False
        ascii_edit.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Sends the ID query 28 41 65 with check_type 1 and check_ptr 0, then lets the user pick a
    ''' file. The first 22 bytes of check_data are taken as the device ID and compared with the file
    ''' name. A file that passes and is at most 65024 bytes long is put in file_route.
    ''' </summary>
    Private Sub load_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles load_btn.Click
        Dim withoutcheck() As Byte = {28, 41, 65}
        ' It has 23 elements and only 22 are copied, so the decoded dev_file ends in a NUL
        ' character.
        Dim id_check1(22) As Byte
        Dim tmp_list1, temp1 As String
        Dim tmp_list2, temp2 As String
        Dim dev_file, file_id As String
        Dim bytes As Integer = 0
        Dim file_id_bytes() As Byte
        dev_file = String.Empty
        file_id = String.Empty

        ' check_data is cleared before the query so that bytes left from an earlier query cannot
        ' be read as this device's ID.
        Array.Clear(check_data, 0, check_data.Length)

        check_ptr = &H0
        check_type = 1
        com_VFD.Write(withoutcheck, 0, withoutcheck.Length)


        Dim fd As New OpenFileDialog()
        fd.Filter = "File (*.bin)|*.bin|All File (*.*)|*.*"
        If (fd.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then

            ' all_path and filename are fields, so the chosen file stays available after this
            ' method returns.
            all_path = fd.FileName
            filename = IO.Path.GetFileName(fd.FileName)
            Dim file_stream As IO.FileStream

            file_stream = New IO.FileStream(all_path, IO.FileMode.Open, IO.FileAccess.Read)

            bytes = file_stream.Length

            file_stream.Close()
        Else
            check_type = &H0
            check_ptr = &H0
            Return
        End If

        check_type = &H0
        check_ptr = &H0


        Array.Copy(check_data, 0, id_check1, 0, 22)

        ' If the first three ID bytes are zero, the device counts as having no ID. dev_name is
        ' then left empty, and up_btn_Click uses the older ISP entry command.
        If (id_check1(0) = 0) And (id_check1(1) = 0) And (id_check1(2) = 0) Then
            dev_file = String.Empty
            dev_name = String.Empty

        Else

            dev_file = System.Text.Encoding.Default.GetString(id_check1)
            dev_name = dev_file


        End If

        ' A file name shorter than 22 characters is padded with spaces. Only characters 4 to 7
        ' and 13 to 14 of it are compared with the device ID.
        file_id = filename.PadRight(22).Substring(0, 22)
        file_id_bytes = System.Text.Encoding.Default.GetBytes(file_id)

        If String.IsNullOrEmpty(dev_file) Then


            ' With no device ID, a file name whose characters 13 and 14 are '2' and '1' is
            ' rejected.
            If file_id_bytes(13) = &H32 And file_id_bytes(14) = &H31 Then
                MessageBox.Show("Device and Firmware incompatible")
                Return
            End If

        Else

            ' Substring indexes start at zero. Characters 4 to 7 and 13 to 14 of the device ID
            ' must equal the same positions in the padded file name.
            temp1 = dev_file.Substring(4, 4)
            temp2 = file_id.Substring(4, 4)
            tmp_list1 = dev_file.Substring(13, 2)

            tmp_list2 = file_id.Substring(13, 2)

            If temp1 <> temp2 Or tmp_list1 <> tmp_list2 Then
                MessageBox.Show("Device and Firmware incompatible")
                Return
            End If
        End If

        ' The size is checked only after the name checks. up_btn is enabled only when open_success
        ' is 1.
        If bytes > 65024 Then
            MessageBox.Show("File Over Range")

        Else
            file_route.Text = fd.FileName

            If open_success = 1 Then
                up_btn.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Like the command methods below, the array holds one trailing 0 more than the count that is
    ''' written, so that 0 is never sent.
    ''' </summary>
    Public Sub search_cmd()
        Dim data As Byte() = {&HFF, 0}
        com_VFD.Write(data, 0, 1)
    End Sub

    ''' <summary>
    ''' The older ISP entry command, two bytes 25 and 26. It is used when load_btn found no device
    ''' ID.
    ''' </summary>
    Public Sub isp_cmd()
        Dim data As Byte() = {25, 26, 0}
        com_VFD.Write(data, 0, 2)
    End Sub

    ''' <summary>
    ''' The newer ISP entry command, three bytes 28, 32 and 12.
    ''' </summary>
    Public Sub new_isp_cmd()
        Dim data As Byte() = {28, 32, 12, 0}
        com_VFD.Write(data, 0, 3)
    End Sub

    Public Sub Reset_Cmd()
        Dim data As Byte() = {6, 255, 255, 85, 170, 0}
        com_VFD.Write(data, 0, 5)
    End Sub

    Public Sub Scan_Cmd()
        Dim data As Byte() = {7, 60, 255, 255, 85, 170, 0}
        com_VFD.Write(data, 0, 6)
    End Sub
    ''' <summary>
    ''' Sends the erase command 0 85 170 and polls VFD_buffer for &amp;HAA. It returns 1 on success
    ''' and 0 after the last try.
    ''' </summary>
    Public Function Erase_cmd() As Integer
        Dim i As Integer
        Dim data As Byte() = {0, 85, 170, 0}
        com_VFD.Write(data, 0, 3)

        ' Up to 501 checks, each after Thread.Sleep(20), with Delay(1) between failed checks, so
        ' the timeout is at least about 10 seconds.
        For i = 0 To 500

            Thread.Sleep(20)
            If (VFD_buffer = &HAA) Then
                ' The acknowledgement is cleared once it is seen, so a later call cannot take this
                ' reply as its own.
                VFD_buffer = 0
                Return 1

            ElseIf i = 500 Then
                Return 0

            Else
                Delay(1)
            End If
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Writes the firmware in file_route to the display: ISP mode, erase, then 64-byte blocks that the
    ''' display acknowledges with their checksum, the low byte of their sum; a reset at the end.
    ''' </summary>
    Private Sub up_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles up_btn.Click
        ' The file is read again from the path load_btn showed; the name and size checks made
        ' there are not repeated.
        Dim firmware() As Byte = IO.File.ReadAllBytes(file_route.Text)
        Dim offset, count, i As Integer
        Dim checksum As Byte
        ' up_btn stays disabled while the update runs and is re-enabled on every exit path shown
        ' below.
        up_btn.Enabled = False
        percent_bar.Value = 0
        ' A display that answered load_btn's ID query takes the newer ISP entry command.
        If String.IsNullOrEmpty(dev_name) Then
            isp_cmd()
        Else
            new_isp_cmd()
        End If
        ' The pause comes after the ISP entry command and before the search, scan and erase
        ' commands.
        Delay(500)
        search_cmd()
        Scan_Cmd()
        If Erase_cmd() = 0 Then
            MessageBox.Show("Erase Fail")
            up_btn.Enabled = True
            Return
        End If
        ' Example: a 150-byte file is sent as blocks at offsets 0, 64 and 128 with lengths 64, 64
        ' and 22, and the bar shows 42, 85 and 100.
        For offset = 0 To firmware.Length - 1 Step 64
            count = Math.Min(64, firmware.Length - offset)
            checksum = 0
            For i = offset To offset + count - 1
                ' The sum is kept to its low byte. For example, &HF0 plus &H20 is &H110, which
                ' becomes &H10.
                checksum = CByte((CInt(checksum) + firmware(i)) And &HFF)
            Next
            com_VFD.Write(firmware, offset, count)
            ' A 0 from check_ack stops the update at this block. No reset is sent, so the display
            ' stays where the update stopped.
            If check_ack(checksum) = 0 Then
                MessageBox.Show("Update Fail")
                up_btn.Enabled = True
                Return
            End If
            ' Integer division keeps the value between 0 and 100, and the last block always gives
            ' exactly 100.
            percent_bar.Value = (offset + count) * 100 \ firmware.Length
            percent_bar.Refresh()
        Next
        ' The reset is sent only after every block has been acknowledged.
        Reset_Cmd()
        MessageBox.Show("Update Finish")
        up_btn.Enabled = True
    End Sub

    ''' <summary>
    ''' Empties the MSRTestBlock text box.
    ''' </summary>
    Private Sub ButtonMSRclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMSRclear.Click
        MSRTestBlock.Text = String.Empty
    End Sub

End Class
