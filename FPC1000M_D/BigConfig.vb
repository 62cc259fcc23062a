''' <summary>
''' A run of the controller's holding registers from StartAddr: ConfigList(i).ModValue is register
''' StartAddr + i.
''' </summary>
Public Class BigConfig
    Public Structure ConfigItem
        Dim ModValue As UInt16
    End Structure

    Public StartAddr As UInt16
    Public ConfigList() As ConfigItem

    Public Sub New(ByVal StartAddr As UInt16, ByVal Count As Integer)
        Me.StartAddr = StartAddr
        ReDim ConfigList(Count - 1)
    End Sub
End Class

''' <summary>
''' The configuration blocks that the monitor reads. Each sensor block is 44 registers long.
''' </summary>
Public Module Mod_BigConfig
    Public BigConfig_3000 As New BigConfig(3000, 21)        '输入口配置
    Public BigConfig_3200 As New BigConfig(3200, 14)        '输出口配置
    Public BigConfig_3500 As New BigConfig(3500, 44)        '可编程传感器1
    Public BigConfig_3544 As New BigConfig(3544, 44)        '可编程传感器2
    Public BigConfig_3588 As New BigConfig(3588, 44)        '可编程传感器3
    Public BigConfig_3632 As New BigConfig(3632, 44)        '可编程传感器4
    Public BigConfig_3676 As New BigConfig(3676, 44)        '扩展传感器1
    Public BigConfig_3720 As New BigConfig(3720, 44)        '扩展传感器2
    Public BigConfig_3764 As New BigConfig(3764, 1)         '管网压力来源
    Public BigConfigs() As BigConfig = {BigConfig_3000, BigConfig_3200, BigConfig_3500, BigConfig_3544, BigConfig_3588, BigConfig_3632, BigConfig_3676, BigConfig_3720, BigConfig_3764}
End Module
