Imports System.IO

Public Class StartTests
    <Fact>
    Public Sub StartsWithoutProfile()
        ' Opened with no model, so there is no Initial.xml: one message appears and the model list
        ' is filled from the model folders. The names are sorted before comparing because only the
        ' set of names is checked.
        Dim form = Ui.Open()
        Assert.Equal({"Can't Find Initial.xml"}, Ui.Messages)
        Dim models = Ui.Find(Of ListBox)(form, "XmlView")
        Assert.Equal({"PX-D100", "PX-G200"}, models.Items.Cast(Of String)().OrderBy(Function(m) m).ToArray())
        Assert.True(Ui.Find(Of Button)(form, "BtnXML").Enabled)
        Assert.Contains("U01-4000-000-01-20200826", Ui.Text(form, "VersionText"))
        form.Close()
    End Sub

    <Fact>
    Public Sub NoModelFolderDisablesLoad()
        Ui.Prepare()
        ' Once the model folder is gone, the list is empty and load is disabled.
        Directory.Delete("XML File", True)
        Dim form = Ui.Start()
        Assert.Empty(Ui.Find(Of ListBox)(form, "XmlView").Items)
        Assert.False(Ui.Find(Of Button)(form, "BtnXML").Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub StartsWithTheProfileApplied()
        ' The PX-G200 profile yields twelve tabs, including the GPIO, monitor and battery pages,
        ' and fills each label from its fields.
        Dim form = Ui.Open("PX-G200")
        Assert.Empty(Ui.Messages)
        Assert.Equal({"TabPage1", "ibutton", "FingerPrint", "RFID", "VFD", "MSR", "ProgramGPIO", "Digital", "Cash_Page", "Monitor_Page", "SBSBattery", "About"}, Ui.Tabs(form))
        Assert.Equal("PX-G200", Ui.Text(form, "IOName"))
        Assert.Equal("GPIO", Ui.Text(form, "IO_TYPE"))
        Assert.Equal("2PORT", Ui.Text(form, "FCashdrw"))
        Assert.Equal("Support", Ui.Text(form, "Label13"))
        Assert.Equal("Support", Ui.Text(form, "Hchip"))
        Assert.Equal("No Support", Ui.Text(form, "Fwatch"))
        Assert.Equal("VCORE", Ui.Text(form, "Vlab1"))
        Assert.Equal("SYSTEM", Ui.Text(form, "T_CPU2"))
        Assert.Equal("SYS FAN", Ui.Text(form, "FAN2"))
        Assert.Equal("16", Ui.Text(form, "Doutput"))
        form.Close()
    End Sub

    <Fact>
    Public Sub LoadingAModelRebuildsTheTabs()
        Dim form = Ui.Open("PX-G200")
        Dim models = Ui.Reach(Of ListBox)(form, "XmlView")
        models.SelectedItem = "PX-D100"
        Ui.Click(form, "BtnXML")
        ' Loading copies the model's Initial.xml over the working one unchanged and rebuilds the
        ' tabs. PX-D100 drops the GPIO, monitor and battery pages, adds the watchdog page and
        ' enables WDT_MSGroup. Switching back restores the G200 pages and labels, with Vlab8
        ' blank.
        Assert.Equal(File.ReadAllText(Path.Combine("XML File", "PX-D100", "Initial.xml")), File.ReadAllText("Initial.xml"))
        Assert.Equal("PX-D100", Ui.Text(form, "IOName"))
        Assert.Equal("Digital", Ui.Text(form, "IO_TYPE"))
        Assert.Equal("Support", Ui.Text(form, "Fwatch"))
        Assert.Equal("No Support", Ui.Text(form, "Hchip"))
        Assert.Equal({"TabPage1", "ibutton", "FingerPrint", "RFID", "VFD", "MSR", "Digital", "Cash_Page", "Watchdog_Page", "About"}, Ui.Tabs(form))
        Assert.True(Ui.Find(Of GroupBox)(form, "WDT_MSGroup").Enabled)
        models.SelectedItem = "PX-G200"
        Ui.Click(form, "BtnXML")
        Assert.Equal("PX-G200", Ui.Text(form, "IOName"))
        Assert.Equal({"TabPage1", "ibutton", "FingerPrint", "RFID", "VFD", "MSR", "ProgramGPIO", "Digital", "Cash_Page", "Monitor_Page", "SBSBattery", "About"}, Ui.Tabs(form))
        Assert.Equal("CPU FAN", Ui.Text(form, "FAN1"))
        Assert.Equal({"+3.3V", "+5V", ""}, {Ui.Text(form, "Vlab2"), Ui.Text(form, "Vlab3"), Ui.Text(form, "Vlab8")})
        Assert.False(Ui.Find(Of GroupBox)(form, "WDT_MSGroup").Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub BlankOrMissingFieldsShowNoSupport()
        Ui.Prepare()
        ' Hand-written profile: field 2 empty, field 5 N/A, field 53 0x00, field 400 empty, and
        ' most fields absent. All four features checked read No Support and only the seven base
        ' tabs remain. Label13 still reads Support.
        File.WriteAllText("Initial.xml", "<Initial><Field ID=""1"">PX-X</Field><Field ID=""2""></Field><Field ID=""5"">N/A</Field>" &
                          "<Field ID=""53"">0x00</Field><Field ID=""400""></Field></Initial>")
        Dim form = Ui.Start()
        Assert.Equal("PX-X", Ui.Text(form, "IOName"))
        Assert.Equal("No Support", Ui.Text(form, "IO_TYPE"))
        Assert.Equal("No Support", Ui.Text(form, "FCashdrw"))
        Assert.Equal("No Support", Ui.Text(form, "Fwatch"))
        Assert.Equal("No Support", Ui.Text(form, "Hchip"))
        Assert.Equal("Support", Ui.Text(form, "Label13"))
        Assert.Equal({"TabPage1", "ibutton", "FingerPrint", "RFID", "VFD", "MSR", "About"}, Ui.Tabs(form))
        form.Close()
    End Sub
End Class
