' Holds the application-wide shared state that forms and controller classes read and write. This
' covers the serial and Modbus TCP links for the main and display connections, the LCD picture
' buffers, version words, alarm state and pending command flags. It also serves as an overridable
' base whose constructor resets the shared picture state, so creating any instance affects every
' reader of those fields. It carries a byte-wise CRC helper that accumulates into the shared
' CRCL/CRCH pair, a message-pumping delay and a mapping from numeric type codes to controller type
' strings.
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports ThoughtWorks.QRCode.Codec
Imports System.Xml
Imports System.Net.Sockets
Imports System.Threading.Timer
Public Class Common

    Public Shared isLoadPicture As Boolean
    Public Const picWidthFPC1000 As Integer = 350                               '图片宽度
    Public Const picHeightFPC1000 As Integer = 210                              '图片高度
    Public Shared PicDataFPC1000D() As UInt16
    ''' <summary>
    ''' VB array bounds are inclusive upper bounds, so subtracting 1 gives exactly picHeightFPC1000
    ''' rows by picWidthFPC1000 columns (210 × 350 elements).
    ''' </summary>
    Public Shared PicDataFPC1000(picHeightFPC1000 - 1, picWidthFPC1000 - 1) As UInt16              '1个双字节表示1个点
    Public Shared ContrMonitorSofVersionDate As String
    Public Shared ContrMonitorHardVersionDate As String
    Public Shared AdjustD As Boolean
    Public Shared ContrMonitorSofVersionDateShow As String
    Public Shared ContrMonitorHardVersionDateShow As String

    Public Shared TCPClient As ModbusTCP

    Public Shared TCPCloudClient As TCPClient
    Public Shared Frm_MDI As Form

    Public Shared TopLabel As Label
    Public Shared ProgressBar As ToolStripProgressBar
    Public Shared ProgressBarFont As ToolStripProgressBar
    Public Shared ToolStripStatusLabel4 As ToolStripStatusLabel
    Public Shared MainMenu As MenuStrip
    Public Shared MainTool As ToolStrip
    Public Shared BtnCancel As ToolStripSplitButton
    Public Shared ModAddr As Byte
    Public Const picWidth As Integer = 132
    Public Const picHeight As Integer = 64
    '02 增加
    Public Const picWidth95 As Integer = 240
    Public Const picHeight95 As Integer = 128
    '02 增加结束
    Public Shared sendCount As Integer = 0
    Public Shared CancelFlag As Boolean = False
    Public Shared CommOk As Boolean = False
    ''' <summary>
    ''' Sized as 8 byte rows by picWidth columns; 8 rows × 8 bits per byte equals picHeight (64).
    ''' </summary>
    Public Shared PicData(7, picWidth - 1) As Byte
    ''' <summary>
    ''' Same layout for the wider screen: 16 byte rows × 8 bits equals picHeight95 (128), with
    ''' picWidth95 columns.
    ''' </summary>
    Public Shared PicData95(15, picWidth95 - 1) As Byte
    ''' <summary>
    ''' These version words start at &amp;HFFFF and keep that value until something assigns them.
    ''' </summary>
    Public Shared ContrMonitorSofVersionInt As UInt16 = &HFFFF
    Public Shared ContrMonitorHardVersionInt As UInt16 = &HFFFF
    Public Shared ContrMonitorSofVersionIntShow As UInt16 = &HFFFF
    Public Shared ContrMonitorHardVersionIntShow As UInt16 = &HFFFF
    Public Shared warnFrm As Form
    Public Shared warnFrm95 As Form
    Public Shared warnFrmShow As Boolean = False
    Public Shared PicofConfig As Boolean = False
    Public Shared Language As _Language = _Language.简体中文
    Public Shared userPagePic As System.Drawing.Bitmap                                              '显示的图片
    Public Shared FrmSelectCurve As Form
    Public Shared selectCurve As CurveInfo
    Public ContrMonitorName As String
    Public ContrVer As String
    Public Shared MainIP As String = ""
    Public Shared AlarmType As Common._AlarmType = Common._AlarmType.无报警
    Public Shared AlarmTypeT As Common._AlarmType = Common._AlarmType.无报警
    Public Shared fr As New Form()

    Public Shared ComCmd As Common.Cmd
    Public Shared RemoteControlFlag As Byte
    Public Shared ComStyle As Byte

    Public Shared Tmr_Rxd_Flag As Boolean

    ''' <summary>
    ''' Both error flags start True, so the links count as failed until a successful exchange clears
    ''' them.
    ''' </summary>
    Public Shared Com_Err As Boolean = True
    Public Shared Com_Refresh As Boolean = False

    Public Shared ComData_Err As Boolean = True
    Public Shared Com_Hold As Boolean

    Public Shared COM As SerialPort
    Public Shared COMShow As New SerialPort
    Public Shared CRCL, CRCH As Byte
    Public Shared USB_Com As Boolean
    Public Shared YzCode As Byte
    Public Shared InData() As UInt16

    Public Shared TCPYzCode As Byte
    Public Shared MainConnContrType As String = ""
    Public Shared ShowConnContrType As String = ""
    Public Shared ComStyleShow As _ComType
    Public Shared TCPClientShow As ModbusTCP
    Public Shared Com_ErrShow As Boolean = True
    Public Shared ComDataShow_Err As Boolean = True
    Public Shared InDataShow() As UInt16
    ''' <summary>
    ''' Inclusive bounds again: 16 and 64 elements respectively.
    ''' </summary>
    Public Shared RealTimeByteData(15) As UInt16
    Public Shared RealTimeData(63) As UInt16
    Public Shared ModAddrShow As Byte
    Public Shared CurrentDiffName As String
    Public Shared ContrConfigName As String
    Public Shared ShowIP As String = ""
    Public Shared ReadContrName As Boolean = False
    Public Enum CurveType
        温度 = 0
        压力 = 1
        液位 = 2

    End Enum

    Public Structure CurveInfo
        Dim CurveTypeNode As XmlNode            '温度类型节点,默认Temp节点
        Dim CurveNode As XmlNode                '某个具体的选择类型节点
        Dim CurveNameNode As XmlNode            '选择类型中的类型名称节点
        Dim CurvePointNode As XmlNode           '曲线点
        Dim CurveType As CurveType              '当前曲线类型
        Dim PointXY() As Point                  'X-Y点
    End Structure

    Public Enum _Language
        简体中文 = 0
        英文 = 1
        繁体中文 = 2
        Turkey = 3
    End Enum
    Public Enum _ComType
        None = 0
        COM = 1
        USB = 2
        TCP_IP = 3
        Cloud = 4
    End Enum

    Public Enum _AlarmType
        报警停机 = 0
        跳闸停机 = 1
        跳闸不停机 = 2
        警告 = 3
        指示 = 4
        公共安全跳闸停机报警 = 5
        公共安全跳闸报警 = 6
        公共闭锁报警 = 7
        无报警 = 8
    End Enum
    Public Structure Cmd
        Dim RConfig As Boolean
        Dim WConfig As Boolean
        Dim RemoteControl As Byte
        Dim RData As Byte
        Dim RModeConfig As Boolean
        Dim RLCDDisPlay As Boolean
        Dim ClrEventLog As Boolean
        Dim ReadEventLog As Boolean
        Dim ReadEventLogRecord As Boolean
        Dim ReadJZData As Boolean
        Dim WriteJZData As UInt32
        Dim ReadMonitorData As Boolean
        Dim ReadSyncConfig As Boolean
        Dim WritePicture As Boolean

        Dim ReadExpJZData As Boolean
        Dim WriteZiKuFlag As Boolean
        Dim WriteFlag As Boolean
        Dim WriteChars As Boolean
        Dim WriteLangString As Boolean
        Dim ReadUnicode As Boolean
        Dim ReadMoreEventLog_Big As Boolean
        Dim ReadMoreEventLog_Small As Boolean
        Dim ClrMoreEventLog As Boolean
        Dim ReadPLCDebugData As Boolean
        Dim WritePLC As Boolean
        Dim ReadPLC As Boolean
        Dim WriteMAC As Boolean
        Dim HGMS61OldV As Boolean
        Dim ShowAdjustTime As Boolean
    End Structure
    Public Structure ContrType
        Const HGM8510_Str As String = "HGM8510-M"
        Const HGM8510Show_Str As String = "HGM8510-D"
        Const HGM8510_Title_Str As String = "HGM8510"
        Const HGM1791_Str As String = "HGM1791"
        Const FPC1000_Str As String = "FPC1000M"
        Const FPC1000Show_Str As String = "FPC1000D"
        Const FPC1000_Title_Str As String = "FPC1000"
        Const FPC1000T_Str As String = "FPC1000T"
        Dim InitType As String
    End Structure

    ''' <summary>
    ''' Feeds one byte into the running CRC held in the shared CRCL/CRCH pair, so the caller must
    ''' seed both bytes before the first call and read them after the last. Because the state is
    ''' shared, two computations must not interleave. Bits are consumed least-significant first,
    ''' eight shifts per byte.
    ''' </summary>
    Public Shared Sub Calc_CRC(ByVal Va As Byte)
        Dim I As Integer
        CRCL = CRCL Xor Va
        For I = 0 To 7
            ' The low bit is tested before the shift. When it was 1, the shifted value is XORed
            ' with &HA0 in the high byte and &H1 in the low byte, together the 16-bit value
            ' &HA001.
            If (CRCL And &H1) = 1 Then
                ShiftR(CRCH, CRCL)
                CRCH = CRCH Xor &HA0
                CRCL = CRCL Xor &H1
            Else
                ShiftR(CRCH, CRCL)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Shifts the 16-bit value VH:VL right by one bit. Integer division of a Byte by 2 drops the
    ''' low bit without sign extension.
    ''' </summary>
    Public Shared Sub ShiftR(ByRef VH As Byte, ByRef VL As Byte)
        VL = VL \ 2
        ' Carries VH's low bit into VL's top bit. For example, VH=&H01 and VL=&H02 give VL=&H81
        ' and VH=&H00.
        If (VH And &H1) = 1 Then VL = VL Or &H80
        VH = VH \ 2
    End Sub

    ''' <summary>
    ''' Runs for every instance, including subclasses, and clears shared picture fields that other
    ''' code also uses. In Cloud mode it also resets the HTTP read-config flag, so configuration
    ''' must be read again.
    ''' </summary>
    Public Sub New()

        If ComStyle = _ComType.Cloud Then
            Mod_HTTP.ReadConfig_OK_Flag = False
        End If
        userPagePic = Nothing
        isLoadPicture = False

    End Sub

    Public Overridable Sub LoadTree(ByRef TV As TreeView)


    End Sub

    Public Overridable Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)


    End Sub

    Public Overridable Sub Main_Cycle()
    End Sub

    ''' <summary>
    ''' In the base class these functions return False because no value is assigned; subclasses
    ''' override them to do real work.
    ''' </summary>
    Public Overridable Function SaveFile(ByVal FileName As String) As Boolean


    End Function

    Public Overridable Function LoadFile(ByVal FileName As String) As Boolean


    End Function
    Public Overridable Function ConvertConfigFile(ByVal Filename As String, ByVal tempStr As String) As Boolean

    End Function

    ''' <summary>
    ''' Localizes the given form first and then each of its MDI children. SetLanguage reports
    ''' failure by returning False, and that result is not checked here.
    ''' </summary>
    Public Sub changeLanguage(ByVal languageName As String, ByVal frm As Form)
        Dim _newFrm As Form

        Try
            LanguageHelper.SetLanguage(languageName, frm)
            For Each _newFrm In frm.MdiChildren
                LanguageHelper.SetLanguage(languageName, _newFrm)
            Next
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Waits num milliseconds: DateTime ticks are 100 ns, so num × 10,000 ticks elapse (e.g. 50 ms
    ''' = 500,000 ticks). DoEvents keeps pumping messages, so other event handlers can run during
    ''' the wait.
    ''' </summary>
    Public Shared Sub DelayTime(ByVal num As Long)
        Dim dDate As DateTime
        Dim dDateNow As DateTime
        dDate = System.DateTime.Now
        Do
            System.Windows.Forms.Application.DoEvents()
            dDateNow = System.DateTime.Now
        Loop Until dDateNow.Ticks - dDate.Ticks >= num * 10000
    End Sub


    ''' <summary>
    ''' Starts iGMP6.exe from the application's startup folder only if the file exists; any
    ''' exception from the check or the launch is discarded.
    ''' </summary>
    Public Shared Sub OpeniGMP6()
        Try
            Dim TempProgress As String = Application.StartupPath + "\iGMP6.exe"
            If FileIO.FileSystem.FileExists(TempProgress) Then
                Diagnostics.Process.Start(TempProgress)

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Maps 90, 91 and 92 to the FPC1000 display, main and T type strings; any other value returns
    ''' Nothing.
    ''' </summary>
    Public Shared Function getContrType(ByVal val As UInt16) As String

        Select Case val
            Case 90
                getContrType = "FPC1000D"
            Case 91
                getContrType = "FPC1000M"
            Case 92
                getContrType = "FPC1000T"
        End Select
    End Function
End Class
