' Refreshes the monitor form from the shared real-time words on each Timer1 tick, or blanks it
' when both communication error flags are set. The live path fills the status and countdown labels
' from RealTimeData. It then decodes warning and fault bits from RealTimeByteData into two list
' boxes, whose header labels flash while they are non-empty. Clock, versions, sensor values, pipe
' pressure and I/O lamps refresh only when the controller types allow it. The handler reads state
' held elsewhere (the error flags, MainConnContrType, ShowConnContrType, the BigConfig blocks and
' the real-time arrays), and any block it skips keeps its previous values until a later tick
' reaches it.
Imports NorleNix
Imports NorleNix.SharedFun
Imports NorleNix.Common

Partial Public Class Frm_Monitor_1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The form is rebuilt from the latest arrays on every tick rather than by tracking changes,
    ''' except the two alarm list boxes, which are rebuilt only when their contents differ.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Blanking needs both flags set; with only one of them set, the live branch still runs and
        ' shows whatever the real-time arrays currently hold.
        If ComData_Err And ComDataShow_Err Then
            ' Each value label gets "---", while the caption labels paired with them (such as
            ' Label41 or Label7) and the input and output name labels keep their last text.
            Label36.Text = "---"
            Label2.Text = "---"
            Label1.Text = "---"
            Label44.Text = "---"

            Label132.Text = "---"
            ' Label133 and Label137 get "---" but keep whatever visibility the last live tick gave
            ' them.
            Label133.Text = "---"
            Label136.Text = "---"
            Label137.Text = "---"
            Label134.Text = "---"
            Label91.Text = "---"
            Label92.Text = "---"
            Label31.Text = "---"
            Label33.Text = "---"
            Label34.Text = "---"
            Label35.Text = "---"
            Label45.Text = "---"
            Label48.Text = "---"
            Label52.Text = "---"
            Label15.Text = "---"
            Label20.Text = "---"
            Label24.Text = "---"
            Label9.Text = "---"
            Label10.Text = "---"
            Label50.Text = "---"
            ' These placeholders match the ones the live path shows when the displayed controller
            ' is not an FPC1000D.
            Label118.Text = "XX-XX-XX"
            Label120.Text = "XX:XX:XX"
            ' With both boxes empty, the next live tick refills them through the count-mismatch
            ' test as soon as any alarm bit is set.
            ListBox1.Items.Clear()
            ListBox4.Items.Clear()
            ' The headers are reset without a count and stop flashing. The live path always
            ' appends one, even "(0)".
            Label46.Text = GetStr(UseStr.警告报警)
            Label43.Text = GetStr(UseStr.故障报警)
            Label46.BackColor = Color.White
            Label43.BackColor = Color.White


            ' The panel is disabled before ApplyLanguage runs, so the localized texts are restored
            ' over a non-interactive panel.
            Panel2.Enabled = False
            ApplyLanguage()
            ' The sixteen boxes reset here are exactly the ones SetLedOutPut updates in the live
            ' path, and the eleven switch images below match the boxes SetInput updates, so no
            ' lamp keeps its last live image while communication is down.
            PictureBox14.Image = My.Resources.Green_Ulight
            PictureBox15.Image = My.Resources.Green_Ulight
            PictureBox16.Image = My.Resources.Green_Ulight
            PictureBox17.Image = My.Resources.Green_Ulight
            PictureBox43.Image = My.Resources.Green_Ulight
            PictureBox44.Image = My.Resources.Green_Ulight
            PictureBox8.Image = My.Resources.Green_Ulight
            PictureBox9.Image = My.Resources.Green_Ulight
            PictureBox23.Image = My.Resources.Green_Ulight
            PictureBox24.Image = My.Resources.Green_Ulight
            PictureBox32.Image = My.Resources.Green_Ulight
            PictureBox7.Image = My.Resources.Green_Ulight
            PictureBox10.Image = My.Resources.Green_Ulight
            PictureBox11.Image = My.Resources.Green_Ulight
            PictureBox13.Image = My.Resources.Green_Ulight
            PictureBox18.Image = My.Resources.Green_Ulight

            PictureBox1.Image = My.Resources.开关_断
            PictureBox2.Image = My.Resources.开关_断
            PictureBox3.Image = My.Resources.开关_断
            PictureBox4.Image = My.Resources.开关_断
            PictureBox5.Image = My.Resources.开关_断
            PictureBox41.Image = My.Resources.开关_断
            PictureBox42.Image = My.Resources.开关_断
            PictureBox6.Image = My.Resources.开关_断
            PictureBox12.Image = My.Resources.开关_断
            PictureBox26.Image = My.Resources.开关_断
            PictureBox25.Image = My.Resources.开关_断
        Else
            ' The two extra sensor readings and the temperature label are filled only when the
            ' displayed controller is an FPC1000D.
            If ShowConnContrType = "FPC1000D" Then
                ReadConfigSensor(BigConfig_3676, 0, 1, Mod_Enum_FPC1000M_D.JianKong.JianKong29, Label7, Label9, 20)
                ReadConfigSensor(BigConfig_3720, 0, 1, Mod_Enum_FPC1000M_D.JianKong.JianKong30, Label8, Label10, 20)
                ' &H7FFF and &H7FFE are checked before conversion and shown as "++++" and "####"
                ' instead of a number; any other raw value is treated as tenths of a degree.
                If RealTimeData(61) = &H7FFF Then
                    Label52.Text = "++++"
                ElseIf RealTimeData(61) = &H7FFE Then
                    Label52.Text = "####"
                Else
                    ' Example: if Cint16 yields 253, this shows "25.3℃,77.5°F", since 32 + 25.3 ×
                    ' 1.8 = 77.54, which the "0.0" format rounds to 77.5.
                    Label52.Text = Format(Cint16(RealTimeData(61)) / 10.0, "0.0") & "℃," & Format(32 + Cint16(RealTimeData(61)) / 10.0 * 1.8, "0.0") & "°F"
                End If
            Else
                ' Without an FPC1000D they have no source, as when none was ever connected.
                Label9.Text = "---"
                Label10.Text = "---"
                Label52.Text = "---"
            End If

            ' Word 20 is a seconds count shown next to the status text from word 19; at zero only
            ' the status text appears and the seconds label is hidden.
            If RealTimeData(20) = 0 Then
                Label132.Text = GetDisplayStr(Status_C, Status_TW, Status_E, RealTimeData(19))
                Label133.Visible = False

            Else
                ' Whichever way bit 15 of word 20 falls, Label132 gets the status text from word
                ' 19 and Label133 shows word 20 with an "s" suffix, so 12 gives "12s".
                Label133.Visible = True
                If BitByteN(RealTimeData(20), 15) Then
                    Label132.Text = GetDisplayStr(Status_C, Status_TW, Status_E, RealTimeData(19))
                    Label133.Text = RealTimeData(20) & "s"
                Else
                    Label132.Text = GetDisplayStr(Status_C, Status_TW, Status_E, RealTimeData(19))
                    Label133.Text = RealTimeData(20) & "s"
                End If
            End If

            ' This follows the same pattern as the status pair: word 21 selects the start text and
            ' word 22 is its seconds count, with Label137 hidden while it is zero.
            If RealTimeData(22) = 0 Then
                Label136.Text = GetDisplayStr(Start_C, Start_TW, Start_E, RealTimeData(21))
                Label137.Visible = False
            Else
                Label137.Visible = True
                If BitByteN(RealTimeData(22), 15) Then
                    Label136.Text = GetDisplayStr(Start_C, Start_TW, Start_E, RealTimeData(21))
                    Label137.Text = RealTimeData(22) & "s"
                Else
                    Label136.Text = GetDisplayStr(Start_C, Start_TW, Start_E, RealTimeData(21))
                    Label137.Text = RealTimeData(22) & "s"
                End If
            End If
            ' Word 23 is formatted through DisplayTime_sec, while words 24 and 32 are shown raw
            ' with an "s" suffix.
            Label134.Text = DisplayTime_sec(RealTimeData(23))
            Label91.Text = RealTimeData(24) & "s"
            Label92.Text = RealTimeData(32) & "s"
            ' The words are joined without zero padding, so 1, 5 and 9 show as "1:5:9".
            Label31.Text = RealTimeData(43) & ":" & RealTimeData(44) & ":" & RealTimeData(45)
            Label33.Text = RealTimeData(46) & ":" & RealTimeData(47) & ":" & RealTimeData(48)
            ' The first field comes from passing words 50 and 49 to CU16toUInt32, followed by
            ' words 51 and 52 as plain fields; Label35 below uses words 54 and 53 the same way.
            Label34.Text = CU16toUInt32(RealTimeData(50), RealTimeData(49)) & ":" & RealTimeData(51) & ":" & RealTimeData(52)
            Label35.Text = CU16toUInt32(RealTimeData(54), RealTimeData(53))
            'RUN
            If BitState(RealTimeByteData(6), 0) Then
                If Language = Common._Language.简体中文 Then

                    Label45.Text = "运行"
                Else
                    Label45.Text = "Run"
                End If

                ' Label48 shows the start-function text from word 55 in both run and stop states
                ' and is made visible either way.
                Label48.Text = GetDisplayStr(StartFunc_C, StartFunc_TW, StartFunc_E, RealTimeData(55))

                Label48.Visible = True
            Else
                If Language = Common._Language.简体中文 Then
                    Label45.Text = "停机"
                Else
                    Label45.Text = "Stop"
                End If
                Label48.Text = GetDisplayStr(StartFunc_C, StartFunc_TW, StartFunc_E, RealTimeData(55))
                Label48.Visible = True
            End If

            ' One list collects the warning texts, then is cleared and reused for faults; texts
            ' are added in the order the bits are tested, which is the order the list box shows
            ' them.
            Dim list_war As New List(Of String)
            ' Warning bits in RealTimeByteData(1) are bits 0 to 7 and 10 to 14; bits 8, 9 and 15
            ' produce no entry.
            If BitState(RealTimeByteData(1), 0) Then
                list_war.Add(GetStr(UseStr.电压无警告))
            End If
            If BitState(RealTimeByteData(1), 1) Then
                list_war.Add(GetStr(UseStr.电压过高警告))
            End If

            If BitState(RealTimeByteData(1), 2) Then
                list_war.Add(GetStr(UseStr.电压过低警告))
            End If

            If BitState(RealTimeByteData(1), 3) Then
                list_war.Add(GetStr(UseStr.频率过高警告))
            End If

            If BitState(RealTimeByteData(1), 4) Then
                list_war.Add(GetStr(UseStr.频率过低警告))
            End If

            If BitState(RealTimeByteData(1), 5) Then
                list_war.Add(GetStr(UseStr.电流过高警告))
            End If

            If BitState(RealTimeByteData(1), 6) Then
                list_war.Add(GetStr(UseStr.电流过低警告))
            End If
            If BitState(RealTimeByteData(1), 7) Then
                list_war.Add(GetStr(UseStr.缺相L1警告))
            End If

            If BitState(RealTimeByteData(1), 10) Then
                list_war.Add(GetStr(UseStr.逆相序警告))
            End If
            If BitState(RealTimeByteData(1), 11) Then
                list_war.Add(GetStr(UseStr.相位不平衡警告))
            End If
            If BitState(RealTimeByteData(1), 12) Then
                list_war.Add(GetStr(UseStr.电动机警告))
            End If
            If BitState(RealTimeByteData(1), 13) Then
                list_war.Add(GetStr(UseStr.泵室警告))
            End If
            If BitState(RealTimeByteData(1), 14) Then
                list_war.Add(GetStr(UseStr.传感器警告))
            End If
            ' RealTimeByteData(2) is tested at bits 0, 1, 3, 4, 5 and 7 here and at bits 8 and 9
            ' after the sensor entries, so the two ambient temperature texts always come last. Bit
            ' 3 is also read by the refresh gate further down.
            If BitState(RealTimeByteData(2), 0) Then
                list_war.Add(GetStr(UseStr.测试电磁阀电磁阀警告))
            End If

            If BitState(RealTimeByteData(2), 1) Then
                list_war.Add(GetStr(UseStr.启动失败警告))
            End If

            If BitState(RealTimeByteData(2), 3) Then
                list_war.Add(GetStr(UseStr.CAN通信失败警告))
            End If

            If BitState(RealTimeByteData(2), 4) Then
                list_war.Add(GetStr(UseStr.接地警告))
            End If
            If BitState(RealTimeByteData(2), 5) Then
                list_war.Add(GetStr(UseStr.锁定转子电流警告))
            End If
            If BitState(RealTimeByteData(2), 7) Then
                list_war.Add(GetStr(UseStr.测试失败警告))
            End If

            ' Each sensor takes a four-bit group of RealTimeByteData(7): the lowest bit gives its
            ' open-circuit warning and the highest its out-of-range warning, so sensor 3 uses bits
            ' 8 and 11.
            If BitState(RealTimeByteData(7), 0) Then
                list_war.Add(GetStr(UseStr.传感器1开路警告))
            End If

            If BitState(RealTimeByteData(7), 3) Then
                list_war.Add(GetStr(UseStr.传感器1超范围警告))
            End If
            If BitState(RealTimeByteData(7), 4) Then
                list_war.Add(GetStr(UseStr.传感器2开路警告))
            End If

            If BitState(RealTimeByteData(7), 7) Then
                list_war.Add(GetStr(UseStr.传感器2超范围警告))
            End If
            If BitState(RealTimeByteData(7), 8) Then
                list_war.Add(GetStr(UseStr.传感器3开路警告))
            End If
            If BitState(RealTimeByteData(7), 11) Then
                list_war.Add(GetStr(UseStr.传感器3超范围警告))
            End If
            If BitState(RealTimeByteData(7), 12) Then
                list_war.Add(GetStr(UseStr.传感器4开路警告))
            End If
            If BitState(RealTimeByteData(7), 15) Then
                list_war.Add(GetStr(UseStr.传感器4超范围警告))
            End If

            '扩展传感器预警
            If BitState(RealTimeByteData(10), 0) Then
                list_war.Add(GetStr(UseStr.扩展传感器1开路警告))
            End If

            If BitState(RealTimeByteData(10), 3) Then
                list_war.Add(GetStr(UseStr.扩展传感器1超范围警告))
            End If
            If BitState(RealTimeByteData(10), 4) Then
                list_war.Add(GetStr(UseStr.扩展传感器2开路警告))
            End If

            If BitState(RealTimeByteData(10), 7) Then
                list_war.Add(GetStr(UseStr.扩展传感器2超范围警告))
            End If
            If BitState(RealTimeByteData(2), 8) Then
                list_war.Add(GetStr(UseStr.环境温度高警告))
            End If
            If BitState(RealTimeByteData(2), 9) Then
                list_war.Add(GetStr(UseStr.环境温度低警告))
            End If
            ' The box is rebuilt only when the count differs or a collected text is missing from
            ' it, so an unchanged alarm set leaves its items, selection and scroll position alone.
            ' The same texts in a different order count as unchanged.
            If list_war.Count <> ListBox4.Items.Count Then
                ListBox4.Items.Clear()
                ListBox4.Items.AddRange(list_war.ToArray())
            Else
                For Each item In list_war
                    If Not ListBox4.Items.Contains(item) Then
                        ListBox4.Items.Clear()
                        ListBox4.Items.AddRange(list_war.ToArray())
                        Exit For
                    End If
                Next
            End If
            ' The header count is read from the list box after the update, so it always matches
            ' what is listed.
            If ListBox4.Items.Count > 0 Then
                Label46.Text = GetStr(UseStr.警告报警) & "(" & ListBox4.Items.Count & ")"
                ' Each tick with warnings swaps between yellow and white, so the label flashes at
                ' the timer interval. When the count drops to zero, it stays white.
                If Label46.BackColor <> Color.Yellow Then
                    Label46.BackColor = Color.Yellow
                Else
                    Label46.BackColor = Color.White
                End If
            Else
                Label46.Text = GetStr(UseStr.警告报警) & "(0)"
                Label46.BackColor = Color.White
            End If
            ' Clearing here leaves ListBox4 intact, because AddRange was given the separate array
            ' made by ToArray.
            list_war.Clear()
            ' Fault bits in RealTimeByteData(3) and (4) follow the warning bits in (1) and (2)
            ' position for position, including bits 8 and 9 of (4) for ambient temperature, which
            ' are again tested last.
            If BitState(RealTimeByteData(3), 0) Then
                list_war.Add(GetStr(UseStr.电压无故障))
            End If
            If BitState(RealTimeByteData(3), 1) Then
                list_war.Add(GetStr(UseStr.电压过高故障))
            End If

            If BitState(RealTimeByteData(3), 2) Then
                list_war.Add(GetStr(UseStr.电压过低故障))
            End If

            If BitState(RealTimeByteData(3), 3) Then
                list_war.Add(GetStr(UseStr.频率过高故障))
            End If

            If BitState(RealTimeByteData(3), 4) Then
                list_war.Add(GetStr(UseStr.频率过低故障))
            End If

            If BitState(RealTimeByteData(3), 5) Then
                list_war.Add(GetStr(UseStr.电流过高故障))
            End If
            If BitState(RealTimeByteData(3), 6) Then
                list_war.Add(GetStr(UseStr.电流过低故障))
            End If
            If BitState(RealTimeByteData(3), 7) Then
                list_war.Add(GetStr(UseStr.缺相L1故障))
            End If
            If BitState(RealTimeByteData(3), 10) Then
                list_war.Add(GetStr(UseStr.逆相序故障))
            End If
            If BitState(RealTimeByteData(3), 11) Then
                list_war.Add(GetStr(UseStr.相位不平衡故障))
            End If
            If BitState(RealTimeByteData(3), 12) Then
                list_war.Add(GetStr(UseStr.电动机故障))
            End If
            If BitState(RealTimeByteData(3), 13) Then
                list_war.Add(GetStr(UseStr.泵室故障))
            End If
            If BitState(RealTimeByteData(3), 14) Then
                list_war.Add(GetStr(UseStr.传感器故障))
            End If
            If BitState(RealTimeByteData(4), 0) Then
                list_war.Add(GetStr(UseStr.测试电磁阀电磁阀故障))
            End If
            If BitState(RealTimeByteData(4), 1) Then
                list_war.Add(GetStr(UseStr.启动失败故障))
            End If
            If BitState(RealTimeByteData(4), 3) Then
                list_war.Add(GetStr(UseStr.CAN通信失败故障))
            End If
            If BitState(RealTimeByteData(4), 4) Then
                list_war.Add(GetStr(UseStr.接地故障))
            End If
            If BitState(RealTimeByteData(4), 5) Then
                list_war.Add(GetStr(UseStr.锁定转子电流故障))
            End If
            If BitState(RealTimeByteData(4), 7) Then
                list_war.Add(GetStr(UseStr.测试失败故障))
            End If

            ' Sensor faults have only an open-circuit bit per sensor, at the lowest bit of each
            ' four-bit group of RealTimeByteData(8); no out-of-range fault is tested.
            If BitState(RealTimeByteData(8), 0) Then
                list_war.Add(GetStr(UseStr.传感器1开路故障))
            End If
            If BitState(RealTimeByteData(8), 4) Then
                list_war.Add(GetStr(UseStr.传感器2开路故障))
            End If
            If BitState(RealTimeByteData(8), 8) Then
                list_war.Add(GetStr(UseStr.传感器3开路故障))
            End If
            If BitState(RealTimeByteData(8), 12) Then
                list_war.Add(GetStr(UseStr.传感器4开路故障))
            End If

            ' Bits 8 and 12 of RealTimeByteData(10) give the extension sensor faults, each eight
            ' bits above its open-circuit warning bit.
            If BitState(RealTimeByteData(10), 8) Then
                list_war.Add(GetStr(UseStr.扩展传感器1开路故障))
            End If
            If BitState(RealTimeByteData(10), 12) Then
                list_war.Add(GetStr(UseStr.扩展传感器2开路故障))
            End If

            If BitState(RealTimeByteData(4), 8) Then
                list_war.Add(GetStr(UseStr.环境温度高故障))
            End If
            If BitState(RealTimeByteData(4), 9) Then
                list_war.Add(GetStr(UseStr.环境温度低故障))
            End If

            ' This is the same rebuild test as for ListBox4, applied to the fault list.
            If list_war.Count <> ListBox1.Items.Count Then
                ListBox1.Items.Clear()
                ListBox1.Items.AddRange(list_war.ToArray())
            Else
                For Each item In list_war
                    If Not ListBox1.Items.Contains(item) Then
                        ListBox1.Items.Clear()
                        ListBox1.Items.AddRange(list_war.ToArray())
                        Exit For
                    End If
                Next
            End If
            If ListBox1.Items.Count > 0 Then
                Label43.Text = GetStr(UseStr.故障报警) & "(" & ListBox1.Items.Count & ")"
                ' Faults flash red and white the same way as warnings, and likewise stay white at
                ' zero faults.
                If Label43.BackColor <> Color.Red Then
                    Label43.BackColor = Color.Red
                Else
                    Label43.BackColor = Color.White
                End If
            Else
                Label43.Text = GetStr(UseStr.故障报警) & "(0)"
                Label43.BackColor = Color.White
            End If
            ' The clock, versions, sensors and I/O refresh only when the main controller is an
            ' FPC1000M, or the shown one is an FPC1000D with bit 3 of word 2 clear; that is the
            ' same bit listed as the CAN communication warning. Otherwise Panel2 is disabled and
            ' ApplyLanguage runs, while the status, timer and alarm lists above still refresh.
            If MainConnContrType = "FPC1000M" Or (ShowConnContrType = "FPC1000D" And Not BitState(RealTimeByteData(2), 3)) Then

                ' Only an FPC1000D supplies a clock. The year word is prefixed with "20", and each
                ' part is padded to two digits, so a month of 3 shows as "03"; word 28 is not
                ' read.
                If ShowConnContrType = "FPC1000D" Then
                    Label118.Text = "20" & Format(RealTimeData(25), "00") & "-" & Format(RealTimeData(26), "00") & "-" & Format(RealTimeData(27), "00")
                    Label120.Text = Format(RealTimeData(29), "00") & ":" & Format(RealTimeData(30), "00") & ":" & Format(RealTimeData(31), "00")
                Else
                    Label118.Text = "XX-XX-XX"
                    Label120.Text = "XX:XX:XX"
                End If

                ' Versions are stored as tenths, so 12 shows as "V1.2". The suffix marks whose
                ' values are shown: the main FPC1000M set or the ...Show set marked "(D)".
                If MainConnContrType = "FPC1000M" Then
                    Label15.Text = "V" & Format(Common.ContrMonitorSofVersionInt / 10.0, "0.0") & "(M)"
                    Label20.Text = "V" & Format(Common.ContrMonitorHardVersionInt / 10.0, "0.0") & "(M)"
                    Label24.Text = (Common.ContrMonitorSofVersionDate) & "(M)"
                Else
                    Label15.Text = "V" & Format(Common.ContrMonitorSofVersionIntShow / 10.0, "0.0") & "(D)"
                    Label20.Text = "V" & Format(Common.ContrMonitorHardVersionIntShow / 10.0, "0.0") & "(D)"
                    Label24.Text = (Common.ContrMonitorSofVersionDateShow) & "(D)"
                End If

                ' Panel2 is re-enabled on every tick that reaches this point, which undoes a
                ' disable left by the error path or by the Else below.
                Panel2.Enabled = True
                ' Each sensor block fills a caption label and a value label; the four value labels
                ' here are the same four that the error path blanks with "---".
                ReadConfigSensor(BigConfig_3500, 0, 1, Mod_Enum_FPC1000M_D.JianKong.JianKong12, Label41, Label36, 20)
                ReadConfigSensor(BigConfig_3544, 0, 1, Mod_Enum_FPC1000M_D.JianKong.JianKong14, Label4, Label2, 20)
                ReadConfigSensor(BigConfig_3588, 0, 1, Mod_Enum_FPC1000M_D.JianKong.JianKong16, Label3, Label1, 20)
                ReadConfigSensor(BigConfig_3632, 0, 1, Mod_Enum_FPC1000M_D.JianKong.JianKong18, Label47, Label44, 20)

                If MainConnContrType = "FPC1000M" Then
                    ' ModValue 0 to 3 picks which of the four sensor blocks feeds the pipe
                    ' pressure. Values 4 and 5 read it through getPipeValue only on an FPC1000D,
                    ' and otherwise show "---". Any other value leaves Label50 untouched from the
                    ' previous tick.
                    If BigConfig_3764.ConfigList(0).ModValue = 0 Then
                        ReadConfigSensorPipe(BigConfig_3500, 0, 1, Mod_Enum_FPC1000M_D.JianKong.JianKong10, Label49, Label50, 20)
                    ElseIf BigConfig_3764.ConfigList(0).ModValue = 1 Then
                        ReadConfigSensorPipe(BigConfig_3544, 0, 1, Mod_Enum_FPC1000M_D.JianKong.JianKong10, Label49, Label50, 20)
                    ElseIf BigConfig_3764.ConfigList(0).ModValue = 2 Then
                        ReadConfigSensorPipe(BigConfig_3588, 0, 1, Mod_Enum_FPC1000M_D.JianKong.JianKong10, Label49, Label50, 20)
                    ElseIf BigConfig_3764.ConfigList(0).ModValue = 3 Then
                        ReadConfigSensorPipe(BigConfig_3632, 0, 1, Mod_Enum_FPC1000M_D.JianKong.JianKong10, Label49, Label50, 20)
                    ElseIf BigConfig_3764.ConfigList(0).ModValue = 4 Then
                        If ShowConnContrType = "FPC1000D" Then
                            getPipeValue()
                        Else
                            Label50.Text = "---"
                        End If
                    ElseIf BigConfig_3764.ConfigList(0).ModValue = 5 Then
                        If ShowConnContrType = "FPC1000D" Then
                            getPipeValue()
                        Else
                            Label50.Text = "---"
                        End If
                    End If
                Else
                    If ShowConnContrType = "FPC1000D" Then

                        ' A unit word of 3 selects the MPa display and any other value selects
                        ' kPa. In MPa mode MPa is raw/10, bar is the raw value, and psi is raw ×
                        ' 14.503 left unformatted, so 5 gives "0.5MPa,5bar,72.515psi".
                        If RealTimeData(RealTime.压力单位) = 3 Then
                            If RealTimeData(RealTime.EIP) = &H7FFF Then
                                Label50.Text = "++++MPa,++++bar,++++psi"
                            ElseIf RealTimeData(RealTime.EIP) = &H7FFE Then
                                Label50.Text = "####MPa,####bar,####psi"
                            Else
                                Label50.Text = Format(RealTimeData(RealTime.EIP) / 10.0, "0.0") & "MPa," & RealTimeData(RealTime.EIP) & "bar," & RealTimeData(RealTime.EIP) * 14.503 & "psi"
                            End If

                        Else

                            If RealTimeData(RealTime.EIP) = &H7FFF Then
                                Label50.Text = "++++kPa,++++bar,++++psi"
                            ElseIf RealTimeData(RealTime.EIP) = &H7FFE Then
                                Label50.Text = "####kPa,####bar,####psi"
                            Else
                                ' In kPa mode the raw value is shown as kPa, with bar as raw/100
                                ' and psi as raw × 0.145, both to two decimals, so 250 gives
                                ' "250kPa,2.50bar,36.25psi".
                                Label50.Text = RealTimeData(RealTime.EIP) & "kPa," & Format(RealTimeData(RealTime.EIP) / 100.0, "0.00") & "bar," & Format(RealTimeData(RealTime.EIP) * 0.145, "0.00") & "psi"
                            End If
                        End If
                    End If

                End If
                'IN A--F
                Label56.Text = GetDisplayStr(Input_10_C, Input_10_TW, Input_10_E, BigConfig_3000.ConfigList(0).ModValue)
                ' Input names come from every second entry of BigConfig_3000 (0, 2, … 16) and line
                ' up with the SetInput calls for bits 0 to 8 below; entries 18 and 20 go with bits
                ' 9 and 10 further down.
                Label66.Text = GetDisplayStr(Input_10_C, Input_10_TW, Input_10_E, BigConfig_3000.ConfigList(2).ModValue)
                Label55.Text = GetDisplayStr(Input_10_C, Input_10_TW, Input_10_E, BigConfig_3000.ConfigList(4).ModValue)
                Label54.Text = GetDisplayStr(Input_10_C, Input_10_TW, Input_10_E, BigConfig_3000.ConfigList(6).ModValue)
                Label53.Text = GetDisplayStr(Input_10_C, Input_10_TW, Input_10_E, BigConfig_3000.ConfigList(8).ModValue)
                Label11.Text = GetDisplayStr(Input_10_C, Input_10_TW, Input_10_E, BigConfig_3000.ConfigList(10).ModValue)
                Label37.Text = GetDisplayStr(Input_10_C, Input_10_TW, Input_10_E, BigConfig_3000.ConfigList(12).ModValue)
                Label32.Text = GetDisplayStr(Input_10_C, Input_10_TW, Input_10_E, BigConfig_3000.ConfigList(14).ModValue)
                Label63.Text = GetDisplayStr(Input_10_C, Input_10_TW, Input_10_E, BigConfig_3000.ConfigList(16).ModValue)

                SetInput(5, 0, PictureBox1)
                SetInput(5, 1, PictureBox2)
                SetInput(5, 2, PictureBox3)
                SetInput(5, 3, PictureBox4)
                SetInput(5, 4, PictureBox5)
                SetInput(5, 5, PictureBox41)

                SetInput(5, 6, PictureBox42)
                SetInput(5, 7, PictureBox6)
                SetInput(5, 8, PictureBox12)

                'OUT A--F
                Label39.Text = GetDisplayStr(Output_10_C, Output_10_TW, Output_10_E, BigConfig_3200.ConfigList(1).ModValue)
                ' Output names use the odd BigConfig_3200 entries. For the three configurable
                ' lamps, SetLedOutPut receives that odd entry and the even entry before it, while
                ' the fixed lamps at bits 0 to 4 and 8 to 12 receive 0 for both.
                Label67.Text = GetDisplayStr(Output_10_C, Output_10_TW, Output_10_E, BigConfig_3200.ConfigList(3).ModValue)
                Label68.Text = GetDisplayStr(Output_10_C, Output_10_TW, Output_10_E, BigConfig_3200.ConfigList(5).ModValue)

                ' These calls pass index 6 with bits 0 to 15, one picture box per bit, sixteen in
                ' all.
                SetLedOutPut(0, 0, 6, 0, PictureBox14, True)
                SetLedOutPut(0, 0, 6, 1, PictureBox15, True)
                SetLedOutPut(0, 0, 6, 2, PictureBox16, True)
                SetLedOutPut(0, 0, 6, 3, PictureBox17, True)
                SetLedOutPut(0, 0, 6, 4, PictureBox43, True)

                SetLedOutPut(BigConfig_3200.ConfigList(1).ModValue, BigConfig_3200.ConfigList(0).ModValue, 6, 5, PictureBox44, True)
                SetLedOutPut(BigConfig_3200.ConfigList(3).ModValue, BigConfig_3200.ConfigList(2).ModValue, 6, 6, PictureBox8, True)
                SetLedOutPut(BigConfig_3200.ConfigList(5).ModValue, BigConfig_3200.ConfigList(4).ModValue, 6, 7, PictureBox9, True)

                SetLedOutPut(0, 0, 6, 8, PictureBox23, True)
                SetLedOutPut(0, 0, 6, 9, PictureBox24, True)
                SetLedOutPut(0, 0, 6, 10, PictureBox32, True)
                SetLedOutPut(0, 0, 6, 11, PictureBox7, True)
                SetLedOutPut(0, 0, 6, 12, PictureBox10, True)


                ' Two more inputs, entries 18 and 20 paired with bits 9 and 10, follow the same
                ' pattern as the first nine.
                Label28.Text = GetDisplayStr(Input_10_C, Input_10_TW, Input_10_E, BigConfig_3000.ConfigList(18).ModValue)
                Label29.Text = GetDisplayStr(Input_10_C, Input_10_TW, Input_10_E, BigConfig_3000.ConfigList(20).ModValue)
                SetInput(5, 9, PictureBox26)
                SetInput(5, 10, PictureBox25)

                ' Four output names use odd entries 7 to 13, but only entries 7, 9 and 11 are
                ' paired with lamps (bits 13 to 15), so Label19 for entry 13 has no lamp here.
                Label16.Text = GetDisplayStr(Output_10_C, Output_10_TW, Output_10_E, BigConfig_3200.ConfigList(7).ModValue)
                Label17.Text = GetDisplayStr(Output_10_C, Output_10_TW, Output_10_E, BigConfig_3200.ConfigList(9).ModValue)
                Label18.Text = GetDisplayStr(Output_10_C, Output_10_TW, Output_10_E, BigConfig_3200.ConfigList(11).ModValue)
                Label19.Text = GetDisplayStr(Output_10_C, Output_10_TW, Output_10_E, BigConfig_3200.ConfigList(13).ModValue)

                SetLedOutPut(BigConfig_3200.ConfigList(7).ModValue, BigConfig_3200.ConfigList(6).ModValue, 6, 13, PictureBox11, True)
                SetLedOutPut(BigConfig_3200.ConfigList(9).ModValue, BigConfig_3200.ConfigList(8).ModValue, 6, 14, PictureBox13, True)
                SetLedOutPut(BigConfig_3200.ConfigList(11).ModValue, BigConfig_3200.ConfigList(10).ModValue, 6, 15, PictureBox18, True)
            Else
                ' Nothing in this branch writes the clock, version, sensor, pipe or I/O labels, so
                ' they keep the text from the last tick that refreshed them.
                Panel2.Enabled = False
                ApplyLanguage()

            End If
        End If


    End Sub


End Class
