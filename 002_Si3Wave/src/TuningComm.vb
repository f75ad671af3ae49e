''' <summary>
''' Runs a servo tuning session as a step-by-step exchange of text commands, with TuningSeq naming
''' the current step. For each step Tuning_MakeSendData builds the command text, Tuning_ReceiveEnd
''' hands the step to RW_mk for register writes or to RR_mk otherwise, and Command_recv_Tuning
''' stores any reply data and moves TuningSeq on. The session first reads and keeps the drive
''' settings it will change. It then measures an impulse response and writes notch frequencies, and
''' for ALL it repeats step responses to search gains. It ends with a recovery chain and a flash
''' save. The backups, counters and flags at module level are shared by the receive and send halves,
''' so each backup must be read before the step that overwrites that register.
''' </summary>
Module TuningComm
    '***************************************************************************************************
    '
    '   Definition
    '
    '***************************************************************************************************
    '    
    '---------------------------------------------------------------------------------------------------------------------
    '   MainTuning
    '---------------------------------------------------------------------------------------------------------------------
    '
    '---------------------------------------------------
    '   Tuning Select
    '---------------------------------------------------
    '
    Structure GAIN_DATA
        ''' <summary>
        ''' Each gain travels as two 16-bit words, low word first, both when read in Recv_GAIN_READ
        ''' and when written by Send_GAIN_WRITE or Send_GAIN_RECOVER.
        ''' </summary>
        Friend kp As Integer
        Friend kv As Integer
        Friend kobs As Integer
        Friend JL As Integer
    End Structure

    ''' <summary>
    ''' Recv_GAIN_READ uses the 100/700/350 kp/kv/kobs presets only for LOW; HIGH and NONE both get
    ''' the 200/800/400 set.
    ''' </summary>
    Friend Enum TUNE_MODE
        NONE
        LOW
        HIGH
    End Enum

    ''' <summary>
    ''' FREQ_WRITE jumps from TUNING_START straight to NOTCH_WRITE and then PRM_SAVE. RESONANCE runs
    ''' the reads and the impulse measurement and then recovery, without writing gains. ALL adds the
    ''' gain write and the step-response loop. NONE follows the RESONANCE path until NOTCH_WRITE,
    ''' where it goes to PRM_SAVE.
    ''' </summary>
    Friend Enum TUNING_FUNC
        NONE
        RESONANCE
        FREQ_WRITE
        ALL
    End Enum

    'Tuning 制御シーケンス
    Friend Enum TUNING_SEQ
        ''' <summary>
        ''' Members are compared by their order: Command_recv_Tuning treats an ERR reply as a halt
        ''' only for steps after TQSVON_SEND, so inserting or moving members changes which steps
        ''' abort on ERR.
        ''' </summary>
        NONE

        TUNING_START

        '初期設定
        CMDSEL_READ
        CMDSEL_CLEAR
        START_SVOFF
        CMODE_SERVO
        INP_READ
        INP_PRESET
        FUP_READ
        FUP_PRESET
        EGEAR_READ
        GAIN_READ
        GAIN_WRITE
        FREQ_READ
        FREQ_CLEAR

        'トルク指令　白色ノイズ
        TQWV_SETTING
        TQSVON_SEND
        TQSVON_WAIT
        TQWV_RUN

        'インパルス
        IMPULSE_SEND
        IMPULSE_WAIT
        TQSVOFF_SEND
        IMPULSE_RECV

        'ノッチ設定
        NOTCH_WRITE

        '速度　白色ノイズ
        GNWV_SETTING
        GNSVON_SEND
        GNSVON_WAIT
        GNWV_RUN

        'ステップ応答
        STEP_SEND
        STEP_WAIT
        CSPD_RECV
        PDEV_RECV
        ESTJ_READ '結果を反映して再度ステップするなら速度ループゲイン作成し分岐↑
        GNSVOFF_SEND

        '回復
        INP_RECOVER
        SVON_RECOVER
        FUP_RECOVER
        CMDSEL_RECOVER
        GAIN_RECOVER

        ''' <summary>
        ''' PRM_SAVE is reached at the end of every path, after recovery or directly after
        ''' NOTCH_WRITE. Its reply shows the result message and calls FrmGain.TuningStartEnd(False).
        ''' </summary>
        PRM_SAVE
        ' After a halt, GAIN_RECOVER goes on to write back the notch frequencies read at FREQ_READ.
        NOTCH_RECOVER
    End Enum

    ''' <summary>
    ''' MakeWavemonSettingsWrite only tests for TCMD, so any other value gets the speed-command
    ''' capture settings.
    ''' </summary>
    Friend Enum TUNING_WVSEL
        TCMD
        CSPD
        PDEV
    End Enum
    '---------------------------------------------------
    '   Tuningデータ
    '---------------------------------------------------
    '
    Friend Const SIZE_WMTCMD_READ As UShort = 32        'wavemonトルク指令　読込みサイズ
    '
    '------------------------------------------------
    '   変数定義
    '------------------------------------------------
    '
    Friend TuningFunc As TUNING_FUNC
    Friend TuningMode As TUNE_MODE
    '
    Friend TuningSeq As TUNING_SEQ          '現在の送信
    ''' <summary>
    ''' Set on an ERR reply or a failed status check. Once set, the wait steps jump to INP_RECOVER,
    ''' and CMDSEL_RECOVER goes on to restore gains and notches instead of going straight to the
    ''' save. This module only ever sets it to True.
    ''' </summary>
    Friend TuningHalt As Boolean            'Tuning Halt
    ''' <summary>
    ''' 0 for the first step of a pair and 1 for the second; Send_STEP_SEND combines it with
    ''' CmbStartDir to choose the sign of the move.
    ''' </summary>
    Friend StepDir As Integer               'ステップ方向  前進=0 後進=1
    ''' <summary>
    ''' Counts MP polls in GNSVON_WAIT that show servo on. Polls that do not show it leave the count
    ''' unchanged, and the count resets to 0 when it passes 10.
    ''' </summary>
    Friend RptShort As Integer
    Friend GainCycleCnt As Integer          'ゲインが一番低い場合の　両方向実行フラグ
    '
    '   読出しデータバックアップ用
    Friend ServoGain As GAIN_DATA           'サーボゲイン値
    ''' <summary>
    ''' Captured at CMDSEL_READ before CMDSEL_CLEAR writes 1555 to the same address, and written
    ''' back at CMDSEL_RECOVER.
    ''' </summary>
    Private CmdSelBackup As UInteger        'CMDSEL
    ''' <summary>
    ''' Read at FUP_READ before FUP_PRESET writes 5000, and written back unchanged at FUP_RECOVER.
    ''' </summary>
    Private FollowUpBackup As Integer       'Follow Up
    ''' <summary>
    ''' Friend array; this module only reads it, in Send_NOTCH_WRITE, which sends all four entries.
    ''' </summary>
    Friend NotchFreq(3) As Integer          'ノッチ周波数
    ''' <summary>
    ''' Read at FREQ_READ before FREQ_CLEAR zeroes the notch block. It is sent back only at
    ''' NOTCH_RECOVER, which is reached only after a halt.
    ''' </summary>
    Private NotchFreqBackup(3) As Integer   'ノッチ周波数バックアップ
    ''' <summary>
    ''' Index 0 holds the first 32-bit value read at 4004, used as the divisor, and index 1 the
    ''' second, used as the multiplier. These values only scale the step size and are never written
    ''' back.
    ''' </summary>
    Private EgearBackup(2) As Integer       'Ｐ制御　内部P/Pの分母,分子 ( EgearBackup(0)=1の場合　モータ１回転についての移動量 )
    ''' <summary>
    ''' Restored first in the recovery chain, as the full 32-bit value.
    ''' </summary>
    Private INPBackup As Integer            'INP
    Private ServoGainBackup As GAIN_DATA    'サーボゲイン退避用
    ''' <summary>
    ''' Index of the next 32-sample block to request with WMT. It is reset to 0 when a capture
    ''' completes and again after the eighth block.
    ''' </summary>
    Private ReadWaveDataNum As Integer      'Wavemon読出し回数（1回32データ）
    ''' <summary>
    ''' Word 2 of the INP_READ reply. Any nonzero value flips the sign of the impulse and changes
    ''' how the torque trigger level is computed.
    ''' </summary>
    Private ServoRotateDir As Integer       '回転方向

    '＊回復処理時に使用
    Private FormerSVONcmd As Boolean        'SVONは実施していたか

