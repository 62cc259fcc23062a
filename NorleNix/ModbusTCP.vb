''' <summary>
''' The Modbus TCP link to one controller: it reads holding registers (function 3) and writes a
''' single coil (function 5). An exception reply, a short reply or a timeout throws.
''' </summary>
Public Class ModbusTCP
    Private Client As Net.Sockets.TcpClient
    Private Stream As Net.Sockets.NetworkStream
    Private TransactionID As UInt16
    Private Const Timeout As Integer = 1000                 'ms

    ''' <summary>
    ''' Address is "host" or "host:port"; the port is 502 unless given.
    ''' </summary>
    Public Sub Connect(ByVal Address As String)
        Dim Parts() As String = Address.Split(":"c)
        Close()
        Client = New Net.Sockets.TcpClient()
        If Not Client.ConnectAsync(Parts(0), If(Parts.Length > 1, CInt(Parts(1)), 502)).Wait(Timeout) Then
            Throw New TimeoutException("No answer from " & Address)
        End If
        Client.ReceiveTimeout = Timeout
        Client.SendTimeout = Timeout
        Stream = Client.GetStream()
    End Sub

    Public Sub Close()
        If Client IsNot Nothing Then Client.Close()
        Client = Nothing
    End Sub

    Public Function ReadHoldingRegisters(ByVal Unit As Byte, ByVal Start As UInt16, ByVal Count As UInt16) As UInt16()
        Dim Reply() As Byte = Exchange(Unit, New Byte() {3, CByte(Start >> 8), CByte(Start And &HFF), CByte(Count >> 8), CByte(Count And &HFF)})
        If Reply.Length <> 2 + Count * 2 OrElse Reply(1) <> Count * 2 Then Throw New IO.InvalidDataException("Short reply")
        Dim Values(Count - 1) As UInt16
        For I As Integer = 0 To Count - 1
            Values(I) = CUShort(Reply(2 + I * 2)) << 8 Or Reply(3 + I * 2)
        Next
        Return Values
    End Function

    Public Sub WriteSingleCoil(ByVal Unit As Byte, ByVal Coil As UInt16, ByVal State As Boolean)
        Exchange(Unit, New Byte() {5, CByte(Coil >> 8), CByte(Coil And &HFF), If(State, CByte(&HFF), CByte(0)), 0})
    End Sub

    ''' <summary>
    ''' Sends one request (MBAP header, then the PDU) and returns the reply's PDU.
    ''' </summary>
    Private Function Exchange(ByVal Unit As Byte, ByVal Pdu() As Byte) As Byte()
        TransactionID = CUShort((TransactionID + 1) And &HFFFF)
        Dim Frame(6 + Pdu.Length) As Byte
        Frame(0) = CByte(TransactionID >> 8)
        Frame(1) = CByte(TransactionID And &HFF)
        Frame(5) = CByte(Pdu.Length + 1)
        Frame(6) = Unit
        Pdu.CopyTo(Frame, 7)
        Stream.Write(Frame, 0, Frame.Length)
        Dim Header() As Byte = ReadBytes(7)
        Dim Reply() As Byte = ReadBytes(Header(4) * 256 + Header(5) - 1)
        If Reply.Length < 2 Then Throw New IO.InvalidDataException("Short reply")
        If Reply(0) <> Pdu(0) Then Throw New IO.InvalidDataException("Modbus exception " & Reply(1))
        Return Reply
    End Function

    Private Function ReadBytes(ByVal Count As Integer) As Byte()
        Dim Buffer(Count - 1) As Byte
        Dim Done As Integer = 0
        While Done < Count
            Dim N As Integer = Stream.Read(Buffer, Done, Count - Done)
            If N = 0 Then Throw New IO.EndOfStreamException()
            Done += N
        End While
        Return Buffer
    End Function
End Class
