' Handles the events of the CommComm form, a window for sending drive commands by hand and showing
' their state. Most buttons pass a fixed command word to Send_Cmd, while JOG, STEP, DPS, ZSET,
' ESET, TDIN and PNT build the command from text boxes, joining the fields with semicolons and
' writing the numbers in hexadecimal. In the other direction, MP_recv_CommComm reads words 2, 6
' and 7 of RecvDt and frames either the ON or the OFF button of each command. ResetFBtn clears all
' of those frames, and ReadMON shows one monitored value in LblMonitor. Closing the window only
' hides it, so the form and its text boxes keep their contents between openings.
Option Explicit On

Partial Public Class CommComm
    Inherits System.Windows.Forms.Form

#Region "宣言"

    ''' <summary>
    ''' These controls are declared WithEvents so that the Handles clauses below can bind their
    ''' Click and LostFocus events.
    ''' </summary>
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents TxtDPS As System.Windows.Forms.TextBox
    Public WithEvents CmdDPS As System.Windows.Forms.Button
    Public WithEvents CmdSTOP As System.Windows.Forms.Button
    Public WithEvents BtnBTCNTRST As System.Windows.Forms.Button

#End Region


#Region "フォームイベント"


    Private Sub CommComm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The saved settings are loaded first, then the "SU" button colour is set from them. The
        ' width test below runs after both, so the arrow on BtnExtend matches the width the form
        ' opens with.
        LoadSetting_CommComm()
        UpdateBtn_CommCommSU()

        ' The same width comparison is used in BtnExtend_Click: ">" means the form is narrow and
        ' can be widened, and "<" means it is already extended.
        If Me.Width < COMMCOMM_WIDTH_EXTENDED Then
            BtnExtend.Text = ">"
        Else
            BtnExtend.Text = "<"
        End If

    End Sub

    Private Sub CommComm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Enter
        ' Records this form in the shared CommForm variable each time it becomes the active
        ' control container.
        CommForm = ChildForm.FormCommComm
    End Sub

    Private Sub CommComm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The close is always cancelled, so the form object is never disposed this way. A user
        ' close only hides it, and it can be shown again with its state intact.
        e.Cancel = True
        If e.CloseReason <> CloseReason.MdiFormClosing Then Me.Hide()
    End Sub

#End Region


