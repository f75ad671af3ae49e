''' <summary>
''' Runs the load-torque measurement as a request/reply state machine. TrqRsch_MakeSendData picks
''' the command for the current TrqRschSeq step. Command_recv_TrqRsch then handles the reply held in
''' RecvCmd/RecvDt: on "MP" replies it refreshes the start button and validity labels on FrmTrqRsch,
''' and it advances the step. The steps run in this order: CMD_CLEAR sends TSTROFF, PRM_CHECK reads
''' table 411C, STS_CHECK polls and validates status, TSTRON_SEND starts the motor, FIN_WAIT polls
''' until ROTON or a halt, and TSTROFF_SEND ends the operation. TrqRschSeq and TrqRschgHalt are
''' module state shared by both halves, so each send must be followed by handling its reply before
''' the next send.
''' </summary>
Module TrqRschComm

    ''' <summary>
    ''' Set to RUN by the start dialog's start button and to NONE on load or cancel.
    ''' </summary>
    Friend Enum TRQRSCH_CMD
        NONE
        RUN
    End Enum

    ''' <summary>
    ''' Each value names the command sent in that step; the matching recv_ handler runs on its reply
    ''' and moves to the next step.
    ''' </summary>
    Friend Enum TRQRSCH_SEQ
        NONE
        SEQ_START
        CMD_CLEAR
        PRM_CHECK
        STS_CHECK
        TSTRON_SEND
        FIN_WAIT
        TSTROFF_SEND
    End Enum

    Friend TrqRschCmd As TRQRSCH_CMD
    Friend TrqRschSeq As TRQRSCH_SEQ
    ''' <summary>
    ''' Set when the status check fails or a halt occurs while waiting; it suppresses the completion
    ''' message in recv_TSTROFF_SEND.
    ''' </summary>
    Friend TrqRschgHalt As Boolean      '負荷トルク測定動作中断フラグ

    '負荷トルク測定動作用パラメータ
    Private PrmTrqRschFunc As UInt16
    ''' <summary>
    ''' Signed 32-bit range limits built from reply words 2 to 9, low word first.
    ''' </summary>
    Private PrmArea1Min, PrmArea1Max, PrmArea2Min, PrmArea2Max As Integer


    ''' <summary>
    ''' Runs for every reply, whatever the step; the status block only applies when the reply
    ''' command is "MP".
    ''' </summary>
    Friend Sub Command_recv_TrqRsch()
        '負荷トルク測定動作実施中の状態を監視
        If RecvCmd = "MP" Then
            If ((RecvDt(2) And &H8) <> 0) Or ((RecvDt(2) And &H80000000) <> 0) Then
                '動作中(ビット3:TSTRON)または、パラメータバックアップ中（ビット31:BKUPNG）は開始ボタン操作は不可
                FrmTrqRsch.BtnStart.Enabled = False
            Else
                FrmTrqRsch.BtnStart.Enabled = True
            End If

            'パラメータ有効範囲1の有効非有効
            If RecvDt(3) And &H2000 Then
                FrmTrqRsch.LblValid1.Text = FrmTrqRsch.Str_Valid
                FrmTrqRsch.LblValid1.BackColor = Color.Lime
            Else
                FrmTrqRsch.LblValid1.Text = FrmTrqRsch.Str_Invalid
                FrmTrqRsch.LblValid1.BackColor = SystemColors.ControlDark
            End If
            'パラメータ有効範囲2の有効非有効
            If RecvDt(3) And &H4000 Then
                FrmTrqRsch.LblValid2.Text = FrmTrqRsch.Str_Valid
                FrmTrqRsch.LblValid2.BackColor = Color.Lime
            Else
                FrmTrqRsch.LblValid2.Text = FrmTrqRsch.Str_Invalid
                FrmTrqRsch.LblValid2.BackColor = SystemColors.ControlDark
            End If
        End If

        ' NONE has no case, so the step does not change.
        Select Case TrqRschSeq
            Case TRQRSCH_SEQ.SEQ_START
                recv_SEQ_START()
            Case TRQRSCH_SEQ.CMD_CLEAR
                recv_CMD_CLEAR()
            Case TRQRSCH_SEQ.PRM_CHECK
                recv_PRM_CHECK()
            Case TRQRSCH_SEQ.STS_CHECK
                recv_STS_CHECK()
            Case TRQRSCH_SEQ.TSTRON_SEND
                recv_TSTRON_SEND()
            Case TRQRSCH_SEQ.FIN_WAIT
                recv_FIN_WAIT()
            Case TRQRSCH_SEQ.TSTROFF_SEND
                recv_TSTROFF_SEND()
        End Select
    End Sub

    Private Sub recv_SEQ_START()
        TrqRschSeq = TRQRSCH_SEQ.CMD_CLEAR
    End Sub

    Private Sub recv_CMD_CLEAR()
        TrqRschSeq = TRQRSCH_SEQ.PRM_CHECK
    End Sub

    Private Sub recv_PRM_CHECK()
        '操作条件のチェック

        'パラメータテーブル[&H411C]の読み込み値を確認
        PrmTrqRschFunc = RecvDt(0)
        ' Word 0 holds the function bits used later. Each word is padded to four hex digits and
        ' keeps only its last four, high word first; e.g. word 3 = &H1 and word 2 = &H2345 give
        ' "00012345" for ValINT32.
        PrmArea1Min = grob_tbl.ValINT32(Right("0000" & Hex(RecvDt(3)), 4) & Right("0000" & Hex(RecvDt(2)), 4))
        PrmArea1Max = grob_tbl.ValINT32(Right("0000" & Hex(RecvDt(5)), 4) & Right("0000" & Hex(RecvDt(4)), 4))
        PrmArea2Min = grob_tbl.ValINT32(Right("0000" & Hex(RecvDt(7)), 4) & Right("0000" & Hex(RecvDt(6)), 4))
        PrmArea2Max = grob_tbl.ValINT32(Right("0000" & Hex(RecvDt(9)), 4) & Right("0000" & Hex(RecvDt(8)), 4))

        ' The next send is an "MP" poll whose reply is validated below.
        TrqRschSeq = TRQRSCH_SEQ.STS_CHECK
    End Sub

    ''' <summary>
    ''' Only the first failing condition in the ElseIf chain is reported. Status needs bit 0 set,
    ''' bits 3 and 31 clear, bits 2 and 8 set, and bits 13 to 16 clear. The parameters need a
    ''' nonzero low nibble, and an enabled area must have Min &lt; Max; e.g. Min = 100, Max = 100
    ''' fails.
    ''' </summary>
    Private Sub recv_STS_CHECK()
        '操作条件のチェック

        Dim Msg As String = ""

        'ステータスの確認
        If (RecvDt(2) And &H1) = 0 Then
            ' Lang_Offset is added to every string index to select the language set.
            Msg = GetStr("TRmesStr", 0 + Lang_Offset)
        ElseIf (RecvDt(2) And &H8) <> 0 Then
            'ビット3:TSTRON
            Msg = GetStr("TRmesStr", 1 + Lang_Offset)
        ElseIf (RecvDt(2) And &H80000000) <> 0 Then
            'ビット31:BKUPNG
            Msg = GetStr("TRmesStr", 2 + Lang_Offset)
        ElseIf (RecvDt(2) And &H4) = 0 Then
            'ビット2:SVON=OFF
            Msg = GetStr("TRmesStr", 3 + Lang_Offset)
        ElseIf (RecvDt(2) And &H100) = 0 Then
            'ビット8:ECATONライン異常でなし
            Msg = GetStr("TRmesStr", 4 + Lang_Offset)
        ElseIf ((RecvDt(2) And &H2000) <> 0) Or ((RecvDt(2) And &H4000) <> 0) Then
            'ビット13:etheCAT MCD異常　またはビット14:MCD異常
            Msg = GetStr("TRmesStr", 5 + Lang_Offset)
        ElseIf ((RecvDt(2) And &H8000) <> 0) Or ((RecvDt(2) And &H10000) <> 0) Then
            'ビット15:位置反転異常　またはビット16:原点イニシャル異常
            Msg = GetStr("TRmesStr", 6 + Lang_Offset)
        ElseIf (PrmTrqRschFunc And &HF) = 0 Then
            '1度も測定されていないエラー表示
            Msg = GetStr("TRmesStr", 7 + Lang_Offset)
        ElseIf (((PrmTrqRschFunc And &H3) <> 0) And (PrmArea1Min >= PrmArea1Max)) Then
            'パラメータエリア１異常（パラメータエリア範囲指定が反転状態）
            Msg = GetStr("TRmesStr", 8 + Lang_Offset)
        ElseIf (((PrmTrqRschFunc And &HC) <> 0) And (PrmArea2Min >= PrmArea2Max)) Then
            'パラメータエリア２異常（パラメータエリア範囲指定が反転状態）
            Msg = GetStr("TRmesStr", 9 + Lang_Offset)
        End If

        ' On failure the sequence skips the motor start and goes straight to TSTROFF, with the
        ' halt flag set so no completion message appears.
        If Msg <> "" Then
            '操作をキャンセルする
            MessageBox.Show(Msg & vbCrLf & GetStr("TRmesStr", 11 + Lang_Offset), GetStr("TRmesStr", 10 + Lang_Offset), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TrqRschgHalt = True
            TrqRschSeq = TRQRSCH_SEQ.TSTROFF_SEND
        Else
            'モータ動作起動に進む
            TrqRschSeq = TRQRSCH_SEQ.TSTRON_SEND
        End If
    End Sub

    ''' <summary>
    ''' Reached on the reply to TSTRON; from here "MP" polls repeat until a halt or completion.
    ''' </summary>
    Private Sub recv_TSTRON_SEND()
        'モータ動作起動
        TrqRschSeq = TRQRSCH_SEQ.FIN_WAIT
    End Sub

    ''' <summary>
    ''' VB Or evaluates both sides, so StatusBitsHalt runs and can show its own message even when
    ''' the flag is already set; if neither halt nor bit 4 occurs, the step stays and polling
    ''' continues.
    ''' </summary>
    Private Sub recv_FIN_WAIT()
        '負荷トルク測定動作完了まちか

        If StatusBitsHalt(RecvDt(2)) Or TrqRschgHalt Then
            '動作中にエラー・キャンセルなどで動作が停止した場合は、中断フラグをONとする
            TrqRschgHalt = True
            TrqRschSeq = TRQRSCH_SEQ.TSTROFF_SEND
        ElseIf RecvDt(2) And &H10 Then
            'ビット4:ROTON
            TrqRschSeq = TRQRSCH_SEQ.TSTROFF_SEND
        End If

    End Sub

    ''' <summary>
    ''' Runs on the reply to the final TSTROFF, for both normal completion and a halt.
    ''' </summary>
    Private Sub recv_TSTROFF_SEND()
        '測定完了メッセージ表示
        If TrqRschgHalt = False Then
            MessageBox.Show(GetStr("TRmesStr", 13 + Lang_Offset), GetStr("TRmesStr", 12 + Lang_Offset), MessageBoxButtons.OK, MessageBoxIcon.None)
        End If

        '操作を終了する
        FrmTrqRsch.TrqRschStartEnd(False)
    End Sub


    '内部インタロック条件がたっていないかの確認
    Private Function StatusBitsHalt(ByVal sts As UInt32) As Boolean

        ' Checks the same status bits as recv_STS_CHECK, but reports each fault bit separately and
        ' also treats an "ERR" reply command as a failure.
        Dim Msg As String = ""

        '状態信号のチェック
        If (sts And &H1) = 0 Then
            Msg = GetStr("TRmesStr", 14 + Lang_Offset)
        ElseIf (sts And &H8) <> 0 Then
            'ビット3:TSTRON
            Msg = GetStr("TRmesStr", 15 + Lang_Offset)
        ElseIf (sts And &H80000000) <> 0 Then
            'ビット31:BKUPNG
            Msg = GetStr("TRmesStr", 16 + Lang_Offset)
        ElseIf (sts And &H4) = 0 Then
            'ビット2:SVON=OFF
            Msg = GetStr("TRmesStr", 17 + Lang_Offset)
        ElseIf (sts And &H2000) <> 0 Then
            'ビット13:etheCAT MCD異常
            Msg = GetStr("TRmesStr", 18 + Lang_Offset)
        ElseIf (sts And &H4000) <> 0 Then
            'ビット14:MCD異常
            Msg = GetStr("TRmesStr", 19 + Lang_Offset)
        ElseIf (sts And &H8000) <> 0 Then
            'ビット15:位置反転異常
            Msg = GetStr("TRmesStr", 20 + Lang_Offset)
        ElseIf (sts And &H10000) <> 0 Then
            'ビット16:原点イニシャル異常
            Msg = GetStr("TRmesStr", 21 + Lang_Offset)
        ElseIf RecvCmd = "ERR" Then
            'オーバーレイド異常
            Msg = GetStr("TRmesStr", 22 + Lang_Offset)
        End If

        ' Returns True only after showing the error, so the caller just needs to move to
        ' TSTROFF_SEND.
        If Msg <> "" Then
            '動作条件を満たしていない場合、操作をキャンセル
            MessageBox.Show(Msg & vbCrLf & GetStr("TRmesStr", 23 + Lang_Offset), GetStr("TRmesStr", 10 + Lang_Offset), MessageBoxButtons.OK, MessageBoxIcon.Error)
            StatusBitsHalt = True
        Else
            StatusBitsHalt = False
        End If

    End Function

#Region "送信データの作成"
    ''' <summary>
    ''' NONE and SEQ_START have no case, so for them the empty string set above is returned.
    ''' </summary>
    Friend Function TrqRsch_MakeSendData() As String
        TrqRsch_MakeSendData = ""

        Select Case TrqRschSeq
            Case TRQRSCH_SEQ.CMD_CLEAR
                TrqRsch_MakeSendData = Send_CMD_CLEAR()

            Case TRQRSCH_SEQ.PRM_CHECK
                TrqRsch_MakeSendData = Send_PRM_CHECK()

            Case TRQRSCH_SEQ.STS_CHECK
                TrqRsch_MakeSendData = Send_STS_CHECK()

            Case TRQRSCH_SEQ.TSTRON_SEND
                TrqRsch_MakeSendData = Send_TSTRON_SEND()

            Case TRQRSCH_SEQ.FIN_WAIT
                TrqRsch_MakeSendData = Send_FIN_WAIT()

            Case TRQRSCH_SEQ.TSTROFF_SEND
                TrqRsch_MakeSendData = Send_TSTROFF_SEND()


        End Select
    End Function


    Private Function Send_NONE() As String
        Send_NONE = "MP"
    End Function

    Private Function Send_SEQ_START() As String
        Send_SEQ_START = "MP"
    End Function

    Private Function Send_CMD_CLEAR() As String
        Send_CMD_CLEAR = "TSTROFF"
    End Function

    ''' <summary>
    ''' Reads table 411C; recv_PRM_CHECK parses words 0 to 9 of the reply.
    ''' </summary>
    Private Function Send_PRM_CHECK() As String
        Send_PRM_CHECK = "RR;411C;A"
    End Function

    Private Function Send_STS_CHECK() As String
        Send_STS_CHECK = "MP"
    End Function

    Private Function Send_TSTRON_SEND() As String
        Send_TSTRON_SEND = "TSTRON"
    End Function

    Private Function Send_FIN_WAIT() As String
        Send_FIN_WAIT = "MP"
    End Function

    ''' <summary>
    ''' Same command as the CMD_CLEAR step, here ending the motor run.
    ''' </summary>
    Private Function Send_TSTROFF_SEND() As String
        Send_TSTROFF_SEND = "TSTROFF"
    End Function


#End Region

End Module
