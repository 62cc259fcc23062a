''' <summary>
''' This program's FPC1000M/FPC1000D controller. Each Main_Cycle serves the main link and the show
''' link over Modbus TCP; the register map is in the README.
''' </summary>
Public Class Contr_FPC1000M_D
    Inherits Common

    Public Overrides Sub Main_Cycle()
        If MainIP <> "" Then
            Cycle(MainIP, TCPClient, ModAddr, ComData_Err, True, MainConnContrType, ContrMonitorSofVersionInt, ContrMonitorHardVersionInt, ContrMonitorSofVersionDate)
        End If
        If ShowIP <> "" Then
            Cycle(ShowIP, TCPClientShow, ModAddrShow, ComDataShow_Err, ComData_Err, ShowConnContrType, ContrMonitorSofVersionIntShow, ContrMonitorHardVersionIntShow, ContrMonitorSofVersionDateShow)
        End If
    End Sub

    ''' <summary>
    ''' One link's turn: a link in error connects and reads the controller's identity and the
    ''' BigConfig blocks; while ReadMonitorData is set the real-time words are read; a pending
    ''' remote command goes out when SendCommand is True. A failed exchange closes the link and
    ''' sets Err, so the next cycle connects again.
    ''' </summary>
    Private Sub Cycle(ByVal IP As String, ByRef Client As ModbusTCP, ByVal Addr As Byte, ByRef Err As Boolean, ByVal SendCommand As Boolean,
                      ByRef ConnContrType As String, ByRef SofVersionInt As UInt16, ByRef HardVersionInt As UInt16, ByRef SofVersionDate As String)
        If Client Is Nothing Then Client = New ModbusTCP()
        Try
            If Err Then
                Client.Connect(IP)
                Dim Identity() As UInt16 = Client.ReadHoldingRegisters(Addr, 200, 6)
                ConnContrType = getContrType(Identity(0))
                SofVersionInt = Identity(1)
                HardVersionInt = Identity(2)
                SofVersionDate = Format(Identity(3), "0000") & "-" & Format(Identity(4), "00") & "-" & Format(Identity(5), "00")
                For Each Block As BigConfig In BigConfigs
                    Dim Values() As UInt16 = Client.ReadHoldingRegisters(Addr, Block.StartAddr, Block.ConfigList.Length)
                    For I As Integer = 0 To Values.Length - 1
                        Block.ConfigList(I).ModValue = Values(I)
                    Next
                Next
            End If
            If ComCmd.ReadMonitorData Then
                Client.ReadHoldingRegisters(Addr, 0, 64).CopyTo(RealTimeData, 0)
                Client.ReadHoldingRegisters(Addr, 100, 16).CopyTo(RealTimeByteData, 0)
            End If
            If SendCommand And ComCmd.RemoteControl <> 0 Then
                Dim Command As Byte = ComCmd.RemoteControl
                Client.WriteSingleCoil(Addr, Command, RemoteControlFlag = 1)
                ' A button pressed during the write leaves its own command pending.
                If ComCmd.RemoteControl = Command Then ComCmd.RemoteControl = 0
            End If
            Err = False
        Catch ex As Exception
            Client.Close()
            Err = True
            ConnContrType = ""
        End Try
    End Sub
End Class
