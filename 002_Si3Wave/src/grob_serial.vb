''' <summary>
''' Runs the PC side of a request/reply serial exchange with a servo drive: it opens the port,
''' builds outgoing frames, parses each reply into shared buffers and hands it to the form that
''' asked for it. Every reply goes through ReceiveMain, which splits the text with DtMk and routes
''' it by command name. Its Finally always calls ReceiveEnd, which sends the next frame, so each
''' reply triggers one send. Outgoing text waits in SendBuf_BtnCmd or SendBuf_RRRW, and when both
''' are empty ReceiveEnd polls, alternating a status read with a read for the open form. RR_mk and
''' RW_mk queue a read or write and record its purpose, which CmdRRRW makes current only when the
''' frame goes out, so the reply is routed by it.
''' </summary>
Module grob_serial

#Region "Declaration Const Value"

    ''' <summary>
    ''' Largest word count one RR read asks for. RRComMake caps each request at this value, which is
    ''' hex 20 as in the sample frame.
    ''' </summary>
    Friend Const SIZE_MAX_RRRW As UInt16 = 32 'RR;3200;20
    Friend Const NUM_READTIMEOUT As Integer = 500
    Friend Const NUM_WRITETIMEOUT As Integer = 500
    Friend EndChar As Char
    Friend Const STX As Char = Chr(&H2)
    Friend Const ETX As Char = Chr(&H3)
    Friend Const EOT As Char = Chr(&H4)
    Friend Const CMD_SEPARATOR As String = ";"
    Friend Const CMD_INFDR As String = "INFDR"
    Friend Const CMD_PCSET As String = "PCSET"
    ' Window message sent when a device (e.g. a USB serial port) arrives or leaves.
    Friend Const WM_DEVICECHANGE As Integer = &H219
    ''' <summary>
    ''' Compared with MD_OFFLINE in ReceiveEnd. When offline, the port is closed before the next
    ''' frame is handed to FrmDevice.Send.
    ''' </summary>
    Friend CommMode As Short
    Friend Const MAX_RECV As Short = 256
    Friend Const MD_ONLINE As Short = 0
    Friend Const MD_OFFLINE As Short = 1

    ''' <summary>
    ''' Pending button command. ReceiveEnd sends it ahead of any queued RR/RW frame and clears it.
    ''' </summary>
    Friend SendBuf_BtnCmd As String
    ''' <summary>
    ''' Pending RR/RW frame set by RR_mk or RW_mk through Send_RRRW. An empty string means nothing
    ''' is queued.
    ''' </summary>
    Friend SendBuf_RRRW As String
    ''' <summary>
    ''' Raw text of the last reply. DtMk-based parsers read it directly, and ReceiveMain clears it
    ''' after a normal dispatch.
    ''' </summary>
    Friend RecvBuf As String
    Friend RecvCmd As String

    Public Structure StatusCOM
        Friend CommCOM As String
        Friend CommBaudrate As Integer
        Friend NameDriver As String
        Friend CodeDriver As UInt16
        Friend SerialDriver As String
        Friend CodeMotor As UInt16
        Friend SerialMotor As String
        Friend ComFormat As UInt16
        Friend VersionDriver As UInt16
        Friend SubVersionDriver As UInt16
        Friend ConectID As String
        Friend FlgINF As Short
    End Structure

#End Region

#Region "communication Status Structure"

    ''' <summary>
    ''' Connection details filled by RecvMk_INFDR from an INFDR reply. AddAxis prefixes ConectID to
    ''' every outgoing frame.
    ''' </summary>
    Friend StsSerial As StatusCOM

#End Region

#Region "Serial Port communication status Declaration"

    'RR;xxxx;xx
    '    RR;3200;20
    'RW;xxxx;xx;y..y
    '    RW;3200;20;ffff
    Enum PurposeCmd As Short
        ''' <summary>
        ''' RR_mk and RW_mk build no text for For_Nothing, For_DrName or For_PrmLinkUnit, so queuing
        ''' them leaves SendBuf_RRRW empty.
        ''' </summary>
        For_Nothing
        For_Alarm
        For_CommComm
        For_DrName
        For_HMon
        For_IOMon
        For_MonSin
        For_Status
        For_Prmuser
        For_PrmSystem
        For_PrmHosei
        For_PrmLinkUnit
        For_PrmMotor
        For_Pointtable
        For_Tuning
        For_DataCollect
        For_TrqRsch
        For_DiagChart
    End Enum
    ''' <summary>
    ''' Purpose of the RR/RW frame last sent. RR_recv, RW_recv and CancelReceive route by it.
    ''' </summary>
    Friend RequestRRRW As PurposeCmd
    ''' <summary>
    ''' Purpose of the frame queued but not yet sent. CmdRRRW copies it into RequestRRRW at send
    ''' time, so queuing a new request while a reply is pending does not change how that reply is
    ''' routed.
    ''' </summary>
    Friend RequestBufRRRW As PurposeCmd

    ''' <summary>
    ''' Set into StsSerial.FlgINF by INFDR_recv once the drive information has been shown.
    ''' </summary>
    Friend Const SUCCESS_INFDR As Short = 1
    Friend Const FALSE_INFDR As Short = 0
    Friend Const NO_CONNECT As Short = -1

    Friend RequestWriteSize As Short
    Friend RequestAddStart As String
    Friend MaxSizeDt As Short           'RR;3000;20
    Friend RcvDtSize As Short
    Friend SendDtSize As Short
    ''' <summary>
    ''' Polling step used by ReceiveEnd when nothing is queued: 0 sends a status read, and 1 sends
    ''' the read for the open form.
    ''' </summary>
    Friend SendSqnt As Short

    Friend STR_CONNECTION_NG As String       '"Drive connection failure"
    Friend STR_CONNECTION_OLD As String
