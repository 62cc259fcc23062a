''' <summary>
''' Tests the shared helpers in Common and LanguageHelper and the ModbusTCP client without opening
''' the monitor window. The Modbus client is run against a throwaway TCP listener on a free loopback
''' port, which answers one request with a fixed frame or with silence.
''' </summary>
Public Class NorleNixTests

    <Fact>
    Public Sub Calc_CRC_GivesTheModbusCRCOfAFrame()
        ' Both CRC bytes start at FF as Modbus requires. For the read request 01 03 00 00 00 0A,
        ' the standard CRC is C5 low and CD high.
        Common.CRCL = &HFF
        Common.CRCH = &HFF
        For Each B As Byte In New Byte() {1, 3, 0, 0, 0, &HA}
            Common.Calc_CRC(B)
        Next
        Assert.Equal(&HC5, CInt(Common.CRCL))
        Assert.Equal(&HCD, CInt(Common.CRCH))
    End Sub

    <Fact>
    Public Sub GetContrType_NamesTheKnownCodes()
        Assert.Equal("FPC1000D", Common.getContrType(90))
        Assert.Equal("FPC1000M", Common.getContrType(91))
        Assert.Equal("FPC1000T", Common.getContrType(92))
        ' An unknown code gives Nothing rather than a name or an exception.
        Assert.Null(Common.getContrType(93))
    End Sub

    <Fact>
    Public Sub SetLanguage_AppliesAFormsResourcesAndRefusesAnUnknownCulture()
        Using Frm As New FPC1000M_D.Form1()
            Try
                Assert.True(LanguageHelper.SetLanguage("en", Frm))
                Assert.Equal("FPC1000 Monitor", Frm.Text)
                Assert.False(LanguageHelper.SetLanguage("no-such-culture", Frm))
            Finally
                ' Puts the thread back on the invariant culture so that later tests do not run
                ' under the English culture SetLanguage set.
                Threading.Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.InvariantCulture
                Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DelayTime_WaitsAtLeastAsLongAsAsked()
        Dim Watch As Stopwatch = Stopwatch.StartNew()
        Common.DelayTime(200)
        ' 199 leaves one millisecond for timer rounding.
        Assert.True(Watch.ElapsedMilliseconds >= 199, Watch.ElapsedMilliseconds & " ms")
    End Sub

    <Fact>
    Public Sub ModbusTCP_ThrowsOnAnExceptionReplyAShortReplyAndNoReply()
        ' An exception reply (function 3 with its high bit set, code 2), a reply claiming four
        ' data bytes but carrying two, and silence followed by a closed connection must each
        ' raise.
        Assert.Throws(Of IO.InvalidDataException)(Sub() ReadFrom(New Byte() {&H83, 2}))
        Assert.Throws(Of IO.InvalidDataException)(Sub() ReadFrom(New Byte() {3, 4, 0, 1}))
        Assert.ThrowsAny(Of IO.IOException)(Sub() ReadFrom(Nothing))
    End Sub

    ''' <summary>
    ''' Reads two registers from a device that answers any request with Reply, or not at all.
    ''' </summary>
    Private Sub ReadFrom(ByVal Reply() As Byte)
        ' Port 0 lets the system pick a free port, which is read back from LocalEndpoint when
        ' connecting.
        Dim Device As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Device.Start()
        Dim Answering As New Threading.Thread(
            Sub()
                Using Client As Net.Sockets.TcpClient = Device.AcceptTcpClient()
                    ' Twelve bytes is one read request: the seven-byte header plus function, start
                    ' address and count.
                    Client.GetStream().Read(New Byte(11) {}, 0, 12)
                    If Reply IsNot Nothing Then
                        ' The header carries transaction 1, protocol 0, a length counting the unit
                        ' byte plus Reply, and unit 1.
                        Client.GetStream().Write(New Byte() {0, 1, 0, 0, 0, CByte(Reply.Length + 1), 1}.Concat(Reply).ToArray(), 0, Reply.Length + 7)
                    End If
                    ' Keeps the connection open for three seconds before closing, so the no-reply
                    ' case first sees silence and then a closed stream.
                    Threading.Thread.Sleep(3000)
                End Using
                Device.Stop()
            End Sub) With {.IsBackground = True}
        Answering.Start()
        Dim Link As New ModbusTCP()
        Try
            Link.Connect("127.0.0.1:" & CType(Device.LocalEndpoint, Net.IPEndPoint).Port)
            Link.ReadHoldingRegisters(1, 0, 2)
        Finally
            Link.Close()
        End Try
    End Sub
End Class
