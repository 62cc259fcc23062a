''' <summary>
''' Indices into the controller's real-time words: JianKong and RealTime index RealTimeData,
''' RealByteTime indexes RealTimeByteData.
''' </summary>
Public Module Mod_Enum_FPC1000M_D

    Public Enum JianKong
        JianKong10 = 10         '管网压力
        JianKong12 = 12         '可编程传感器1
        JianKong14 = 14         '可编程传感器2
        JianKong16 = 16         '可编程传感器3
        JianKong18 = 18         '可编程传感器4
        JianKong29 = 62         '扩展传感器1
        JianKong30 = 63         '扩展传感器2
    End Enum

    Public Enum RealTime
        EIP = 10                '管网压力
        压力单位 = 60
    End Enum

    Public Enum RealByteTime
        内部PLC输出 = 9
    End Enum
End Module
