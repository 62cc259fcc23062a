' Stand-in for an FPC1000M or FPC1000D controller, a device that is not rebuilt here: a small
' Modbus TCP server. It answers function 3 from a register file ("register value" a line, # starts
' a comment, unlisted registers read 0) that it reads anew on each request, keeps the coils
' written with function 5 and prints each write; other functions get exception 1.
' Usage: mono ControllerStub.exe REGISTER_FILE [ADDRESS] [PORT]   (127.0.0.1 and 502 by default)
Public Class ControllerStub
    Public ReadOnly Coils As New Dictionary(Of Integer, Boolean)
    Private ReadOnly RegisterFile As String
    Private ReadOnly Clients As New List(Of Net.Sockets.TcpClient)
    Private Listener As Net.Sockets.TcpListener

    Public Shared Sub Main(ByVal Args() As String)
        Dim Stub As New ControllerStub(Args(0))
        Stub.Start(If(Args.Length > 1, Args(1), "127.0.0.1"), If(Args.Length > 2, CInt(Args(2)), 502))
        Console.WriteLine("Serving " & Args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Sub New(ByVal RegisterFile As String)
        Me.RegisterFile = RegisterFile
    End Sub

    Public Sub Start(ByVal Address As String, ByVal Port As Integer)
        Listener = New Net.Sockets.TcpListener(Net.IPAddress.Parse(Address), Port)
        Listener.Server.SetSocketOption(Net.Sockets.SocketOptionLevel.Socket, Net.Sockets.SocketOptionName.ReuseAddress, True)
        Listener.Start()
        Dim Accepting As New Threading.Thread(AddressOf Accept) With {.IsBackground = True}
        Accepting.Start(Listener)
    End Sub

    ''' <summary>
    ''' Stops listening and drops every client, as a device that is switched off.
    ''' </summary>
    Public Sub [Stop]()
        Listener.Stop()
        SyncLock Clients
            For Each Client In Clients
                Client.Close()
            Next
            Clients.Clear()
        End SyncLock
    End Sub

    Private Sub Accept(ByVal Listening As Object)
        Try
            Do
                Dim Client As Net.Sockets.TcpClient = CType(Listening, Net.Sockets.TcpListener).AcceptTcpClient()
                SyncLock Clients
                    Clients.Add(Client)
                End SyncLock
                Dim Serving As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
                Serving.Start(Client)
            Loop
        Catch ex As Exception
            ' The listener was stopped.
        End Try
    End Sub

    Private Sub Serve(ByVal Connection As Object)
        Dim Client As Net.Sockets.TcpClient = CType(Connection, Net.Sockets.TcpClient)
        Try
            Dim Stream As Net.Sockets.NetworkStream = Client.GetStream()
            Do
                Dim Header() As Byte = ReadBytes(Stream, 7)
                Dim Reply() As Byte = Answer(ReadBytes(Stream, Header(4) * 256 + Header(5) - 1))
                Dim Frame(6 + Reply.Length) As Byte
                Array.Copy(Header, Frame, 4)
                Frame(5) = CByte(Reply.Length + 1)
                Frame(6) = Header(6)
                Reply.CopyTo(Frame, 7)
                Stream.Write(Frame, 0, Frame.Length)
            Loop
        Catch ex As Exception
            ' The client left or the stand-in was stopped.
        Finally
            Client.Close()
        End Try
    End Sub

    Private Function Answer(ByVal Pdu() As Byte) As Byte()
        Dim Address As Integer = Pdu(1) * 256 + Pdu(2)
        Dim Value As Integer = Pdu(3) * 256 + Pdu(4)
        Select Case Pdu(0)
            Case 3
                Dim Registers As Dictionary(Of Integer, Integer) = ReadRegisters()
                ' This stub answers any register count, while the Modbus standard has a server
                ' reply with exception 3 unless the count is from 1 to 125. A count above 127
                ' overflows CByte here, and the connection is dropped.
                Dim Reply(1 + Value * 2) As Byte
                Reply(0) = 3
                Reply(1) = CByte(Value * 2)
                For I As Integer = 0 To Value - 1
                    Dim Register As Integer = 0
                    Registers.TryGetValue(Address + I, Register)
                    Reply(2 + I * 2) = CByte((Register >> 8) And &HFF)
                    Reply(3 + I * 2) = CByte(Register And &HFF)
                Next
                Return Reply
            Case 5
                SyncLock Coils
                    ' Any value other than &HFF00 is stored as off. The Modbus standard accepts
                    ' only &HFF00 or 0 and answers any other value with exception 3.
                    Coils(Address) = (Value = &HFF00)
                End SyncLock
                Console.WriteLine("Coil " & Address & " " & If(Value = &HFF00, "ON", "OFF"))
                Return Pdu
            Case Else
                Return New Byte() {CByte(Pdu(0) Or &H80), 1}
        End Select
    End Function

    Private Function ReadRegisters() As Dictionary(Of Integer, Integer)
        Dim Registers As New Dictionary(Of Integer, Integer)
        For Each Line As String In IO.File.ReadAllLines(RegisterFile)
            Dim Parts() As String = Line.Split("#"c)(0).Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If Parts.Length >= 2 Then Registers(CInt(Parts(0))) = CInt(Parts(1)) And &HFFFF
        Next
        Return Registers
    End Function

    Private Shared Function ReadBytes(ByVal Stream As Net.Sockets.NetworkStream, ByVal Count As Integer) As Byte()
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
