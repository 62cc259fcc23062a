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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox13)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Controls.Add(Me.GroupBox16)
        Me.Panel1.Controls.Add(Me.GroupBox17)
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Panel2)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 589)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(896, 90)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button29)
        Me.Panel2.Controls.Add(Me.Button28)
        Me.Panel2.Controls.Add(Me.Button27)
        Me.Panel2.Controls.Add(Me.Button26)
        Me.Panel2.Controls.Add(Me.Button24)
        Me.Panel2.Controls.Add(Me.Button30)
        Me.Panel2.Controls.Add(Me.Button23)
        Me.Panel2.Controls.Add(Me.Button22)
        Me.Panel2.Location = New System.Drawing.Point(3, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(890, 70)
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(6, 36)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(214, 28)
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(666, 4)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(214, 28)
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(446, 4)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(214, 28)
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(666, 36)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(214, 28)
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(446, 36)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(214, 28)
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(226, 36)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(214, 28)
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(226, 4)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(214, 28)
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(6, 4)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(214, 28)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.PictureBox19)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.PictureBox18)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.PictureBox13)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.PictureBox11)
        Me.GroupBox4.Location = New System.Drawing.Point(748, 365)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(151, 122)
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(8, 94)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox19.Image = Global.FPC1000M_D.My.Resources.Resources.Green_Ulight
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(8, 70)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(8, 46)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(30, 92)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(115, 20)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(30, 68)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(115, 20)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(30, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(115, 20)
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(30, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(115, 20)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.PictureBox25)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.PictureBox26)
        Me.GroupBox3.Location = New System.Drawing.Point(599, 365)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(146, 122)
        '
        'PictureBox25
        '
        Me.PictureBox25.Location = New System.Drawing.Point(8, 46)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox26
        '
        Me.PictureBox26.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(16, 16)
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(30, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(110, 20)
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(30, 44)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(110, 20)
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ListBox4)
        Me.GroupBox13.Controls.Add(Me.Label46)
        Me.GroupBox13.Controls.Add(Me.ListBox1)
        Me.GroupBox13.Controls.Add(Me.Label43)
        Me.GroupBox13.Location = New System.Drawing.Point(599, 152)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(300, 210)
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(8, 42)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(135, 160)
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(152, 20)
        Me.Label46.Name = "Label46"
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.Size = New System.Drawing.Size(140, 20)
        '
        'ListBox4
        '
        Me.ListBox4.Location = New System.Drawing.Point(152, 42)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(140, 160)
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(8, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.Size = New System.Drawing.Size(135, 20)
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.Label14)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.Label12)
        Me.GroupBox9.Controls.Add(Me.Label120)
        Me.GroupBox9.Controls.Add(Me.Label119)
        Me.GroupBox9.Controls.Add(Me.Label118)
        Me.GroupBox9.Controls.Add(Me.Label117)
        Me.GroupBox9.Location = New System.Drawing.Point(599, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(300, 146)
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(110, 116)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(180, 20)
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(110, 92)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(180, 20)
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(110, 68)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(180, 20)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 116)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 20)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 92)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(8, 44)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(100, 20)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 68)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(110, 44)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(180, 20)
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(8, 20)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(100, 20)
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(110, 20)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(180, 20)
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label63)
        Me.GroupBox17.Controls.Add(Me.PictureBox12)
        Me.GroupBox17.Controls.Add(Me.Label32)
        Me.GroupBox17.Controls.Add(Me.PictureBox6)
        Me.GroupBox17.Controls.Add(Me.Label37)
        Me.GroupBox17.Controls.Add(Me.PictureBox42)
        Me.GroupBox17.Controls.Add(Me.Label11)
        Me.GroupBox17.Controls.Add(Me.PictureBox41)
        Me.GroupBox17.Controls.Add(Me.Label53)
        Me.GroupBox17.Controls.Add(Me.PictureBox5)
        Me.GroupBox17.Controls.Add(Me.Label54)
        Me.GroupBox17.Controls.Add(Me.PictureBox4)
        Me.GroupBox17.Controls.Add(Me.Label55)
        Me.GroupBox17.Controls.Add(Me.PictureBox3)
        Me.GroupBox17.Controls.Add(Me.Label66)
        Me.GroupBox17.Controls.Add(Me.PictureBox2)
        Me.GroupBox17.Controls.Add(Me.Label56)
        Me.GroupBox17.Controls.Add(Me.PictureBox1)
        Me.GroupBox17.Location = New System.Drawing.Point(366, 3)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(230, 242)
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(8, 214)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(8, 190)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox42
        '
        Me.PictureBox42.Location = New System.Drawing.Point(8, 166)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(8, 118)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox41
        '
        Me.PictureBox41.Location = New System.Drawing.Point(8, 142)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(8, 94)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(8, 70)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(8, 46)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(30, 212)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(190, 20)
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(30, 188)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(190, 20)
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(30, 164)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(190, 20)
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(30, 116)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(190, 20)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(30, 140)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(190, 20)
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(30, 92)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(190, 20)
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(30, 68)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(190, 20)
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(30, 20)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(190, 20)
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(30, 44)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(190, 20)
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label6)
        Me.GroupBox16.Controls.Add(Me.PictureBox10)
        Me.GroupBox16.Controls.Add(Me.Label5)
        Me.GroupBox16.Controls.Add(Me.PictureBox7)
        Me.GroupBox16.Controls.Add(Me.Label81)
        Me.GroupBox16.Controls.Add(Me.PictureBox32)
        Me.GroupBox16.Controls.Add(Me.Label74)
        Me.GroupBox16.Controls.Add(Me.PictureBox24)
        Me.GroupBox16.Controls.Add(Me.Label72)
        Me.GroupBox16.Controls.Add(Me.PictureBox23)
        Me.GroupBox16.Controls.Add(Me.Label68)
        Me.GroupBox16.Controls.Add(Me.PictureBox9)
        Me.GroupBox16.Controls.Add(Me.Label67)
        Me.GroupBox16.Controls.Add(Me.PictureBox8)
        Me.GroupBox16.Controls.Add(Me.Label39)
        Me.GroupBox16.Controls.Add(Me.PictureBox44)
        Me.GroupBox16.Controls.Add(Me.Label38)
        Me.GroupBox16.Controls.Add(Me.PictureBox43)
        Me.GroupBox16.Controls.Add(Me.Label23)
        Me.GroupBox16.Controls.Add(Me.PictureBox17)
        Me.GroupBox16.Controls.Add(Me.Label22)
        Me.GroupBox16.Controls.Add(Me.PictureBox16)
        Me.GroupBox16.Controls.Add(Me.Label21)
        Me.GroupBox16.Controls.Add(Me.PictureBox15)
        Me.GroupBox16.Controls.Add(Me.Label42)
        Me.GroupBox16.Controls.Add(Me.PictureBox14)
        Me.GroupBox16.Location = New System.Drawing.Point(366, 248)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(230, 338)
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(8, 310)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(8, 286)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(30, 308)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(190, 20)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(30, 284)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(190, 20)
        '
        'PictureBox24
        '
        Me.PictureBox24.Location = New System.Drawing.Point(8, 238)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(8, 214)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox44
        '
        Me.PictureBox44.Location = New System.Drawing.Point(8, 142)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(8, 190)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(8, 94)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox43
        '
        Me.PictureBox43.Location = New System.Drawing.Point(8, 118)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(8, 166)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(8, 70)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(8, 46)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox32
        '
        Me.PictureBox32.Location = New System.Drawing.Point(8, 262)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(30, 140)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(190, 20)
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(30, 236)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(190, 20)
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(30, 212)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(190, 20)
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(30, 92)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(190, 20)
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(30, 188)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(190, 20)
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(30, 116)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(190, 20)
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(30, 164)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(190, 20)
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(30, 68)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(190, 20)
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(30, 260)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(190, 20)
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(30, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(190, 20)
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(30, 44)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(190, 20)
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.Label27)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 397)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(360, 122)
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(200, 92)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(150, 20)
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(200, 68)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(150, 20)
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(200, 44)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(150, 20)
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(200, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(150, 20)
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(8, 92)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(190, 20)
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 68)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(190, 20)
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 44)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(190, 20)
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(8, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(190, 20)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label92)
        Me.GroupBox2.Controls.Add(Me.Label94)
        Me.GroupBox2.Controls.Add(Me.Label91)
        Me.GroupBox2.Controls.Add(Me.Label93)
        Me.GroupBox2.Controls.Add(Me.Label134)
        Me.GroupBox2.Controls.Add(Me.Label140)
        Me.GroupBox2.Controls.Add(Me.Label137)
        Me.GroupBox2.Controls.Add(Me.Label136)
        Me.GroupBox2.Controls.Add(Me.Label141)
        Me.GroupBox2.Controls.Add(Me.Label133)
        Me.GroupBox2.Controls.Add(Me.Label132)
        Me.GroupBox2.Controls.Add(Me.Label122)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 224)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(360, 170)
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(195, 140)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(155, 20)
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(130, 140)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 20)
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 140)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(120, 20)
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(8, 116)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(120, 20)
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(8, 92)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(120, 20)
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(130, 116)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(220, 20)
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(130, 92)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(220, 20)
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(275, 20)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(75, 20)
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(130, 44)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(140, 20)
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(8, 20)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(120, 20)
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(275, 44)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(75, 20)
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(8, 68)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(120, 20)
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(8, 44)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(120, 20)
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(130, 20)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(140, 20)
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(130, 68)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(220, 20)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 218)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(130, 140)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(220, 20)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(130, 116)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 20)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 140)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 20)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 20)
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(130, 92)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(220, 20)
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(8, 92)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(120, 20)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(130, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 20)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(130, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 20)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(130, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(220, 20)
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(8, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(120, 20)
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(130, 164)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(220, 20)
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(8, 164)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(120, 20)
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(8, 188)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(120, 20)
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(130, 188)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(220, 20)
        '
        'Frm_Monitor_1
        '
        Me.ClientSize = New System.Drawing.Size(902, 682)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Monitor_1"
        Me.Text = "FPC1000M/D"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
