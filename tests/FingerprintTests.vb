Imports System.Drawing
Imports System.IO

Public Class FingerprintTests
    ''' <summary>
    ''' Opens the PX-D100 form and picks the reader: the handler set here presses btnSelect on the
    ''' dialog it is given and returns True. It is still set when this returns, so a test that meets
    ''' another dialog replaces it after the call.
    ''' </summary>
    Private Function SelectReader() As NorvaVio.start
        Dim form = Ui.Open("PX-D100")
        Ui.OnDialog = Function(dialog)
                          Ui.Reach(Of Button)(dialog, "btnSelect").PerformClick()
                          Return True
                      End Function
        Ui.Click(form, "btnReaderSelect")
        Return form
    End Function

    <Fact>
    Public Sub ReaderSelectionNamesTheReader()
        Dim form = SelectReader()
        Assert.Equal("STAND-IN-1", Ui.Find(Of TextBox)(form, "txtReaderSelected").Text)
        Assert.True(Ui.Find(Of Button)(form, "btnCapture").Enabled)
        Assert.True(Ui.Find(Of Button)(form, "btnStreaming").Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub CaptureShowsTheImage()
        ' A 6 by 4 image with one grey pixel at (2, 1) is saved under a unique temporary name.
        ' That name goes into DPURUNET_IMAGE before the reader is selected. The size and red-value
        ' checks then show that the captured picture comes from that file.
        Dim image = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
        Using finger As New Bitmap(6, 4)
            finger.SetPixel(2, 1, Color.FromArgb(90, 90, 90))
            finger.Save(image, Imaging.ImageFormat.Png)
        End Using
        Environment.SetEnvironmentVariable("DPURUNET_IMAGE", image)
        Dim form = SelectReader()
        Dim shown As Bitmap = Nothing
        Ui.OnDialog = Function(dialog)
                          shown = CType(Ui.Find(Of PictureBox)(dialog, "pbFingerprint").Image, Bitmap)
                          If shown Is Nothing Then Return False
                          dialog.Close()
                          Return True
                      End Function
        Ui.Click(form, "btnCapture")
        Assert.Equal(New Size(6, 4), shown.Size)
        Assert.Equal(90, shown.GetPixel(2, 1).R)
        Assert.Empty(Ui.Messages)
        Assert.Equal("STAND-IN-1", Ui.Find(Of TextBox)(form, "txtReaderSelected").Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub StreamingShowsImageAfterImage()
        Dim image = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
        Using finger As New Bitmap(3, 3)
            finger.Save(image, Imaging.ImageFormat.Png)
        End Using
        Environment.SetEnvironmentVariable("DPURUNET_IMAGE", image)
        Dim form = SelectReader()
        Dim seen As New List(Of Image)
        Ui.OnDialog = Function(dialog)
                          Dim current = Ui.Find(Of PictureBox)(dialog, "pbFingerprint").Image
                          ' Images are counted as distinct objects. For the count to reach 3 from
                          ' one unchanged file, streaming must put a new Image into the box on
                          ' each pass.
                          If current IsNot Nothing AndAlso Not seen.Contains(current) Then seen.Add(current)
                          If seen.Count < 3 Then Return False
                          dialog.Close()
                          Return True
                      End Function
        Ui.Click(form, "btnStreaming")
        Assert.Equal(3, seen.Count)
        Assert.Empty(Ui.Messages)
        form.Close()
    End Sub

    <Fact>
    Public Sub CaptureWithoutImageShowsTheErrorAndDropsTheReader()
        ' A missing image file must give the single message "Error:  DP_FAILURE", with two spaces
        ' after the colon. The reader is then dropped: its name is cleared and Capture is
        ' disabled, so it has to be selected again.
        Environment.SetEnvironmentVariable("DPURUNET_IMAGE", Path.Combine(Path.GetTempPath(), "no-such-finger.png"))
        Dim form = SelectReader()
        Ui.OnDialog = Function(dialog)
                          If Ui.Messages.Count = 0 Then Return False
                          dialog.Close()
                          Return True
                      End Function
        Ui.Click(form, "btnCapture")
        Assert.Equal({"Error:  DP_FAILURE"}, Ui.Messages)
        Assert.Equal("", Ui.Find(Of TextBox)(form, "txtReaderSelected").Text)
        Assert.False(Ui.Find(Of Button)(form, "btnCapture").Enabled)
        form.Close()
    End Sub
End Class