#Region "受信コマンドの処理"
    '***************************************************************************************************
    '
    '   ■受信コマンドの処理　Command_recv_Ψ()
    '
    '***************************************************************************************************
    Friend Sub Command_recv_Tuning()      '■■■各コマンド受信に対する処理
        '
        If RecvCmd = "MP" Then              'MP読込完了
            '
            'MP = signed (形式)
            'b03 : SVRDY - サーボレディ。サーボレディの時に「1」
            'b04 : PERR - 位置偏差。偏差30000以内の時に「1」
            'b11 : INP - 位置決め完了。偏差がINP以内の時に「1」
            'b13 : INTL - 内部指令状態。内部指令状態の時に「1」
            'b14 : EXTL - 外部指令状態。外部指令状態の時に「1」
            'b15 : ACC/DEC - 加減速中。加速中または減速中の時に「1」
            'b21 : ESTP - ESTOP。非常停止状態の時に「1」
            '
            If (RecvDt(2) And &H8) Or (RecvDt(2) And &H80000000) Then                   'MP b3 or b31
                ' Bit 3 or bit 31 of MP word 2 disables Start on both forms. This is checked for
                ' every MP reply, including the polls made during a session.
                FrmGain.BtnStart.Enabled = False                                        '／Enable-Check()で表示_状態()
                FrmResonance.BtnStart.Enabled = False                                   '／Enable-Check()で表示_状態()
            Else
                FrmGain.BtnStart.Enabled = True                                         '／Enable-Check()で表示_状態()
                FrmResonance.BtnStart.Enabled = True                                    '／Enable-Check()で表示_状態()
            End If
            '
            If TuningSeq = TUNING_SEQ.NONE Or TuningSeq = TUNING_SEQ.TUNING_START Then
                ' Servo-on is captured from bit 4 of word 6 only before the session changes
                ' anything, so SVON_RECOVER can restore it later. MP polls in TQSVON_WAIT and
                ' GNSVON_WAIT do not overwrite it.
                FormerSVONcmd = CBool(RecvDt(6) And &H10)
            End If
            '
        End If
        '
        If TuningSeq > TUNING_SEQ.TQSVON_SEND And RecvCmd = "ERR" Then   'エラー発生
            ' At or before TQSVON_SEND an ERR reply falls through to the step handler like any
            ' other reply. Later, including during recovery and PRM_SAVE, the handler is skipped
            ' and the next command built is INP_RECOVER, so an ERR in the middle of recovery
            ' starts the chain again.
            TuningHalt = True
            TuningSeq = TUNING_SEQ.INP_RECOVER              'とにかく処理途中でエラーを吐いたら全部戻し
            Exit Sub                                        '処理を抜ける
        End If
        '
        '
        Select Case TuningSeq
            ' Outside a session, replies only update the Start buttons above.
            Case TUNING_SEQ.NONE                            '無処理
            Case TUNING_SEQ.TUNING_START                    'チューニング開始
                Recv_TUNING_START()
            Case TUNING_SEQ.CMDSEL_READ                     'CMDSELリード
                Recv_CMDSEL_READ()
            Case TUNING_SEQ.CMDSEL_CLEAR                    'CMDSELアクセス途中コマンド無効設定
                Recv_CMDSEL_CLEAR()
            Case TUNING_SEQ.START_SVOFF                     'SVOFFコマンド
                Recv_START_SVOFF()
            Case TUNING_SEQ.CMODE_SERVO                     'CMODEサーボ設定
                Recv_CMODE_SERVO()
                '
            Case TUNING_SEQ.INP_READ                        'INPリード
                Recv_INP_READ()
            Case TUNING_SEQ.INP_PRESET                      'INP最大設定
                Recv_INP_PRESET()
                '
            Case TUNING_SEQ.FUP_READ                        'FUP (Follow Up要求)リード
                Recv_FUP_READ()
            Case TUNING_SEQ.FUP_PRESET                      'FUP (FollowUp最大設定)
                Recv_FUP_PRESET()
                '
            Case TUNING_SEQ.EGEAR_READ                      'EGEAR リード
                Recv_EGEAR_READ()
                '
            Case TUNING_SEQ.GAIN_READ                       'ゲインリード
                Recv_GAIN_READ()
            Case TUNING_SEQ.GAIN_WRITE                      'ゲインライト
                Recv_GAIN_WRITE()
                '
            Case TUNING_SEQ.FREQ_READ                       '固定ノッチ Ｎ11Ｄ01　リード
                Recv_FREQ_READ()
            Case TUNING_SEQ.FREQ_CLEAR                      '固定ノッチ Ｎ11Ｄ01　クリア
                Recv_FREQ_CLEAR()
                '
                '   トルク指令白色ノイズ設定
            Case TUNING_SEQ.TQWV_SETTING                    'トルク指令時　波形モニタ（WAVEMON）設定
                Recv_TQWV_SETTING()
            Case TUNING_SEQ.TQSVON_SEND                     'トルク指令時　サーボON発行
                Recv_TQSVON_SEND()
            Case TUNING_SEQ.TQSVON_WAIT                     'トルク指令時　サーボON待ち合わせ
                Recv_TQSVON_WAIT()
            Case TUNING_SEQ.TQWV_RUN                        'トルク指令時　波形モニタ（WAVEMON）開始
                Recv_TQWV_RUN()
                '
                'インパルス
            Case TUNING_SEQ.IMPULSE_SEND                    'インパルス発行
                Recv_IMPULSE_SEND()
            Case TUNING_SEQ.IMPULSE_WAIT                    'インパルス応答後、停止待ち一応の停止後
                Recv_IMPULSE_WAIT()
            Case TUNING_SEQ.TQSVOFF_SEND                    'SVOFF発行
                Recv_TQSVOFF_SEND()
            Case TUNING_SEQ.IMPULSE_RECV                    'インパルス応答波形取得
                Recv_IMPULSE_RECV()
                '
            Case TUNING_SEQ.NOTCH_WRITE                     '固定ノッチ Ｎ11Ｄ01　ライト
                Recv_NOTCH_WRITE()
                '
                '   速度白色ノイズ設定
            Case TUNING_SEQ.GNWV_SETTING                    '速度出力時　波形モニタ（WAVEMON）設定
                Recv_GNWV_SETTING()
            Case TUNING_SEQ.GNSVON_SEND                     '速度出力時　サーボON発行
                Recv_GNSVON_SEND()
            Case TUNING_SEQ.GNSVON_WAIT                     '速度出力時　サーボON待ち合わせ
                Recv_GNSVON_WAIT()
            Case TUNING_SEQ.GNWV_RUN                        '速度出力時　波形モニタ（WAVEMON）開始
                Recv_GNWV_RUN()
                '
                'ステップ応答
            Case TUNING_SEQ.STEP_SEND                       'ステップ実行
                Recv_STEP_SEND()
            Case TUNING_SEQ.STEP_WAIT                       'ステップ応答後、停止待ち
                Recv_STEP_WAIT()
            Case TUNING_SEQ.CSPD_RECV                       '速度指令取得
                Recv_CSPD_RECV()
            Case TUNING_SEQ.PDEV_RECV                       '位置偏差取得
                Recv_PDEV_RECV()
            Case TUNING_SEQ.ESTJ_READ                       '速度ゲイン作成，再セットするかそのまま終わるか
                Recv_ESTJ_READ()
            Case TUNING_SEQ.GNSVOFF_SEND                    'SVOFF発行
                Recv_GNSVOFF1_SEND()
                '
                '取得済み情報をもとの状態にもどすシーケンス
            Case TUNING_SEQ.INP_RECOVER                     'INP復元発行
                Recv_INP_RECOVER()
            Case TUNING_SEQ.SVON_RECOVER                    'SVON復元発行
                Recv_SVON_RECOVER()
            Case TUNING_SEQ.FUP_RECOVER                     'Follow up 復元
                Recv_FUP_RECOVER()
            Case TUNING_SEQ.CMDSEL_RECOVER                  'CMDSEL Write & SVOFF
                Recv_CMDSEL_RECOVER()
            Case TUNING_SEQ.GAIN_RECOVER                    'ゲインの復元
                Recv_GAIN_RECOVER()
            Case TUNING_SEQ.NOTCH_RECOVER
                ' NOTCH_RECOVER has no handler of its own: the reply to its write goes straight to
                ' PRM_SAVE, so a halted session still ends with a flash save of the restored
                ' values.
                TuningSeq = TUNING_SEQ.PRM_SAVE
                '
                'フラッシュROMに書込み処理
            Case TUNING_SEQ.PRM_SAVE                        'フラッシュ更新
                Recv_PRM_SAVE()
        End Select
        '
    End Sub
    '
    Private Sub Recv_TUNING_START()                         'チューニング開始
        '
        If TuningFunc = TUNING_FUNC.FREQ_WRITE Then         '周波数設定のみ
            ' FREQ_WRITE skips every read, backup and measurement and only writes NotchFreq before
            ' the save.
            TuningSeq = TUNING_SEQ.NOTCH_WRITE
        Else
            TuningSeq = TUNING_SEQ.CMDSEL_READ
        End If
    End Sub


    ''' <summary>
    ''' Replies hold 16-bit words, low word first, so a 32-bit register is RecvDt(0) + RecvDt(1) *
    ''' 65536; e.g. words 1555 and 1 hex give 11555 hex.
    ''' </summary>
    Private Sub Recv_CMDSEL_READ()                          'CMDSELリード
        '
        CmdSelBackup = RecvDt(0) + RecvDt(1) * 65536&
        '
        TuningSeq = TUNING_SEQ.CMDSEL_CLEAR                 '次シーケンスへ
        '
    End Sub
    '
    Private Sub Recv_CMDSEL_CLEAR()                         'CMDSELアクセス途中コマンド無効設定
        ' Write replies carry no data that is used here; the handlers for write steps only advance
        ' the sequence.
        TuningSeq = TUNING_SEQ.START_SVOFF
    End Sub
    '
    Private Sub Recv_START_SVOFF()  'SVOFFコマンド
        ' The servo is switched off whatever its earlier state was; SVON_RECOVER later sends SVON
        ' or SVOFF according to FormerSVONcmd.
        TuningSeq = TUNING_SEQ.CMODE_SERVO                  '次シーケンスへ
    End Sub
    '
    Private Sub Recv_CMODE_SERVO()                          'CMODEサーボ設定
        TuningSeq = TUNING_SEQ.INP_READ
    End Sub
    '
    Private Sub Recv_INP_READ()                             'INPリード
        '
        '       INPバックアップ取得
        INPBackup = RecvDt(0) + RecvDt(1) * 65536&          'INP
        '
        '       モータ回転方向データ取得
        ServoRotateDir = RecvDt(2)                          'モータ回転方向
        '
        TuningSeq = TUNING_SEQ.INP_PRESET                   '次シーケンスへ
    End Sub
    '
    Private Sub Recv_INP_PRESET()                   'INP 最大設定
        ' INP now holds the Profile value from FrmGain; INPBackup keeps the value that recovery
        ' restores.
        TuningSeq = TUNING_SEQ.FUP_READ                     '次シーケンスへ
    End Sub
    '
    Private Sub Recv_FUP_READ()                             'FUP(Follow Up要求)リード
        ' Read as low and high words, in the layout that Send_FUP_RECOVER writes back.
        FollowUpBackup = RecvDt(0) + RecvDt(1) * 65536&     'FUP下位アドレスバックアップ
        TuningSeq = TUNING_SEQ.FUP_PRESET                   '次シーケンスへ
    End Sub
    '
    Private Sub Recv_FUP_PRESET()                   'FUP最大設定
        TuningSeq = TUNING_SEQ.EGEAR_READ                   '次へ　EGEARを収得
    End Sub
    '
    Private Sub Recv_EGEAR_READ()                    'EGEAR　Position Order pulse に対する Velocity command の増分
        ' The first value read is kept as the divisor and the second as the multiplier of the step
        ' size; Send_STEP_SEND treats a divisor of 0 as a 1/1 gear.
        EgearBackup(0) = RecvDt(0) + RecvDt(1) * 65536&     'EGEAR分母下位アドレスバックアップ
        EgearBackup(1) = RecvDt(2) + RecvDt(3) * 65536&     'EGEAR分子下位アドレスバックアップ
        TuningSeq = TUNING_SEQ.GAIN_READ                    '次へ　Servo Gain
    End Sub
    '
    Private Sub Recv_GAIN_READ()                            'ゲインリード
        ' The drive's current gains are saved before anything is written, in the same word order
        ' that Send_GAIN_RECOVER uses after a halt.
        ServoGainBackup.kp = RecvDt(0) + RecvDt(1) * 65536&     'kp
        ServoGainBackup.kv = RecvDt(2) + RecvDt(3) * 65536&     'kv
        ServoGainBackup.kobs = RecvDt(4) + RecvDt(5) * 65536&   'kobs
        ServoGainBackup.JL = RecvDt(6) + RecvDt(7) * 65536&     'JL
        '
        If TuningFunc = TUNING_FUNC.ALL Then                    'すべてのTuning
            '   ゲイン設定
            If TuningMode = TUNE_MODE.LOW Then
                ' LOW presets; every other TuningMode uses the set below. JL is not preset in
                ' either case.
                ServoGain.kp = 100&
                ServoGain.kv = 700&
                ServoGain.kobs = 350&
            Else
                ServoGain.kp = 200&
                ServoGain.kv = 800&
                ServoGain.kobs = 400&
            End If
            '
            ServoGain.JL = ServoGainBackup.JL
            '   画面表示
            FrmGain.DisplayServoGain()
            '
            '   変数初期化
            RptShort = 0                            '白色ノイズ用繰り返し回数初期化
            GainCycleCnt = 0                        'ゲインをUP・DOWNする　ONE CYCLEカウント 
            ' Reset only here, once per session on the ALL path; StepDir 0 makes the first step
            ' move in the CmbStartDir direction.
            StepDir = 0                             'ステップ動作は前進から
            '
            '   ゲインライト
            TuningSeq = TUNING_SEQ.GAIN_WRITE                   'すべて処理する場合、ゲインライトへ
        Else
            ' Any TuningFunc other than ALL skips the gain write and leaves the drive gains
            ' untouched.
            TuningSeq = TUNING_SEQ.FREQ_READ                    '共振検出のみの場合、ゲイン書き換えは飛ばす
        End If
    End Sub
    '
    Private Sub Recv_GAIN_WRITE()                           'ゲインライト
        '
        '   状態設定へ
        TuningSeq = TUNING_SEQ.FREQ_READ
        '
    End Sub
    '
    Private Sub Recv_FREQ_READ()                            'Notchフィルタ周波数リード
        Dim i As Integer
        Dim ndx As Integer
        '
        For i = 0 To 3                          '4つの周波数取得
            ' Each notch takes four words of the 16-word block (count 10 hex), and only the first
            ' two are kept. Reply words 0,1 / 4,5 / 8,9 / 12,13 therefore become the four
            ' frequencies, and Send_NOTCH_WRITE writes them back in the same layout.
            ndx = i * 4
            NotchFreqBackup(i) = RecvDt(ndx) + RecvDt(ndx + 1) * 65536& '下位アドレス / 上位アドレス
        Next
        '
        TuningSeq = TUNING_SEQ.FREQ_CLEAR
        '
    End Sub
    '
    Private Sub Recv_FREQ_CLEAR()                           'フィルタ設定
        '
        '   使用しないNotchフィルタ周波数
        '
        TuningSeq = TUNING_SEQ.TQWV_SETTING
        '
    End Sub
    ''' <summary>
    ''' The impulse measurement runs from here: set up the torque-command capture, servo on, poll MP
    ''' for servo on, start the capture, fire the impulse, poll status until the capture is done,
    ''' servo off, then read 8 blocks.
    ''' </summary>
    Private Sub Recv_TQWV_SETTING()                         'トルク指令時　波形モニタ設定済み
        TuningSeq = TUNING_SEQ.TQSVON_SEND
    End Sub
    '
    Private Sub Recv_TQSVON_SEND()                          'トルク指令時　サーボON発行済み
        '
        TuningSeq = TUNING_SEQ.TQSVON_WAIT
        '
    End Sub
    '
    Private Sub Recv_TQSVON_WAIT()                           'トルク指令時  'SVON待ち合わせ
        '   エラーの場合　異常停止
        If StatusBitsHalt(RecvDt(2)) = True Then                     ' 'SVONできない＝err 状態 
            ' StatusBitsHalt has already shown its error message box when it returns True. The
            ' halt then runs the full recovery, including gains and notches.
            TuningHalt = True
            TuningSeq = TUNING_SEQ.INP_RECOVER
        ElseIf RecvDt(2) And &H1 Then                       'SVON確認
            ' Servo on is seen as bit 0 of MP word 2. If neither branch matches, TuningSeq stays
            ' at TQSVON_WAIT and MP is sent again.
            TuningSeq = TUNING_SEQ.TQWV_RUN                     '次シーケンスへ
        End If
    End Sub
    '
    Private Sub Recv_TQWV_RUN()                             'トルク指令時。波形モニタ（WAVEMON）開始済み
        '
        TuningSeq = TUNING_SEQ.IMPULSE_SEND
        '
    End Sub
    '
    Private Sub Recv_IMPULSE_SEND()                         'インパルス発行
        TuningSeq = TUNING_SEQ.IMPULSE_WAIT
    End Sub


    Private Sub Recv_IMPULSE_WAIT()                         'インパルス停止待ち合わせ
        Dim Sts As UInteger
        '
        Sts = RecvDt(1) * 65536UI + RecvDt(0)
        '
        '   エラーの場合　異常停止
        If TuningHalt = True Then                           'やめる
            ' A halt set elsewhere is handled first, before the capture state or the status is
            ' looked at.
            TuningSeq = TUNING_SEQ.INP_RECOVER
        ElseIf RecvDt(10) = &H3 Then                        'WAVEMON収集済
            '
            ReadWaveDataNum = 0                             'データ読込発行総数（32データ/回）
            ' Word 10, the last of the 11 words read at 00A8, equal to 3 means the capture is
            ' complete. This check comes before the status check, so a finished capture moves on
            ' even if the status shows a fault.
            TuningSeq = TUNING_SEQ.TQSVOFF_SEND
            '
        ElseIf StatusBitsHalt(Sts) = True Then              'エラーは停止
            ' Sts joins words 0 and 1 into one 32-bit status. If the capture is not done and no
            ' fault shows, the step stays and the status is read again.
            TuningHalt = True
            TuningSeq = TUNING_SEQ.INP_RECOVER
        End If
    End Sub
    '
    Private Sub Recv_TQSVOFF_SEND()                                 'SVOFF発行
        ' The servo is turned off before the captured wave is read out.
        TuningSeq = TUNING_SEQ.IMPULSE_RECV
    End Sub
    '
    Private Sub Recv_IMPULSE_RECV()                         '応答取得
        Dim i As Integer, wpos As Integer
        '
        '       インパルス応答
        For i = 0 To SIZE_WMTCMD_READ - 1                   '32データ分保存
            ' Each reply holds 32 samples, and block n fills positions n*32 to n*32+31; e.g. block
            ' 3 fills 96 to 127. The imaginary part is zeroed so the buffer can be searched as a
            ' real signal.
            wpos = ReadWaveDataNum * SIZE_WMTCMD_READ + i   '位置 = 読込み回数 * 32 + i
            FrmResonance.FFTdat.x_real(wpos) = ValINT16(Hex(RecvDt(i)))
            FrmResonance.FFTdat.x_img(wpos) = 0
        Next
        '
        ReadWaveDataNum = ReadWaveDataNum + 1               '受信回数
        '
        If ReadWaveDataNum >= &H8 Then                      '規定数受信完了（8回 × 32データ）
            '
            ReadWaveDataNum = 0
            '
            '       主共振周波数の検索　メイン処理
            FrmResonance.MainResonanceSearch()
            ' After 8 blocks (256 samples) MainResonanceSearch runs on the full buffer. Until then
            ' the step stays at IMPULSE_RECV and the next WMT asks for the next block. NOTCH_WRITE
            ' then sends whatever NotchFreq holds.
            TuningSeq = TUNING_SEQ.NOTCH_WRITE
            Exit Sub
            '
        End If
        '
    End Sub
    ''' <summary>
    ''' After the notch write, ALL continues to the step-response gain search and RESONANCE goes to
    ''' recovery. FREQ_WRITE and NONE go straight to the save without recovery.
    ''' </summary>
    Private Sub Recv_NOTCH_WRITE()                             '固定ノッチ Ｎ11Ｄ01　ライト [ゲインライト・Freq Writeの場合]
        '
        If TuningFunc = TUNING_FUNC.ALL Then
            TuningSeq = TUNING_SEQ.GNWV_SETTING
        ElseIf TuningFunc = TUNING_FUNC.RESONANCE Then
            TuningSeq = TUNING_SEQ.INP_RECOVER
        Else
            TuningSeq = TUNING_SEQ.PRM_SAVE
        End If
        '
    End Sub
    '
    '--------------------------------------------------------------------
    '   段階的速度ゲイン調整
    '--------------------------------------------------------------------
    '
    Private Sub Recv_GNWV_SETTING()                         '速度出力時　波形モニタ（WAVEMON）設定
        '
        TuningSeq = TUNING_SEQ.GNSVON_SEND
        '
    End Sub
    '
    Private Sub Recv_GNSVON_SEND()                          '速度出力時「SVON発行」
        TuningSeq = TUNING_SEQ.GNSVON_WAIT                  '応答待ちへ
    End Sub
    '
    Private Sub Recv_GNSVON_WAIT()                          '速度出力時「SVON」応答待ち
        '   エラーの場合　異常停止
        If StatusBitsHalt(RecvDt(2)) = True Then            ' 'SVONできない＝err 状態 
            ' Same halt rule as TQSVON_WAIT.
            TuningHalt = True
            TuningSeq = TUNING_SEQ.INP_RECOVER
        ElseIf RecvDt(2) And &H1 Then                       'SVON確認
            ' Servo on must be seen on 11 polls before the capture starts; e.g. the count goes
            ' from 0 to 11 on the eleventh such poll and is then reset to 0 for the next pass.
            RptShort = RptShort + 1                         '10回を超えてチェックして問題ないなら次へ
            If RptShort > 10 Then
                RptShort = 0
                TuningSeq = TUNING_SEQ.GNWV_RUN
            Else
                '       そのまま継続
            End If
        End If
    End Sub
    '
    Private Sub Recv_GNWV_RUN()                             '波形モニタ（WAVEMON）スタート　速度指令、位置偏差　サンプリング
        TuningSeq = TUNING_SEQ.STEP_SEND                    ''次シーケンスへ
    End Sub
    '
    '--------------------------------------------------------------------
    '   ステップ応答
    '--------------------------------------------------------------------
    '
    Private Sub Recv_STEP_SEND()                            'ステップ実行
        TuningSeq = TUNING_SEQ.STEP_WAIT
    End Sub
    '
    Private Sub Recv_STEP_WAIT()                            'ステップ応答待ち合わせ
        Dim Sts As UInteger
        '
        Sts = RecvDt(1) * 65536UI + RecvDt(0)
        '
        '   エラーの場合　異常停止
        If TuningHalt = True Then                           'やめる
            ' Same polling rule as IMPULSE_WAIT, using the same 00A8 status read.
            TuningSeq = TUNING_SEQ.INP_RECOVER
        ElseIf RecvDt(10) = &H3 Then                        'WAVEMON収集済
            ReadWaveDataNum = 0
            ' All 8 velocity-command blocks are read first, then the 8 position-deviation blocks,
            ' each 32 samples.
            TuningSeq = TUNING_SEQ.CSPD_RECV
        ElseIf StatusBitsHalt(Sts) = True Then
            TuningHalt = True
            TuningSeq = TUNING_SEQ.INP_RECOVER
        End If
        '
    End Sub
    '
    Private Sub Recv_CSPD_RECV()                            '速度指令取得
        Dim i As Integer, wpos As Integer
        '
        For i = 0 To SIZE_WMTCMD_READ - 1
            wpos = ReadWaveDataNum * SIZE_WMTCMD_READ + i
            ' cspd and pdev are stored at the same n*32+i positions, so WaveData entry k holds
            ' both signals for one sample time.
            FrmGain.WaveData(wpos).cspd = ValINT16(Hex(RecvDt(i)))
        Next
        '
        ReadWaveDataNum = ReadWaveDataNum + 1
        '
        If ReadWaveDataNum >= &H8 Then
            ReadWaveDataNum = 0
            TuningSeq = TUNING_SEQ.PDEV_RECV
        End If
        '
    End Sub
    '
    Private Sub Recv_PDEV_RECV()                            '位置偏差取得
        Dim i As Integer, wpos As Integer
        '
        For i = 0 To SIZE_WMTCMD_READ - 1
            wpos = ReadWaveDataNum * SIZE_WMTCMD_READ + i
            FrmGain.WaveData(wpos).pdev = ValINT16(Hex(RecvDt(i)))
        Next
        '
        ReadWaveDataNum = ReadWaveDataNum + 1
        '
        If ReadWaveDataNum >= &H8 Then
            ReadWaveDataNum = 0
            TuningSeq = TUNING_SEQ.ESTJ_READ
        End If
        '
    End Sub
    '
    Private Sub Recv_ESTJ_READ()                            '速度ゲイン作成，再セットするかそのまま終わるか
        ' MainGainSearch gets the step direction and the single word read at 0040. After the
        ' second step, a True result ends the session and False rewrites the gains and repeats.
        Dim RptFg As Boolean
        '
        RptFg = FrmGain.MainGainSearch(StepDir, RecvDt(0))
        '
        If TuningHalt = True Then
            '       NG
            TuningSeq = TUNING_SEQ.INP_RECOVER                      '回復へ
        ElseIf StepDir = 1 Then
            '       後進側のステップ完了
            If RptFg = True Then
                ' Finished: servo off, then the normal recovery and save.
                TuningSeq = TUNING_SEQ.GNSVOFF_SEND                 'OFF発行へ
            Else
                '
                StepDir = 0
                ' The loop does not return to the step directly. GAIN_WRITE's reply leads to
                ' FREQ_READ, so the notch read, the notch clear and the impulse measurement all
                ' run again before the next pair of steps.
                TuningSeq = TUNING_SEQ.GAIN_WRITE                   'ゲイン再設定へ
            End If
            '
        Else
            '       前進側のステップ完了
            StepDir = 1
            ' Before the opposite step the capture is set up again and servo on is polled again
            ' through GNWV_SETTING, GNSVON_SEND, GNSVON_WAIT and GNWV_RUN.
            TuningSeq = TUNING_SEQ.GNWV_SETTING                     '速度指令・位置偏差設定
        End If
        '
    End Sub
    '
    Private Sub Recv_GNSVOFF1_SEND()                                'SVOFF発行
        TuningSeq = TUNING_SEQ.INP_RECOVER
    End Sub
    '--------------------------------------------------------------------
    '   回復シーケンス
    '--------------------------------------------------------------------
    '
    Private Sub Recv_INP_RECOVER()                         'INP復元
        ' Restore order is INP, servo on state, follow up, CMDSEL, then gains and notch
        ' frequencies only after a halt.
        ' PRM_SAVE follows in both cases, so after a halt flash receives the restored values.
        TuningSeq = TUNING_SEQ.SVON_RECOVER
    End Sub
    '
    Private Sub Recv_SVON_RECOVER()                         'SVON復元
        TuningSeq = TUNING_SEQ.FUP_RECOVER
    End Sub
    '
    Private Sub Recv_FUP_RECOVER()                         'Follow up復元
        TuningSeq = TUNING_SEQ.CMDSEL_RECOVER
    End Sub
    '
    Private Sub Recv_CMDSEL_RECOVER()                          'CMDSEL Write & SVOFF
        '
        If TuningHalt = True Then
            ' Only a halted session writes back the saved gains and notch frequencies. A completed
            ' run keeps what it wrote and goes on to save it.
            TuningSeq = TUNING_SEQ.GAIN_RECOVER             '途中Halt発生ならばゲイン回復へ
        Else
            TuningSeq = TUNING_SEQ.PRM_SAVE                 '通常ならば保存へ
        End If
        '
    End Sub
    '
    Private Sub Recv_GAIN_RECOVER()
        TuningSeq = TUNING_SEQ.NOTCH_RECOVER
    End Sub
    '
    Private Sub Recv_PRM_SAVE()                         'フラッシュ更新
        '
        If (TuningFunc = TUNING_FUNC.ALL) And Not TuningHalt Then
            ' ALL shows its completion message only without a halt, while RESONANCE and FREQ_WRITE
            ' show theirs even after a halt.
            MessageBox.Show(GetStr("GainStr", 201 + Lang_Offset), GetStr("GainStr", 200 + Lang_Offset), MessageBoxButtons.OK, MessageBoxIcon.None)
        ElseIf TuningFunc = TUNING_FUNC.RESONANCE Then
            MessageBox.Show(GetStr("GainStr", 202 + Lang_Offset), GetStr("GainStr", 200 + Lang_Offset), MessageBoxButtons.OK, MessageBoxIcon.None)
        ElseIf TuningFunc = TUNING_FUNC.FREQ_WRITE Then
            MessageBox.Show(GetStr("GainStr", 203 + Lang_Offset), GetStr("GainStr", 200 + Lang_Offset), MessageBoxButtons.OK, MessageBoxIcon.None)
        End If
        '
        FrmGain.TuningStartEnd(False)       'チューニング終了（ボタン等ENABLED=TRUEに戻す）
        '
    End Sub
    '--------------------------------------------------------------------
    '   Tuning Error Proc
    '--------------------------------------------------------------------
    '
    Private Function StatusBitsHalt(ByVal sts As UInteger) As Boolean

        ' Checks run in a fixed order and only the first match is reported: bit 3, bit 31, bit 2
        ' clear, bit 13, bit 14, bit 15, bit 16, then an ERR reply. E.g. 4 hex passes, 2004 hex
        ' reports bit 13, and 0 halts because bit 2 is clear.
        Dim msg As String = ""

        '   MPステータスで判断
        '
        If sts And &H8 Then                                  'b3:AMP               
            msg = GetStr("GainStr", 204 + Lang_Offset)
        ElseIf sts And &H80000000& Then                              'b31:NERR
            msg = GetStr("GainStr", 205 + Lang_Offset)
        ElseIf (sts And &H4) = 0 Then                               'b2:EMG            非常停止解除されていない？
            ' Unlike the other checks, this one halts when its bit is clear.
            msg = GetStr("GainStr", 206 + Lang_Offset)
        ElseIf sts And &H2000 Then                                'b13:CMODE        制御モード外部・内部指令中
            msg = GetStr("GainStr", 207 + Lang_Offset)
        ElseIf sts And &H4000 Then                                'b14:WAIT         信号待ち中
            msg = GetStr("GainStr", 208 + Lang_Offset)
        ElseIf sts And &H8000 Then                                'b15:MOVE         パルス移動中
            msg = GetStr("GainStr", 209 + Lang_Offset)
        ElseIf sts And &H10000 Then                               'b16:ESTP         外部停止中
            msg = GetStr("GainStr", 210 + Lang_Offset)
        ElseIf RecvCmd = "ERR" Then                             'ERR エラー受信

            ' Reached only when every bit check passes; it looks at the module-wide RecvCmd, not
            ' at sts.
            msg = GetStr("GainStr", 211 + Lang_Offset)
        End If
        '
        If msg <> "" Then                                       'エラー発生した場合
            ' One message box per failed check; each caller then moves to INP_RECOVER.
            MessageBox.Show(msg & vbCrLf & GetStr("GainStr", 212 + Lang_Offset), GetStr("GainStr", 213 + Lang_Offset), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return True
        End If
        '
        '
        Return False
        '
    End Function
#End Region
    '
#Region "送信コマンド作成の処理"
    '
    '***************************************************************************************************
    '
    '   ■送信コマンド作成の処理　Make_Ψ()
    '
    '***************************************************************************************************
    Friend Sub Tuning_ReceiveEnd()
        '
        'シーケンスから、読込みコマンドか書込みコマンドか判定
        Select Case TuningSeq
            ' Every step whose command is a register write (RW) is listed here and goes to RW_mk.
            ' All other steps, including SVON, SVOFF, MP, IMPULSE, STEPD, WMT and FLSCT, go to
            ' RR_mk, so a new RW step left out of this list would be handed to RR_mk.
            Case TUNING_SEQ.CMDSEL_CLEAR, TUNING_SEQ.CMODE_SERVO, TUNING_SEQ.INP_PRESET, TUNING_SEQ.FUP_PRESET, TUNING_SEQ.GAIN_WRITE, TUNING_SEQ.FREQ_CLEAR, TUNING_SEQ.TQWV_SETTING, TUNING_SEQ.TQWV_RUN, _
            TUNING_SEQ.NOTCH_WRITE, TUNING_SEQ.GNWV_SETTING, TUNING_SEQ.GNWV_RUN, TUNING_SEQ.INP_RECOVER, TUNING_SEQ.FUP_RECOVER, TUNING_SEQ.CMDSEL_RECOVER, TUNING_SEQ.GAIN_RECOVER, TUNING_SEQ.NOTCH_RECOVER
                RW_mk(PurposeCmd.For_Tuning)                    '受信計画へ
                '
            Case Else
                RR_mk(PurposeCmd.For_Tuning)                    '受信計画へ
                '
        End Select
        '
    End Sub
    '
    Friend Function Tuning_MakeSendData() As String
        ' Builds the command for the step TuningSeq names. NONE and TUNING_START have no case and
        ' give an empty string.
        Dim cmd As String = ""
        '
        '
        Select Case TuningSeq
            Case TUNING_SEQ.CMDSEL_READ                     'CMDSELリード
                cmd = Send_CMDSEL_READ()
            Case TUNING_SEQ.CMDSEL_CLEAR                    'CMDSELアクセス途中コマンド無効設定
                cmd = Send_CMDSEL_CLEAR()
            Case TUNING_SEQ.START_SVOFF                     'SVOFFコマンド
                cmd = Send_START_SVOFF()
            Case TUNING_SEQ.CMODE_SERVO                     'CMODEサーボ設定
                cmd = Send_CMODE_SERVO()
                '
            Case TUNING_SEQ.INP_READ                        'INPリード
                cmd = Send_INP_READ()
            Case TUNING_SEQ.INP_PRESET                      'INP最大設定
                cmd = Send_INP_PRESET()
                '
            Case TUNING_SEQ.FUP_READ                        'FUP(Follow Up要求)リード
                cmd = Send_FUP_READ()
            Case TUNING_SEQ.FUP_PRESET                      'FUP最大設定
                cmd = Send_FUP_PRESET()
                '
            Case TUNING_SEQ.EGEAR_READ                      'EGEAR リード
                cmd = Send_EGEAR_READ()
                '
            Case TUNING_SEQ.GAIN_READ                       'ゲインリード
                cmd = Send_GAIN_READ()
            Case TUNING_SEQ.GAIN_WRITE                      'ゲインライト
                cmd = Send_GAIN_WRITE()
                '
            Case TUNING_SEQ.FREQ_READ                       '固定ノッチ Ｎ11Ｄ01　リード
                cmd = Send_FREQ_READ()
            Case TUNING_SEQ.FREQ_CLEAR                      '固定ノッチ Ｎ11Ｄ01　クリア
                cmd = Send_FREQ_CLEAR()
                '
                '   トルク指令白色ノイズ設定
            Case TUNING_SEQ.TQWV_SETTING                    'トルク指令時　波形モニタ（WAVEMON）設定
                cmd = Send_TQWV_SETTING()
            Case TUNING_SEQ.TQSVON_SEND                     'トルク指令時　サーボON発行
                cmd = Send_TQSVON_SEND()
            Case TUNING_SEQ.TQSVON_WAIT                     'トルク指令時　サーボON待ち合わせ
                cmd = Send_TQSVON_WAIT()
            Case TUNING_SEQ.TQWV_RUN                        'トルク指令時　波形モニタ（WAVEMON）開始
                cmd = Send_TQWV_RUN()
                '
                'インパルス
            Case TUNING_SEQ.IMPULSE_SEND                    'インパルス発行
                cmd = Send_IMPULSE_SEND()
            Case TUNING_SEQ.IMPULSE_WAIT
                cmd = Send_IMPULSE_WAIT()                   'インパルス応答後、停止待ち一応の停止後
            Case TUNING_SEQ.TQSVOFF_SEND                    'SVOFF発行               
                cmd = Send_TQSVOFF_SEND()
            Case TUNING_SEQ.IMPULSE_RECV                    'インパルス応答波形取得
                cmd = Send_IMPULSE_RECV()
                '
            Case TUNING_SEQ.NOTCH_WRITE, TUNING_SEQ.NOTCH_RECOVER                     '固定ノッチ Ｎ11Ｄ01　ライト
                ' Both steps share one builder, which chooses NotchFreq or NotchFreqBackup by
                ' looking at TuningSeq.
                cmd = Send_NOTCH_WRITE()
                '
                '   速度白色ノイズ設定
            Case TUNING_SEQ.GNWV_SETTING                    '速度出力時　波形モニタ（WAVEMON）設定
                cmd = Send_GNWV_SETTING()
            Case TUNING_SEQ.GNSVON_SEND                     '速度出力時　サーボON発行
                cmd = Send_GNSVON_SEND()
            Case TUNING_SEQ.GNSVON_WAIT                     '速度出力時　サーボON待ち合わせ
                cmd = Send_GNSVON_WAIT()
            Case TUNING_SEQ.GNWV_RUN                        '速度出力時　波形モニタ（WAVEMON）開始
                cmd = Send_GNWV_RUN()
                '
                'ステップ応答
            Case TUNING_SEQ.STEP_SEND                       'ステップ実行
                cmd = Send_STEP_SEND()
            Case TUNING_SEQ.STEP_WAIT                       'ステップ応答後、停止待ち
                cmd = Send_STEP_WAIT()
            Case TUNING_SEQ.CSPD_RECV                       '速度指令取得
                cmd = Send_CSPD_RECV()
            Case TUNING_SEQ.PDEV_RECV                       '位置偏差取得
                cmd = Send_PDEV_RECV()
            Case TUNING_SEQ.ESTJ_READ                       '速度ゲイン作成，再セットするかそのまま終わるか
                cmd = Send_ESTJ_READ()
            Case TUNING_SEQ.GNSVOFF_SEND                    'SVOFF発行
                cmd = Send_GNSVOFF1_SEND()
                '
                '取得済み情報をもとの状態にもどすシーケンス
            Case TUNING_SEQ.INP_RECOVER                     'INP復元発行
                cmd = Send_INP_RECOVER()
            Case TUNING_SEQ.SVON_RECOVER                    'SVON復元発行
                cmd = Send_SVON_RECOVER()
            Case TUNING_SEQ.FUP_RECOVER
                cmd = Send_FUP_RECOVER()
            Case TUNING_SEQ.CMDSEL_RECOVER                  'CMDSEL Write & SVOFF
                cmd = Send_CMDSEL_RECOVER()
            Case TUNING_SEQ.GAIN_RECOVER                    'ゲインの復元
                cmd = Send_GAIN_RECOVER()
                '
                'フラッシュROMに書込み処理
            Case TUNING_SEQ.PRM_SAVE                        'フラッシュ更新
                cmd = Send_PRM_SAVE()
        End Select
        '
        '
        Return cmd
        '
    End Function

    '   読込みコマンド
    Private Function Send_CMDSEL_READ() As String                'CMDSELリード
        ' Commands are fields separated by ';': name, hex address, hex word count, then hex data
        ' words for writes.
        Return "RR;400C;2"
    End Function

    '   書込みコマンド
    Private Function Send_CMDSEL_CLEAR() As String                'CMDSELアクセス途中コマンド無効設定
        '
        Return "RW;400C;1;1555"
        '
    End Function
    '
    Private Function Send_START_SVOFF() As String                'SVOFFコマンド送信
        '     
        Return "SVOFF"          'サーボオフコマンド
        '
    End Function
    '
    Private Function Send_CMODE_SERVO() As String                'CMODEサーボ設定
        '
        Return "RW;4040;2;0000;0000"
    End Function
    '
    Private Function Send_INP_READ() As String                   'INPリード
        ' Four words: INP as low and high in words 0 and 1, and the rotation direction in word 2.
        Return "RR;4000;4"
    End Function
    '
    Private Function Send_INP_PRESET() As String                 'INP値設定
        Dim w_INP As Integer
        ' CInt raises an exception for text that is not numeric. The value is sent as the low word
        ' with a zero high word, so only values that fit 16 bits arrive intact.
        w_INP = CInt(FrmGain.TxtProfile_INP.Text)       '指定INPにする（Profile）
        '
        Return ("RW;4000;2;" & Hex(w_INP) & ";0000")
        '
    End Function
    '
    Private Function Send_FUP_READ() As String                   'FUPリード
        Return "RR;4814;2"
    End Function
    '
    Private Function Send_FUP_PRESET() As String                 'FUP値設定
        '
        Return ("RW;4814;2;" & Hex(5000) & ";0000")         'Follow up値設定
        '
    End Function
    '
    Private Function Send_EGEAR_READ() As String                 'Egear　リード
        '
        Return "RR;4004;4"                                  '分母,分子
        '
    End Function
    '
    Private Function Send_GAIN_READ() As String                   'ゲインリード
        ' Eight words: kp, kv, kobs and JL, each as low word then high word.
        Return "RR;4042;8"
    End Function
    '
    Private Function Send_GAIN_WRITE() As String                 'ゲインライト
        ' Each gain is split as value And FFFF, then (value >> 16) And FFFF, with no leading
        ' zeros; e.g. kv 800 gives 320;0 and 70000 would give 1170;1.
        Return "RW;4042;8;" & Hex(ServoGain.kp And &HFFFF) & ";" & Hex((ServoGain.kp >> 16) And &HFFFF) & ";" & Hex(ServoGain.kv And &HFFFF) & ";" & Hex((ServoGain.kv >> 16) And &HFFFF) & ";" & _
                        Hex(ServoGain.kobs And &HFFFF) & ";" & Hex((ServoGain.kobs >> 16) And &HFFFF) & ";" & Hex(ServoGain.JL And &HFFFF) & ";" & Hex((ServoGain.JL >> 16) And &HFFFF)
    End Function

    '   固定Notchフィルタ
    Private Function Send_FREQ_READ() As String                   'Notch系変数読み込み
        Return "RR;405C;10"
    End Function
    '
    Private Function Send_FREQ_CLEAR() As String                   'Notch系周波数クリア
        Dim nm As Integer, ret As String
        '
        ret = "RW;405C;10"                          '初期値
        '
        For nm = 0 To 15
            ' Sixteen zero words clear all four notch entries, which is why FREQ_READ must run
            ' first to keep their values.
            ret = ret & ";0000"
        Next
        '
        Return ret
        '
    End Function

    '   トルク指令白色ノイズ設定
    Private Function Send_TQWV_SETTING() As String                  'トルク指令時　波形モニタ（WAVEMON）設定
        Dim txt As String
        '
        txt = MakeWavemonSettingsWrite(TUNING_WVSEL.TCMD, False)    'トルク指令入力条件
        Return txt
        '
    End Function
    '
    Private Function Send_TQSVON_SEND() As String                   'トルク指令時　サーボON発行
        Return "SVON"                       'サーボオン
        '
    End Function
    '
    Private Function Send_TQSVON_WAIT() As String                  'トルク指令時　SVON待ち合わせ
        '
        Return "MP"                                             'MP読込み
        '
    End Function

    ''' <summary>
    ''' Same settings as TQWV_SETTING except the run word is 1, which starts the capture.
    ''' </summary>
    Private Function Send_TQWV_RUN() As String                      'トルク指令時  モニタデータ記録開始
        Return MakeWavemonSettingsWrite(TUNING_WVSEL.TCMD, True)  '開始
    End Function

    'インパルス
    Private Function Send_IMPULSE_SEND() As String              'インパルス発行
        Dim txt As String
        txt = "IMPULSE;"
        '
        If ServoRotateDir Then
            ' The impulse level is UpDownImpLv times 10, negated when ServoRotateDir is nonzero;
            ' e.g. a level of 5 is sent as 32 hex before the final ;1.
            txt = txt & Hex(FrmResonance.UpDownImpLv.Value * -10D)
        Else
            txt = txt & Hex(FrmResonance.UpDownImpLv.Value * 10D)
        End If
        '
        txt = txt & ";" & Hex(1)
        Return txt
    End Function
    '
    Private Function Send_IMPULSE_WAIT() As String              'インパルス停止待ち合わせ
        ' Eleven words (B hex) from 00A8. Words 0 and 1 form the status passed to StatusBitsHalt,
        ' and word 10 reports the capture state.
        Return "RR;00A8;B"                  '状態読出し
    End Function
    '
    Private Function Send_TQSVOFF_SEND() As String              'SVOFF発行    
        Return "SVOFF"                      'サーボオフコマンド
        '
    End Function
    '
    Private Function Send_IMPULSE_RECV() As String              '応答取得
        ' The block number 0 to 7 is sent in hex. The second field selects the signal: 3 here, 2
        ' for the velocity command and 5 for the position deviation.
        Return "WMT;3;" & Hex(ReadWaveDataNum)
        '
    End Function
    '
    Private Function Send_NOTCH_WRITE() As String                   'N11 D 01　FREQライト
        Dim nm As Integer, ret As String
        ' src refers to the array itself; neither array is changed here.
        Dim src() As Integer = NotchFreq
        '
        If TuningSeq = TUNING_SEQ.NOTCH_RECOVER Then
            ' Only NOTCH_RECOVER sends the backup read at FREQ_READ.
            src = NotchFreqBackup
        End If
        '
        ret = "RW;405C;10"                          '初期値
        '
        For nm = 0 To 3                             '周波数は４つまで
            ' Each notch is written as frequency low word, high word, then two zero words,
            ' mirroring Recv_FREQ_READ; e.g. 1200 becomes ;4B0;0;0000;0000.
            ret = ret & _
            ";" & Hex(src(nm) And &HFFFF) & _
            ";" & Hex((src(nm) >> 16) And &HFFFF) & _
            ";0000;0000"
        Next
        '
        Return ret
        '
    End Function
    '   速度白色ノイズ設定
    Private Function Send_GNWV_SETTING() As String                  '速度出力時　波形モニタ（WAVEMON）設定
        Dim txt As String
        txt = MakeWavemonSettingsWrite(TUNING_WVSEL.CSPD, False) '速度指令入力条件
        Return txt
    End Function
    '   
    Private Function Send_GNSVON_SEND() As String                   '速度出力時　サーボON発行
        Return "SVON"                       'サーボオン
    End Function
    '   
    Private Function Send_GNSVON_WAIT() As String                  '速度出力時　SVON待ち合わせ
        '
        Return "MP"
        '
    End Function
    '   
    Private Function Send_GNWV_RUN() As String                      '速度出力時　波形モニタ（WAVEMON）スタート　速度指令、位置偏差　サンプリング
        ' Same as GNWV_SETTING except the run word is 1.
        Return MakeWavemonSettingsWrite(TUNING_WVSEL.CSPD, True)  '開始
    End Function
    '   
    '   ステップ応答
    Private Function Send_STEP_SEND() As String                 'ステップ実行
        Dim cmd As String, egear(2) As Integer, rpv As Integer
        '
        '       移動量 × 電子ギア(分子/分母) × 10000 でステップ量を求める
        '       電子ギア未設定(分母=0)の場合は 1/1 とする
        Dim bal As Double
        '
        If EgearBackup(0) = 0 Then
            ' A zero divisor falls back to 1/1, which avoids a division by zero and also ignores
            ' the stored multiplier.
            egear(0) = 1
            egear(1) = 1
        Else
            egear(0) = EgearBackup(0)
            egear(1) = EgearBackup(1)
        End If
        ' Step size is move × multiplier × 10000 / divisor; e.g. a move of 0.5 with a 1/1 gear
        ' gives 5000, sent as 1388 hex. CDbl raises an exception on text that is not numeric, and
        ' CInt rounds half to even.
        bal = (CDbl(FrmGain.TxtProfile_move.Text) * egear(1) * 10000D) / egear(0)
        rpv = CInt(bal)
        '
        If FrmGain.CmbStartDir.SelectedIndex = 0 Then                       '正転開始
            ' The first step (StepDir 0) goes in the selected start direction and the second goes
            ' the opposite way; e.g. start index 1 with StepDir 1 gives +|rpv|.
            If StepDir = 0 Then
                rpv = Math.Abs(rpv)
            Else
                rpv = -Math.Abs(rpv)
            End If
        Else                                                               '逆転開始
            If StepDir = 0 Then
                rpv = -Math.Abs(rpv)
            Else
                rpv = Math.Abs(rpv)
            End If
        End If
        '
        cmd = "STEPD;" & Hex(rpv) & ";" & Hex(FrmGain.TxtProfile_vel.Text) & ";64"
        '
        Return cmd
        '
    End Function
    '
    Private Function Send_STEP_WAIT() As String                 'ステップ応答待ち合わせ
        ' Same status read as IMPULSE_WAIT.
        Return "RR;00A8;B"                  '状態読出し
    End Function
    '
    Private Function Send_CSPD_RECV() As String                 '速度指令取得
        Return "WMT;2;" & Hex(ReadWaveDataNum)
    End Function
    '
    Private Function Send_PDEV_RECV() As String                 '位置偏差取得
        Return "WMT;5;" & Hex(ReadWaveDataNum)
    End Function
    '
    Private Function Send_ESTJ_READ() As String                      '速度ゲイン作成，再セットするかそのまま終わるか
        ' One word from 0040, which Recv_ESTJ_READ passes to MainGainSearch.
        Return "RR;0040;1"
    End Function
    '
    Private Function Send_GNSVOFF1_SEND() As String                  'SVOFF発行    
        Return "SVOFF"                       'サーボオフコマンド
    End Function
    '
    '   回復シーケンス
    Private Function Send_INP_RECOVER() As String                                  'INP復元コマンド
        ' INP goes back as the full 32-bit value split into two words, while INP_PRESET wrote only
        ' a low word.
        Return ("RW;4000;2;" & Hex(INPBackup And &HFFFF) & ";" & Hex((INPBackup >> 16) And &HFFFF))
    End Function
    '
    'SVON戻し
    'Commandに関してServo ON/OFFの再判定
    '
    Private Function Send_SVON_RECOVER() As String                                     'SVON/SVOFFコマンドの再度送信
        Dim bwk As String
        '
        If FormerSVONcmd Then                       'SVON
            ' Restores the servo state seen before the session started. Clearing the flag means a
            ' later session gets its value only from an MP reply received at NONE or TUNING_START.
            bwk = "SVON"
        Else
            bwk = "SVOFF"
        End If
        '
        FormerSVONcmd = False                       '処理完了
        '
        Return bwk
        '
    End Function
    '
    Private Function Send_FUP_RECOVER() As String                                  'Follow up回復　旧設定
        Return ("RW;4814;2;" & Hex(FollowUpBackup And &HFFFF) & ";" & Hex((FollowUpBackup >> 16) And &HFFFF))
    End Function
    Private Function Send_CMDSEL_RECOVER() As String                                'CMDSEL 回復
        Return ("RW;400C;2;" & Hex(CmdSelBackup And &HFFFF) & ";" & Hex((CmdSelBackup >> 16) And &HFFFF))
    End Function
    Private Function Send_GAIN_RECOVER() As String                                 'ゲインのもとの状態に戻す
        ' Same layout as Send_GAIN_WRITE, using the values read at GAIN_READ.
        Return "RW;4042;8;" & Hex(ServoGainBackup.kp And &HFFFF) & ";" & Hex((ServoGainBackup.kp >> 16) And &HFFFF) & ";" & Hex(ServoGainBackup.kv And &HFFFF) & ";" & Hex((ServoGainBackup.kv >> 16) And &HFFFF) & ";" & _
                        Hex(ServoGainBackup.kobs And &HFFFF) & ";" & Hex((ServoGainBackup.kobs >> 16) And &HFFFF) & ";" & Hex(ServoGainBackup.JL And &HFFFF) & ";" & Hex((ServoGainBackup.JL >> 16) And &HFFFF)
    End Function
    '
    Private Function Send_PRM_SAVE() As String                  'フラッシュ更新
        Return "FLSCT;0"
    End Function

    '
    '   ＷＡＶＥＭＯＮ表示条件
    Private Function MakeWavemonSettingsWrite(ByVal sel As TUNING_WVSEL, ByVal runfg As Boolean) As String
        ' Seven words written to 3021: run, trigger mode, non-trigger time, sampling interval,
        ' sample count, trigger level, edge. E.g. TCMD not running, with ServoRotateDir 0 and
        ' level 15, gives RW;3021;7;0;0;0;19;C;5;0.
        Dim ret As String, tgr As UInt16
        ret = ""
        '
        '
        ret = "RW;3021;7"                               'RW;3021;[書込サイズ=7]
        '
        If runfg Then                                   '動作状態
            ' The run word is the only difference between the setup and start commands built for
            ' the same signal.
            tgr = 1US                                   '強制起動
        Else
            tgr = 0US
        End If
        ret = ret & ";" & Hex(tgr)
        '
        '       トリガーモード
        If sel = TUNING_WVSEL.TCMD Then
            ret = ret & ";" & Hex(0)                    '0:即時のトリガー
        Else
            ' The speed capture uses trigger mode 2 with a level of 50 (32 hex), while the torque
            ' capture triggers at once.
            ret = ret & ";" & Hex(2)
        End If
        ret = ret & ";" & Hex(0)                        '非トリガー時間
        If sel = TUNING_WVSEL.TCMD Then
            '       サンプリング間隔
            ret = ret & ";" & Hex(25)                   'トルク指令時
        Else
            ' The speed capture samples at interval 128 (80 hex) for 50 (32 hex) counts, against
            ' 25 and 12 for torque.
            ret = ret & ";" & Hex(128)                  '速度指令時
        End If
        '       サンプリング回数
        If sel = TUNING_WVSEL.TCMD Then
            ret = ret & ";" & Hex(12)                   'トルク指令時
        Else
            ret = ret & ";" & Hex(50)                   '速度指令時
        End If
        '       トリガーレベル
        If sel = TUNING_WVSEL.TCMD Then
            '
            If ServoRotateDir Then
                ' With a nonzero ServoRotateDir the level is 10 − value, and Right(...,4) keeps
                ' the last four hex digits, so a negative result goes out as one 16-bit word; e.g.
                ' level 15 gives −5, sent as FFFB.
                ret = ret & ";" & Right(Hex(((-FrmResonance.UpDownImpLv.Value) + 10D)), 4)            'b0-7:LEVEL MON Vel Thrsh
            Else
                ' Here the level is value − 10; e.g. 15 gives 5.
                ret = ret & ";" & Hex(FrmResonance.UpDownImpLv.Value - 10D)                            'b0-7:LEVEL MON Vel Thrsh
            End If
            '
        Else
            ret = ret & ";" & Hex(50)
        End If
        ret = ret & ";" & Hex(0)                                       'b0-7:LEVEL Trig EDGE(0:rising 1: falling)
        '
        '
        MakeWavemonSettingsWrite = ret
        '
    End Function
    '
#End Region
    '
End Module
