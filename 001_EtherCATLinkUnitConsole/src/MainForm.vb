' Implements a polled serial console for a link unit. Each command goes out through
' SerialPortOutput, which arms TimerComm as a reply timeout. A reply arrives in
' SerialPort_DataReceived, is marshalled to the UI thread as ReceiveMain, updates the display by
' command name, and ReceiveEnd sends the next command, so the device is asked for something new
' after every answer. A queued manual command takes priority, multi-step parameter reads and
' writes chain themselves, and otherwise LMP status polling repeats. A timeout either starts the
' firmware updater or drops the connection.
Imports System.Threading
Imports System.IO.Ports

Public Class MainForm

    'USB Serial communication ==============================================================================
    Dim sc As New SerialCtrl
    ''' <summary>
    ''' One pending user command, sent after the next reply; empty or Nothing both mean none, since
    ''' VB string comparison treats Nothing as "".
    ''' </summary>
    Dim ManualSendData As String
    ''' <summary>
    ''' Set while the firmware-key command is pending or unanswered, so a timeout hands the port to
    ''' the updater instead of just disconnecting.
    ''' </summary>
    Dim FUKEYshutdown As Boolean


    'Form Control Functions ============================================================
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Auto-connects only when the first detected port name was found in the list.
        If (RefreshPortList()) Then
            StartSerialComm()
        End If

    End Sub

    Private Sub FormMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub

    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort.DataReceived
        Try
            If (e.EventType = System.IO.Ports.SerialData.Chars) Then
                ' Gives the rest of the reply time to arrive before reading, so one ReadExisting
                ' usually holds a whole message.
                Thread.Sleep(20)
                Dim str As String = SerialPort.ReadExisting
                If (sc.ReceivePortData(str)) Then
                    ' DataReceived runs on a worker thread, so label and dialog updates must be
                    ' posted to the UI thread; BeginInvoke does this without blocking the serial
                    ' thread.
                    Me.BeginInvoke(New ReceiveDelegate(AddressOf ReceiveMain))
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Delegate Sub ReceiveDelegate()

    Private Sub SerialPort_ErrorReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles SerialPort.ErrorReceived
    End Sub

    Private Sub TimerComm_Tick(sender As Object, e As System.EventArgs) Handles TimerComm.Tick
        Try
            ' Disabled first so one missed reply causes exactly one timeout action.
            TimerComm.Enabled = False
            ' If the key command got no answer, the device is assumed to be switching to update
            ' mode, and the updater is started anyway.
            If (FUKEYshutdown) Then
                StartFirmwareUpdater()
            Else
                SerialPort.Close()
            End If
        Catch ex As Exception

        Finally
            CommDisconnect()
        End Try
    End Sub

    Private Sub BtnParameter_Click(sender As Object, e As System.EventArgs) Handles BtnParameter.Click
        Parameter.ShowDialog()
        ' Parameter hides instead of closing, and Mono then leaves this window disabled.
        Me.Enabled = True
    End Sub

    Private Sub BtnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConnect.Click
        RefreshPortList()
        StartSerialComm()
    End Sub

    Private Sub FirmwareUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmwareUpdateToolStripMenuItem.Click
        If (sc.Connection) = False Then
            MessageBox.Show("USB not connected.", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If

        If (PassWord.ShowDialog() <> System.Windows.Forms.DialogResult.OK) Then
            Return
        End If

        SetManualSendData("FUKEYWR;THVD1550DGK")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Function RefreshPortList() As Boolean
        Dim retV As Boolean = False
        Dim ports() As String = System.IO.Ports.SerialPort.GetPortNames()

        'Available COM ports.
        ListComPort.Items.Clear()

        ' The list always offers COM1 to COM256 whatever is detected, so a port can be chosen by
        ' hand.
        For i As Integer = 1 To 256
            ListComPort.Items.Add("COM" & i.ToString)
        Next


        If (ports.Count > 0) Then
            ' FindString matches by prefix. Only when the first detected port is found does the
            ' function report success; otherwise COM1 is selected and False is returned.
            Dim nIndex As Integer = ListComPort.FindString(ports(0))
            If (nIndex >= 0) Then
                ListComPort.SelectedIndex = nIndex
                retV = True
            Else
                ListComPort.SelectedIndex = 0
            End If
        End If

        Return retV
    End Function


    'USB Serial communication ==============================================================================
    Private Sub StartSerialComm()

        Try

            Dim portName As String = ListComPort.SelectedItem.ToString()
            If (portName <> "") Then
                ' PortName cannot be changed on an open SerialPort, so any open port is closed
                ' first.
                If (SerialPort.IsOpen) Then
                    SerialPort.Close()
                End If

                SerialPort.PortName = portName
                SerialPort.Open()

                ' INFLU starts the request/reply loop; every later command is chained from
                ' ReceiveEnd.
                SerialPortOutput("INFLU")
            End If

        Catch ex As Exception
            SerialPort.Close()
            CommDisconnect()
            MessageBox.Show("Can't open COM port.", "error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub SerialPortOutput(ByVal src As String)

        Try
            sc.SendStr = src
            SerialPort.Write(sc.MakeSendString(src))
            ' Arms the reply timeout; ReceiveMain disarms it when an answer comes.
            TimerComm.Enabled = True

        Catch ex As Exception
            SerialPort.Close()
            CommDisconnect()
        End Try
    End Sub


    Private Sub ReceiveMain()
        Try
            ' Receive Function
            sc.Connection = True
            TimerComm.Enabled = False

            ' Field 1 of the parsed reply is the command name echoed back, which picks the
            ' handler.
            Dim RcvData As String = sc.RecvDt(1)

            Select Case RcvData
                Case "INFLU" : Recv_INFLU()     'Device infomation.
                Case "LMP" : Recv_LMP()     ' LA Mode Properties
                Case "LPR" : Recv_LPR()     'LA Parametor Read
                Case "LPW" : Recv_LPW()     'LA Parametor Write
                Case "FUKEYWR" : Recv_FUKEYWR()
                Case "ERR" : Recv_ERR()     'Error
            End Select

            ReceiveEnd()

        Catch ex As Exception
            CommDisconnect()
        End Try
    End Sub


    Private Sub Recv_INFLU()
        LblModelName.Text = "Si-LNK-EC"
        LblModelName.BackColor = Color.Lime

        ' Field 8 is a hex version times 100, e.g. "7B" is 123, which is shown as "1.23".
        LblVersion.Text = Format(Val("&h" + sc.RecvDt(8)) / 100, "0.00")

        Parameter.EnableControls(True)
    End Sub


    Private Sub Recv_LMP()
        ' Status bits from field 2: bit 0 RUN, bit 1 ALM, bits 16 to 19 RM1 to RM4, e.g. "30001"
        ' lights RUN, RM1 and RM2.
        Dim ModeProp As UInteger = CUInt("&h" + sc.RecvDt(2))

        If (ModeProp And 1) <> 0 Then
            LblRUN.BackColor = Color.Lime
        Else
            LblRUN.BackColor = Color.LightGray
        End If

        If (ModeProp And 2) <> 0 Then
            LblALM.BackColor = Color.Red
        Else
            LblALM.BackColor = Color.LightGray
        End If

        If (ModeProp And &H10000) <> 0 Then
            LblRM1.BackColor = Color.Lime
        Else
            LblRM1.BackColor = Color.LightGray
        End If

        If (ModeProp And &H20000) <> 0 Then
            LblRM2.BackColor = Color.Lime
        Else
            LblRM2.BackColor = Color.LightGray
        End If

        If (ModeProp And &H40000) <> 0 Then
            LblRM3.BackColor = Color.Lime
        Else
            LblRM3.BackColor = Color.LightGray
        End If

        If (ModeProp And &H80000) <> 0 Then
            LblRM4.BackColor = Color.Lime
        Else
            LblRM4.BackColor = Color.LightGray
        End If
    End Sub


    Private Sub Recv_LPR()
        ' PrmRWnum counts parameters from 1 and is stored at index PrmRWnum - 1; the hex value
        ' becomes a decimal string, e.g. "1F" is stored as "31".
        Parameter.LinkPrmStr(Parameter.PrmRWnum - 1) = Val("&h" + sc.RecvDt(2)).ToString

        ' After the 50th parameter the counter returns to 0, which tells ReceiveEnd to go back to
        ' status polling.
        If (Parameter.PrmRWnum = 50) Then
            Parameter.PrmRWnum = 0
            Parameter.PrmReadFIN = True
            Parameter.EnableControls(True)
            Parameter.RefreshLinkPrmView()
        Else
            Parameter.PrmRWnum += 1
        End If
    End Sub

    Private Sub Recv_LPW()
        ' Same counting as reads; reaching 0 after the 50th write makes ReceiveEnd send FLASH.
        If (Parameter.PrmRWnum = 50) Then
            Parameter.PrmRWnum = 0
            Parameter.EnableControls(True)
        Else
            Parameter.PrmRWnum += 1
        End If
    End Sub

    Private Sub Recv_FUKEYWR()
        StartFirmwareUpdater()
    End Sub


    Private Sub Recv_ERR()
        ' An error ends any parameter read or write sequence, because ReceiveEnd only continues
        ' while the counter is above 0.
        Parameter.PrmRWnum = 0
        ' If the rejected command was the firmware key, the pending-update flag is cleared so a
        ' later timeout only disconnects.
        If (sc.SendStr <> "" AndAlso sc.SendStr.StartsWith("FUKEYWR")) Then
            FUKEYshutdown = False
        End If
        MessageBox.Show("Command error is received." & vbCrLf & "[" & sc.RecvStr & "]", "error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub


    Private Sub ReceiveEnd()

        Dim SendStr As String

        ' A queued manual command replaces the normal next command for one cycle.
        If (ManualSendData <> "") Then
            SerialPortOutput(ManualSendData)
            ManualSendData = ""
        Else
            SendStr = "LMP"

            Select Case sc.RecvDt(1)
                Case "LPR"
                    If (Parameter.PrmRWnum > 0) Then
                        ' The counter has already been advanced by Recv_LPR, so this asks for the
                        ' next parameter, e.g. after parameter 3 it sends "LPR;4".
                        SendStr = "LPR;" & Hex(Parameter.PrmRWnum)
                    End If

                Case "LPW"
                    If (Parameter.PrmRWnum = 0) Then
                        SendStr = "FLASH"
                    Else
                        ' Hex converts the stored decimal string back to hex, e.g. parameter 4
                        ' holding "31" becomes "LPW;4;1F".
                        SendStr = "LPW;" & Hex(Parameter.PrmRWnum) & ";" & Hex(Parameter.LinkPrmStr(Parameter.PrmRWnum - 1))
                    End If

                Case Else
                    SendStr = "LMP"
            End Select

            SerialPortOutput(SendStr)
        End If
    End Sub

    Private Sub CommDisconnect()
        ' Clears the flag that the firmware menu checks, and resets every indicator to its idle
        ' look.
        sc.Connection = False

        'COM connection break.

        With LblModelName
            .Text = "---"
            .BackColor = Color.LightGray
            LblVersion.Text = "0.00"
        End With


        With LblRUN
            .BackColor = Color.LightGray
            LblALM.BackColor = Color.LightGray
            LblRM1.BackColor = Color.LightGray
            LblRM2.BackColor = Color.LightGray
            LblRM3.BackColor = Color.LightGray
            LblRM4.BackColor = Color.LightGray
            Parameter.EnableControls(False)
        End With
    End Sub

    Private Sub StartFirmwareUpdater()

        Try
            FUKEYshutdown = False

            ' The name is captured before closing so the updater can be given the port, which must
            ' be free for it to open.
            Dim comPortName As String = SerialPort.PortName
            SerialPort.Close()
            ' Start the child process.
            Process.Start(IO.Path.Combine(Application.StartupPath, "FlashSelfRewritingGUI.exe"), comPortName)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The console exits whether or not the updater started, because the port is released
            ' either way.
            Application.Exit()
        End Try

    End Sub

    Public Sub SetManualSendData(ByVal src As String)
        ' A newer command overwrites an unsent firmware key, so its flag is cleared before the new
        ' command is checked.
        If (ManualSendData <> "" AndAlso ManualSendData.StartsWith("FUKEYWR")) Then
            FUKEYshutdown = False
        End If
        ManualSendData = src

        If (src.Length >= 7) Then
            If (src.Substring(0, 7) = "FUKEYWR") Then
                FUKEYshutdown = True
            End If
        End If

    End Sub

End Class
