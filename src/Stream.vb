''' <summary>
''' The capture dialog over and over: each image is shown as it comes, until the dialog is closed.
''' </summary>
Public Class Stream
    Inherits Capture

    Public Sub New()
        Me.Text = "Streaming"
    End Sub

    Protected Overrides Sub NextCapture()
        _sender.CaptureFingerAsync()
    End Sub
End Class