#Region "コントロールイベント"

    ''' <summary>
    ''' True sets the superuser height and False sets the fixed height of 470. In both cases the new
    ''' height is saved to My.Settings.CommComm_Height.
    ''' </summary>
    Friend Sub SuperUser(ByVal OnOff As Boolean)
        Select Case OnOff
            Case True
                Me.Height = COMMCOMM_HEIGHT_SUPERUSER '２回目以降の切り替え時に適用
            Case False
                Me.Height = 470
        End Select

        My.Settings.CommComm_Height = Me.Height
    End Sub

    '***モータ制御***
    Private Sub FBtnSVOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnSVOFF.Click
        Send_Cmd("SVOFF")
    End Sub

    Private Sub FBtnEMCOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnEMCOFF.Click
        Send_Cmd("EMCOFF")
    End Sub

    Private Sub FBtnSTROFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnSTROFF.Click
        ' STROFF sends the same STOP command as the ZSTR stop button below.
        Send_Cmd("STOP")
    End Sub

    Private Sub FBtnZSTROFF_Click(sender As System.Object, e As System.EventArgs) Handles FBtnZSTRSTOP.Click
        Send_Cmd("STOP")
    End Sub
    '***モータ制御***


    '***CSTEP***
    Private Sub CmdCSTEP_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Send_Cmd("STOP")
    End Sub

    Private Sub FBtnRSELOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnRSELOFF.Click
        Send_Cmd("RSELOFF")
    End Sub
    '***CSTEP***


    '***I/O出力***
    Private Sub FBtnDECOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnDECOFF.Click
        Send_Cmd("DECOFF")
    End Sub

    Private Sub FBtnHOLDOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnHOLDOFF.Click
        Send_Cmd("HOLDOFF")
    End Sub

    Private Sub FBtnSBKOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnSBKOFF.Click
        Send_Cmd("SBKOFF")
    End Sub

    Private Sub FBtnEXINOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnEXIN1OFF.Click, FBtnEXIN2OFF.Click, FBtnEXIN3OFF.Click

        ' The Tag of the pressed FrameButton selects the input number, from 1 to 3. For example,
        ' the button tagged 2 sends "EXIN2OFF".
        Dim TmpStr As String = ""

        Select Case CType((TryCast(sender, FrameButton)).Tag, Short)
            Case 1
                TmpStr = "EXIN1OFF"
            Case 2
                TmpStr = "EXIN2OFF"
            Case 3
                TmpStr = "EXIN3OFF"
        End Select

        Send_Cmd(TmpStr)
    End Sub

    Private Sub CmdOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnMFINOFF.Click
        Send_Cmd("MFINOFF")
    End Sub

    Private Sub FBtnSLREQOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnSLREQOFF.Click
        Send_Cmd("SLREQOFF")
    End Sub

    Private Sub FBtnTSTROFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnTSTROFF.Click
        Send_Cmd("TSTROFF")
    End Sub
    '***I/O出力***


    Private Sub FBtnSVON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnSVON.Click
        Send_Cmd("SVON")
    End Sub

    Private Sub FBtnEMCON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnEMCON.Click
        ' Unlike EMCOFF, the ON command carries an argument field, ";1".
        Send_Cmd("EMCON;1")
    End Sub
    Private Sub CmdSTRP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnSTRP.Click
        Send_Cmd("STRP")
    End Sub
    Private Sub FBtnZSTRP_Click(sender As System.Object, e As System.EventArgs) Handles FBtnZSTRP.Click
        Send_Cmd("ZSTRP")
    End Sub


    Private Sub FBtnRSELON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnRSELON.Click
        Send_Cmd("RSELON")
    End Sub

    Private Sub FBtnDECON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnDECON.Click
        Send_Cmd("DECON")
    End Sub

    Private Sub FBtnHOLDON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnHOLDON.Click
        Send_Cmd("HOLDON")
    End Sub
    Private Sub FBtnSBKON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnSBKON.Click
        Send_Cmd("SBKON")
    End Sub

    Private Sub FBtnEXINON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnEXIN1ON.Click, FBtnEXIN2ON.Click, FBtnEXIN3ON.Click
        Dim TmpStr As String = ""
        ' This mirrors FBtnEXINOFF_Click: tags 1 to 3 select EXIN1ON to EXIN3ON.
        Select Case CType((TryCast(sender, FrameButton)).Tag, Short)
            Case 1
                TmpStr = "EXIN1ON"
            Case 2
                TmpStr = "EXIN2ON"
            Case 3
                TmpStr = "EXIN3ON"
        End Select

        Send_Cmd(TmpStr)
    End Sub

    Private Sub FBtnMFINON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnMFINON.Click
        Send_Cmd("MFINON")
    End Sub

    Private Sub FBtnSLREQON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnSLREQON.Click
        Send_Cmd("SLREQON")
    End Sub

    Private Sub FBtnTSTRON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnTSTRON.Click
        Send_Cmd("TSTRON")
    End Sub
    Private Sub FBtnTSELOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnTSELOFF.Click
        Send_Cmd("TSELOFF")
    End Sub

    Private Sub CmdJOG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnPJOG.Click, FBtnNJOG.Click, FBtnJOGOFF.Click
        Dim TmpStr As String = ""
        ' The speed box is converted to Integer implicitly. The speed check below runs before the
        ' Tag is read, so it applies to every button here, including tag 3 (JOGOFF).
        Dim TmpINT As Integer = txtJogPrm_V.Text
        Dim FBtn As FrameButton = TryCast(sender, FrameButton)

        If TmpINT <= 0 Then
            ToolTip1.Show(grob_str.GetStr("ComStr", 100 + grob_str.Lang_Offset), Frame_Jogging, FBtn.Left, FBtn.Top, 1000)
            Exit Sub
        End If

        ' The argument suffix is built first, and the direction word is put in front of it. For
        ' example, speed 100 and acceleration 50 on the button tagged 1 give "PJOGD;64;32". Tag 3
        ' discards the suffix and sends a bare "JOGOFF".
        TmpStr = ";" & Hex(TmpINT) & ";" & Hex(txtJogPrm_A.Text)

        Select Case CType(FBtn.Tag, Short)
            Case 1
                TmpStr = "PJOGD" & TmpStr '順送り
            Case 2
                TmpStr = "NJOGD" & TmpStr '逆送り
            Case 3
                TmpStr = "JOGOFF"
        End Select

        Send_Cmd(TmpStr)
    End Sub

    Private Sub CmdRESET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRESET.Click
        Send_Cmd("RESET")
    End Sub

    Private Sub BtnPWREN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Send_Cmd("PWREN")
    End Sub

    Private Sub CmdZSET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnZSET.Click
        ' Val reads the leading number of the text, so "12abc" sends "ZSET;C". TxtZSET_LostFocus
        ' normally keeps the box a whole number.
        Send_Cmd("ZSET" & ";" & Hex(Val(TxtZSET.Text)))
    End Sub
    Private Sub CmdESET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdESET.Click
        Send_Cmd("ESET" & ";" & Hex(Val(TxtESET.Text)))
    End Sub

    Private Sub CmdTDIN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTDIN.Click
        ' TDIN and PNT both take the point number from TxtPNT, which is limited to 0-255 when it
        ' loses focus. TDIN writes it with Hex and no fixed width, so 5 gives "TDIN;5", while PNT
        ' formats it through FormatHex with width 2.
        Send_Cmd("TDIN" & ";" & Hex(CUInt(TxtPNT.Text)))
    End Sub

    Private Sub CmdPNT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPNT.Click
        Send_Cmd("PNT" & ";" & FormatHex(CUInt(TxtPNT.Text), 2))
    End Sub

    Private Sub CmdSTEP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSTEP0P.Click, CmdSTEP0N.Click, CmdSTEP1P.Click, CmdSTEP1N.Click, CmdSTEP2P.Click, CmdSTEP2N.Click, CmdSTEP3P.Click, CmdSTEP3N.Click
        Dim TmpStr As String = ""
        Dim TmpINT As Integer = txtJogPrm_V.Text
        Dim TmpStep As Integer
        Dim FBtn As System.Windows.Forms.Button = TryCast(sender, System.Windows.Forms.Button)

        ' The tag's digit picks the pulse box (TxtPulse0 to TxtPulse3), and its letter picks the
        ' sign. Math.Abs makes the direction depend only on the button, not on any sign typed in
        ' the box.
        Select Case CType(FBtn.Tag, String)
            Case "0P"
                TmpStep = Math.Abs(CInt(TxtPulse0.Text))
            Case "1P"
                TmpStep = Math.Abs(CInt(TxtPulse1.Text))
            Case "2P"
                TmpStep = Math.Abs(CInt(TxtPulse2.Text))
            Case "3P"
                TmpStep = Math.Abs(CInt(TxtPulse3.Text))

            Case "0N"
                TmpStep = -Math.Abs(CInt(TxtPulse0.Text))
            Case "1N"
                TmpStep = -Math.Abs(CInt(TxtPulse1.Text))
            Case "2N"
                TmpStep = -Math.Abs(CInt(TxtPulse2.Text))
            Case "3N"
                TmpStep = -Math.Abs(CInt(TxtPulse3.Text))
        End Select

        ' The speed is checked first, then a zero pulse count. Each case shows its own message
        ' string (100 or 101 plus the language offset) for one second next to the pressed button.
        If TmpINT <= 0 Then
            ToolTip1.Show(grob_str.GetStr("ComStr", 100 + grob_str.Lang_Offset), Frame_Step, FBtn.Left, FBtn.Top, 1000)
        ElseIf TmpStep = 0 Then
            ToolTip1.Show(grob_str.GetStr("ComStr", 101 + grob_str.Lang_Offset), Frame_Step, FBtn.Left, FBtn.Top, 1000)
        Else
            ' Hex of a negative Integer gives its 32-bit two's-complement form. For example, 10
            ' pulses on button "0N" with speed 100 and acceleration 50 send
            ' "STEPD;FFFFFFF6;64;32".
            TmpStr = "STEPD" & ";" & Hex(TmpStep) & ";" & Hex(TmpINT) & ";" & Hex(CInt(txtJogPrm_A.Text))
        End If

        Send_Cmd(TmpStr)
    End Sub

    Private Sub CmdDPS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDPS.Click
        Dim TmpINT As Integer = txtJogPrm_V.Text

        If TmpINT <= 0 Then
            ToolTip1.Show(grob_str.GetStr("ComStr", 100 + grob_str.Lang_Offset), Frame_DPS, CmdDPS.Left, CmdDPS.Top, 1000)
        Else
            ' The fields are the target, then speed and acceleration, each in hex. For example,
            ' TxtDPS 1000 with speed 100 and acceleration 50 sends "DPS;3E8;64;32".
            Send_Cmd("DPS" & ";" & Hex(TxtDPS.Text) & ";" & Hex(TmpINT) & ";" & Hex(txtJogPrm_A.Text))
        End If
    End Sub

    Private Sub CmdSTOP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSTOP.Click
        Send_Cmd("STOP")
    End Sub

    Private Sub CmdTSLON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FBtnTSEL4.Click, FBtnTSEL3.Click, FBtnTSEL2.Click, FBtnTSEL1.Click, FBtnTSEL0.Click
        Dim FB As FrameButton = TryCast(sender, FrameButton)
        ' The button's Tag string is inserted into the command word, so the button tagged 2 sends
        ' "TSEL2ON".
        Send_Cmd("TSEL" & CType(FB.Tag, String) & "ON")
    End Sub

    '***スーパーユーザー***
    ' "SU": keeps superuser mode on at the next start (grob_settings.LoadSetting_App); pressed again, releases it.
    Private Sub BtnSuperUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSuperUser.Click
        ' The setting is toggled, then the button colour is refreshed from it.
        My.Settings.SuperStart_Fixed = Not My.Settings.SuperStart_Fixed
        UpdateBtn_CommCommSU()
    End Sub

    ' The FUKEYWR reply starts the firmware updater (grob_serial.FUKEYWR_recv).
    Private Sub BtnFUKEY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFUKEY.Click
        Send_Cmd("FUKEYWR")
    End Sub

    ' Resets the drive's start-up count.
    Private Sub BtnBTCNTRST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBTCNTRST.Click
        Send_Cmd("BTCNTRST")
    End Sub

    '***入力値チェック***
    ' Whole numbers as the buttons read them; anything else becomes 0 (MaxMinDec).
    Private Sub TxtDPS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDPS.LostFocus, TxtESET.LostFocus, TxtZSET.LostFocus
        Dim Txt As System.Windows.Forms.TextBox = TryCast(sender, System.Windows.Forms.TextBox)
        ' The range string is written as "min/max" and, here, covers the full Int32 range.
        Txt.Text = MaxMinDec(Txt.Text, Int32.MinValue & "/" & Int32.MaxValue).ToString
    End Sub

    ' A point number of the table, 0 to 255 (two hex digits for PNT).
    Private Sub TxtPNT_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPNT.LostFocus
        TxtPNT.Text = MaxMinDec(TxtPNT.Text, "0/255").ToString
    End Sub

    ' Jog speed, acceleration and the step pulses mirror user parameters 3-10 to 3-15: the value goes
    ' through the parameter's own range check, is stored there and comes back here.
    Private Sub TxtJogPrm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJogPrm_V.LostFocus, txtJogPrm_A.LostFocus, TxtPulse0.LostFocus, TxtPulse1.LostFocus, TxtPulse2.LostFocus, TxtPulse3.LostFocus
        Dim Boxes() As System.Windows.Forms.TextBox = {txtJogPrm_V, txtJogPrm_A, TxtPulse0, TxtPulse1, TxtPulse2, TxtPulse3}
        ' The position of the sender in Boxes chooses the parameter, from 3-10 to 3-15. For
        ' example, txtJogPrm_A is at index 1, so it goes to parameter 3-11. The order of Boxes
        ' therefore must match the parameter order.
        Dim PrmBox As System.Windows.Forms.TextBox = PrmInit.TxtBoxPrm(3, 10 + Array.IndexOf(Boxes, sender))
        PrmBox.Text = TryCast(sender, System.Windows.Forms.TextBox).Text
        ' The parameter box's own Leave handler is called directly, with this event's arguments.
        FrmUprm.TxtBoxPrm_Leave(PrmBox, e)
    End Sub

    Private Sub BtnExtend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExtend.Click
        ' The form switches between COMMCOMM_WIDTH_EXTENDED and a fixed narrow width of 535, and
        ' the arrow text changes with it.
        If Me.Width < COMMCOMM_WIDTH_EXTENDED Then
            Me.Width = COMMCOMM_WIDTH_EXTENDED
            BtnExtend.Text = "<"
        Else
            Me.Width = 535
            BtnExtend.Text = ">"
        End If
    End Sub

