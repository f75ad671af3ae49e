''' <summary>
''' Lets the operator pick one of two driver types (index 0 or 1) and writes either inspection data
''' or factory-default data for that type to the connected driver. The button handlers check that
''' the chosen type matches the connected driver, load the matching files from FilePath(DrvType)
''' into FrmUprm, FrmPtbl and, for inspection, FrmMprm. They then set InspectSeq to the first step
''' and start the first write. Each later call to InspectDataWriteSequence advances InspectSeq by at
''' most one step: it starts the next write or sends the next command. When the chain finishes it
''' clears the state to NONE and shows a completion message. Closing only hides the form, so
''' DrvType, FilePath and InspectSeq keep their values between showings.
''' </summary>
Public Class InspectForm

    ''' <summary>
    ''' One set of file paths per driver type. The inspect button uses inspect_prm, inspect_tbl and
    ''' motor_prm; the default button uses default_prm and default_tbl.
    ''' </summary>
    Structure FILEPATH_STRUCTURE
        Dim inspect_prm As String
        Dim inspect_tbl As String
        Dim motor_prm As String
        Dim default_prm As String
        Dim default_tbl As String
    End Structure

    '
    '検査用書込みシーケンス
    '
    Public Enum INSPECT_SEQ
        NONE = 0

        ''' <summary>
        ''' The inspection chain runs in declaration order, INSP_UPRM through INSP_RESET, and then
        ''' returns to NONE.
        ''' </summary>
        INSP_UPRM
        INSP_PTBL
        MOTOR_PRM
        INSP_FLASH
        INSP_EMC
        INSP_RESET

        ''' <summary>
        ''' The default chain has no motor parameter step but adds an HCL command step; it ends at
        ''' DEF_RESET and waits there for the status bit to clear.
        ''' </summary>
        DEF_UPRM
        DEF_PTBL
        DEF_FLASH
        DEF_HCL
        DEF_EMC
        DEF_RESET
    End Enum

    '
    ' 検査対象のドライバタイプ
    '
    Public DrvType As Integer

    '
    ' ファイルパス
    '
    Public FilePath(1) As FILEPATH_STRUCTURE

    ''' 現在実行中の検査用書込みシーケンスナンバー
    ''' <remarks>NONE:非動作中</remarks>
    Public InspectSeq As INSPECT_SEQ


    ''' <summary>
    ''' ロード時イベント
    ''' </summary>
    Private Sub InspectForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call grob_settings.LoadSetting_InspectForm()
        ' Runs after the settings load, so the visible button reflects whatever DrvType holds at
        ' that point.
        Call ShowDrType()
        ' No write sequence is active when the form first appears.
        InspectSeq = INSPECT_SEQ.NONE
    End Sub

    ''' <summary>
    ''' フォームクローズイベント
    ''' --hideメソッドを使わずMDIフォームのクローズ時以外に消す時はe.Cancel = Trueと記述
    ''' ただし、Hide中も実際はClose()されているので、Disposeしていないことに注意
    ''' </summary>
    Private Sub InspectForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel is always set, so the form is never disposed here. On an MDI parent close it is
        ' simply left as is; any other close hides it.
        e.Cancel = True
        If e.CloseReason <> CloseReason.MdiFormClosing Then
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' ドライバ機種変更イベント
    ''' </summary>
    Private Sub BtnDrType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDrvType_02DT.Click, BtnDrvType_05DT.Click
        '
        ' ボタンより、選択されたドライバ機種で表示
        '
        If sender Is BtnDrvType_02DT Then
            ' DrvType doubles as the FilePath index, so only 0 and 1 are valid here.
            DrvType = 0
        ElseIf sender Is BtnDrvType_05DT Then
            DrvType = 1
        End If

        Call ShowDrType()
    End Sub

    ''' <summary>
    ''' 検査用データ書込ボタン
    ''' </summary>
    Private Sub BtnDataSet_Inspect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDataSet_Inspect.Click
        Dim flgIspVal As Boolean = True             '検査項目の設定がされているか --> True=設定済
        Dim strTitle As String = "エラー"

        ' A mismatch aborts before any file is loaded. For example, DrvType 1 while the driver
        ' reports code 0 shows both type names and writes nothing.
        If CUShort(DrvType) <> StsSerial.CodeDriver Then
            MessageBox.Show("ドライバ機種が不一致です。" & Chr(13) & Chr(10) & _
                            "　検査対象として選択した機種：" & GetStr("InfDriver", DrvType) & Chr(13) & Chr(10) & _
                            "　接続されているドライバ機種：" & GetStr("InfDriver", StsSerial.CodeDriver), strTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        '
        'データセット
        '  --> "~.prm"を使う。書込む、toolbox?上は別々だが同じ動き。
        '  --> "~.tbl"を使う。書込む、toolbox?上は別々だが同じ動き。
        '  --> "~.pmp"を使う。書込む、toolbox?上は別々だが同じ動き。
        If FrmUprm.LoadPrmFile(FilePath(DrvType).inspect_prm, 2) = False Then
            flgIspVal = False
            MessageBox.Show("検査用パラメータデータファイル" & Chr(13) & Chr(10) & _
                            FilePath(DrvType).inspect_prm & Chr(13) & Chr(10) & _
                            "を開くことができません。", strTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If FrmPtbl.LoadPtblFile(FilePath(DrvType).inspect_tbl, 2) = False Then
            flgIspVal = False
            MessageBox.Show("検査用ポイントテーブルデータファイル" & Chr(13) & Chr(10) & _
                            FilePath(DrvType).inspect_tbl & Chr(13) & Chr(10) & _
                            "を開くことができません。", strTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If FrmMprm.LoadMotorPrmFile(FilePath(DrvType).motor_prm, 2) = False Then
            flgIspVal = False
            MessageBox.Show("モータ機種別パラメータデータファイル" & Chr(13) & Chr(10) & _
                            FilePath(DrvType).motor_prm & Chr(13) & Chr(10) & _
                            "を開くことができません。", strTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        ' The sequence starts only if every file loaded. The state is set before the write starts,
        ' so the next sequence call moves on to the point table write.
        If flgIspVal = True Then
            InspectSeq = INSPECT_SEQ.INSP_UPRM
            FrmUprm.StartWriteServo()
        End If

    End Sub

    ''' <summary>
    ''' 工場出荷データ書込ボタン
    ''' </summary>
    Private Sub BtnDataSet_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDataSet_Default.Click
        Dim flgIspVal As Boolean = True             '検査項目の設定がされているか --> True=設定済
        Dim strTitle As String = "エラー"

        If CUShort(DrvType) <> StsSerial.CodeDriver Then
            MessageBox.Show("ドライバ機種が不一致です。" & Chr(13) & Chr(10) & _
                            "　検査対象として選択した機種：" & GetStr("InfDriver", DrvType) & Chr(13) & Chr(10) & _
                            "　接続されているドライバ機種：" & GetStr("InfDriver", StsSerial.CodeDriver), strTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        '
        'データセット
        '  --> ".dpm"をパラメータへ、".dtb"をポイントテーブルへ読込.
        '
        If FrmUprm.LoadPrmFile(FilePath(DrvType).default_prm, 2) = False Then
            flgIspVal = False
            MessageBox.Show("工場出荷パラメータデータファイル" & Chr(13) & Chr(10) & _
                            FilePath(DrvType).default_prm & Chr(13) & Chr(10) & _
                            "を開くことができません。", strTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If FrmPtbl.LoadPtblFile(FilePath(DrvType).default_tbl, 2) = False Then
            flgIspVal = False
            MessageBox.Show("工場出荷ポイントテーブルデータファイル" & Chr(13) & Chr(10) & _
                            FilePath(DrvType).default_tbl & Chr(13) & Chr(10) & _
                            "を開くことができません。", strTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        ' Same start pattern as the inspection button, but entering the DEF_ chain.
        If flgIspVal = True Then
            InspectSeq = INSPECT_SEQ.DEF_UPRM
            FrmUprm.StartWriteServo()
        End If

    End Sub

    ''' <summary>
    ''' データセット用ドライバ機種変更ボタン
    ''' </summary>
    Private Sub BtnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSetting.Click
        ' ShowDialog blocks until the settings dialog closes; the buttons are refreshed afterwards
        ' in case DrvType changed.
        FrmIspSet.ShowDialog()
        Call ShowDrType()
    End Sub

    ''' <summary>
    ''' ドライバタイプ表示
    ''' </summary>
    Private Sub ShowDrType()

        '
        ' 検査対象として選ばれた機種以外を表示
        '
        If DrvType = 0 Then
            ' Only the button for the other type is shown, so clicking it switches the selection.
            BtnDrvType_02DT.Visible = False
            BtnDrvType_05DT.Visible = True

        Else
            BtnDrvType_02DT.Visible = True
            BtnDrvType_05DT.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' 検査用書込みシーケンスを実行する
    ''' </summary>
    ''' <remarks>シーケンス中のSTOP(ダイアログからの手動停止)は考慮していない</remarks>
    Public Sub InspectDataWriteSequence()
        Dim strTitle As String = "終了"

        '
        'ドライバ確定したなら、ボタン押せるようにする。
        '
        If StsSerial.FlgINF = 1 And FrmCommSts.Visible = False Then
            ' The write buttons are enabled only while FlgINF is 1 and the communication status
            ' form is hidden. This is re-evaluated on every call.
            BtnDataSet_Inspect.Enabled = True
            BtnDataSet_Default.Enabled = True
        Else
            BtnDataSet_Inspect.Enabled = False
            BtnDataSet_Default.Enabled = False
        End If

        '
        '検査シーケンス動作
        '
        If InspectSeq <> INSPECT_SEQ.NONE Then

            ' While that form is visible, InspectSeq is left untouched, so the pending step runs
            ' on a later call once it is hidden.
            If FrmCommSts.Visible = True Then
                '通信切断中（ソフトリセット中）だった時は、再通信してから実行する。
            Else
                ' Each case records the next state and starts one action, then exits. That gives
                ' exactly one step per call, and the completion of each action is expected to lead
                ' to the next call.
                Select Case InspectSeq
                    Case INSPECT_SEQ.INSP_UPRM
                        InspectSeq = INSPECT_SEQ.INSP_PTBL
                        FrmPtbl.StartWriteServoAll()
                        Exit Sub

                    Case INSPECT_SEQ.INSP_PTBL
                        InspectSeq = INSPECT_SEQ.MOTOR_PRM
                        FrmMprm.StartWriteServo()
                        Exit Sub

                    Case INSPECT_SEQ.MOTOR_PRM
                        ' The state moves to INSP_FLASH only after the command is sent, unlike the
                        ' write steps above, where the state is set first.
                        Call Send_Cmd("FLSCT;1")
                        InspectSeq = INSPECT_SEQ.INSP_FLASH
                        Exit Sub

                    Case INSPECT_SEQ.INSP_FLASH
                        Call Send_Cmd("EMCON;1")
                        InspectSeq = INSPECT_SEQ.INSP_EMC
                        Exit Sub

                    Case INSPECT_SEQ.INSP_EMC
                        ' While bit 0 of MP_StatusBits(1) is set, the state stays at INSP_EMC and
                        ' the check repeats on each call. RESET is sent only once the bit clears.
                        If (MP_StatusBits(1) And 1UL) <> 0 Then
                            '立っている時は何もしない（再リセットされるまで待機）
                            Exit Sub
                        End If
                        Call Send_Cmd("RESET")
                        InspectSeq = INSPECT_SEQ.INSP_RESET
                        Exit Sub

                    Case INSPECT_SEQ.INSP_RESET
                        ' The state is cleared before the modal message, so the sequence already
                        ' counts as finished while the box is open.
                        InspectSeq = INSPECT_SEQ.NONE
                        MessageBox.Show("検査用パラメータ　　　：" & System.IO.Path.GetFileName(FilePath(DrvType).inspect_prm) & Chr(13) & Chr(10) & _
                                        "検査用ポイントテーブル：" & System.IO.Path.GetFileName(FilePath(DrvType).inspect_tbl) & Chr(13) & Chr(10) & _
                                        "モータ機種別パラメータ：" & System.IO.Path.GetFileName(FilePath(DrvType).motor_prm) & Chr(13) & Chr(10) & _
                                            "の書き込みが終了しました。" & Chr(13) & Chr(10) & _
                                            "自動的にソフトリセットが行われます。" & Chr(13) & Chr(10) & _
                                            "通信が再確立したら次の検査に進んでください。", strTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub

                    Case INSPECT_SEQ.DEF_UPRM
                        InspectSeq = INSPECT_SEQ.DEF_PTBL
                        FrmPtbl.StartWriteServoAll()
                        Exit Sub

                    ' The default chain sends FLASH here, where the inspection chain sent FLSCT;1.
                    Case INSPECT_SEQ.DEF_PTBL
                        Call Send_Cmd("FLASH")
                        InspectSeq = INSPECT_SEQ.DEF_FLASH
                        Exit Sub

                    Case INSPECT_SEQ.DEF_FLASH
                        ' HCL is the extra step the completion message reports as clearing the
                        ' alarm history.
                        Call Send_Cmd("HCL")
                        InspectSeq = INSPECT_SEQ.DEF_HCL
                        Exit Sub

                    Case INSPECT_SEQ.DEF_HCL
                        Call Send_Cmd("EMCON;1")
                        InspectSeq = INSPECT_SEQ.DEF_EMC
                        Exit Sub

                    Case INSPECT_SEQ.DEF_EMC
                        ' Same wait as INSP_EMC: the state stays at DEF_EMC until bit 0 of
                        ' MP_StatusBits(1) is clear.
                        If (MP_StatusBits(1) And 1UL) <> 0 Then
                            '立っている時は何もしない（再リセットされるまで待機）
                            Exit Sub
                        End If
                        Call Send_Cmd("RESET")
                        InspectSeq = INSPECT_SEQ.DEF_RESET
                        Exit Sub

                    Case INSPECT_SEQ.DEF_RESET
                        ' Unlike every other case, DEF_RESET leaves the Select and falls through
                        ' to the final status check below.
                        Exit Select

                    Case Else
                        ' An unrecognised value is left unchanged and ignored.
                        Exit Sub
                End Select


                '
                'アラームソフトリセット後の処理
                ' 上で何も起こっていない（EMC==0）事を確認済なので、一度で終わる
                '
                If (MP_StatusBits(1) And 1UL) = 0 Then
                    InspectSeq = INSPECT_SEQ.NONE
                    MessageBox.Show("工場出荷パラメータ　　　：" & System.IO.Path.GetFileName(FilePath(DrvType).default_prm) & Chr(13) & Chr(10) & _
                                    "工場出荷ポイントテーブル：" & System.IO.Path.GetFileName(FilePath(DrvType).default_tbl) & Chr(13) & Chr(10) & _
                                        "の書き込みが終了し、アラーム履歴をクリアしました。" & Chr(13) & Chr(10) & _
                                        "自動的にソフトリセットが行われます。", strTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If

        End If
    End Sub

End Class
