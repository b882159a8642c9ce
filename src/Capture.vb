Imports DPUruNet

''' <summary>
''' Opens the current reader, captures one finger and shows its image.
''' </summary>
Public Class Capture

    Public _sender As start

    Private Sub Capture_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not _sender.OpenReader() OrElse Not _sender.StartCaptureAsync(AddressOf OnCaptured) Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the reader's thread, so the image and any error reach the form through Invoke.
    ''' </summary>
    Private Sub OnCaptured(ByVal captureResult As CaptureResult)
        Try
            If Not _sender.CheckCaptureResult(captureResult) Then Return
            Dim view As Fid.Fiv = captureResult.Data.Views(0)
            Dim image As Bitmap = _sender.CreateBitmap(view.RawImage, view.Width, view.Height)
            Me.Invoke(New MethodInvoker(Sub() pbFingerprint.Image = image))
            NextCapture()
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub() MessageBox.Show("Error:  " & ex.Message)))
        End Try
    End Sub

    ''' <summary>One image is all that Capture takes; Stream asks the reader for the next one here.</summary>
    Protected Overridable Sub NextCapture()
    End Sub

    Private Sub Capture_FormClosed(ByVal sender As System.Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        _sender.CancelCaptureAndCloseReader(AddressOf OnCaptured)
    End Sub
End Class
