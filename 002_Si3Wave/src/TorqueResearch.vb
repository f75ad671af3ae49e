''' <summary>
''' Runs a load-torque measurement and shows its result as two 128-row grids, one per area, each
''' with an average label. On load the form sizes itself, sets its strings and fills both grids with
''' zeros; UpdateGridView later rebuilds every row from the shared ViewHoseiTbl array. The start
''' button opens a TrqRschStart dialog, and if TrqRschCmd is RUN afterwards, TrqRschStartEnd(True)
''' sets the sequence state, relabels the button and disables this form's file buttons and the other
''' forms. Pressing the button again only sets TrqRschgHalt. TrqRschStartEnd(False) restores
''' everything and re-reads the parameters through FrmHosei, which also handles file load and save.
''' </summary>
Public Class TorqueResearch

    '=========================================================================
    ' ユーザー定数
    '=========================================================================
    Public Const DEFAULT_HEIGHT As Integer = 395    'ウィンドウサイズ(高さ)
    Public Const DEFAULT_WIDTH As Integer = 500     'ウィンドウサイズ(幅)
    ''' <summary>
    ''' Rows per grid and entries per area: UpdateGridView reads area 0 from ViewHoseiTbl(0 to 127)
    ''' and area 1 from ViewHoseiTbl(128 to 255).
    ''' </summary>
    Public Const SIZE_TRQRSCH_TBL As Integer = 128  'TorqueResearch: Table size

    '=========================================================================
    ' 外部参照変数
    '=========================================================================
    '-- グリッド外, ラベル表示 --
    Friend Str_Valid, Str_Invalid As String
    ''' <summary>
    ''' BtnStart_Click compares the button text against BTNTXT_WAIT to decide between starting and
    ''' halting, so the two texts must be set and must differ.
    ''' </summary>
    Friend BTNTXT_WAIT, BTNTXT_RUN As String

    '=========================================================================
    ' フォームロード時の設定
    '=========================================================================
    Private Sub TorqueResearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call LoadSetting_TorqueResearch()   'フォームサイズの設定
        Call InitStr_TorqueResearch()       'フォームで使用する文字列設定
        ' Creates the rows that UpdateGridView later writes by index, so it must run before any
        ' grid update.
        Call InitGridView()                 'データグリッドの初期化
    End Sub

    '=========================================================================
    ' フォーカスセット時の処理
    '=========================================================================
    Private Sub TorqueResearch_Enter(sender As Object, e As EventArgs) Handles Me.Enter
        CommForm = ChildForm.FormTrqRsch
    End Sub

    '=========================================================================
    ' フォームクローズ イベント
    '=========================================================================
    Private Sub TorqueResearch_FormClosing(ByVal sender As Object, _
                                         ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is always cancelled, so the same instance and its grid contents are kept; the
        ' form is only hidden unless the MDI parent is closing.
        e.Cancel = True
        If (e.CloseReason <> CloseReason.MdiFormClosing) Then
            Me.Hide()   'フォームを隠す
        End If
    End Sub

    '=========================================================================
    ' ファイルボタン イベント
    '=========================================================================
    Private Sub BtnSaveLoad_Click(sender As Object, e As EventArgs) Handles BtnSaveFile.Click, BtnLoadFile.Click
        ' Both file buttons share this handler, and the sender's identity picks the FrmHosei call.
        If (sender Is BtnLoadFile) Then
            FrmHosei.LoadFile()
        ElseIf (sender Is BtnSaveFile) Then
            FrmHosei.SaveFile()
        End If
    End Sub

    '=========================================================================
    ' PrmHosei 読み出し/書き込みボタン イベント
    '=========================================================================
    Private Sub BtnRWHosei_Click(sender As Object, e As EventArgs) Handles BtnWriteHosei.Click, BtnReadHosei.Click
        If (sender Is BtnReadHosei) Then
            '補正パラメータを読出す
            FrmHosei.ReadSv_Start()
            ' Message number 24 (25 for write) plus Lang_Offset selects the text for the current
            ' language.
            FrmCommSts.LblWaitStr.Text = GetStr("MesStr", 24 + Lang_Offset)
        ElseIf (sender Is BtnWriteHosei) Then
            '補正パラメータを書き込む
            FrmHosei.WriteSv_Start()
            FrmCommSts.LblWaitStr.Text = GetStr("MesStr", 25 + Lang_Offset)
        End If

        With FrmCommSts
            ' ShowDialog blocks this handler until FrmCommSts is closed, so the read or write
            ' started above runs while the progress dialog is modal.
            InitProgress(.ProgressBar1, Roundup(266, 32), 0, 1)

            '進捗状況を表示する
            .ShowDialog()
        End With
    End Sub

    '=========================================================================
    ' 負荷トルク測定動作開始 イベント
    '=========================================================================
    Private Sub BtnStart_Click(sender As Object, e As EventArgs) Handles BtnStart.Click
        ' The button text doubles as state: BTNTXT_WAIT means idle, and any other text means a
        ' measurement is running and a click requests a halt.
        If (BtnStart.Text = BTNTXT_WAIT) Then
            Dim f As New TrqRschStart
            f.ShowDialog()
            ' Measurement starts only if the dialog left TrqRschCmd at RUN; otherwise nothing
            ' changes.
            If (TrqRschCmd = TRQRSCH_CMD.RUN) Then
                TrqRschStartEnd(True)
            End If
        Else
            '停止実行フラグをセット
            TrqRschgHalt = True
        End If
    End Sub

    '=========================================================================
    ' グリッドの初期化
    '=========================================================================
    Private Sub InitGridView()
        With DataGridView1
            Dim i As Integer

            '行数指定
            .Rows.Clear()
            ' Adds exactly SIZE_TRQRSCH_TBL rows, with the row number as header, so rows 0 to 127
            ' exist in each grid.
            .Rows.Add(SIZE_TRQRSCH_TBL)

            For i = 0 To SIZE_TRQRSCH_TBL - 1
                .Rows(i).HeaderCell.Value = i.ToString
                .Rows(i).Cells(Position_a1.Index).Value = 0
                .Rows(i).Cells(Value_a1.Index).Value = 0
            Next
        End With

        With DataGridView2
            Dim i As Integer

            '行数指定
            .Rows.Clear()
            .Rows.Add(SIZE_TRQRSCH_TBL)

            For i = 0 To SIZE_TRQRSCH_TBL - 1
                .Rows(i).HeaderCell.Value = i.ToString
                .Rows(i).Cells(Position_a2.Index).Value = 0
                .Rows(i).Cells(Value_a2.Index).Value = 0
            Next
        End With
    End Sub

    '=========================================================================
    ' グリッドを更新する
    '=========================================================================
    Friend Sub UpdateGridView()
        Dim AreaNo As Integer   '現在描画中のエリアNo
        Dim Offset, Ofs As Integer
        Dim Dat As Integer
        Dim Avg, Max, Min As Integer
        Dim Maxpos, Minpos As Integer
        Dim Position, Value As Integer
        Dim RelativeDat As Integer
        Dim i As Integer

        ' Pass 0 fills DataGridView1 from the first half of the table, and pass 1 fills
        ' DataGridView2 from the second half.
        For AreaNo = 0 To 1
            'エリアごとの平均値を表示
            Select Case AreaNo
                Case 0
                    ' Averages are stored in tenths: a stored 123 is shown as "12.3".
                    Avg = ViewHoseiTbl(&H100)
                    LblDataAve1.Text = Format(Avg / 10, "0.0")
                Case 1
                    Avg = ViewHoseiTbl(&H105)
                    LblDataAve2.Text = Format(Avg / 10, "0.0")
            End Select

            'Position値テーブルの取得
            Select Case AreaNo
                Case 0
                    ' The high word's hex digits are joined to the low word's hex padded to four
                    ' digits, so a high word of 1 and a low word of &H2A give "1002A" for
                    ' ValINT32.
                    Minpos = ValINT32(Hex(ViewHoseiTbl(&H102)) & Hex(ViewHoseiTbl(&H101)).PadLeft(4, "0"c))
                    Maxpos = ValINT32(Hex(ViewHoseiTbl(&H104)) & Hex(ViewHoseiTbl(&H103)).PadLeft(4, "0"c))
                Case 1
                    Minpos = ValINT32(Hex(ViewHoseiTbl(&H107)) & Hex(ViewHoseiTbl(&H106)).PadLeft(4, "0"c))
                    Maxpos = ValINT32(Hex(ViewHoseiTbl(&H109)) & Hex(ViewHoseiTbl(&H108)).PadLeft(4, "0"c))
            End Select

            For i = 0 To SIZE_TRQRSCH_TBL - 1
                ' Index into the shared table: for area 1, row 5 reads ViewHoseiTbl(133).
                Ofs = (SIZE_TRQRSCH_TBL * AreaNo) + i

                ' A zero average is treated as no data: every row shows position 0 and "0.0".
                If (Avg = 0) Then
                    Position = 0
                    RelativeDat = 0
                Else
                    ' Spreads the 128 rows evenly over 127 steps from Minpos to Maxpos; with
                    ' Minpos 0 and Maxpos 1270, row 10 gets 100. The division yields a Double,
                    ' which CInt rounds.
                    Position = CInt(Minpos + i * (Maxpos - Minpos) / 127)

                    ' Entries are unsigned 16-bit values, so anything above 32767 becomes
                    ' negative; for example, 65535 becomes -1.
                    If (ViewHoseiTbl(Ofs) > 32767) Then
                        RelativeDat = ViewHoseiTbl(Ofs) - 65536 ' TblValで補正される分相殺
                    Else
                        RelativeDat = ViewHoseiTbl(Ofs)
                    End If
                End If

                ' Each row shows its deviation added back to the area average: an average of 150
                ' and a deviation of -20 give 130, displayed as "13.0".
                Dat = RelativeDat + Avg

                Select Case AreaNo
                    Case 0 ' エリア1
                        DataGridView1.Rows(i).Cells(Position_a1.Index).Value = Position
                        DataGridView1.Rows(i).Cells(Value_a1.Index).Value = Format(Dat / 10, "0.0")
                    Case 1 ' エリア2
                        DataGridView2.Rows(i).Cells(Position_a2.Index).Value = Position
                        DataGridView2.Rows(i).Cells(Value_a2.Index).Value = Format(Dat / 10, "0.0")
                End Select
            Next
        Next
    End Sub

    '=========================================================================
    ' 測定開始/終了時の共通処理
    '=========================================================================
    Friend Sub TrqRschStartEnd(ByVal fg As Boolean)
        ' True starts a measurement and False ends one; the halt flag is cleared in both cases, so
        ' a stale halt request cannot stop the next run.
        If (fg) Then
            '測定開始
            TrqRschSeq = TRQRSCH_SEQ.SEQ_START
            BtnStart.Text = BTNTXT_RUN
            EnableControl(False)
            EnableForm(False)
        Else
            '測定終了
            TrqRschSeq = TRQRSCH_SEQ.NONE
            ' Ending puts the idle text back, re-enables the controls and forms, and starts a
            ' fresh read of the correction parameters.
            BtnStart.Text = BTNTXT_WAIT
            EnableControl(True)
            EnableForm(True)

            '補正パラメータを読み出す
            FrmHosei.ReadSv_Start()
        End If

        'フラグをクリア
        TrqRschgHalt = False
    End Sub

    Private Sub EnableControl(ByVal fg As Boolean)
        BtnLoadFile.Enabled = fg
        BtnSaveFile.Enabled = fg
        BtnReadHosei.Enabled = fg
        ' The write button stays disabled until PrmHosei_Read_Already is set, even when fg is
        ' True.
        If (PrmHosei_Read_Already) Then
            BtnWriteHosei.Enabled = fg
        Else
            BtnWriteHosei.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Disables only the other child forms, so this form's start button remains available for
    ''' halting a running measurement.
    ''' </summary>
    Private Sub EnableForm(ByVal fg As Boolean)
        FrmAlarm.Enabled = fg
        FrmCommand.Enabled = fg
        FrmHMon.Enabled = fg
        FrmUprm.Enabled = fg
        FrmPtbl.Enabled = fg
        FrmMon2.Enabled = fg
        FrmGain.Enabled = fg
        FrmResonance.Enabled = fg
        FrmMonsin.Enabled = fg
        FrmSprm.Enabled = fg
        FrmHosei.Enabled = fg
        FrmMprm.Enabled = fg
        FrmDevice.Enabled = fg
        FrmListTree.Enabled = fg
    End Sub

End Class
