' Extends the start form with hardware test pages. LoadXML fills labels and settings from numbered
' fields read through Initial_XML. The battery button lists values once SMBUS_Initialization(22)
' succeeds. The iButton and RFID readers share one pattern: the open click builds a SerialPort and
' starts a background loop that polls every 10 ms, and the close click sets a stop flag, joins the
' thread and then closes the port. Each fingerprint dialog gets this form as _sender, and the
' public methods open, check, capture with and release _currentReader, setting Reset after a
' failure. DoReceive_VFD keeps the latest VFD byte in VFD_buffer, which check_ack polls.
Imports System.Text
Imports DPCtlUruNet
Imports DPUruNet
Imports Microsoft.Win32
Imports System.IO.Ports
Imports System.Threading
Imports System.Runtime.InteropServices
Partial Public Class start
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' LoadXML sets this to 1.
    ''' </summary>
    Public SEC_VALUE As Integer

    ''' <summary>
    ''' Runs Sub_IBT. The open click starts it and the close click joins it.
    ''' </summary>
    Dim thread_IBT As System.Threading.Thread
    Private _readerSelect As ReaderSelect
    Private _currentReader As Reader
    ''' <summary>
    ''' Set True after a failed open, status check or capture. CancelCaptureAndCloseReader reads it
    ''' to decide whether to clear CurrentReader.
    ''' </summary>
    Private _reset As Boolean
    Private _capture As Capture
    Private _verification As Verification
    Private _identification As Identification
    Private _enrollment As Enrollment
    Private _stream As Stream

    ''' <summary>
    ''' Unlike the other dialog fields, this one is kept after its dialog closes, so later clicks
    ''' show the same instance.
    ''' </summary>
    Private enrollmentControl As EnrollmentControl
    Private identificationControl As IdentificationControl

    Dim thread_RFID As System.Threading.Thread

    ''' <summary>
    ''' Keeps DoReceive_VFD looping while True.
    ''' </summary>
    Dim receviving As Boolean

    ''' <summary>
    ''' Each field is read into a fresh 101-byte buffer (indexes 0 to 100) and decoded as ASCII.
    ''' Text fields are appended to the control's existing text, not put in its place.
    ''' </summary>
    Public Sub LoadXML()
        'load xml file
        Dim Name_ReValue(100) As Byte
        Dim Ti As Integer
        Dim Vlab_Mark As String
        Dim field_id As Integer

        Initial_XML(Name_ReValue, 0, 1)
        Dim Enc = New System.Text.ASCIIEncoding
        Label15.Text = Label15.Text + Enc.GetString(Name_ReValue)
        ' After the whole buffer is appended, this loop appends Ti bytes starting at index Ti. Ti
        ' = 0 adds nothing, Ti = 3 adds bytes 3 to 5, and Ti = 50 reads bytes 50 to 99, the last
        ' one that stays inside the buffer.
        For Ti = 0 To 50
            Label15.Text = Label15.Text + Enc.GetString(Name_ReValue, Ti, Ti)
        Next
        IOName.Text = Label15.Text

        'Dinput Doutput
        ReDim Name_ReValue(100)
        Initial_XML(Name_ReValue, 0, 600)
        Doutput.Text = ""
        Doutput.Text = Enc.GetString(Name_ReValue)

        ReDim Name_ReValue(100)
        Initial_XML(Name_ReValue, 0, 601)
        Dinput.Text = ""
        Dinput.Text = Enc.GetString(Name_ReValue)

        'IO_TYPE
        ReDim Name_ReValue(100)
        Initial_XML(Name_ReValue, 0, 2)
        IO_TYPE.Text = IO_TYPE.Text + Enc.GetString(Name_ReValue)
        For Ti = 0 To 50
            IO_TYPE.Text = IO_TYPE.Text + Enc.GetString(Name_ReValue, Ti, Ti)
        Next

        'FCashdrw
        ReDim Name_ReValue(100)
        Initial_XML(Name_ReValue, 0, 5)
        FCashdrw.Text = FCashdrw.Text + Enc.GetString(Name_ReValue)
        For Ti = 0 To 50
            FCashdrw.Text = FCashdrw.Text + Enc.GetString(Name_ReValue, Ti, Ti)
        Next

        'Label13
        ReDim Name_ReValue(100)
        Initial_XML(Name_ReValue, 0, 52)
        Label13.Text = Label13.Text + Enc.GetString(Name_ReValue)
        For Ti = 0 To 50
            Label13.Text = Label13.Text + Enc.GetString(Name_ReValue, Ti, Ti)
        Next

        'Hchip
        ReDim Name_ReValue(100)
        Initial_XML(Name_ReValue, 0, 400)
        Hchip.Text = Hchip.Text + Enc.GetString(Name_ReValue)
        For Ti = 0 To 50
            Hchip.Text = Hchip.Text + Enc.GetString(Name_ReValue, Ti, Ti)
        Next

        'Fwatch
        ReDim Name_ReValue(100)
        Initial_XML(Name_ReValue, 0, 53)
        Fwatch.Text = Fwatch.Text + Enc.GetString(Name_ReValue)
        For Ti = 0 To 50
            Fwatch.Text = Fwatch.Text + Enc.GetString(Name_ReValue, Ti, Ti)
        Next

        'WDT_EN
        Dim WDT_EN As String = ""
        ReDim Name_ReValue(100)
        Initial_XML(Name_ReValue, 0, 56)
        WDT_EN = WDT_EN + Enc.GetString(Name_ReValue)
        For Ti = 0 To 1
            WDT_EN = WDT_EN + Enc.GetString(Name_ReValue, Ti, Ti)
        Next
        ' Only the first character counts, and it comes from buffer byte 0. "N" disables the
        ' watchdog group, and any other value, even an empty one, enables it.
        WDT_EN = Microsoft.VisualBasic.Left(WDT_EN, 1)
        If WDT_EN = "N" Then
            WDT_MSGroup.Enabled = False
        Else
            WDT_MSGroup.Enabled = True
        End If

        ' As with WDT_EN, only the first character of field 57 is kept. Field 58 is handled the
        ' same way below.
        Battery_ControlFlag = ""
        ReDim Name_ReValue(100)
        Initial_XML(Name_ReValue, 0, 57)
        Battery_ControlFlag = Battery_ControlFlag + Enc.GetString(Name_ReValue)
        For Ti = 0 To 50
            Battery_ControlFlag = Battery_ControlFlag + Enc.GetString(Name_ReValue, Ti, Ti)
        Next
        Battery_ControlFlag = Microsoft.VisualBasic.Left(Battery_ControlFlag, 1)

        IButton_ControlFlag = ""
        ReDim Name_ReValue(100)
        Initial_XML(Name_ReValue, 0, 58)
        IButton_ControlFlag = IButton_ControlFlag + Enc.GetString(Name_ReValue)
        For Ti = 0 To 50
            IButton_ControlFlag = IButton_ControlFlag + Enc.GetString(Name_ReValue, Ti, Ti)
        Next
        IButton_ControlFlag = Microsoft.VisualBasic.Left(IButton_ControlFlag, 1)

        ' Ten slots, indexes 0 to 9. The same array is reused below for the CPU and fan labels.
        Dim str_label(9) As String
        Vlab_Mark = ""
        ReDim Name_ReValue(100)
        Dim jj As Integer
        For jj = 0 To 9
            field_id = 451 + jj
            Initial_XML(Name_ReValue, 0, field_id)
            ' The Ti = Ti + 1 step plus the For step reads only the even indexes 0, 2, 4 and so
            ' on. The byte is appended before the zero test, so a label that stops at a zero byte
            ' ends with that NUL character.
            For Ti = 0 To 50
                Vlab_Mark = Vlab_Mark + Enc.GetString(Name_ReValue, Ti, 1)
                If Name_ReValue(Ti) = 0 Then Exit For
                Ti = Ti + 1
            Next
            str_label(jj) = Vlab_Mark
            Vlab_Mark = ""

        Next
        ' Fields 451 to 460 fill all ten slots, but only slots 0 to 8 are shown here.
        Vlab1.Text = str_label(0)
        Vlab2.Text = str_label(1)
        Vlab3.Text = str_label(2)
        Vlab4.Text = str_label(3)
        Vlab5.Text = str_label(4)
        Vlab6.Text = str_label(5)
        Vlab7.Text = str_label(6)
        Vlab8.Text = str_label(7)
        Vlab9.Text = str_label(8)


        ' Fields 470 to 472 go to the three CPU labels. Fields 480 and 481 below go to the two fan
        ' labels.
        For jj = 0 To 2
            field_id = 470 + jj
            Initial_XML(Name_ReValue, 0, field_id)
            For Ti = 0 To 50
                Vlab_Mark = Vlab_Mark + Enc.GetString(Name_ReValue, Ti, 1)
                If Name_ReValue(Ti) = 0 Then Exit For
                Ti = Ti + 1
            Next
            str_label(jj) = Vlab_Mark
            Vlab_Mark = ""

        Next
        T_CPU1.Text = str_label(0)
        T_CPU2.Text = str_label(1)
        T_CPU3.Text = str_label(2)

        For jj = 0 To 1
            field_id = 480 + jj
            Initial_XML(Name_ReValue, 0, field_id)
            For Ti = 0 To 50
                Vlab_Mark = Vlab_Mark + Enc.GetString(Name_ReValue, Ti, 1)
                If Name_ReValue(Ti) = 0 Then Exit For
                Ti = Ti + 1
            Next
            str_label(jj) = Vlab_Mark
            Vlab_Mark = ""

        Next
        FAN1.Text = str_label(0)
        FAN2.Text = str_label(1)

        detemin_mechine()


        Count_SEC.Text = ""
        SEC_VALUE = 1

        textDrawer1.Text = ""
        textDrawer2.Text = ""
        watchdog_reset.Enabled = False
        watchdog_stop.Enabled = False
    End Sub

    ''' <summary>
    ''' The list is cleared first. Nothing is added if SMBUS_Initialization(22) returns False, so a
    ''' failed start leaves the list empty.
    ''' </summary>
    Private Sub BatteryBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatteryBtn.Click
        BatteryList.Items.Clear()
        If SMBUS_Initialization(22) Then
            ' Each entry is tagged with its hex command code, and each value is read once in this
            ' order.
            BatteryList.Items.Add("0x01_RemainingCapacityAlarm:" + RemainingCapacityAlarm().ToString())
            BatteryList.Items.Add("0x02_RemainingTimeAlarm:" + RemainingTimeAlarm().ToString())
            BatteryList.Items.Add("0x03_BatteryMode:" + BatteryMode.ToString())
            BatteryList.Items.Add("0x04_AtRate:" + AtRate.ToString())
            BatteryList.Items.Add("0x05_AtRateTimeToFull:" + AtRateTimeToFull.ToString())
            BatteryList.Items.Add("0x06_AtRateTimeToEmpty:" + AtRateTimeToEmpty.ToString())
            BatteryList.Items.Add("0x07_AtRateOK:" + AtRateOK.ToString())
            BatteryList.Items.Add("0x08_Temperature:" + Temperature.ToString())
            BatteryList.Items.Add("0x09_Voltage:" + Voltage.ToString())
            BatteryList.Items.Add("0x0A_Current:" + Current.ToString())
            BatteryList.Items.Add("0x0B_AverageCurrent:" + AverageCurrent.ToString())
            BatteryList.Items.Add("0x0C_MaxError:" + MaxError.ToString())
            BatteryList.Items.Add("0x0D_RelativeStateOfCharge:" + RelativeStateOfCharge.ToString())
            BatteryList.Items.Add("0x0E_AbsoluteStateOfCharge:" + AbsoluteStateOfCharge.ToString())
            BatteryList.Items.Add("0x0F_RemainingCapacity:" + RemainingCapacity.ToString())
            BatteryList.Items.Add("0x10_FullChargeCapacity:" + FullChargeCapacity.ToString())
            BatteryList.Items.Add("0x11_RunTimeToEmpty:" + RunTimeToEmpty.ToString())
            BatteryList.Items.Add("0x12_AverageTimeToEmpty:" + AverageTimeToEmpty.ToString())
            BatteryList.Items.Add("0x13_AverageTimeToFull:" + AverageTimeToFull.ToString())
            BatteryList.Items.Add("0x14_ChargingCurrent:" + ChargingCurrent.ToString())
            BatteryList.Items.Add("0x15_ChargingVoltage:" + ChargingVoltage.ToString())
            BatteryList.Items.Add("0x16_BatteryStatus:" + BatteryStatus.ToString())
            BatteryList.Items.Add("0x17_CycleCount:" + CycleCount.ToString())
            BatteryList.Items.Add("0x18_DesignCapacity:" + DesignCapacity.ToString())
            BatteryList.Items.Add("0x19_DesignVoltage:" + DesignVoltage.ToString())
            BatteryList.Items.Add("0x1A_SpecificationInfo:" + SpecificationInfo.ToString())
            BatteryList.Items.Add("0x1B_ManufactureDate:" + ManufactureDate.ToString())
            BatteryList.Items.Add("0x1C_SerialNumber:" + SerialNumber.ToString())
            ' The four cell entries are tagged from 0x3F down to 0x3C.
            BatteryList.Items.Add("0x3F_CellBoltage01:" + CellBoltage01.ToString())
            BatteryList.Items.Add("0x3E_CellBoltage02:" + CellBoltage02.ToString())
            BatteryList.Items.Add("0x3D_CellBoltage03:" + CellBoltage03.ToString())
            BatteryList.Items.Add("0x3C_CellBoltage04:" + CellBoltage04.ToString())

        End If


    End Sub

    ''' <summary>
    ''' The chosen port name is stored in IBT_name, and the open button becomes usable only once a
    ''' port has been picked.
    ''' </summary>
    Private Sub CBBox_IBT_comlist_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CBBox_IBT_comlist.SelectedIndexChanged
        IBT_name = CBBox_IBT_comlist.SelectedItem.ToString
        IBT_com_open.Enabled = True
    End Sub

    '--------IBT sub-------------------
    Sub Sub_IBT()
        Dim v As Integer = 0
        Dim s As String = String.Empty
        Dim c As Char

        ' Marks that no byte of the current reading has arrived yet.
        IBT_read_flag = False

        While (True)

            ' The flag is checked once per pass, so the loop ends within about one 10 ms sleep, or
            ' up to 300 ms right after a reading.
            If IBT_thread_stop_flag = True Then
                Exit While
            End If

            If com_IBT.BytesToRead > 0 Then
                v = com_IBT.ReadByte()
                ' Each received byte becomes one character, so byte 65 adds "A".
                c = Convert.ToChar((v))
                s &= c.ToString
                IBT_read_flag = True
            Else
                If IBT_read_flag = True Then
                    ' A reading ends when a 10 ms poll finds no waiting byte after at least one
                    ' was read. A pause of more than about one poll inside a key splits it into
                    ' two readings. The 300 ms sleep after showing it keeps the next reading from
                    ' following at once.
                    ' BeginInvoke, as the close handler waits for this thread on the UI thread.
                    Dim reading As String = s
                    Me.BeginInvoke(New MethodInvoker(Sub() IBT_data.Text = reading))
                    s = String.Empty
                    IBT_read_flag = False
                    Thread.Sleep(300)
                End If
            End If
            Thread.Sleep(10)
        End While
    End Sub


    'IBT_open subroutine
    Private Sub IBT_com_open_Click(sender As System.Object, e As System.EventArgs) Handles IBT_com_open.Click
        ' 9600 baud, 8 data bits, no parity, one stop bit.
        com_IBT = New SerialPort(IBT_name, 9600, Parity.None, 8, StopBits.One)
        com_IBT.ReadTimeout = 5000 'Set timeout value to 5 seconds.
        Try
            ' Open errors are swallowed, and IsOpen alone decides between success and the failure
            ' box.
            com_IBT.Open()
        Catch ex As Exception
        End Try
        If com_IBT.IsOpen Then
            CBBox_IBT_comlist.Enabled = False
            IBT_com_open.Enabled = False
            IBT_com_close.Enabled = True
            ' Cleared before the thread starts, or a stop flag left from the last close would end
            ' the new loop at once.
            IBT_thread_stop_flag = False

            thread_IBT = New Thread(New ThreadStart(AddressOf Sub_IBT))
            ' A background thread does not keep the process alive after the form closes.
            thread_IBT.IsBackground = True
            thread_IBT.Start()
        Else
            MsgBox("opened fail ...", MsgBoxStyle.Critical)
        End If
    End Sub

    'IBT_close subroutine
    Private Sub IBT_com_close_Click(sender As System.Object, e As System.EventArgs) Handles IBT_com_close.Click

        IBT_read_flag = False
        IBT_com_close.Enabled = False
        IBT_com_open.Enabled = True
        CBBox_IBT_comlist.Enabled = True
        ' Order matters. The flag ends the loop, Join waits until the thread has stopped touching
        ' com_IBT, and only then is the port closed.
        IBT_thread_stop_flag = True
        thread_IBT.Join()
        com_IBT.Close()
    End Sub

    'close iButton, CashDrawer control
    Private Sub Page_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Page.SelectedIndexChanged
        ' Leaving a page stops the iButton and cash drawer checks and Timer1, whichever page is
        ' picked next.
        Flag_Ibutton = False
        Flag_CashDetect = False
        Timer1.Stop()
    End Sub


    '--------------------Fingerprint Reader----------------------------
    Private Sub btnReaderSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReaderSelect.Click
        ' The field is set back to Nothing after each dialog, so every click builds a fresh
        ' ReaderSelect.
        If _readerSelect Is Nothing Then
            _readerSelect = New ReaderSelect
            _readerSelect.Sender = Me
        End If

        _readerSelect.ShowDialog()
        _readerSelect.Dispose()
        _readerSelect = Nothing
    End Sub


    Public Property Fmds() As Dictionary(Of Short, Fmd)
        Get
            Return _fmds
        End Get
        Set(ByVal Value As Dictionary(Of Short, Fmd))
            _fmds = Value
        End Set
    End Property

    Public Property CurrentReader() As Reader
        Get
            Return _currentReader
        End Get
        Set(ByVal value As Reader)
            ' The field is stored first, then SendMessage updates the text box and buttons to
            ' match.
            _currentReader = value
            SendMessage(Action.UpdateReaderState, value)
        End Set
    End Property


    Public Property Reset() As Boolean
        Get
            Return _reset
        End Get
        Set(ByVal Value As Boolean)
            _reset = Value
        End Set
    End Property


    Private Enum Action
        UpdateReaderState
    End Enum

    Private Delegate Sub SendMessageCallback(ByVal state As Action, ByVal payload As Object)
    ''' <summary>
    ''' With On Error Resume Next, any failing statement here is skipped and the next one runs.
    ''' </summary>
    Private Sub SendMessage(ByVal state As Action, ByVal payload As Object)
        'will need to use Invoke if this method is called from a thread other than the GUI thread!
        On Error Resume Next
        ' Off the UI thread, the call is repeated through Invoke, which waits until the UI thread
        ' has run it.
        If Me.txtReaderSelected.InvokeRequired Then
            Dim d As New SendMessageCallback(AddressOf SendMessage)
            Me.Invoke(d, New Object() {state, payload})
        Else
            Select Case (state)
                Case Action.UpdateReaderState
                    Dim currentReader As Reader = CType(payload, Reader)
                    ' A reader enables every fingerprint button. Nothing clears the field and
                    ' disables them all.
                    If Not currentReader Is Nothing Then
                        Me.txtReaderSelected.Text = currentReader.Description.SerialNumber
                        Me.btnCapture.Enabled = True
                        Me.btnStreaming.Enabled = True
                        Me.btnVerify.Enabled = True
                        Me.btnIdentify.Enabled = True
                        Me.btnEnroll.Enabled = True
                        Me.btnEnrollmentControl.Enabled = True
                        ' Identification control needs stored templates, so it stays disabled
                        ' while _fmds is empty.
                        If _fmds.Count > 0 Then
                            Me.btnIdentificationControl.Enabled = True
                        End If
                    ElseIf currentReader Is Nothing Then
                        _currentReader.Dispose()
                        _currentReader = Nothing
                        Me.txtReaderSelected.Text = String.Empty
                        Me.btnCapture.Enabled = False
                        Me.btnStreaming.Enabled = False
                        Me.btnVerify.Enabled = False
                        Me.btnIdentify.Enabled = False
                        Me.btnEnroll.Enabled = False
                        Me.btnEnrollmentControl.Enabled = False
                        Me.btnIdentificationControl.Enabled = False
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when Open reports DP_SUCCESS. On any other code it shows that code and
    ''' sets Reset.
    ''' </summary>
    Public Function OpenReader() As Boolean
        Me.Reset = False
        Dim openReaderStatus As Constants.ResultCode = Constants.ResultCode.DP_DEVICE_FAILURE
        _reset = False
        ' Cooperative priority opens the reader with the DPUruNet cooperative capture priority.
        openReaderStatus = _currentReader.Open(Constants.CapturePriority.DP_PRIORITY_COOPERATIVE)
        If Not openReaderStatus = Constants.ResultCode.DP_SUCCESS Then
            MessageBox.Show("Error:  " & openReaderStatus.ToString())
            Me.Reset = True
            Return False
        End If
        Return True
    End Function

    Public Function StartCaptureAsync(ByVal OnCaptured As Reader.CaptureCallback) As Boolean
        ' The handler is attached before the capture starts, so it is in place for the first
        ' result.
        AddHandler _currentReader.On_Captured, OnCaptured
        If Not CaptureFingerAsync() Then
            Return False
        End If
        Return True
    End Function

    Public Sub CancelCaptureAndCloseReader(ByVal OnCaptured As Reader.CaptureCallback)

        ' The reader is cancelled and disposed. CurrentReader is cleared only when Reset is set,
        ' which also disables the buttons through SendMessage.
        If Not _currentReader Is Nothing Then

            CurrentReader.CancelCapture()
            CurrentReader.Dispose()

            If (Reset) Then
                CurrentReader = Nothing
            End If

        End If

    End Sub

    ''' <summary>
    ''' Data present gives True. With no data, a failed result code sets Reset and throws; a success
    ''' with quality DP_QUALITY_CANCELED returns False; any other quality throws. So a user cancel
    ''' yields False, not an exception.
    ''' </summary>
    Public Function CheckCaptureResult(ByVal captureResult As CaptureResult) As Boolean
        'check capture result
        If captureResult.Data Is Nothing Then
            If Not captureResult.ResultCode = Constants.ResultCode.DP_SUCCESS Then
                Me.Reset = True
                Throw New Exception("" & captureResult.ResultCode.ToString())
            End If

            If captureResult.Quality <> Constants.CaptureQuality.DP_QUALITY_CANCELED Then
                Throw New Exception("Quality - " & captureResult.Quality.ToString())
            End If
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Errors from GetStatus or CaptureAsync are caught and shown, and the method returns False
    ''' instead of throwing.
    ''' </summary>
    Public Function CaptureFingerAsync() As Boolean
        Try
            'check reader status
            Me.GetStatus()

            Dim captureResult As Constants.ResultCode

            ' Asks for ANSI-format FID images with default processing, at the first resolution the
            ' reader lists.
            captureResult = _currentReader.CaptureAsync(Constants.Formats.Fid.ANSI, Constants.CaptureProcessing.DP_IMG_PROC_DEFAULT, _currentReader.Capabilities.Resolutions(0))

            If Not captureResult = Constants.ResultCode.DP_SUCCESS Then
                Me.Reset = True
                Throw New Exception("" & captureResult.ToString())
            End If

            Return True
        Catch exp As Exception
            MessageBox.Show("Error:  " & exp.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Throws on a failed status call or on any state other than busy, needing calibration or
    ''' ready.
    ''' </summary>
    Public Sub GetStatus()

        Dim readerStatus As Constants.ResultCode = _currentReader.GetStatus()
        If (Not (readerStatus = Constants.ResultCode.DP_SUCCESS)) AndAlso (Not (CurrentReader Is Nothing)) Then
            Me.Reset = True
            Throw New Exception("" & readerStatus.ToString())
        End If
        ' A busy reader gets one 50 ms pause and no second check, after which the capture goes
        ' ahead.
        If ((_currentReader.Status.Status = Constants.ReaderStatuses.DP_STATUS_BUSY)) Then
            Thread.Sleep(50)
        ElseIf ((_currentReader.Status.Status = Constants.ReaderStatuses.DP_STATUS_NEED_CALIBRATION)) Then
            _currentReader.Calibrate()
        ElseIf Not (_currentReader.Status.Status = Constants.ReaderStatuses.DP_STATUS_READY) Then
            Throw New Exception("Reader Status - " & CurrentReader.Status.Status.ToString())
        End If
    End Sub

    ''' <summary>
    ''' Turns 8-bit gray pixels into 24-bit RGB by writing each byte three times. The bytes array
    ''' must hold at least width × height values.
    ''' </summary>
    Public Function CreateBitmap(ByVal bytes() As Byte, ByVal width As Integer, ByVal height As Integer) As Bitmap
        Dim rgbBytes As Byte() = New Byte(bytes.Length * 3 - 1) {}
        Dim i As Integer
        For i = 0 To (bytes.Length) - 1
            rgbBytes((i * 3)) = bytes(i)
            rgbBytes((i * 3) + 1) = bytes(i)
            rgbBytes((i * 3) + 2) = bytes(i)
        Next
        Dim bmp As New Bitmap(width, height, Imaging.PixelFormat.Format24bppRgb)
        Dim data As Imaging.BitmapData = bmp.LockBits(New Rectangle(0, 0, bmp.Width, bmp.Height), Imaging.ImageLockMode.WriteOnly, Imaging.PixelFormat.Format24bppRgb)
        ' Rows are copied one at a time because the bitmap stride is padded to a multiple of four
        ' bytes. A width of 201 needs 603 bytes per row but has a 604-byte stride. For width 3,
        ' row 1 starts at offset 9 in rgbBytes.
        For y As Integer = 0 To bmp.Height - 1
            Dim rowPtr As IntPtr = New IntPtr(data.Scan0.ToInt64 + data.Stride * y)
            Marshal.Copy(rgbBytes, y * bmp.Width * 3, rowPtr, bmp.Width * 3)
        Next
        bmp.UnlockBits(data)
        Return bmp
    End Function

    Private Sub btnCapture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCapture.Click
        If _capture Is Nothing Then
            _capture = New Capture()
            _capture._sender = Me
        End If
        _capture.ShowDialog()
        _capture.Dispose()
        _capture = Nothing
    End Sub

    Private Sub btnVerify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerify.Click
        If _verification Is Nothing Then
            _verification = New Verification()
            _verification._sender = Me
        End If
        _verification.ShowDialog()
        _verification.Dispose()
        _verification = Nothing
    End Sub

    Private Sub btnIdentify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIdentify.Click
        If _identification Is Nothing Then
            _identification = New Identification()
            _identification._sender = Me
        End If
        _identification.ShowDialog()
        _identification.Dispose()
        _identification = Nothing
    End Sub

    Private Sub btnEnroll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnroll.Click
        If _enrollment Is Nothing Then
            _enrollment = New Enrollment
            _enrollment._sender = Me
        End If
        _enrollment.ShowDialog()
        _enrollment.Dispose()
        _enrollment = Nothing
    End Sub

    Private Sub btnStreaming_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStreaming.Click
        If _stream Is Nothing Then
            _stream = New Stream
            _stream._sender = Me
        End If
        _stream.ShowDialog()
        _stream.Dispose()
        _stream = Nothing
    End Sub

    Private Sub btnEnrollmentControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnrollmentControl.Click
        If enrollmentControl Is Nothing Then
            enrollmentControl = New EnrollmentControl
            enrollmentControl._sender = Me
        End If
        ' Not disposed, so the dialog and any state it holds are kept between clicks.
        enrollmentControl.ShowDialog()
    End Sub

    Private Sub btnIdentificationControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIdentificationControl.Click
        If identificationControl Is Nothing Then
            identificationControl = New IdentificationControl
            identificationControl._sender = Me
        End If
        identificationControl.ShowDialog()
        identificationControl.Dispose()
        identificationControl = Nothing
    End Sub
    '-----------------------------------------------
    '---------------Card Reader--------------------
    Private Sub listBox_com_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles listBox_com.SelectedIndexChanged
        ' The chosen port name is stored in RFID_name, and the open button becomes usable only
        ' after a pick.
        RFID_name = listBox_com.SelectedItem.ToString()
        Button_rfid_com_open.Enabled = True
    End Sub

    ''' <summary>
    ''' Gathers lines until ReadLine returns Nothing or times out. On a timeout, any text gathered
    ''' so far is replaced by the error message.
    ''' </summary>
    Function ReceiveSerialData() As String
        Dim Incoming As String = ""
        Try
            Dim Message As String
            While (1)
                ' With ReadTimeout set, ReadLine throws TimeoutException when no full line arrives
                ' within that time.
                Message = com_RFID.ReadLine()
                If Message Is Nothing Then Exit While

                Incoming = Incoming & Message & vbCrLf
            End While
        Catch err As TimeoutException
            Incoming = "Error: Serial Port read timed out."
        Finally
            ' The port is closed however the loop ends, so the next read needs the port opened
            ' again.
            If com_RFID IsNot Nothing Then com_RFID.Close()
        End Try
        Return Incoming
    End Function

    Private Sub Button_rfid_com_open_Click(sender As System.Object, e As System.EventArgs) Handles Button_rfid_com_open.Click
        ' 19200 baud, 8 data bits, no parity, one stop bit. Open errors are swallowed and IsOpen
        ' is checked.
        com_RFID = New SerialPort(RFID_name, 19200, Parity.None, 8, StopBits.One)
        com_RFID.ReadTimeout = 5000 'Set timeout value to 5 seconds.
        Try
            com_RFID.Open()
        Catch ex As Exception
        End Try
        If com_RFID.IsOpen Then
            TextBox_RFID.Text &= RFID_name & " opened" & Environment.NewLine
            TextBox_RFID.SelectionStart = TextBox_RFID.TextLength
            TextBox_RFID.ScrollToCaret()
            listBox_com.Enabled = False
            Button_rfid_com_open.Enabled = False
            Button_rfid_com_close.Enabled = True
            ' Sub_RFID sets this back to False as soon as it starts.
            RFID_read_flag = True
            RFID_thread_stop_flag = False

            thread_RFID = New Thread(New ThreadStart(AddressOf Sub_RFID))
            thread_RFID.IsBackground = True
            thread_RFID.Start()
        Else
            MsgBox("opened fail ...", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub Button_rfid_com_close_Click(sender As System.Object, e As System.EventArgs) Handles Button_rfid_com_close.Click
        ' Does nothing unless the port is open. When it is, the stop flag, Join and Close run in
        ' the same order as for the iButton port.
        If com_RFID.IsOpen Then
            RFID_read_flag = False
            TextBox_RFID.Text &= RFID_name & " closed" & Environment.NewLine
            TextBox_RFID.SelectionStart = TextBox_RFID.TextLength
            TextBox_RFID.ScrollToCaret()
            Button_rfid_com_close.Enabled = False
            Button_rfid_com_open.Enabled = True
            listBox_com.Enabled = True
            RFID_thread_stop_flag = True
            thread_RFID.Join()
            com_RFID.Close()

        End If
    End Sub

    Private Sub Button_clear_RFIDMsg_Click(sender As System.Object, e As System.EventArgs) Handles Button_clear_RFIDMsg.Click
        TextBox_RFID.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Works like Sub_IBT but keeps only bytes of 48 or more, the ASCII "0" and higher, so line
    ''' breaks and other control bytes never reach the card number.
    ''' </summary>
    Sub Sub_RFID()
        Dim v As Integer = 0
        Dim s As String = String.Empty
        Dim c As Char

        RFID_read_flag = False

        While (True)

            If RFID_thread_stop_flag = True Then
                Exit While
            End If

            If com_RFID.BytesToRead > 0 Then
                v = com_RFID.ReadByte()
                ' A dropped byte does not set the flag, so a burst made only of control bytes
                ' shows nothing.
                If v >= 48 Then
                    c = Convert.ToChar((v))
                    s &= c.ToString

                    RFID_read_flag = True
                End If
            Else
                ' A card ends at the first empty poll after a kept byte. The text is copied before
                ' s is cleared so the UI shows that card.
                If RFID_read_flag = True Then

                    Dim card As String = s
                    Me.BeginInvoke(New MethodInvoker(Sub()
                                                         TextBox_RFID.Text &= "Card number: "
                                                         TextBox_RFID.Text &= card & Environment.NewLine
                                                         TextBox_RFID.SelectionStart = TextBox_RFID.TextLength
                                                         TextBox_RFID.ScrollToCaret()
                                                     End Sub))
                    s = String.Empty
                    RFID_read_flag = False
                    Thread.Sleep(300)
                End If
            End If
            Thread.Sleep(10)
        End While
    End Sub


    Private Sub btn_RFID_receive_Click(sender As System.Object, e As System.EventArgs) Handles btn_RFID_receive.Click

    End Sub
    '------------------------------------------------
    ' VFD Control routine
    '---------- portread sub ----------------
    Sub DoReceive_VFD()
        ' Reads at most one byte per 20 ms pass, about 50 bytes a second.
        Dim NoFound As Boolean = False

        System.Threading.Thread.Sleep(10)
        While receviving
            If com_VFD.BytesToRead > 0 Then

                ' Each byte overwrites VFD_buffer, so check_ack sees only the newest one.
                VFD_buffer = CByte(com_VFD.ReadByte)
                ' While check_type is 1, each byte is also appended at check_ptr, which only grows
                ' here.
                If check_type = 1 Then
                    check_data(check_ptr) = VFD_buffer
                    check_ptr += 1
                End If

            End If
            System.Threading.Thread.Sleep(20)

        End While
    End Sub


    ''' <summary>
    ''' Returns 1 once the newest VFD byte equals checksum and 0 if no poll finds it. A matching
    ''' byte that is overwritten by a later byte before a poll is missed.
    ''' </summary>
    Function check_ack(ByVal checksum As Byte) As Byte
        Dim t As Integer = 0

        For t = 0 To 99
            ' Clearing the buffer after a match keeps the same byte from acknowledging a second
            ' check. At most 100 polls are made, each one Delay(10) apart: one timer tick on
            ' Windows, and 10 ms where the tick count moves every millisecond, as under Mono.
            If checksum = VFD_buffer Then
                VFD_buffer = &H0
                Return (1)
            End If

            Delay(10)
        Next
        Return (0)

    End Function

    ''' <summary>
    ''' load_btn and file_route are enabled only when the first device in the list is selected. With
    ''' any other choice their state is left as it was.
    ''' </summary>
    Sub init_Btn()

        send_btn.Enabled = True
        cmd_save.Enabled = True
        cmd_load.Enabled = True
        msg_send.Enabled = True
        CMD_Send.Enabled = True
        char_send.Enabled = True

        If (ComboBox_VFDDevice.SelectedIndex = 0) Then
            load_btn.Enabled = True
            file_route.Enabled = True
        End If

        Char_Set.Enabled = True
        Char_cancel.Enabled = True


    End Sub

    ''' <summary>
    ''' Busy-waits on the calling thread, keeping it occupied for the whole wait.
    ''' </summary>
    Sub Delay(ByVal delaytime As Integer)
        Dim T As Integer = Environment.TickCount()
        Do
            '<--避免超時(  約24天)  ( no=2147483647)
            If (Environment.TickCount() - T) > (delaytime) Then
                Exit Do

            End If

        Loop

    End Sub
End Class
