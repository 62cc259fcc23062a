''' <summary>
''' The main window, an MDI container. At start it takes the links' settings, creates the
''' controller and opens the monitor inside it; Timer1 runs the controller's cycle.
''' </summary>
Public Class Form1
    Private Contr As Contr_FPC1000M_D
    Private Cycling As Boolean

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Common.MainIP = My.Settings.MainIP
        Common.ShowIP = My.Settings.ShowIP
        Common.ModAddr = My.Settings.ModAddr
        Common.ModAddrShow = My.Settings.ModAddrShow
        Common.ComStyle = Common._ComType.TCP_IP
        Common.ComStyleShow = Common._ComType.TCP_IP
        Contr = New Contr_FPC1000M_D()
        OpenMonitor()
        Timer1.Enabled = True
    End Sub

    Private Sub MonitorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonitorToolStripMenuItem.Click
        OpenMonitor()
    End Sub

    Private Sub OpenMonitor()
        Frm_Monitor_1.MdiParent = Me
        Frm_Monitor_1.Show()
        Frm_Monitor_1.Activate()
    End Sub

    ''' <summary>
    ''' The cycle waits on the network, so it runs off the window's thread, one cycle at a time.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Cycling Then Return
        Cycling = True
        Threading.Tasks.Task.Run(Sub()
                                     Try
                                         Contr.Main_Cycle()
                                     Finally
                                         Cycling = False
                                     End Try
                                 End Sub)
    End Sub

    Private Sub SetLanguage(ByVal Language As Common._Language, ByVal Culture As String)
        Common.Language = Language
        Contr.changeLanguage(Culture, Me)
    End Sub

    Private Sub ChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToolStripMenuItem.Click
        SetLanguage(Common._Language.简体中文, "zh-CN")
    End Sub

    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        SetLanguage(Common._Language.英文, "en")
    End Sub

    Private Sub TraditionalChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TraditionalChineseToolStripMenuItem.Click
        SetLanguage(Common._Language.繁体中文, "zh-TW")
    End Sub
End Class
