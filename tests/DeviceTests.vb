Imports System.IO

''' <summary>The board's devices, through the stand-ins' state files in the working folder.</summary>
Public Class DeviceTests
    ''' <summary>
    ''' Writing "1f" must land in digital.txt as output=0x001F, four upper-case hex digits. After
    ''' input=0x12345 is appended, the read must show "2345", so only the low four hex digits of the
    ''' input reach IO_Result.
    ''' </summary>
    <Fact>
    Public Sub DigitalIoWritesAndReads()
        Dim form = Ui.Open("PX-D100")
        Ui.Click(form, "IO_Initial")
        Assert.Equal("Initial OK!", Ui.Text(form, "IO_Initial"))
        Ui.Reach(Of TextBox)(form, "ValText").Text = "1f"
        Ui.Click(form, "IOWrite")
        Assert.Contains("output=0x001F", File.ReadAllText("digital.txt"))
        File.AppendAllText("digital.txt", "input=0x12345" & vbLf)
        Ui.Click(form, "IORead")
        Assert.Equal("2345", Ui.Text(form, "IO_Result"))
        form.Close()
    End Sub

    ''' <summary>
    ''' The first direction click comes before GPort has a value and must write no direction line.
    ''' With "f0" it writes direction=0xF0 and shows True. GPIO values are two hex digits here
    ''' (output=0xA5) where the digital model uses four. digital.txt must never appear, so this
    ''' model writes only to gpio.txt.
    ''' </summary>
    <Fact>
    Public Sub GpioSetsDirectionAndUsesTheGpioCalls()
        Dim form = Ui.Open("PX-G200")
        Ui.Click(form, "IO_Initial1")
        Assert.Equal("Initial OK!", Ui.Text(form, "IO_Initial1"))
        Ui.Click(form, "Set_GPDirect")
        Assert.DoesNotContain("direction", File.ReadAllText("gpio.txt"))
        Ui.Reach(Of TextBox)(form, "GPort").Text = "f0"
        Ui.Click(form, "Set_GPDirect")
        Assert.Equal("True", Ui.Text(form, "PGP_Result"))
        Assert.Contains("direction=0xF0", File.ReadAllText("gpio.txt"))
        Ui.Reach(Of TextBox)(form, "ValText").Text = "a5"
        Ui.Click(form, "IOWrite")
        Assert.Contains("output=0xA5", File.ReadAllText("gpio.txt"))
        Assert.False(File.Exists("digital.txt"))
        form.Close()
    End Sub

    ''' <summary>
    ''' Rewriting cashdrawer.txt with drawer1=0 must turn textDrawer1 back to Close with no click,
    ''' so the state is read from the file again and again while the cash tab is shown. Once the tab
    ''' control is set to its first page, a change to drawer1=1 must not show as Open, so polling
    ''' stops when the tab is left.
    ''' </summary>
    <Fact>
    Public Sub CashDrawerOpensAndIsPolledUntilTheTabIsLeft()
        Dim form = Ui.Open("PX-G200")
        Ui.Click(form, "cash_btn1")
        Assert.Contains("drawer1=1", File.ReadAllText("cashdrawer.txt"))
        Assert.True(Ui.WaitFor(Function() Ui.Text(form, "textDrawer1") = "Open"))
        Assert.Equal("Close", Ui.Text(form, "textDrawer2"))
        Ui.Click(form, "cash_btn2")
        Assert.True(Ui.WaitFor(Function() Ui.Text(form, "textDrawer2") = "Open"))
        File.WriteAllText("cashdrawer.txt", "drawer1=0" & vbLf & "drawer2=1" & vbLf)
        Assert.True(Ui.WaitFor(Function() Ui.Text(form, "textDrawer1") = "Close"))
        Ui.Find(Of TabControl)(form, "Page").SelectedIndex = 0
        File.WriteAllText("cashdrawer.txt", "drawer1=1" & vbLf & "drawer2=0" & vbLf)
        Assert.False(Ui.WaitFor(Function() Ui.Text(form, "textDrawer1") = "Open", 2))
        form.Close()
    End Sub

    <Fact>
    Public Sub WatchdogStartsRefreshesAndStops()
        Dim form = Ui.Open("PX-D100")
        Dim timeout = Ui.Reach(Of TextBox)(form, "SetTimeout")
        Ui.Click(form, "watchdog_start")
        timeout.Text = "abc"
        Ui.Click(form, "watchdog_start")
        ' Two messages for two clicks: the field's starting text is refused as a number just as
        ' "abc" is.
        Assert.Equal({"Please type in number.", "Please type in number."}, Ui.Messages)
        timeout.Text = "256"
        Ui.Click(form, "watchdog_start")
        ' 256 is refused before anything is written, so no watchdog.txt exists yet.
        Assert.False(File.Exists("watchdog.txt"))
        Ui.Reach(Of RadioButton)(form, "WDT_MIN").Checked = True
        timeout.Text = "30"
        Ui.Click(form, "watchdog_start")
        Assert.Contains("unit=min", File.ReadAllText("watchdog.txt"))
        Assert.Contains("timeout=30", File.ReadAllText("watchdog.txt"))
        Assert.Contains("state=running", File.ReadAllText("watchdog.txt"))
        ' Count_SEC must count to at least 2 while the watchdog runs. The reset writes recount=1
        ' and must bring it back under 2, and stopping sets it to 0. Val gives 0 for a blank or
        ' non-numeric label, so the checks never throw on one.
        Assert.True(Ui.WaitFor(Function() Val(Ui.Text(form, "Count_SEC")) >= 2))
        Ui.Click(form, "watchdog_reset")
        Assert.Contains("recount=1", File.ReadAllText("watchdog.txt"))
        Assert.True(Val(Ui.Text(form, "Count_SEC")) < 2)
        Ui.Click(form, "watchdog_stop")
        Assert.Contains("state=stopped", File.ReadAllText("watchdog.txt"))
        Assert.Equal("0", Ui.Text(form, "Count_SEC"))
        form.Close()
    End Sub

    <Fact>
    Public Sub HardwareMonitorShowsTheReadingsUntilStopped()
        Dim form = Ui.Open("PX-G200")
        File.WriteAllText("hwmonitor.txt", "voltage1=3.3456" & vbLf & "voltage7=1.125" & vbLf & "fan2=2500.5" & vbLf & "temp1=45.5" & vbLf)
        Ui.Click(form, "Monitor")
        Assert.Equal("Stop", Ui.Text(form, "Monitor"))
        ' 3.3456 shows as 3.35 and 1.125 as 1.12, so voltages are rounded to two places and the
        ' exact midpoint goes to the even digit. Fan and temperature values are shown as written.
        Assert.True(Ui.WaitFor(Function() Ui.Text(form, "Voltage01") = "3.35"))
        Assert.Equal("1.12", Ui.Text(form, "Voltage07"))
        Assert.Equal("2500.5", Ui.Text(form, "FanSpeed2"))
        Assert.Equal("45.5", Ui.Text(form, "CPUtemp1"))
        Ui.Click(form, "Monitor")
        Assert.Equal("Start", Ui.Text(form, "Monitor"))
        File.WriteAllText("hwmonitor.txt", "voltage1=5" & vbLf)
        ' While stopped, a new value in the file must not reach Voltage01. After a restart it
        ' shows as "5", not "5.00", so trailing zeros are dropped.
        Assert.False(Ui.WaitFor(Function() Ui.Text(form, "Voltage01") = "5", 2))
        Ui.Click(form, "Monitor")
        Assert.True(Ui.WaitFor(Function() Ui.Text(form, "Voltage01") = "5"))
        form.Close()
    End Sub

    <Fact>
    Public Sub BatteryListsItsRegistersOnlyWhenItAnswers()
        Dim form = Ui.Open("PX-G200")
        File.WriteAllText("battery.txt", "present=1" & vbLf & "Voltage=12000" & vbLf & "Current=-250" & vbLf & "CellBoltage04=3300" & vbLf)
        Ui.Click(form, "BatteryBtn")
        Dim list = Ui.Find(Of ListBox)(form, "BatteryList").Items.Cast(Of String)().ToList()
        ' The file names only three of the 32 registers. The first line,
        ' 0x01_RemainingCapacityAlarm, is absent from the file and shows 0. Keys must match the
        ' register names exactly as spelled, CellBoltage04 included, and register 0x3C comes last.
        Assert.Equal(32, list.Count)
        Assert.Equal("0x01_RemainingCapacityAlarm:0", list(0))
        Assert.Contains("0x09_Voltage:12000", list)
        Assert.Contains("0x0A_Current:-250", list)
        Assert.Equal("0x3C_CellBoltage04:3300", list(31))
        File.WriteAllText("battery.txt", "present=0" & vbLf)
        Ui.Click(form, "BatteryBtn")
        ' present=0 must leave the list empty rather than keep the earlier lines.
        Assert.Empty(Ui.Find(Of ListBox)(form, "BatteryList").Items)
        form.Close()
    End Sub
End Class
