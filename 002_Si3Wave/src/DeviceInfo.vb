''' <summary>
''' The device bar docked at the top of the frame (driver, motor, ROM version, online/offline), and
''' the owner of the drive's serial link once an axis is connected: it frames and sends each command
''' (grob_serial.ReceiveEnd), gathers the reply and hands it to grob_serial.ReceiveMain.
''' </summary>
Public Class DeviceInfo

    Friend Str_Online As String
    Friend Str_Offline As String
    ''' <summary>
    ''' False from connection until the first MP reply has started (or skipped) the automatic
    ''' parameter read.
    ''' </summary>
    Friend CommStartupFg As Boolean

    ' The reply being gathered, and the last frame sent (sent again when no reply comes).
    Private RecvPart As String = ""
    Private LastSend As String = ""

    Private Delegate Sub ReceiveDelegate(ByVal Frame As String)

    Private Sub DeviceInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblRebootCaution.Visible = False
        UpdateBtnOnOffLine(False)
        TimerSts.Start()
    End Sub

    ''' <summary>
    ''' True: online — opens the port of StsSerial and asks the drive for INFDR. False: offline — the
    ''' port is closed.
    ''' </summary>
    Friend Sub UpdateCommMode(ByVal OnLine As Boolean)
        If OnLine Then
            CommMode = MD_ONLINE
            InitSerialPort()
            ' InitSerialPort switches back to offline when the port cannot be opened.
            If CommMode <> MD_ONLINE Then Exit Sub
            CommStartupFg = False
            SendSqnt = 0
            Clear_Cmd()
            Send(AddAxis(CMD_INFDR))
        Else
            CommMode = MD_OFFLINE
            TimerReply.Stop()
            SerialPort1.Close()
            lblRebootCaution.Visible = False
            UpdateBtnOnOffLine(False)
        End If
    End Sub

    Friend Sub UpdateBtnOnOffLine(ByVal OnLine As Boolean)
        If OnLine Then
            BtnOnOffLine.Text = Str_Online
            BtnOnOffLine.BackColor = Color.Lime
        Else
            BtnOnOffLine.Text = Str_Offline
            BtnOnOffLine.BackColor = Color.LightGray
        End If
    End Sub

    Private Sub BtnOnOffLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOnOffLine.Click
        UpdateCommMode(CommMode <> MD_ONLINE)
    End Sub

    ''' <summary>
    ''' Writes one command as STX + text + EOT and waits for its reply; the superuser command screen
    ''' shows the frame as ReceiveMain shows the reply.
    ''' </summary>
    Friend Sub Send(ByVal TextSend As String)
        If Not SerialPort1.IsOpen Then Exit Sub
        Try
            If FrmParent.MenuSystem_Password.Checked = True Then
                FrmCommand.LblSend.Text = TextSend
            End If
            LastSend = TextSend
            Threading.Thread.Sleep(My.Settings.CommWait_Send)
            SerialPort1.Write(AddSTXEOT(TextSend))
            TimerReply.Stop()
            TimerReply.Start()
        Catch ex As Exception
            UpdateCommMode(False)
        End Try
    End Sub

    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Try
            If e.EventType = IO.Ports.SerialData.Chars Then
                Dim IdxSTX As Integer
                Dim IdxETX As Integer
                ' Waits so the rest of the frame can arrive before ReadExisting.
                Threading.Thread.Sleep(My.Settings.CommWait_Recv)
                Dim strAns As String = SerialPort1.ReadExisting()
                ' An STX starts a fresh frame and drops any partial data before it.
                If InStr(strAns, STX) > 0 Then RecvPart = ""
                RecvPart = RecvPart & strAns

                IdxSTX = InStr(RecvPart, STX)
                IdxETX = InStr(RecvPart, ETX)
                If IdxETX = 0 Then IdxETX = InStr(RecvPart, EOT)
                If IdxSTX > 0 And IdxETX > 0 And IdxETX > IdxSTX Then
                    Dim Frame As String = Mid$(RecvPart, IdxSTX + 1, IdxETX - IdxSTX - 1)
                    RecvPart = ""
                    Me.BeginInvoke(New ReceiveDelegate(AddressOf ReceiveFrame), Frame)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ' On the UI thread: one whole reply, without STX and ETX/EOT.
    Private Sub ReceiveFrame(ByVal Frame As String)
        TimerReply.Stop()
        lblRebootCaution.Visible = False
        ReceiveNow = True
        RecvBuf = Frame
        ReceiveMain()
        ReceiveNow = False
    End Sub

    ''' <summary>
    ''' No reply in time: the drive may be restarting, so the caution shows and the frame goes out
    ''' again until the drive answers.
    ''' </summary>
    Private Sub TimerReply_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerReply.Tick
        lblRebootCaution.Visible = True
        Send(LastSend)
    End Sub

    ''' <summary>
    ''' Once a second: closes the progress dialog when ProgClose_timer runs out (a read without the
    ''' dialog, as at connection, leaves it as it is: closing a form not shown disposes it), else
    ''' steps the inspection write sequence; and enables the write buttons.
    ''' </summary>
    Private Sub TimerSts_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerSts.Tick
        If ProgClose_timer > 0 Then
            ProgClose_timer -= 1
            If ProgClose_timer = 0 AndAlso FrmCommSts.Visible Then FrmCommSts.Close()
        ElseIf FrmInspect IsNot Nothing Then
            ' The next step opens the progress dialog again once it has left its modal loop, and
            ' outside this tick: Mono fires no tick of a timer inside its own handler, and the
            ' countdown above has to go on while the dialog is up.
            BeginInvoke(New MethodInvoker(AddressOf FrmInspect.InspectDataWriteSequence))
        End If
        ' Writing stays disabled until the values have been read once, from the drive or a file (as
        ' TorqueResearch.EnableControl); the correction table is read from a drive online.
        FrmUprm.BtnWriteServo.Enabled = PrmUserSys_Read_Already
        FrmMprm.BtnWriteMotor.Enabled = PrmMotor_Read_Already
        FrmHosei.BtnReadHosei.Enabled = (CommMode = MD_ONLINE)
        FrmHosei.BtnWriteHosei.Enabled = PrmHosei_Read_Already
        FrmPtbl.BtnWriteServo_All.Enabled = TblWritAll_Read_Already
        FrmPtbl.BtnWriteServo_Now.Enabled = FrmPtbl.SuccessReadFlg(FrmPtbl.ViewSector)
    End Sub

    ''' <summary>
    ''' Hands the port to the firmware updater (FlashSelfRewritingGUI.exe beside this program, given
    ''' the port name) and ends this program.
    ''' </summary>
    Friend Sub StartFirmwareUpdater()
        Try
            Dim comPortName As String = SerialPort1.PortName
            SerialPort1.Close()
            Process.Start(IO.Path.Combine(Application.StartupPath, "FlashSelfRewritingGUI.exe"), comPortName)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Closing the frame saves the settings and ends the program (MDItbl_FormClosing).
            FrmParent.Close()
        End Try
    End Sub

End Class
