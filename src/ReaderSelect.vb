Imports DPUruNet

''' <summary>
''' Lists the connected readers and makes the chosen one start's CurrentReader.
''' </summary>
Public Class ReaderSelect

    Public Property Sender As start
    ''' <summary>
    ''' _readers keeps the order of the combo box items, so btnSelect_Click can use SelectedIndex
    ''' directly as its index.
    ''' </summary>
    Private _readers As ReaderCollection

    Private Sub ReaderSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboReaders.Items.Clear()
        _readers = ReaderCollection.GetReaders()
        For Each reader As Reader In _readers
            cboReaders.Items.Add(reader.Description.SerialNumber)
        Next
        ' With no reader connected the button stays disabled, so btnSelect_Click never runs with
        ' SelectedIndex -1.
        btnSelect.Enabled = cboReaders.Items.Count > 0
        If btnSelect.Enabled Then cboReaders.SelectedIndex = 0
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Assigning CurrentReader also makes start refresh its reader text box and buttons.
        Me.Sender.CurrentReader = _readers(cboReaders.SelectedIndex)
        Me.Close()
    End Sub
End Class
