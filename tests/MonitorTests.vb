''' <summary>
''' Drives the whole program through Program, pointing its main-unit and display-unit links at
''' ControllerStub devices that serve fixed registers, and checks what the monitor window shows and
''' what it sends. Each test builds a fresh Program and sets Common.MainIP or Common.ShowIP only
''' after the window is up. It then polls with WaitFor until the monitor has caught up. WaitFor
''' returns quietly after ten seconds, so the assertion after it is what fails when the expected
''' state never arrives. The four colours are compared with the first pixel of a state image, as
''' read by Program.Colour.
''' </summary>
Public Class MonitorTests
    Private Shared ReadOnly SwitchOn As Integer = Color.FromArgb(0, &H60, &HFF).ToArgb()
    Private Shared ReadOnly SwitchOff As Integer = Color.FromArgb(&HC0, &HC0, &HC0).ToArgb()
    Private Shared ReadOnly Lit As Integer = Color.FromArgb(0, &HC0, 0).ToArgb()
    Private Shared ReadOnly Unlit As Integer = Color.FromArgb(&H80, &H80, &H80).ToArgb()

    <Fact>
    Public Sub WithBothLinksDown_TheMonitorShowsPlaceholders()
        Using P As New Program()
            ' Program starts with both error flags set and no addresses, so no link can come up.
            ' Waiting for a non-empty date label only makes sure the monitor has drawn once before
            ' the placeholders are checked.
            P.WaitFor(Function() P.Text("Label118") <> "")
            Assert.Equal("---", P.Text("Label36"))
            Assert.Equal("---", P.Text("Label15"))
            Assert.Equal("XX-XX-XX", P.Text("Label118"))
            Assert.Equal("XX:XX:XX", P.Text("Label120"))
            Assert.False(P.Control("Button22").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TheMonitorShowsTheMainUnitsLiveValues()
        Using P As New Program()
            ' Code 91 names the main unit an FPC1000M, hence the (M) suffixes. Registers 201 and
            ' 202 (12 and 10) are expected as V1.2 and V1.0, and 2024, 5 and 20 as the date
            ' 2024-05-20.
            Common.MainIP = P.Device("200 91", "201 12", "202 10", "203 2024", "204 5", "205 20", "12 350", "49 2", "50 1",
                                     "101 2", "103 4096", "105 1", "106 1", "3000 1", "3500 1", "3501 1")
            P.WaitFor(Function() P.Text("Label15") <> "---" And P.Text("Label15") <> "")
            Assert.Equal("V1.2(M)", P.Text("Label15"))
            Assert.Equal("V1.0(M)", P.Text("Label20"))
            Assert.Equal("2024-05-20(M)", P.Text("Label24"))
            ' Register 12 is read as 350 kPa, which is 3.50 bar, and 50.75 psi at 0.145 psi per
            ' kPa.
            Assert.Equal("350kPa,3.50bar,50.75psi", P.Text("Label36"))
            Assert.Equal("- - -", P.Text("Label2"))
            ' The first field, 65538, is register 50 (1) times 65536 plus register 49 (2).
            Assert.Equal("65538:0:0", P.Text("Label34"))
            Assert.Equal({"电压过高警告"}, P.Items("ListBox4"))
            Assert.Equal("警告(1)", P.Text("Label46"))
            Assert.Equal({"电动机故障"}, P.Items("ListBox1"))
            Assert.Equal("故障(1)", P.Text("Label43"))
            Assert.Equal("远程起动", P.Text("Label56"))
            Assert.Equal(SwitchOn, P.Colour("PictureBox1"))
            Assert.Equal(SwitchOff, P.Colour("PictureBox2"))
            Assert.Equal(Lit, P.Colour("PictureBox14"))
            Assert.Equal(Unlit, P.Colour("PictureBox15"))
            Assert.True(P.Control("Button22").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TheMonitorShowsTheDisplayUnitsClockTemperatureAndPipePressure()
        Using P As New Program()
            ' Code 90 names the display unit an FPC1000D. 24, 12 and 15 are expected as
            ' 2024-12-15, and 10, 30 and 0 as 10:30:00.
            Common.ShowIP = P.Device("200 90", "201 11", "202 10", "25 24", "26 12", "27 15", "29 10", "30 30", "31 0",
                                     "10 420", "60 0", "61 65526")
            P.WaitFor(Function() P.Text("Label15") = "V1.1(D)")
            Assert.Equal("2024-12-15", P.Text("Label118"))
            Assert.Equal("10:30:00", P.Text("Label120"))
            ' Register 61 holds 65526, which as a signed 16-bit value is -10, so -1.0℃ in tenths;
            ' -1.0 × 1.8 + 32 gives 30.2°F.
            Assert.Equal("-1.0℃,30.2°F", P.Text("Label52"))
            Assert.Equal("420kPa,4.20bar,60.90psi", P.Text("Label50"))
        End Using
    End Sub

    <Fact>
    Public Sub AButtonReachesTheDeviceAsACoilWrite()
        Using P As New Program()
            Common.MainIP = P.Device("200 91")
            P.WaitFor(Function() P.Text("Label15").EndsWith("(M)"))
            CType(P.Control("Button22"), Button).PerformClick()
            P.WaitFor(Function() P.Stubs(0).Coils.ContainsKey(1))
            CType(P.Control("Button29"), Button).PerformClick()
            P.WaitFor(Function() P.Stubs(0).Coils.ContainsKey(8))
            Assert.True(P.Stubs(0).Coils(1))
            Assert.False(P.Stubs(0).Coils(8))
            Assert.Equal(2, P.Stubs(0).Coils.Count)
        End Using
    End Sub

    <Fact>
    Public Sub AnAlarmHeaderStopsFlashingWhenItsAlarmsClearOrTheLinksAreLost()
        Using P As New Program()
            Array.Clear(Common.RealTimeByteData, 0, Common.RealTimeByteData.Length)
            Common.RealTimeByteData(1) = 2
            Common.RealTimeByteData(3) = 4096
            Common.MainConnContrType = "FPC1000M"
            Common.ComData_Err = False
            ' A yellow or red header shows only while the label flashes, so the test waits for
            ' that colour before changing the state that should stop it.
            P.WaitFor(Function() P.Control("Label46").BackColor = Color.Yellow)
            Common.RealTimeByteData(1) = 0
            P.WaitFor(Function() P.Text("Label46") = "警告(0)")
            Assert.Equal(Color.White, P.Control("Label46").BackColor)
            P.WaitFor(Function() P.Control("Label43").BackColor = Color.Red)
            ' The fault data is still set, so a white header without a count can only come from
            ' the lost link.
            Common.ComData_Err = True
            P.WaitFor(Function() P.Text("Label43") = "故障")
            Assert.Equal(Color.White, P.Control("Label43").BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub ALostLinkTurnsTheMonitorToPlaceholdersUntilTheDeviceIsBack()
        Using P As New Program()
            Common.MainIP = P.Device("200 91", "201 12")
            Common.ShowIP = P.Device("200 90", "61 253")
            P.WaitFor(Function() P.Text("Label52") = "25.3℃,77.5°F")
            ' Stubs(1) is the display unit, added second. Stopping it must blank only the display
            ' unit's values, while the main unit's version stays.
            P.Stubs(1).Stop()
            P.WaitFor(Function() P.Text("Label118") = "XX-XX-XX")
            Assert.Equal("---", P.Text("Label52"))
            Assert.Equal("V1.2(M)", P.Text("Label15"))
            P.Stubs(0).Stop()
            P.WaitFor(Function() P.Text("Label15") = "---")
            ' Repeats the waited condition because WaitFor gives up silently after ten seconds.
            Assert.Equal("---", P.Text("Label15"))
            Assert.False(P.Control("Button22").Enabled)
            P.Stubs(0).Start("127.0.0.1", CInt(Common.MainIP.Split(":"c)(1)))
            P.WaitFor(Function() P.Text("Label15") = "V1.2(M)")
            Assert.Equal("V1.2(M)", P.Text("Label15"))
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingALanguageTurnsTheWindowAndANewMonitorToIt()
        Using P As New Program()
            Dim Menu As ToolStripItemCollection = P.Main.MainMenuStrip.Items
            Dim Languages As ToolStripItemCollection = CType(Menu("LanguageToolStripMenuItem"), ToolStripMenuItem).DropDownItems
            Try
                Languages("EnglishToolStripMenuItem").PerformClick()
                Assert.Equal(Common._Language.英文, Common.Language)
                Assert.Equal("FPC1000 Monitor", P.Main.Text)
                Assert.Equal("Monitor", Menu("MonitorToolStripMenuItem").Text)
                ' The monitor is closed and reopened from the menu so that it is built under
                ' English, and the device is added only after that.
                P.Monitor().Close()
                Menu("MonitorToolStripMenuItem").PerformClick()
                Common.MainIP = P.Device("200 91", "101 2", "3000 1")
                P.WaitFor(Function() P.Text("Label46") = "Warn(1)")
                Assert.Equal("Sensor Info", P.Text("GroupBox1"))
                Assert.Equal({"Over Voltage Warn"}, P.Items("ListBox4"))
                ' Switching to Traditional Chinese must also reach the monitor that is already
                ' open, which the wait on Label56 checks.
                Languages("TraditionalChineseToolStripMenuItem").PerformClick()
                Assert.Equal("FPC1000 監控", P.Main.Text)
                P.WaitFor(Function() P.Text("Label56") = "遠程起動")
                Assert.Equal("遠程起動", P.Text("Label56"))
            Finally
                ' Restores the Chinese choice, whose strings the other tests assert, even when an
                ' assertion above fails.
                Languages("ChineseToolStripMenuItem").PerformClick()
            End Try
        End Using
    End Sub
End Class
