' Turns the monitor's live data into display text and images, and turns button clicks into remote
' command codes. getPipeValue, ReadConfigSensor and ReadConfigSensorPipe read raw pressure values
' from RealTimeData. Each writes one label text that shows the value in three units, choosing the
' unit set from a unit code that is either 3 or something else. SetInput and SetLedOutPut map
' single bits of RealTimeByteData to switch and LED images, and GetStr picks warning and fault
' text by the current Language. The button handlers only store a code in ComCmd.RemoteControl and
' a value in RemoteControlFlag; nothing here sends them.
Imports NorleNix.Common
Imports NorleNix.My.Resources
Partial Public Class Frm_Monitor_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Members take implicit values from 0 in declaration order, and GetStr hands a member straight
    ''' to UseStr_C or UseStr_E, so inserting or reordering members changes the value carried by
    ''' every later member.
    ''' </summary>
    Private Enum UseStr
        警告报警
        故障报警
        '报警信息
        电压无警告
        电压过高警告
        电压过低警告
        频率过高警告
        频率过低警告
        电流过高警告
        电流过低警告
        缺相L1警告
        缺相L2警告
        缺相L3警告
        逆相序警告
        相位不平衡警告
        电动机警告
        泵室警告
        传感器警告
        自动巡检警告
        测试电磁阀电磁阀警告
        启动失败警告
        停机失败警告
        CAN通信失败警告


        传感器1开路警告
        传感器1过高警告
        传感器1过低警告
        传感器1超范围警告

        传感器2开路警告
        传感器2过高警告
        传感器2过低警告
        传感器2超范围警告

        传感器3开路警告
        传感器3过高警告
        传感器3过低警告
        传感器3超范围警告

        传感器4开路警告
        传感器4过高警告
        传感器4过低警告
        传感器4超范围警告
        '故障
        '2010-11-17
        电压无故障
        电压过高故障
        电压过低故障
        频率过高故障
        频率过低故障
        电流过高故障
        电流过低故障
        缺相L1故障
        缺相L2故障
        缺相L3故障
        逆相序故障
        相位不平衡故障
        电动机故障
        泵室故障
        传感器故障
        自动巡检故障
        测试电磁阀电磁阀故障
        启动失败故障
        停机失败故障
        CAN通信失败故障


        传感器1开路故障
        传感器1过高故障
        传感器1过低故障

        传感器2开路故障
        传感器2过高故障
        传感器2过低故障

        传感器3开路故障
        传感器3过高故障
        传感器3过低故障

        传感器4开路故障
        传感器4过高故障
        传感器4过低故障

        接地警告
        锁定转子电流警告
        自动转换开关警告
        测试失败警告
        备用电源相位反转警告
        备用隔离开关跳闸警告
        备用断路器跳闸警告
        电动机IO通信错误警告
        转换IO开关通信错误警告
        备用侧LRC警告

        接地故障
        锁定转子电流故障
        自动转换开关故障
        测试失败故障
        备用电源相位反转故障
        备用隔离开关跳闸故障
        备用断路器跳闸故障
        电动机IO通信错误故障
        转换IO开关通信错误故障
        备用侧LRC故障


        扩展传感器1开路警告
        扩展传感器1超范围警告

        扩展传感器2开路警告
        扩展传感器2超范围警告

        扩展传感器1开路故障
        扩展传感器2开路故障
        '2012-4-24
        环境温度高故障
        环境温度低故障
        环境温度高警告
        环境温度低警告
    End Enum
    Public Sub getPipeValue()
        ' Unit code 3 treats the raw EIP value as bar; any other code treats it as kPa.
        If (RealTimeData(RealTime.压力单位) = 3) Then
            ' The raw values 32767 and 32766 are never converted; they are checked first and shown
            ' as "++++" or "####" in all three units.
            If (RealTimeData(RealTime.EIP) = 32767) Then
                Label50.Text = "++++MPa,++++bar,++++psi"
            ElseIf (RealTimeData(RealTime.EIP) = 32766) Then
                Label50.Text = "####MPa,####bar,####psi"
            Else
                ' With unit code 3 the raw value is bar. A raw value of 25 shows
                ' "2.5MPa,25bar,362.575psi".
                Label50.Text = Format(RealTimeData(RealTime.EIP) / 10.0, "0.0") & "MPa," &
                RealTimeData(RealTime.EIP) & "bar," & (RealTimeData(RealTime.EIP) * 14.503) & "psi"
            End If
        Else
            If (RealTimeData(RealTime.EIP) = 32767) Then
                Label50.Text = "++++kPa,++++bar,++++psi"
            ElseIf (RealTimeData(RealTime.EIP) = 32766) Then
                Label50.Text = "####kPa,####bar,####psi"
            Else
                ' Here the raw value is kPa: 250 shows "250kPa,2.50bar,36.25psi", dividing by 100
                ' for bar and multiplying by 0.145 for psi.
                Label50.Text = RealTimeData(RealTime.EIP) & "kPa," &
                Format(RealTimeData(RealTime.EIP) / 100.0, "0.00") & "bar," & Format(RealTimeData(RealTime.EIP) * 0.145, "0.00") & "psi"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Simplified Chinese uses UseStr_C, and every other language except Turkey uses UseStr_E;
    ''' Turkey gets Nothing, so callers must cope with a null string.
    ''' </summary>
    Private Function GetStr(ByVal _UseStr As UseStr) As String
        If Language = _Language.简体中文 Then
            Return UseStr_C(_UseStr)
        ElseIf Language = _Language.Turkey Then
            Return Nothing
        Else
            Return UseStr_E(_UseStr)
        End If
    End Function

    Private Sub ReadConfigSensor(ByVal SensorBig As BigConfig, ByVal SensorType As Int32, ByVal CurveType As Int32, ByVal SensorValue As JianKong, ByVal LblC As Label, ByVal LblV As Label, ByVal Unit As UShort)

        ' A sensor counts as configured only when both its curve-type and sensor-type entries in
        ' ConfigList are nonzero; otherwise both labels are greyed and the value shows "- - -"
        ' whatever RealTimeData holds.
        If SensorBig.ConfigList(CurveType).ModValue = 0 Or SensorBig.ConfigList(SensorType).ModValue = 0 Then

            LblC.Enabled = False
            LblV.Enabled = False
            LblV.Text = "- - -"
        Else

            LblC.Enabled = True
            LblV.Enabled = True
            ' On entry Unit is an index into ConfigList, not a unit; it is replaced by that
            ' entry's ModValue, the unit code. Because it is ByVal, the caller's argument is not
            ' changed.
            Unit = SensorBig.ConfigList(Unit).ModValue
            ' Same conversion as getPipeValue: code 3 means the raw value is bar, so 25 shows
            ' "2.5MPa,25bar,362.575psi", with psi left unrounded.
            If Unit = 3 Then

                If RealTimeData(SensorValue) = 32767 Then
                    LblV.Text = "++++MPa,++++bar,++++psi"
                ElseIf RealTimeData(SensorValue) = 32766 Then
                    LblV.Text = "####MPa,####bar,####psi"
                Else
                    LblV.Text = Format(RealTimeData(SensorValue) / 10.0, "0.0") & "MPa," & RealTimeData(SensorValue) & "bar," & (RealTimeData(SensorValue) * 14.503) & "psi"
                End If
            Else
                ' Any other code means kPa, with bar and psi rounded to two decimals.
                If RealTimeData(SensorValue) = 32767 Then
                    LblV.Text = "++++kPa,++++bar,++++psi"
                ElseIf RealTimeData(SensorValue) = 32766 Then
                    LblV.Text = "####kPa,####bar,####psi"
                Else
                    LblV.Text = RealTimeData(SensorValue) & "kPa," & Format(RealTimeData(SensorValue) / 100.0, "0.00") & "bar," & Format(RealTimeData(SensorValue) * 0.145, "0.00") & "psi"
                End If
            End If

        End If

    End Sub

    Private Sub ReadConfigSensorPipe(ByVal SensorBig As BigConfig, ByVal SensorType As Int32, ByVal CurveType As Int32, ByVal SensorValue As  _
        JianKong, ByVal LblC As Label, ByVal LblV As Label, ByVal Unit As UShort)
        ' Unlike ReadConfigSensor there is no configuration check, so the labels are always
        ' enabled and a value is always written.
        LblC.Enabled = True
        LblV.Enabled = True
        ' As in ReadConfigSensor, Unit arrives as a ConfigList index and becomes the unit code
        ' stored at that index.
        Unit = SensorBig.ConfigList(Unit).ModValue

        If Unit = 3 Then

            If RealTimeData(SensorValue) = 32767 Then
                LblV.Text = "++++MPa,++++bar,++++psi"
            ElseIf RealTimeData(SensorValue) = 32766 Then
                LblV.Text = "####MPa,####bar,####psi"
            Else
                LblV.Text = Format(RealTimeData(SensorValue) / 10.0, "0.0") & "MPa," & RealTimeData(SensorValue) & "bar," & (RealTimeData(SensorValue) * 14.503) & "psi"
            End If
        Else
            If RealTimeData(SensorValue) = 32767 Then
                LblV.Text = "++++kPa,++++bar,++++psi"
            ElseIf RealTimeData(SensorValue) = 32766 Then
                LblV.Text = "####kPa,####bar,####psi"
            Else
                LblV.Text = RealTimeData(SensorValue) & "kPa," & Format(RealTimeData(SensorValue) / 100.0, "0.00") & "bar," & Format(RealTimeData(SensorValue) * 0.145, "0.00") & "psi"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows the switch of one input: bit Bit of RealTimeByteData(Word).
    ''' </summary>
    Private Sub SetInput(ByVal Word As Integer, ByVal Bit As Integer, ByVal Pic As PictureBox)
        ' A set bit shows the closed switch image, a clear bit the open one.
        If BitState(RealTimeByteData(Word), Bit) Then
            Pic.Image = My.Resources.开关_合
        Else
            Pic.Image = My.Resources.开关_断
        End If
    End Sub

    ''' <summary>
    ''' Shows the LED of one output: bit Bit of RealTimeByteData(Word). OutFunction and OutType are
    ''' the output's configuration: a used output (function not 0) of type 1 is normally closed,
    ''' so it is active while its bit is clear. With both 0 only the bit decides. Flag False keeps
    ''' the LED unlit.
    ''' </summary>
    Private Sub SetLedOutPut(ByVal OutFunction As UInt16, ByVal OutType As UInt16, ByVal Word As Integer, ByVal Bit As Integer, ByVal Pic As PictureBox, ByVal Flag As Boolean)
        ' The Xor inverts the bit for a used normally closed output: function 4, type 1 and a
        ' clear bit give False Xor True, so the LED is lit. With type 0, only a set bit lights it.
        ' VB And evaluates both sides, so the bit is read even when Flag is False.
        If Flag And (BitState(RealTimeByteData(Word), Bit) Xor (OutFunction <> 0 And OutType = 1)) Then
            Pic.Image = My.Resources.Green_light
        Else
            Pic.Image = My.Resources.Green_Ulight
        End If
    End Sub

    ''' <summary>
    ''' Each button sets its own command code in ComCmd.RemoteControl. All buttons except 27 and 29
    ''' also set RemoteControlFlag to 1.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        RemoteControlFlag = 1
        ComCmd.RemoteControl = 1
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        RemoteControlFlag = 1
        ComCmd.RemoteControl = 2
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        RemoteControlFlag = 1
        ComCmd.RemoteControl = 3
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        RemoteControlFlag = 1
        ComCmd.RemoteControl = 5
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' Bit 12 of the internal PLC output word decides the flag: when it is set, code 6 goes
        ' with RemoteControlFlag 0, otherwise with 1.
        If BitState(RealTimeByteData(RealByteTime.内部PLC输出), 12) Then
            RemoteControlFlag = 0
        Else
            RemoteControlFlag = 1
        End If
        ComCmd.RemoteControl = 6
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        RemoteControlFlag = 1
        ComCmd.RemoteControl = 7
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' Button29 mirrors Button27: with bit 12 set, code 8 goes with RemoteControlFlag 1, and
        ' with it clear, with 0.
        If BitState(RealTimeByteData(RealByteTime.内部PLC输出), 12) Then
            RemoteControlFlag = 1
        Else
            RemoteControlFlag = 0
        End If
        ComCmd.RemoteControl = 8
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        RemoteControlFlag = 1
        ComCmd.RemoteControl = 9
    End Sub


End Class
