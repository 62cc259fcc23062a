''' <summary>
''' Display texts indexed by the controller's codes, in simplified Chinese (C), traditional
''' Chinese (TW) and English (E).
''' </summary>
Public Module Mod_Str_FPC1000M_D
    '电压状态
    Public Status_C() As String = {"电压正常", "电压过高", "电压过低", "缺相", "逆相序", "电压不平衡"}
    ''' <summary>
    ''' Each traditional Chinese and English row must match its simplified Chinese row in order and
    ''' length, because GetDisplayStr indexes whichever row Language picks with the same code; code
    ''' 3 gives "Phase Loss" in English.
    ''' </summary>
    Public Status_TW() As String = {"電壓正常", "電壓過高", "電壓過低", "缺相", "逆相序", "電壓不平衡"}
    Public Status_E() As String = {"Normal", "Over Voltage", "Under Voltage", "Phase Loss", "Reversed", "Unbalance"}
    '起动控制状态
    Public Start_C() As String = {"待机", "起动延时", "起动中", "运行", "停机延时", "停机中"}
    Public Start_TW() As String = {"待機", "起動延時", "起動中", "運行", "停機延時", "停機中"}
    ''' <summary>
    ''' These six start states take codes 0 to 5; a code of 6 or more is past the end, so
    ''' GetDisplayStr shows the number itself.
    ''' </summary>
    Public Start_E() As String = {"Standby", "Start Delay", "Starting", "Running", "Stop Delay", "Stopping"}
    '起动方式
    Public StartFunc_C() As String = {"无", "手动起动", "远程起动", "压力起动", "巡检起动", "测试起动"}
    Public StartFunc_TW() As String = {"無", "手動起動", "遠程起動", "壓力起動", "巡檢起動", "測試起動"}
    Public StartFunc_E() As String = {"None", "Manual Start", "Remote Start", "Pressure Start", "Inspection Start", "Test Start"}
    '输入口功能
    Public Input_10_C() As String = {"未使用", "远程起动", "远程停机", "泵室报警", "电动机故障", "测试电磁阀", "报警复位", "报警静音"}
    ''' <summary>
    ''' Input and output function tables hold eight entries, codes 0 to 7.
    ''' </summary>
    Public Input_10_TW() As String = {"未使用", "遠程起動", "遠程停機", "泵室報警", "電動機故障", "測試電磁閥", "報警復位", "報警靜音"}
    Public Input_10_E() As String = {"Not Used", "Remote Start", "Remote Stop", "Pump Room Alarm", "Motor Fault", "Test Valve", "Alarm Reset", "Alarm Mute"}
    '输出口功能
    Public Output_10_C() As String = {"未使用", "电动机运行", "电源可用", "相位反转", "泵室报警", "电动机故障", "公共警告", "公共故障"}
    Public Output_10_TW() As String = {"未使用", "電動機運行", "電源可用", "相位反轉", "泵室報警", "電動機故障", "公共警告", "公共故障"}
    ''' <summary>
    ''' Entries 1 to 5 match the captions the monitor form gives its first five outputs.
    ''' </summary>
    Public Output_10_E() As String = {"Not Used", "Moto Run", "Power Normal", "Inverse Phase", "Pump Room Alarm", "Moto Fault", "Common Warn", "Common Fault"}
End Module
