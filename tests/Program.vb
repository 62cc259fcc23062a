<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program as a user starts it: Form1 with the monitor inside, its links pointed by a test at
''' stand-ins that serve the registers the test writes. Dispose stops the stand-ins, then the
''' program.
''' </summary>
Public Class Program
    Implements IDisposable
    Public ReadOnly Main As New FPC1000M_D.Form1()
    Public ReadOnly Stubs As New List(Of ControllerStub.ControllerStub)

    Public Sub New()
        Common.ComData_Err = True
        Common.ComDataShow_Err = True
        Common.MainConnContrType = ""
        Common.ShowConnContrType = ""
        Common.ComCmd.RemoteControl = 0
        Main.Show()
    End Sub

    ''' <summary>
    ''' Starts a stand-in serving Registers, one "register value" a line, and returns its address.
    ''' </summary>
    Public Function Device(ByVal ParamArray Registers() As String) As String
        Dim File As String = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(File, Registers)
        Dim Free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Free.Start()
        Dim Port As Integer = CType(Free.LocalEndpoint, Net.IPEndPoint).Port
        Free.Stop()
        Stubs.Add(New ControllerStub.ControllerStub(File))
        Stubs.Last().Start("127.0.0.1", Port)
        Return "127.0.0.1:" & Port
    End Function

    Public Function Monitor() As Form
        Return Main.MdiChildren(0)
    End Function

    Public Function Control(ByVal Name As String) As Control
        Return Monitor().Controls.Find(Name, True)(0)
    End Function

    Public Function Text(ByVal Name As String) As String
        Return Control(Name).Text
    End Function

    Public Function Items(ByVal Name As String) As String()
        Return CType(Control(Name), ListBox).Items.Cast(Of String)().ToArray()
    End Function

    ''' <summary>
    ''' The colour of a PictureBox's image, which tells its state.
    ''' </summary>
    Public Function Colour(ByVal Name As String) As Integer
        Return CType(CType(Control(Name), PictureBox).Image, Bitmap).GetPixel(0, 0).ToArgb()
    End Function

    ''' <summary>
    ''' Runs the program's windows until Condition holds, for at most ten seconds.
    ''' </summary>
    Public Sub WaitFor(ByVal Condition As Func(Of Boolean))
        Dim Limit As DateTime = DateTime.Now.AddSeconds(10)
        While Not Condition() AndAlso DateTime.Now < Limit
            Common.DelayTime(50)
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Stub In Stubs
            Stub.Stop()
        Next
        Common.MainIP = ""
        Common.ShowIP = ""
        Main.Close()
        Main.Dispose()
    End Sub
End Class
