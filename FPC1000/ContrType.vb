''' <summary>
''' Pairs each controller model's UShort code with the text shown for it. Most codes are the digits
''' in the model's name. The class holds only constants and no lookup, so any mapping between a code
''' and its text is done by the caller.
''' </summary>
Public Class ContrType
    ''' <summary>
    ''' Each code has a matching _Str constant, so adding a model means adding both together.
    ''' </summary>
    Public Const HGM9120 As UShort = 9120
    Public Const HGM9120_Str As String = "HGM9120"

    Public Const HGM9210 As UShort = 9210
    Public Const HGM9210_Str As String = "HGM9210"

    Public Const HGM9220 As UShort = 9220
    Public Const HGM9220_Str As String = "HGM9220"

    Public Const HGM9310 As UShort = 9310
    Public Const HGM9310_Str As String = "HGM9310"

    Public Const HGM9320 As UShort = 9320
    Public Const HGM9320_Str As String = "HGM9320"

    ''' <summary>
    ''' The MPU variants use the base model's code plus one (9310 becomes 9311, 9320 becomes 9321),
    ''' so their code can't be read from the name. Their text also carries a "(CAN)" suffix, unlike
    ''' the other entries.
    ''' </summary>
    Public Const HGM9310MPU As UShort = 9311
    Public Const HGM9310MPU_Str As String = "HGM9310MPU(CAN)"

    Public Const HGM9320MPU As UShort = 9321
    Public Const HGM9320MPU_Str As String = "HGM9320MPU(CAN)"

    Public Const HGM9410 As UShort = 9410
    Public Const HGM9410_Str As String = "HGM9410"

    Public Const HGM9420 As UShort = 9420
    Public Const HGM9420_Str As String = "HGM9420"

    Public Const HGM9510 As UShort = 9510
    Public Const HGM9510_Str As String = "HGM9510"

    Public Const HGM9520 As UShort = 9520
    Public Const HGM9520_Str As String = "HGM9520"

    Public Const HGM9560 As UShort = 9560
    Public Const HGM9560_Str As String = "HGM9560"

    Public Const HGM9580 As UShort = 9580
    Public Const HGM9580_Str As String = "HGM9580"

    Public Const HGM9610 As UShort = 9610
    Public Const HGM9610_Str As String = "HGM9610"

    Public Const HGM9620 As UShort = 9620
    Public Const HGM9620_Str As String = "HGM9620"

    ''' <summary>
    ''' 9530 and 9540 are declared after 9620, so the declaration order is not numeric order.
    ''' </summary>
    Public Const HGM9530 As UShort = 9530
    Public Const HGM9530_Str As String = "HGM9530"

    Public Const HGM9540 As UShort = 9540
    Public Const HGM9540_Str As String = "HGM9540"

End Class
