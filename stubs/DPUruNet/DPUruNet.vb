' Stand-in for the fingerprint SDK's .NET assembly DPUruNet, which drives a USB reader that is not
' here. It offers one reader that "captures" the grayscale image file named by the environment
' variable DPURUNET_IMAGE (any format System.Drawing reads); with no such file, or one that is no
' image, a capture ends in DP_FAILURE. Only the members that NorvaVio calls are here.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Threading

Namespace DPUruNet

    Public Class Constants
        Public Enum ResultCode
            DP_SUCCESS = 0
            DP_DEVICE_BUSY = 1
            DP_DEVICE_FAILURE = 2
            DP_FAILURE = 3
        End Enum

        Public Enum CapturePriority
            DP_PRIORITY_COOPERATIVE = 2
            DP_PRIORITY_EXCLUSIVE = 4
        End Enum

        Public Enum CaptureQuality
            DP_QUALITY_GOOD = 0
            DP_QUALITY_CANCELED = 2
            DP_QUALITY_NO_FINGER = 4
        End Enum

        Public Enum CaptureProcessing
            DP_IMG_PROC_DEFAULT = 0
        End Enum

        Public Enum ReaderStatuses
            DP_STATUS_READY = 0
            DP_STATUS_BUSY = 1
            DP_STATUS_NEED_CALIBRATION = 2
            DP_STATUS_FAILURE = 3
        End Enum

        Public Class Formats
            Public Enum Fid
                ANSI = &H1B0401
                ISO = &H101000A
            End Enum
        End Class
    End Class

    Public Class Fmd
    End Class

    ''' <summary>A captured image: one view of 8-bit gray samples, row by row.</summary>
    Public Class Fid
        Public Class Fiv
            Public Property RawImage As Byte()
            Public Property Width As Integer
            Public Property Height As Integer
        End Class

        Public Property Views As New List(Of Fiv)
    End Class

    Public Class CaptureResult
        Public Property Data As Fid
        Public Property ResultCode As Constants.ResultCode
        Public Property Quality As Constants.CaptureQuality
    End Class

    Public Class Reader
        Implements IDisposable

        Public Delegate Sub CaptureCallback(ByVal captureResult As CaptureResult)
        Public Event On_Captured As CaptureCallback

        Public Class ReaderDescription
            Public Property SerialNumber As String
        End Class

        Public Class ReaderCapabilities
            ''' <summary>
            ''' The resolution list is fixed at 500 in this stub. The SDK fills it from the attached
            ''' reader.
            ''' </summary>
            Public Property Resolutions As Integer() = {500}
        End Class

        Public Class ReaderStatus
            Public Property Status As Constants.ReaderStatuses = Constants.ReaderStatuses.DP_STATUS_READY
        End Class

        Public Property Description As New ReaderDescription
        Public Property Capabilities As New ReaderCapabilities
        Public Property Status As New ReaderStatus

        Private _open As Boolean
        Private _cancel As Boolean

        ''' <summary>
        ''' The priority argument is ignored in this stub. The SDK opens the device in the
        ''' cooperative or exclusive mode requested.
        ''' </summary>
        Public Function Open(ByVal priority As Constants.CapturePriority) As Constants.ResultCode
            If _open Then Return Constants.ResultCode.DP_DEVICE_BUSY
            _open = True
            Return Constants.ResultCode.DP_SUCCESS
        End Function

        Public Function GetStatus() As Constants.ResultCode
            If Not _open Then Return Constants.ResultCode.DP_DEVICE_FAILURE
            Return Constants.ResultCode.DP_SUCCESS
        End Function

        Public Sub Calibrate()
            Status.Status = Constants.ReaderStatuses.DP_STATUS_READY
        End Sub

        ''' <summary>Reads the image file on a worker thread and raises On_Captured with it.</summary>
        Public Function CaptureAsync(ByVal format As Constants.Formats.Fid, ByVal processing As Constants.CaptureProcessing, ByVal resolution As Integer) As Constants.ResultCode
            ' The format, processing and resolution arguments are ignored in this stub. Each
            ' capture gives one view of raw 8-bit gray samples taken from the image file, while
            ' the SDK returns data in the requested Fid format.
            If Not _open Then Return Constants.ResultCode.DP_DEVICE_FAILURE
            _cancel = False
            Status.Status = Constants.ReaderStatuses.DP_STATUS_BUSY
            Dim worker As New Thread(AddressOf Capture)
            worker.IsBackground = True
            worker.Start()
            Return Constants.ResultCode.DP_SUCCESS
        End Function

        Private Sub Capture()
            Thread.Sleep(100)
            Dim result As New CaptureResult
            Dim path As String = Environment.GetEnvironmentVariable("DPURUNET_IMAGE")
            If _cancel Then
                result.Quality = Constants.CaptureQuality.DP_QUALITY_CANCELED
            ElseIf String.IsNullOrEmpty(path) OrElse Not IO.File.Exists(path) Then
                result.ResultCode = Constants.ResultCode.DP_FAILURE
                result.Quality = Constants.CaptureQuality.DP_QUALITY_NO_FINGER
            Else
                Try
                    Dim view As New Fid.Fiv
                    Using bmp As New Bitmap(path)
                        view.Width = bmp.Width
                        view.Height = bmp.Height
                        view.RawImage = New Byte(bmp.Width * bmp.Height - 1) {}
                        For y As Integer = 0 To bmp.Height - 1
                            For x As Integer = 0 To bmp.Width - 1
                                Dim c As Color = bmp.GetPixel(x, y)
                                view.RawImage(y * bmp.Width + x) = CByte((CInt(c.R) + c.G + c.B) \ 3)
                            Next
                        Next
                    End Using
                    result.Data = New Fid
                    result.Data.Views.Add(view)
                Catch ex As Exception
                    ' No image, or one being overwritten: the capture fails as with no file.
                    result.ResultCode = Constants.ResultCode.DP_FAILURE
                    result.Quality = Constants.CaptureQuality.DP_QUALITY_NO_FINGER
                End Try
            End If
            Status.Status = Constants.ReaderStatuses.DP_STATUS_READY
            RaiseEvent On_Captured(result)
        End Sub

        Public Sub CancelCapture()
            _cancel = True
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            _open = False
            _cancel = True
            On_CapturedEvent = Nothing
        End Sub
    End Class

    Public Class ReaderCollection
        Inherits List(Of Reader)

        ''' <summary>The stand-in has one reader, named by DPURUNET_SERIAL (or "STAND-IN-1").</summary>
        Public Shared Function GetReaders() As ReaderCollection
            Dim readers As New ReaderCollection
            Dim reader As New Reader
            reader.Description.SerialNumber = If(Environment.GetEnvironmentVariable("DPURUNET_SERIAL"), "STAND-IN-1")
            readers.Add(reader)
            Return readers
        End Function
    End Class

End Namespace