#End Region


#Region "Receive Data Module Value"

    Friend SerialBaudRate() As Integer = {9600, 19200, 38400, 57600, 115200}
    ''' <summary>
    ''' Shared end flag. DtMk clears it when a field ends at a control character or at the end of
    ''' the text, and the field loops stop on it.
    ''' </summary>
    Friend Ecdfg As Boolean
    Friend FlgSendToRecv As Boolean = False
    Friend ReceiveNow As Boolean = False
    Friend RequestCancel As Boolean = False
    Friend RequestChangeDevice As Boolean = False
    ''' <summary>
    ''' Bounds 0 to MAX_RECV give 257 slots. RecvMk fills them with the hex values of a reply, and
    ''' RcvDtSize holds how many were filled.
    ''' </summary>
    Friend RecvDt(MAX_RECV) As UInt32
    ''' <summary>
    ''' Fields of an INFDR reply, kept as text in 31 slots.
    ''' </summary>
    Friend RecvDt_INFDR(30) As String
    Friend StartupFg As Boolean
    ''' <summary>
    ''' Filled from words 2 to 5 of an MP reply. Slot 4 is not written here.
    ''' </summary>
    Friend MP_StatusBits(4) As UInt32
#End Region

    ''' <summary>
    ''' Reopens the port with the settings in StsSerial. On any failure, the device form is switched
    ''' out of communication mode.
    ''' </summary>
    Sub InitSerialPort()
        Dim RW As IO.Ports.SerialPort

        Try
            RW = FrmDevice.SerialPort1

            ' Closed first because SerialPort refuses a new PortName while it is open.
            RW.Close()
            RW.BaudRate = StsSerial.CommBaudrate
            RW.PortName = StsSerial.CommCOM
            RW.Parity = IO.Ports.Parity.Even
            RW.ReadTimeout = NUM_READTIMEOUT
            RW.DataBits = 8

            RW.Open()
            RW.DiscardInBuffer()
        Catch ex As Exception

            FrmDevice.UpdateCommMode(False)
            Exit Sub

        End Try
    End Sub


    ''' <summary>
    ''' Fills the combo box from SerialBaudRate and selects the first entry, 9600.
    ''' </summary>
    Sub InitCmbBaudrate(ByRef ComBoxBaudRate As ComboBox)

        Dim Rate As Integer

        With ComBoxBaudRate
            .Items.Clear()

            For Each Rate In SerialBaudRate
                .Items.Add(Rate)
            Next
            .SelectedIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' Prefixes the connection ID, formatted to two places, and a ';'. Replies are parsed with the
    ''' same layout: DecodenumAxis reads the ID from character 1, and DecodeRecvCmd reads the
    ''' command from character 4.
    ''' </summary>
    Function AddAxis(ByVal TextSend As String) As String
        AddAxis = HexToFormatHex(StsSerial.ConectID, 2) & ";" & TextSend
    End Function

    Function AddSTXEOT(ByVal TextSend As String) As String
        'STX(TextSend)EOT
        AddSTXEOT = Chr(&H2) & TextSend & Chr(&H4)
    End Function

    Sub Send_Cmd(ByVal TextSend As String)
        SendBuf_BtnCmd = TextSend
    End Sub
    Sub Send_RRRW(ByVal TextSend As String)
        SendBuf_RRRW = TextSend
    End Sub
    Sub Clear_Cmd()
        SendBuf_BtnCmd = ""
        SendBuf_RRRW = ""
    End Sub
    ''' <summary>
    ''' Queues a read for Purpose. It records the purpose in RequestBufRRRW, clears any pending
    ''' cancel, asks the matching form or helper for the frame text, and stores that text. Nothing
    ''' is sent until ReceiveEnd picks it up.
    ''' </summary>
    Sub RR_mk(ByVal Purpose As PurposeCmd)
        Dim SendMsg As String

        SendMsg = ""
        RequestBufRRRW = Purpose
        RequestCancel = False

        Select Case Purpose
            Case PurposeCmd.For_Status
                SendMsg = FrmMon2.ReadServoMain()
            Case PurposeCmd.For_HMon
                SendMsg = HMon_MakeSendData()
            Case PurposeCmd.For_CommComm
                SendMsg = FrmCommand.ReadServoMain()
            Case PurposeCmd.For_MonSin
                SendMsg = FrmMonsin.ReadServoMain()
            Case PurposeCmd.For_Alarm
                SendMsg = FrmAlarm.ReadServoMain()
            Case PurposeCmd.For_Pointtable
                SendMsg = FrmPtbl.ReadServoMain()
            Case PurposeCmd.For_Prmuser
                SendMsg = FrmUprm.RRRW_mk_PrmUser()
            Case PurposeCmd.For_PrmHosei
                SendMsg = FrmHosei.RR_mk_PrmHosei()
            Case PurposeCmd.For_PrmSystem
                SendMsg = FrmSprm.RRRW_mk_PrmSystem()
            Case PurposeCmd.For_IOMon
                SendMsg = ReadIOfunc()
            Case PurposeCmd.For_PrmMotor
                SendMsg = FrmMprm.MakeMtblDataRead()
            Case PurposeCmd.For_Tuning
                SendMsg = Tuning_MakeSendData()
            Case PurposeCmd.For_TrqRsch
                SendMsg = TrqRsch_MakeSendData()
            Case PurposeCmd.For_DiagChart
                SendMsg = FrmDiagChart.RR_make_DiagChart()
            Case PurposeCmd.For_DataCollect
                SendMsg = FrmDataCollect.RR_make_DataCollect()
        End Select

        ' Overwrites any frame still queued. An empty result leaves the queue empty.
        Send_RRRW(SendMsg)
    End Sub

    ''' <summary>
    ''' Treats the last received word as a checksum of all words before it, summed with a 16-bit
    ''' wrap. A reply with fewer than two words passes unchecked. Example: words 8101, 0000, 8101
    ''' pass because 0x8101 + 0 = 0x8101.
    ''' </summary>
    Private Function CheckSumData() As Boolean
        Dim SumData As UInt16
        Dim BufSumData As UInt32
        Dim CntLoop As Integer

        If RcvDtSize < 2 Then
            CheckSumData = True
        Else
            SumData = 0
            BufSumData = RecvDt(RcvDtSize - 1)
            For CntLoop = 0 To RcvDtSize - 2
                AddDataSum(SumData, RecvDt(CntLoop))
            Next
            If BufSumData = SumData Then
                CheckSumData = True
            Else
                CheckSumData = False
            End If
        End If
    End Function
    ''' <summary>
    ''' Adds AddData into a 16-bit running sum, removing 65536 once on overflow. Example: 0xFFF0 +
    ''' 0x20 = 0x10010, which becomes 0x0010.
    ''' </summary>
    Private Sub AddDataSum(ByRef SumData As UInt16, ByVal AddData As UInt32)
        Dim SumDataLong As UInt64

        SumDataLong = SumData
        SumDataLong = SumDataLong + AddData
        If SumDataLong > &HFFFF Then
            SumDataLong = SumDataLong - 65536
        End If
        SumData = CType(SumDataLong, UInt16)
    End Sub
    ''' <summary>
    ''' Works like RR_mk but builds a write frame and appends its checksum with Mk_SumData before
    ''' queuing it.
    ''' </summary>
    Sub RW_mk(ByVal Purpose As PurposeCmd)
        Dim SendMsg As String

        SendMsg = ""
        RequestBufRRRW = Purpose
        RequestCancel = False

        Select Case Purpose
            Case PurposeCmd.For_Prmuser
                SendMsg = FrmUprm.RRRW_mk_PrmUser()
            Case PurposeCmd.For_PrmHosei
                SendMsg = FrmHosei.RW_mk_PrmHosei()
            Case PurposeCmd.For_PrmSystem
                SendMsg = FrmSprm.RRRW_mk_PrmSystem()
            Case PurposeCmd.For_Pointtable
                SendMsg = FrmPtbl.WriteServoMain()
            Case PurposeCmd.For_HMon
                SendMsg = HMon_MakeSendData()
            Case PurposeCmd.For_PrmMotor
                SendMsg = FrmMprm.MakeMtblDataWrite()
            Case PurposeCmd.For_Tuning
                SendMsg = Tuning_MakeSendData()
            Case PurposeCmd.For_TrqRsch
                SendMsg = TrqRsch_MakeSendData()

        End Select

        ' With no matching purpose, SendMsg is empty and becomes ";0" here, which ReceiveEnd then
        ' treats as a queued frame.
        Mk_SumData(SendMsg) ' Sum Check Add


        Send_RRRW(SendMsg)
    End Sub
    ''' <summary>
    ''' Uses the same 16-bit wrap as AddDataSum but parses AddDataHex as hex first. If the text is
    ''' not valid hex, an error box is shown and SumData stays unchanged.
    ''' </summary>
    Friend Sub AddDataSumHex(ByRef SumData As UInt16, ByVal AddDataHex As String)
        Dim SumDataLong As UInt64
        Dim AddData As UInt32

        Try
            SumDataLong = SumData
            AddData = CType("&H" & AddDataHex, UInt32)
            SumDataLong = SumDataLong + AddData
            If SumDataLong > &HFFFF Then
                SumDataLong = SumDataLong - 65536
            End If

            SumData = CType(SumDataLong, UInt16)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("不正な値を書き込もうとしています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Appends ";" and the unpadded hex sum of every field after the command name. Example: for
    ''' "RW;0004;0003;0016", 4 + 3 + 0x16 = 0x1D, giving "RW;0004;0003;0016;1D".
    ''' </summary>
    Sub Mk_SumData(ByRef SendText As String)
        Dim i As Integer
        Dim checkSum As UInt16
        Dim SendTextHex As String

        i = 1
        checkSum = 0
        Ecdfg = True
        ' RW;0004;0003;0016
        DtMk(SendText, i)
        ' The DtMk call above skipped the command name. The field whose read clears Ecdfg is still
        ' added before the loop test ends the loop.
        Do While Ecdfg
            SendTextHex = DtMk(SendText, i)

            AddDataSumHex(checkSum, SendTextHex)

        Loop

        ' Hex adds no leading zeros, so a sum of 0x0A is sent as "A".
        SendText = SendText & ";" & Hex(checkSum)
    End Sub
    ''' <summary>
    ''' Handles one reply. With a device change pending, it cancels and shows the main panel. With a
    ''' cancel pending, it cancels and clears the flag. Otherwise it parses and dispatches by
    ''' command name. Errors are swallowed, and ReceiveEnd in Finally sends the next frame on every
    ''' path.
    ''' </summary>
    Sub ReceiveMain()
        Dim PointDt As Integer

        Try
            If RequestChangeDevice = False Then
                If RequestCancel = False Then
                    RecvCmd = DecodeRecvCmd(RecvBuf, PointDt)


                    ' The raw reply is shown on the command form only while this menu item is
                    ' checked.
                    If FrmParent.MenuSystem_Password.Checked = True Then
                        FrmCommand.LblRecv.Text = RecvBuf
                    End If

                    ' INFDR fields are text, not hex, so they skip RecvMk and use the string
                    ' parser instead.
                    If RecvCmd = "INFDR" Then

                        RecvMk_INFDR(StsSerial)

                        INFDR_recv()


                    Else
                        ' Fills RecvDt and RcvDtSize before any handler below reads them.
                        RecvMk()
                        Select Case RecvCmd
                            Case "MON"
                                MON_recv()
                            Case "RR"
                                RR_recv()
                            Case "RW"
                                RW_recv()
                            Case "MP"
                                MP_recv()
                            Case "ALMP"
                                ALMP_recv()
                            Case "ALHP"
                                ALHP_recv()
                            Case "ERR"
                                ERR_recv()
                            Case "FUKEYWR"
                                FUKEYWR_recv()

                            Case "DRTYPWR"
                                DRTYPWR_recv()

                            Case Else
                                ETC_recv()
                        End Select
                    End If

                    ' Cleared only on this path. The cancel paths leave the buffer as it was.
                    RecvBuf = ""
                Else
                    CancelReceive()
                    RequestCancel = False
                End If
            Else
                CancelReceive()
                FrmParent.ShowMainPanel()
            End If

        Catch ex As Exception
        Finally
            ReceiveEnd()
        End Try

    End Sub

    ''' <summary>
    ''' Reads an INFDR reply into StsComm: the ID from character 1, then the command, then each
    ''' field as text. Fields 1, 3, 5, 6 and 25 are hex; an empty field keeps the old value, except
    ''' field 25, which resets SubVersionDriver to 0. It then relabels parameters by driver version.
    ''' Any exception ends the method quietly.
    ''' </summary>
    Sub RecvMk_INFDR(ByRef StsComm As StatusCOM)
        Dim PointDt As Integer
        Dim i As Short

        Try
            With StsComm

                .ConectID = DecodenumAxis(RecvBuf, PointDt)

                RecvCmd = DecodeRecvCmd(RecvBuf, PointDt)
                ' Cleared so that fields missing from a shorter reply read as empty instead of
                ' keeping an older reply's values.
                Array.Clear(RecvDt_INFDR, 0, RecvDt_INFDR.Length)
                Ecdfg = True
                ' The catch ends the loop once i runs past slot 30, so at most 31 fields are kept.
                While Ecdfg
                    Try
                        RecvDt_INFDR(i) = DtMk(RecvBuf, PointDt)
                        i = i + 1
                    Catch ex As Exception
                        Ecdfg = False
                    End Try
                End While

                If RecvCmd = "INFDR" Then
                    .NameDriver = RecvDt_INFDR(0)
                    If RecvDt_INFDR(1) <> vbNullString Then
                        .CodeDriver = CType("&H" & RecvDt_INFDR(1), UInt16)
                    End If
                    .SerialDriver = RecvDt_INFDR(2)
                    If RecvDt_INFDR(3) <> vbNullString Then
                        .CodeMotor = CType("&H" & RecvDt_INFDR(3), UInt16)
                    End If
                    .SerialMotor = RecvDt_INFDR(4)
                    If RecvDt_INFDR(5) <> vbNullString Then
                        .ComFormat = CType("&H" & RecvDt_INFDR(5), UInt16)
                    End If
                    If RecvDt_INFDR(6) <> vbNullString Then
                        .VersionDriver = CType("&H" & RecvDt_INFDR(6), UInt16)
                    End If
                    If RecvDt_INFDR(25) <> vbNullString Then
                        .SubVersionDriver = CType("&h" & RecvDt_INFDR(25), UInt16)
                    Else
                        .SubVersionDriver = 0
                    End If
                Else
                    .NameDriver = STR_CONNECTION_NG
                    .CodeDriver = 0
                    .SerialDriver = "-"
                    .CodeMotor = 0
                    .SerialDriver = "-"
                    .CodeMotor = 0
                    .VersionDriver = 0
                End If

                ' GetDriverVersion maps the raw code first, so 905 compares as 105 and keeps these
                ' four labels reserved.
                If GetDriverVersion(.VersionDriver) < 110 Then      'v1.1.0
                    PrmInit.LblPrmName(4, 36).Text = "(reserved)"
                    PrmInit.LblPrmName(4, 37).Text = "(reserved)"
                    PrmInit.LblPrmName(4, 38).Text = "(reserved)"
                    PrmInit.LblPrmName(2, 21).Text = "(reserved)"
                Else
                    PrmInit.LblPrmName(4, 36).Text = GetDataNameAdd(GetAddFromPrmN(436))
                    PrmInit.LblPrmName(4, 37).Text = GetDataNameAdd(GetAddFromPrmN(437))
                    PrmInit.LblPrmName(4, 38).Text = GetDataNameAdd(GetAddFromPrmN(438))
                    PrmInit.LblPrmName(2, 21).Text = GetDataNameAdd(GetAddFromPrmN(221))
                End If
                ' Uses the same mapping. Versions of 112 and above also show the two valid labels
                ' on the torque-search form.
                If GetDriverVersion(.VersionDriver) < 112 Then
                    '  Offset Parameter Reserved
                    PrmInit.LblPrmName(1, 27).Text = "(reserved)"
                    PrmInit.LblPrmName(4, 39).Text = "(reserved)"
                    FrmTrqRsch.LblValid1.Visible = False
                    FrmTrqRsch.LblValid2.Visible = False
                Else
                    PrmInit.LblPrmName(1, 27).Text = GetDataNameAdd(GetAddFromPrmN(127))
                    PrmInit.LblPrmName(4, 39).Text = GetDataNameAdd(GetAddFromPrmN(439))
                    FrmTrqRsch.LblValid1.Visible = True
                    FrmTrqRsch.LblValid2.Visible = True
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sets the position to character 4, past the ID and its ';', and reads the command name from
    ''' the shared RecvBuf. The position is left at the first data field.
    ''' </summary>
    Private Function DecodeRecvCmd(ByVal TextRecv As String, ByRef PointStrDt As Integer) As String

        'PointStr = Numdlm start point
        PointStrDt = 4

        DecodeRecvCmd = DtMk(RecvBuf, PointStrDt)
    End Function

    ''' <summary>
    ''' Reads the ID field from character 1 of RecvBuf, leaving the position just after its ';'.
    ''' </summary>
    Private Function DecodenumAxis(ByVal TextRecv As String, ByRef PointStrDt As Integer) As String

        Const NumAxis As Short = 1
        'PointStr = Numdlm start point
        PointStrDt = NumAxis

        DecodenumAxis = DtMk(RecvBuf, PointStrDt)
    End Function

    ''' <summary>
    ''' Reads one field from the 1-based PointStr up to a ';' or any character below code 32, and
    ''' moves PointStr past it. Example: "RR;3200;20" read from 1 returns "RR" with PointStr at 4.
    ''' It clears Ecdfg at a control character or at the end of the text, and a position past the
    ''' end returns "".
    ''' </summary>
    Private Function DtMk(ByRef SrcBuf As String, ByRef PointStr As Integer) As String
        Dim RecvDtCH, RecvDt, MsgError As String
        RecvDtCH = "" : RecvDt = "" : MsgError = ""

        If PointStr <= Len(SrcBuf) Then
            Do
                RecvDtCH = Mid(SrcBuf, PointStr, 1)
                RecvDt = RecvDt & RecvDtCH
                PointStr = PointStr + 1

                ' Mid returns an empty string past the end. Treating it as EOT ends the loop and
                ' marks this as the last field.
                If RecvDtCH = Nothing Then
                    RecvDtCH = EOT
                End If
            Loop While RecvDtCH <> ";" And Asc(RecvDtCH) >= 32


            ' A field ended by a control character is returned whole, including that character
            ' when it was in the text. A ';' terminator is cut off below.
            If Asc(RecvDtCH) < 32 Then
                Ecdfg = False
                DtMk = RecvDt

            Else
                DtMk = Left(RecvDt, Len(RecvDt) - 1)
            End If
        Else
            Ecdfg = False : DtMk = ""
        End If
    End Function

    ''' <summary>
    ''' Parses every field after the command as hex into RecvDt from slot 0 and sets RcvDtSize to
    ''' the count. A reply with no fields gives 0. If a field is not hex, the loop stops and
    ''' RcvDtSize keeps its previous value.
    ''' </summary>
    Private Sub RecvMk()
        Dim DtPointer As Short = 0
        Dim PointDt As Integer

        Ecdfg = True

        RecvCmd = DecodeRecvCmd(RecvBuf, PointDt)

        Try

            While Ecdfg
                RecvDt(DtPointer) = CType("&H" & DtMk(RecvBuf, PointDt), UInt32)
                DtPointer = DtPointer + 1
            End While
            RcvDtSize = DtPointer

        Catch ex As InvalidCastException
        End Try
    End Sub

    ''' <summary>
    ''' Tells the form that owns the sent request to drop it. Other purposes do nothing here.
    ''' </summary>
    Private Sub CancelReceive()
        Select Case RequestRRRW
            Case PurposeCmd.For_Prmuser
                FrmUprm.CancelComm()
            Case PurposeCmd.For_PrmSystem
                FrmUprm.CancelComm()
            Case PurposeCmd.For_Pointtable
                FrmPtbl.CancelComm()
            Case PurposeCmd.For_PrmHosei
                FrmHosei.CancelComm()
            Case PurposeCmd.For_PrmMotor
                FrmMprm.CancelComm()
            Case PurposeCmd.For_DiagChart
                FrmDiagChart.CancelComm()
        End Select
    End Sub

    ''' <summary>
    ''' Picks and sends the next frame: a button command first, then a queued RR/RW frame, otherwise
    ''' the next polling step. Whatever is chosen gets the ID prefix and goes to FrmDevice.Send.
    ''' </summary>
    Sub ReceiveEnd()

        Dim SendData As String : SendData = ""

        If CommMode = MD_OFFLINE Then
            FrmDevice.SerialPort1.Close()
        End If
        If SendBuf_BtnCmd <> "" Then
            SendData = SendBuf_BtnCmd
            SendBuf_BtnCmd = ""

        ElseIf SendBuf_RRRW <> "" Then
            SendData = CmdRRRW()
        Else
            ' Example: SendSqnt 0 queues a status read and sets 1. The next call, with the alarm
            ' form open, queues the alarm read and sets 0. The HMon, tuning and torque-search
            ' cases keep 1, so their step repeats every cycle. Any other value matches nothing and
            ' falls to the status read below.
            Select Case SendSqnt
                Case 0 : RR_mk(PurposeCmd.For_Status) : SendSqnt = 1

                Case 1
                    Select Case CommForm
                        Case ChildForm.FormAlam
                            RR_mk(PurposeCmd.For_Alarm) : SendSqnt = 0
                        Case ChildForm.FormMon2
                            RR_mk(PurposeCmd.For_Status) : SendSqnt = 0
                        Case ChildForm.FormCommComm
                            ' Sends a MON request directly, using the first two characters of the
                            ' selected monitor item, without going through the RR queue.
                            SendData = "MON;" & Left(FrmCommand.CmbMonitor.Text, 2)
                            SendSqnt = 0
                        Case ChildForm.FormHMon
                            HMON_ReceiveEnd() : SendSqnt = 1
                        Case ChildForm.FormPrmUser
                            RR_mk(PurposeCmd.For_Prmuser) : SendSqnt = 0
                        Case ChildForm.FormPrmSystem
                            RR_mk(PurposeCmd.For_PrmSystem) : SendSqnt = 0
                        Case ChildForm.FormMonSin
                            RR_mk(PurposeCmd.For_MonSin) : SendSqnt = 0
                        Case ChildForm.FormTuning
                            Tuning_ReceiveEnd() : SendSqnt = 1
                        Case ChildForm.FormTrqRsch
                            RR_mk(PurposeCmd.For_TrqRsch) : SendSqnt = 1
                        Case Else : RR_mk(PurposeCmd.For_Status) : SendSqnt = 0
                    End Select

            End Select

            ' The steps above only queue text through RR_mk, so that text is collected here.
            If SendData = "" Then
                If SendBuf_RRRW <> "" Then
                    SendData = CmdRRRW()
                End If
            End If
            ' Fallback for when the polling step produced nothing, for example when
            ' HMON_ReceiveEnd or Tuning_ReceiveEnd queued no frame.
            If SendData = "" Then
                RR_mk(PurposeCmd.For_Status)
                SendData = CmdRRRW()
            End If
        End If

        SendData = AddAxis(SendData)
        FrmDevice.Send(SendData)

    End Sub
    ''' <summary>
    ''' Takes the queued frame, empties the queue and makes the queued purpose current, so the reply
    ''' is routed by what was actually sent.
    ''' </summary>
    Private Function CmdRRRW() As String
        CmdRRRW = SendBuf_RRRW
        SendBuf_RRRW = ""
        RequestRRRW = RequestBufRRRW
    End Function

    Function ReadIOfunc() As String
        ReadIOfunc = "RR;2016;5"
    End Function

    ''' <summary>
    ''' Builds one chunk of a block read. The address is Start + Cur, formatted to four places, and
    ''' the size is what remains, capped at SIZE_MAX_RRRW, in unpadded hex. Example: with Size 100,
    ''' Cur 0 asks for 0x20 words and Cur 96 asks for 4; with Start 0x3200 and Cur 96, the address
    ''' is 0x3260. Cur must not exceed Size, because the UInt16 subtraction would overflow.
    ''' </summary>
    Function RRComMake(ByVal Start As UInt32, ByVal Size As UInt16, ByVal Cur As UInt16) As String
        Dim StrAdd As String = ""
        Dim StrSize As String = ""
        Dim SizeRead As UInt16

        StrAdd = FormatHex(Start + Cur, 4)
        SizeRead = Size - Cur
        If SizeRead > SIZE_MAX_RRRW Then
            SizeRead = SIZE_MAX_RRRW
        End If
        StrSize = Hex(SizeRead)
        RRComMake = "RR;" & StrAdd & ";" & StrSize
    End Function

#Region "*** Command OK/NG ***"
    ''' <summary>
    ''' Reports the error code in RecvDt(0). Some codes show a one-second tooltip by the related
    ''' button on the command form, others show a message box, and codes not listed show nothing.
    ''' </summary>
    Private Sub ERR_recv()
        Dim Msg As String : Msg = GetStr("CommCmdErr", 0 + Lang_Offset)

        Select Case RecvDt(0)
            Case 0
                FrmCommand.ToolTip1.Show(GetStr("CommCmdErr", 3 + Lang_Offset), FrmCommand.Frame_ErrorCount, FrmCommand.CmdESET.Left + 30, FrmCommand.CmdESET.Top - 30, 1000)
            Case 1, 3, 9, 10, 11, 12, 13, 14
                System.Windows.Forms.MessageBox.Show(FormatHex(RecvDt(0), 2) & " : " & GetStr("ErrorCmd", CInt(RecvDt(0)) + Lang_Offset) & vbCrLf & vbCrLf _
                                                     & GetStr("CommCmdErr", 1 + Lang_Offset), Msg, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Case 4
                System.Windows.Forms.MessageBox.Show(GetStr("CommCmdErr", 2 + Lang_Offset), Msg, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Case 2
                FrmCommand.ToolTip1.Show(GetStr("CommCmdErr", 4 + Lang_Offset), FrmCommand.Frame_RewriteMecha, FrmCommand.BtnZSET.Left + 30, FrmCommand.BtnZSET.Top - 30, 1000)
            Case 5
                FrmCommand.ToolTip1.Show(GetStr("CommCmdErr", 5 + Lang_Offset), FrmCommand.Frame_Other, FrmCommand.CmdTDIN.Left + 30, FrmCommand.CmdTDIN.Top - 30, 1000)
            Case 6
                FrmCommand.ToolTip1.Show(GetStr("CommCmdErr", 6 + Lang_Offset), FrmCommand.Frame_Other, FrmCommand.BtnRESET.Left, FrmCommand.BtnRESET.Top, 1000)
            Case 7
                FrmCommand.ToolTip1.Show(GetStr("CommCmdErr", 7 + Lang_Offset), FrmCommand.Frame_Kihon, FrmCommand.FBtnSVON.Left, FrmCommand.FBtnSVON.Top, 1000)
            Case 8
                FrmCommand.ToolTip1.Show(GetStr("CommCmdErr", 8 + Lang_Offset), FrmCommand.Frame_Kihon, FrmCommand.FBtnSVON.Left, FrmCommand.FBtnSVON.Top, 1000)
        End Select

    End Sub
#End Region


#Region "*** receive Function ***"

    ''' <summary>
    ''' Shows the driver and motor on the device form and puts the driver name in the main title. It
    ''' then marks the connection information as received, enables the online buttons, and queues
    ''' the I/O monitor read as the next request.
    ''' </summary>
    Private Sub INFDR_recv()
        With FrmDevice
            .LblDSEL.Text = GetStr("InfDriver", StsSerial.CodeDriver) & " (" & StsSerial.SerialDriver & ")"

            ' Motor code 200 shows the reported serial text itself, highlighted in yellow.
            If StsSerial.CodeMotor = 200 Then
                .LblMSEL.Text = StsSerial.SerialMotor
                .LblMSEL.BackColor = Color.Yellow
            Else
                .LblMSEL.Text = GetStr("InfMotor", StsSerial.CodeMotor)
                ' An empty lookup for an unknown motor code falls back to string entry 9000,
                ' without the serial.
                If .LblMSEL.Text = "" Then
                    .LblMSEL.Text = GetStr("InfMotor", 9000)
                Else
                    .LblMSEL.Text &= " (" & StsSerial.SerialMotor & ")"
                End If
                .LblMSEL.BackColor = Color.Transparent
            End If

            ' The version is stored in hundredths, so 112 shows as "1.12", followed by the
            ' sub-version letter if there is one.
            .LblROMV.Text = (StsSerial.VersionDriver / 100).ToString("0.00")
            .LblROMV.Text &= MakeDriverSubVertionString(StsSerial.SubVersionDriver)

        End With
        FrmParent.Text = GetStr("MdiStr", 0 + Lang_Offset) & " (" & StsSerial.NameDriver & ")"
        StsSerial.FlgINF = SUCCESS_INFDR

        FrmDevice.UpdateBtnOnOffLine(True)
        RR_mk(PurposeCmd.For_IOMon)
    End Sub

    Private Sub MON_recv()
        FrmCommand.ReadMON(RecvDt(0), RecvDt(1))
    End Sub

    'RR;273d;01
    'RR;273d;01;8101;0000

    Private Sub ALMP_recv()
        FrmAlarm.ReceiveNumAlarm()
    End Sub

    Private Sub ALHP_recv()
        FrmAlarm.ReceiveHisAlm()
    End Sub

    ''' <summary>
    ''' Routes an RR reply only when its checksum matches. A data-collection reply reaches its form
    ''' whether or not the check passes.
    ''' </summary>
    Private Sub RR_recv()

        If CheckSumData() = True Then
            Select Case RequestRRRW

                Case PurposeCmd.For_Alarm
                    FrmAlarm.RR_recv_Alarm()
                Case PurposeCmd.For_HMon
                    RR_recv_HMon()
                Case PurposeCmd.For_MonSin
                    FrmMonsin.RR_recv_MonSin()
                Case PurposeCmd.For_IOMon
                    FrmMon2.RR_recv_IOMon()
                Case PurposeCmd.For_Prmuser
                    FrmUprm.RR_recv_PrmUser()
                Case PurposeCmd.For_PrmSystem
                    FrmSprm.RR_recv_PrmSystem()
                Case PurposeCmd.For_PrmHosei
                    FrmHosei.RR_recv_PrmHosei()
                Case PurposeCmd.For_Pointtable
                    FrmPtbl.RR_recv_TblWrit()
                Case PurposeCmd.For_PrmMotor
                    FrmMprm.RR_recv_PrmMotor()
                Case PurposeCmd.For_Tuning
                    Command_recv_Tuning()
                Case PurposeCmd.For_TrqRsch
                    Command_recv_TrqRsch()
                Case PurposeCmd.For_DiagChart
                    FrmDiagChart.RR_recv_DiagChart()


            End Select
        End If
        If RequestRRRW = PurposeCmd.For_DataCollect Then
            FrmDataCollect.RR_recv_DataCollect()
        End If

    End Sub
    ''' <summary>
    ''' Routes a write acknowledgement by the purpose of the sent frame. Unlike RR_recv, it does no
    ''' checksum check.
    ''' </summary>
    Private Sub RW_recv()

        Select Case RequestRRRW
            Case PurposeCmd.For_HMon
                RW_recv_HMon()
            Case PurposeCmd.For_Prmuser
                FrmUprm.RW_recv_PrmUser()
            Case PurposeCmd.For_PrmSystem
                FrmSprm.RW_recv_PrmSystem()
            Case PurposeCmd.For_PrmHosei
                FrmHosei.RW_recv_PrmHosei()
            Case PurposeCmd.For_Pointtable
                FrmPtbl.RW_recv_TblWrit()
            Case PurposeCmd.For_PrmMotor
                FrmMprm.RW_recv_PrmMotor()
            Case PurposeCmd.For_Tuning
                Command_recv_Tuning()
            Case PurposeCmd.For_TrqRsch
                Command_recv_TrqRsch()
        End Select

    End Sub


    '================================================================================================
    '=== MP ===
    '================================================================================================
    Private Sub MP_recv()
        ' Each MP reply goes to the status, command, tuning and torque-search handlers alike.
        FrmMon2.MP_recv_Mon2()
        FrmCommand.MP_recv_CommComm()
        Command_recv_Tuning()
        Command_recv_TrqRsch()

        ' Until CommStartupFg is set, each MP reply either starts the user-parameter read, when
        ' AutoPrmRead_Fg is on, or sets the flag. This method sets the flag only when auto-read is
        ' off.
        If FrmDevice.CommStartupFg = False Then
            If My.Settings.AutoPrmRead_Fg Then
                FrmUprm.StartReadServo()
            Else
                FrmDevice.CommStartupFg = True
            End If

        End If
        MP_StatusBits(0) = RecvDt(2)
        MP_StatusBits(1) = RecvDt(3)
        MP_StatusBits(2) = RecvDt(4)
        MP_StatusBits(3) = RecvDt(5)
    End Sub

    ''' <summary>
    ''' Replies with any command name not listed in ReceiveMain are passed to the tuning and
    ''' torque-search handlers.
    ''' </summary>
    Private Sub ETC_recv()
        Command_recv_Tuning()
        Command_recv_TrqRsch()
    End Sub

    Private Sub FUKEYWR_recv()
        FrmDevice.StartFirmwareUpdater()
    End Sub


    Private Sub DRTYPWR_recv()
        Dim MsBox_Str As String = ""

        MessageBox.Show(GetStr("DrModelStr", 3 + Lang_Offset), MsBox_Str, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

    End Sub

#End Region
    ''' <summary>
    ''' Codes from 900 up map to 100 plus their last two digits, so 905 becomes 105 and 912 becomes
    ''' 112. Lower codes pass through unchanged.
    ''' </summary>
    Friend Function GetDriverVersion(ver As UInt16) As UInt16
        Dim ret As UInt16 = ver
        If ret >= 900 Then
            ret = (ret Mod 100) + 100
        End If
        Return ret
    End Function


    ''' <summary>
    ''' For super users only, sub-version 1 gives "A", 2 gives "B", and so on. A sub-version of 0,
    ''' or any other user, gives "".
    ''' </summary>
    Private Function MakeDriverSubVertionString(subver As UInt16) As String
        Dim ret As String

        ret = ""

        If FlgSuperUser Then
            If subver > 0 Then
                ret = Chr(&H40 + subver)
            End If
        End If
        Return ret
    End Function

End Module
