''' <summary>
''' Conversions of the controller's 16-bit words for display.
''' </summary>
Public Module SharedFun

    ''' <summary>
    ''' True when bit Bit (0 is the lowest) of the word is set.
    ''' </summary>
    Public Function BitState(ByVal Value As UInt16, ByVal Bit As Integer) As Boolean
        Return ((Value >> Bit) And 1) = 1
    End Function

    ''' <summary>
    ''' True when bit N of the word is set, as BitState.
    ''' </summary>
    Public Function BitByteN(ByVal Value As UInt16, ByVal N As Integer) As Boolean
        Return BitState(Value, N)
    End Function

    ''' <summary>
    ''' Reads the word as a signed 16-bit value: &amp;HFFFF gives -1.
    ''' </summary>
    Public Function Cint16(ByVal Value As UInt16) As Int16
        If Value > Int16.MaxValue Then Return CShort(CInt(Value) - 65536)
        Return CShort(Value)
    End Function

    ''' <summary>
    ''' Joins two words into one 32-bit value, the high word first.
    ''' </summary>
    Public Function CU16toUInt32(ByVal High As UInt16, ByVal Low As UInt16) As UInt32
        Return (CUInt(High) << 16) Or Low
    End Function

    ''' <summary>
    ''' A count of seconds as hours, minutes and seconds: 3725 gives "01:02:05".
    ''' </summary>
    Public Function DisplayTime_sec(ByVal Seconds As UInt32) As String
        Return Format(Seconds \ 3600, "00") & ":" & Format((Seconds \ 60) Mod 60, "00") & ":" & Format(Seconds Mod 60, "00")
    End Function

    ''' <summary>
    ''' The entry Value of the simplified Chinese, traditional Chinese or English table, as
    ''' Common.Language picks; a value past the table's end is shown as its number.
    ''' </summary>
    Public Function GetDisplayStr(ByVal C() As String, ByVal TW() As String, ByVal E() As String, ByVal Value As Integer) As String
        Dim Table() As String = E
        If Common.Language = Common._Language.简体中文 Then
            Table = C
        ElseIf Common.Language = Common._Language.繁体中文 Then
            Table = TW
        End If
        If Value < Table.Length Then Return Table(Value)
        Return Value.ToString()
    End Function
End Module