#End Region

#Region "関数"
    Friend Sub ReadMON(ByVal mon As UInt32, ByVal data As UInt32)
        Dim Str_Tmp As String
        Dim i As Integer

        ' Monitor numbers &HE and &H10 are shown as 8 hex digits. Every other monitor is passed
        ' through Hex and ValINT32 and shown as a decimal Integer.
        If (mon = &HE) Or (mon = &H10) Then
            LblMonitor.Text = FormatHex(data, 8)
        Else
            Str_Tmp = Hex(data)
            i = ValINT32(Str_Tmp)
            LblMonitor.Text = i.ToString
        End If

    End Sub
    ''' <summary>
    ''' Shows on the "SU" button whether superuser mode is kept for the next start.
    ''' </summary>
    Friend Sub UpdateBtn_CommCommSU()
        ' Pink marks that superuser mode is fixed for the next start, and the system control
        ' colour marks that it is not.
        If My.Settings.SuperStart_Fixed Then
            BtnSuperUser.BackColor = Color.Pink
        Else
            BtnSuperUser.BackColor = SystemColors.Control
        End If
    End Sub

    ''' <summary>
    ''' Frames the buttons whose state the MP reply reports: word 2 bit 31 EMC_O, word 6 the
    ''' commands the PC holds on (bit 0 STR, 1 ZSTR, 2 RSEL, 3 DEC, 4 SVON, 5 HOLD, 6 SBK,
    ''' 7-9 EXIN1-3, 10 MFIN, 11 SLREQ, 12 TSTR, 13 PJOG, 14 NJOG), word 7 bits 0-4 TSEL0-4.
    ''' An ON button is framed while its bit is set, its OFF button while it is clear.
    ''' </summary>
    Friend Sub MP_recv_CommComm()
        ' Bit i of word 6 corresponds to index i of OnBtn and OffBtn, so both arrays must stay in
        ' bit order. OffBtn has 13 entries, so bits 13 and 14 (PJOG and NJOG) have no OFF button
        ' of their own and are covered by FBtnJOGOFF below.
        Dim Cmd As UInt32 = RecvDt(6)
        ' Only bits 0-4 of word 7 are kept, one for each of TSEL0 to TSEL4.
        Dim TSel As UInt32 = RecvDt(7) And &H1FUI
        Dim OnBtn() As FrameButton = {FBtnSTRP, FBtnZSTRP, FBtnRSELON, FBtnDECON, FBtnSVON, FBtnHOLDON, FBtnSBKON, FBtnEXIN1ON, FBtnEXIN2ON, FBtnEXIN3ON, FBtnMFINON, FBtnSLREQON, FBtnTSTRON, FBtnPJOG, FBtnNJOG}
        Dim OffBtn() As FrameButton = {FBtnSTROFF, FBtnZSTRSTOP, FBtnRSELOFF, FBtnDECOFF, FBtnSVOFF, FBtnHOLDOFF, FBtnSBKOFF, FBtnEXIN1OFF, FBtnEXIN2OFF, FBtnEXIN3OFF, FBtnMFINOFF, FBtnSLREQOFF, FBtnTSTROFF}
        Dim TSelBtn() As FrameButton = {FBtnTSEL0, FBtnTSEL1, FBtnTSEL2, FBtnTSEL3, FBtnTSEL4}

        For i As Integer = 0 To OnBtn.Length - 1
            ' For example, Cmd = &H10 (bit 4, SVON) frames FBtnSVON and leaves FBtnSVOFF unframed.
            ' Every other OFF button, and FBtnJOGOFF, stays framed.
            LabelerFBtn_CommComm(OnBtn(i), (Cmd And (1UI << i)) <> 0)
        Next
        For i As Integer = 0 To OffBtn.Length - 1
            LabelerFBtn_CommComm_Rev(OffBtn(i), (Cmd And (1UI << i)) <> 0)
        Next
        ' &H6000 is bits 13 and 14, so JOGOFF is framed only while neither direction of jog is
        ' reported.
        LabelerFBtn_CommComm_Rev(FBtnJOGOFF, (Cmd And &H6000UI) <> 0)
        For i As Integer = 0 To TSelBtn.Length - 1
            LabelerFBtn_CommComm(TSelBtn(i), (TSel And (1UI << i)) <> 0)
        Next
        ' TSELOFF is framed only when none of the five TSEL bits is set.
        LabelerFBtn_CommComm_Rev(FBtnTSELOFF, TSel <> 0)
        ' Bit 31 of word 2 frames EMCON when it is set and EMCOFF when it is clear, so exactly one
        ' of the two is framed.
        LabelerFBtn_CommComm(FBtnEMCON, (RecvDt(2) And &H80000000UI) <> 0)
        LabelerFBtn_CommComm_Rev(FBtnEMCOFF, (RecvDt(2) And &H80000000UI) <> 0)
    End Sub

    ''' <summary>
    ''' The frame shows exactly the given state. Used for ON buttons.
    ''' </summary>
    Friend Sub LabelerFBtn_CommComm(ByRef ControlLbl As FrameButton, ByRef OnOff As Boolean)

        ControlLbl.FrameVisible = OnOff
    End Sub
    ''' <summary>
    ''' This is the inverse of LabelerFBtn_CommComm: the frame is shown while the state is False.
    ''' Used for OFF buttons.
    ''' </summary>
    Friend Sub LabelerFBtn_CommComm_Rev(ByRef ControlLbl As FrameButton, ByRef OnOff As Boolean)

        If OnOff Then
            ControlLbl.FrameVisible = False
        Else
            ControlLbl.FrameVisible = True
        End If
    End Sub
    Friend Sub ResetFBtn()

        ' Every button that MP_recv_CommComm frames is cleared here, OFF buttons included. After
        ' this call no button is framed, which is a state that MP_recv_CommComm itself never
        ' produces for an ON/OFF pair.
        LabelerFBtn_CommComm(FBtnSVON, False)
        LabelerFBtn_CommComm(FBtnSVOFF, False)
        LabelerFBtn_CommComm(FBtnEMCON, False)
        LabelerFBtn_CommComm(FBtnEMCOFF, False)
        LabelerFBtn_CommComm(FBtnSTRP, False)
        LabelerFBtn_CommComm(FBtnSTROFF, False)
        LabelerFBtn_CommComm(FBtnZSTRP, False)
        LabelerFBtn_CommComm(FBtnZSTRSTOP, False)


        LabelerFBtn_CommComm(FBtnPJOG, False)
        LabelerFBtn_CommComm(FBtnNJOG, False)
        LabelerFBtn_CommComm(FBtnJOGOFF, False)

        LabelerFBtn_CommComm(FBtnRSELON, False)
        LabelerFBtn_CommComm(FBtnRSELOFF, False)
        LabelerFBtn_CommComm(FBtnHOLDON, False)
        LabelerFBtn_CommComm(FBtnHOLDOFF, False)
        LabelerFBtn_CommComm(FBtnDECON, False)
        LabelerFBtn_CommComm(FBtnDECOFF, False)
        LabelerFBtn_CommComm(FBtnSBKON, False)
        LabelerFBtn_CommComm(FBtnSBKOFF, False)

        LabelerFBtn_CommComm(FBtnEXIN1ON, False)
        LabelerFBtn_CommComm(FBtnEXIN2ON, False)
        LabelerFBtn_CommComm(FBtnEXIN3ON, False)
        LabelerFBtn_CommComm(FBtnEXIN1OFF, False)
        LabelerFBtn_CommComm(FBtnEXIN2OFF, False)
        LabelerFBtn_CommComm(FBtnEXIN3OFF, False)
        LabelerFBtn_CommComm(FBtnMFINON, False)
        LabelerFBtn_CommComm(FBtnMFINOFF, False)
        LabelerFBtn_CommComm(FBtnSLREQON, False)
        LabelerFBtn_CommComm(FBtnSLREQOFF, False)
        LabelerFBtn_CommComm(FBtnTSTRON, False)
        LabelerFBtn_CommComm(FBtnTSTROFF, False)
        LabelerFBtn_CommComm(FBtnTSELOFF, False)
        LabelerFBtn_CommComm(FBtnTSEL0, False)
        LabelerFBtn_CommComm(FBtnTSEL1, False)
        LabelerFBtn_CommComm(FBtnTSEL2, False)
        LabelerFBtn_CommComm(FBtnTSEL3, False)
        LabelerFBtn_CommComm(FBtnTSEL4, False)

    End Sub

    Friend Function ReadServoMain() As String
        ' Returns a fixed command string for the caller to send. It does not depend on any state
        ' of the form.
        Return "RR;3000;8"
    End Function

#End Region

End Class
