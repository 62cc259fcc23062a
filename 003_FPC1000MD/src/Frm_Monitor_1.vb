<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Monitor_1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The designer creates these controls in InitializeComponent, so they stay Nothing until the
    ''' constructor runs. WithEvents lets handlers declared with Handles attach to whichever control
    ''' is assigned.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label

    ''' <summary>
    ''' Alarm names in Chinese, zero-based. 0 and 1 are the bare "warning" and "fault" words. 2-37
    ''' are warnings: 20 general ones, then four per sensor for sensors 1-4. 38-69 are faults: the
    ''' same 20 general ones, then only three per sensor, with no over-limit entry. So a sensor's
    ''' fault index cannot be worked out from its warning index by a fixed offset. For example,
    ''' sensor 2 open is 26 as a warning but 61 as a fault. 70-79 are warnings and 80-89 the
    ''' matching faults in the same order. 90-93 are extended-sensor warnings and 94-95
    ''' extended-sensor faults. At the end the order flips: 96-97 are temperature faults and 98-99
    ''' temperature warnings.
    ''' </summary>
    Dim UseStr_C() As String = {"警告", "故障", "电压无警告", "电压过高警告", "电压过低警告", "频率过高警告", "频率过低警告", "电流过高警告", "电流过低警告", "缺相警告", "缺相L2警告", "缺相L3警告", "逆相序警告", "电压不平衡警告", "电动机故障警告", "泵室报警警告", "传感器警告", "自动巡检警告", "测试电磁阀警告", "起动失败警告", "停机失败警告", "CAN通信失败警告", "传感器1开路警告", "传感器1过高警告", "传感器1过低警告", "传感器1超限警告", "传感器2开路警告", "传感器2过高警告", "传感器2过低警告", "传感器2超限警告", "传感器3开路警告", "传感器3过高警告", "传感器3过低警告", "传感器3超限警告", "传感器4开路警告", "传感器4过高警告", "传感器4过低警告", "传感器4超限警告", "电压无故障", "电压过高故障", "电压过低故障", "频率过高故障", "频率过低故障", "电流过高故障", "电流过低故障", "缺相故障", "L2缺相故障", "L3缺相故障", "逆相序故障", "电压不平衡故障", "电动机故障", "泵室报警故障", "传感器故障", "自动巡检故障", "测试电磁阀故障", "起动失败故障", "停机失败故障", "CAN通信失败故障", "传感器1开路故障", "传感器1过高故障", "传感器1过低故障", "传感器2开路故障", "传感器2过高故障", "传感器2过低故障", "传感器3开路故障", "传感器3过高故障", "传感器3过低故障", "传感器4开路故障", "传感器4过高故障", "传感器4过低故障", "接地故障警告", "堵转警告", "自动转换开关警告", "测试失败警告", "备用电源相位反转警告", "备用隔离开关跳闸警告", "备用断路器跳闸警告", "电动机I/O通信错误警告", "I/O转换开关通信错误警告", "备用侧LRC警告", "接地故障", "堵转故障", "自动转换开关故障", "测试失败故障", "备用电源相位反转故障", "备用隔离开关跳闸故障", "备用断路器跳闸故障", "电动机I/O通信错误故障", "I/O转换开关通信错误故障", "备用侧LRC故障", "扩展传感器1开路警告", "扩展传感器1超限警告", "扩展传感器2开路警告", "扩展传感器2超限警告", "扩展传感器1开路故障", "扩展传感器2开路故障", "温度高故障", "温度低故障", "温度高警告", "温度低警告"}
    ''' <summary>
    ''' English names at the same indices as UseStr_C. Both arrays hold 100 entries, so an index
    ''' valid in one is valid in the other. Add, remove or reorder entries in both arrays at the
    ''' same position, or every later index will name a different condition in one language.
    ''' </summary>
    Dim UseStr_E() As String = {"Warn", "Fault", "No Voltage Warn", "Over Voltage Warn", "Under Voltage Warn", "Over Freq Warn", "Under Freq Warn", "Over Current Warn", "Under Current Warn", "Loss Warn", "L2 Loss Warn", "L3 Loss Warn", "Reversed Warn", "Unbanlance Warn", "Motor Fault Warn", "Pump Room Warn", "Sensor Warn", "Timing Start Warn", "Test Valve Warn", "Start Fail Warn", "Stop Fail Warn", "CAN Comm Fail Warn", "Sensor1 Open Warn", "Sensor1 Over Warn", "Sensor1 Under Warn", "Sensor1 Over Warn", "Sensor2 Open Warn", "Sensor2 Over Warn", "Sensor2 Under Warn", "Sensor2 Over Warn", "Sensor3 Open Warn", "Sensor3 Over Warn", "Sensor3 Under Warn", "Sensor3 Over Warn", "Sensor4 Open Warn", "Sensor4 Over Warn", "Sensor4 Under Warn", "Sensor4 Over Warn", "No Valtage Fault", "Over Voltage Fault", "Under Voltage Fault", "Over Freq Fault", "Under Freq Fault", "Over Current Fault", "Under Current Fault", "Loss Fault", "L2 Loss Fault", "L3 Loss Fault", "Reversed Fault", "Unbanlance Fault", "Moto Fault", "Pump Room Fault", "Sensor Fault", "Timing Start Fault", "Test Valve Fault", "Start Fail Fault", "Stop Fail Fault", "CAN Comm Fail Fault", "Sensor1 Open Fault", "Sensor1 Over Fault", "Sensor1 Under Fault", "Sensor2 Open Fault", "Sensor2 Over Fault", "Sensor2 Under Fault", "Sensor3 Open Fault", "Sensor3 Over Fault", "Sensor3 Under Fault", "Sensor4 Open Fault", "Sensor4 Over Fault", "Sensor4 Under Fault", "Earth Fault Warn", "Locked Rotor Warn", "Auto Trans Warn", "Test Fail Warn", "备用电源相位反转警告", "备用隔离开关跳闸警告", "备用断路器跳闸警告", "电动机I/O通信错误警告", "I/O转换开关通信错误警告", "备用侧LRC警告", "Earth Fault", "Locked Rotor Fault", "Auto Trans Fault", "Test Fail Fault", "备用电源相位反转故障", "备用隔离开关跳闸故障", "备用断路器跳闸故障", "电动机I/O通信错误故障", "I/O转换开关通信错误故障", "备用侧LRC故障", "Extend Sensor1 Open Warn", "Extend Sensor1 Over Warn", "Extend Sensor2 Open Warn", "Extend Sensor2 Over Warn", "Extend Sensor1 Open Fault", "Extend Sensor2 Open Fault", "Temperature High Fault", "Temperature Low Fault", "Temperature High Alarm", "Temperature Low Alarm"}

    ''' <summary>
    ''' InitializeComponent must run before any code touches the controls. The field initializers
    ''' for the two text arrays have already run by the time this body starts.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' components is only disposed when disposing is True, meaning the call came through
            ' Dispose rather than a finalizer. It can also be Nothing if nothing was ever assigned
            ' to it, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base form releases the window handle and its child controls, so it must be
            ' called in every case.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
