Public Class StartTests
    <Fact>
    Public Sub StartsWithoutProfile()
        Dim form = Ui.Open()
        Assert.Contains("Can't Find Initial.xml", Ui.Messages)
        Dim models = Ui.Find(Of ListBox)(form, "XmlView")
        Assert.Equal({"PX-D100", "PX-G200"}, models.Items.Cast(Of String)().OrderBy(Function(m) m).ToArray())
        Assert.Contains("U01-4000-000-01-20200826", Ui.Find(Of TextBox)(form, "VersionText").Text)
        form.Close()
    End Sub
End Class
