' Shows a live monitor view of the controller. On load it sets every caption in Chinese or English
' from the Language value, then sets ComCmd.ReadMonitorData and enables Timer1. On close it turns
' both off again. The form holds no state of its own; the monitor flag lives on ComCmd, outside
' this form. ApplyLanguage only assigns Text properties, so calling it again is harmless, though
' the alarm captions are set only in Load.
Imports NorleNix.Common

Partial Public Class Frm_Monitor_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Undoes the two switches made in Load, so neither the monitor flag nor the timer stays on
    ''' once the form is gone. Closing a form whose Load never ran still just writes False to both.
    ''' </summary>
    Private Sub Frm_Monitor_1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ComCmd.ReadMonitorData = False

        ' Timer1 belongs to this form; disabling it stops further ticks even if the form object
        ' itself is kept alive.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Captions are written first and the monitor flag and timer are switched on last, so nothing
    ''' triggered by the timer finds the form still unlabelled.
    ''' </summary>
    Private Sub Frm_Monitor_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ApplyLanguage()

        ' The alarm group captions are set here rather than in ApplyLanguage, so a call to
        ' ApplyLanguage alone leaves them unchanged. Any Language value other than Chinese gets
        ' the English text.
        If Language = _Language.简体中文 Then
            GroupBox13.Text = "报警"
            Label43.Text = "故障"
            Label46.Text = "警告"

        Else
            GroupBox13.Text = "Alarm"
            Label43.Text = "Fault"
            Label46.Text = "Warn"

        End If
        ' The flag is set before the timer is enabled, so the first tick already sees it True.
        ComCmd.ReadMonitorData = True

        Timer1.Enabled = True
    End Sub


    ''' <summary>
    ''' Picks one of two fixed caption sets for the sensor, state, totals, module, button, output
    ''' and input groups. Only the value 简体中文 selects Chinese; any other Language value falls
    ''' through to English. Both branches assign the same controls, so a control added to one branch
    ''' must be added to the other too, or it keeps its designer text in that language.
    ''' </summary>
    Private Sub ApplyLanguage()
        If Language = _Language.简体中文 Then
            GroupBox1.Text = "传感器信息"
            Label41.Text = "可编程传感器1"
            Label4.Text = "可编程传感器2"
            Label3.Text = "可编程传感器3"
            Label47.Text = "可编程传感器4"
            Label7.Text = "扩展传感器1"
            Label8.Text = "扩展传感器2"
            Label49.Text = "管网压力"

            GroupBox2.Text = "状态及延时"
            Label122.Text = "电压状态"
            Label141.Text = "起动控制状态"
            Label140.Text = "自动停机延时"

            GroupBox8.Text = "累计"
            Label93.Text = "运行测试"
            Label94.Text = "巡检时间"
            Label30.Text = "本次累计运行"
            Label27.Text = "上次累计运行"
            Label26.Text = "总累计运行"
            Label25.Text = "累计开机"
            Label40.Text = "电机状态"
            Label51.Text = "环境温度"

            GroupBox9.Text = "模块信息"
            Label117.Text = "模块日期"
            Label119.Text = "模块时间"
            Label12.Text = "软件版本"
            Label13.Text = "硬件版本"
            Label14.Text = "发布日期"

            ' Only the button captions change here; Button23 and Button30 are the short-press and
            ' long-press stop buttons and get separate texts so the two can be told apart.
            Button22.Text = "手动起动"
            Button23.Text = "手动停止短按"
            Button30.Text = "手动停止长按"
            Button24.Text = "巡检起动"
            Button26.Text = "测试起动"
            Button27.Text = "报警测试"
            Button28.Text = "报警复位"
            Button29.Text = "报警静音"

            ' Ports with a known function get a named caption, while the rest keep a numbered one
            ' such as 输出口6 or Output 6.
            GroupBox16.Text = "输出口状态"
            Label42.Text = "电动机运行"
            Label21.Text = "电源可用"
            Label22.Text = "相位反转"
            Label23.Text = "泵室报警"
            Label38.Text = "电动机故障"
            Label39.Text = "输出口6"
            Label67.Text = "输出口7"
            Label68.Text = "输出口8"
            Label72.Text = "延迟线圈"
            Label74.Text = "主线圈电源"
            Label81.Text = "ST跳闸"
            Label5.Text = "SV电磁阀"
            Label6.Text = "AB警铃"

            GroupBox17.Text = "输入口状态"
            Label56.Text = "输入口1"
            Label66.Text = "输入口2"
            Label55.Text = "输入口3"
            Label54.Text = "输入口4"
            Label53.Text = "输入口5"
            Label11.Text = "输入口6"
            Label37.Text = "输入口7"
            Label32.Text = "输入口8"
            Label63.Text = "输入口9"

            GroupBox3.Text = "扩展输入"
            Label28.Text = "输入口1"
            Label29.Text = "输入口2"

            GroupBox4.Text = "扩展输出"
            Label16.Text = "输出口1"
            Label17.Text = "输出口2"
            Label18.Text = "输出口3"
            Label19.Text = "输出口4"


        Else
            ' The English branch must mirror the Chinese one control for control. Otherwise a
            ' label switched to Chinese would keep its Chinese text after switching back to
            ' English.
            GroupBox1.Text = "Sensor Info"
            Label41.Text = "Sensor 1"
            Label4.Text = "Sensor 2"
            Label3.Text = "Sensor 3"
            Label47.Text = "Sensor 4"
            Label7.Text = "Extend Sensor1"
            Label8.Text = "Extend Sensor2"
            Label49.Text = "PipePress"

            GroupBox2.Text = "State And Delay"
            Label122.Text = "Volt"
            Label141.Text = "Start Control"
            Label140.Text = "Auto Stop Delay"

            GroupBox8.Text = "Total"
            Label93.Text = "Test Run"
            Label94.Text = "Inspection"
            Label30.Text = "Accumulated Run Time"
            Label27.Text = "Last Accumulated Run Time"
            Label26.Text = "Total Run time"
            Label25.Text = "Total Start Number"
            Label40.Text = "Motor State"
            Label51.Text = "Temperature"

            GroupBox9.Text = "Module"
            Label117.Text = "Date"
            Label119.Text = "Time"
            Label12.Text = "Soft Version"
            Label13.Text = "Hard Version"
            Label14.Text = "Relese Date"

            Button22.Text = "Manual Start"
            Button23.Text = "Manual Stop Short"
            Button30.Text = "Manual Stop Long"
            Button24.Text = "Inspection Start"
            Button26.Text = "Test Start"
            Button27.Text = "Alarm Test"
            Button28.Text = "Alarm Reset"
            Button29.Text = "Alarm Muted"

            GroupBox16.Text = "Outputs"
            Label42.Text = "Moto Run"
            Label21.Text = "Power Normal"
            Label22.Text = "Inverse Phase"
            Label23.Text = "Pump Room Alarm"
            Label38.Text = "Moto Fault"
            Label39.Text = "Output 6"
            Label67.Text = "Output 7"
            Label68.Text = "Output 8"
            Label72.Text = "Delay Coil"
            Label74.Text = "Main Coil"
            Label81.Text = "ST Out"
            Label5.Text = "SV Out"
            Label6.Text = "AB Out"

            GroupBox17.Text = "Inputs"
            Label56.Text = "Input 1"
            Label66.Text = "Input 2"
            Label55.Text = "Input 3"
            Label54.Text = "Input 4"
            Label53.Text = "Input 5"
            Label11.Text = "Input 6"
            Label37.Text = "Input 7"
            Label32.Text = "Input 8"
            Label63.Text = "Input 9"

            ' The extend groups restart numbering at 1, so Input 1 appears both here and in the
            ' main input group; only the group caption tells them apart.
            GroupBox3.Text = "Extend Input"
            Label28.Text = "Input 1"
            Label29.Text = "Input 2"

            GroupBox4.Text = "Extend Output"
            Label16.Text = "Output 1"
            Label17.Text = "Output 2"
            Label18.Text = "Output 3"
            Label19.Text = "Output 4"


        End If

    End Sub

End Class
