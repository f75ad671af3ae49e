''' <summary>
''' Drives a small state machine, held in HMonSeq, that configures a remote waveform monitor, waits
''' for its capture to finish and reads the samples back in blocks. HMon_MakeSendData builds the
''' next "RW" or "RR" request string for the current phase, and HMON_ReceiveEnd picks RW_mk or RR_mk
''' by phase. RR_recv_HMon routes read replies to status or wave parsing. The RUN phase writes the
''' settings with the run flag set and moves to trigger-wait, which polls status until sampling
''' completes. The data-read phase then fetches four samples per request until 256 are stored,
''' returns to NORMAL and refreshes the display.
''' </summary>
Module HMonComm

    'HMON状態
    Friend Enum HMON_STS As Short
        HMONSTS_NOMAL = 0
        HMONSTS_RUN
        HMONSTS_TRGFIN
        HMONSTS_SAMPFIN
    End Enum

    'HMON通信フェーズ
    Friend Enum HMON_RWSEQ As Short
        HMONSEQ_NORMAL = 0
        HMONSEQ_RUN
        HMONSEQ_TRGWAIT
        HMONSEQ_DATAREAD
    End Enum


    'データ長ユニット数(サンプル点の1ケ分)
    Friend Const SIZE_WAVEDATA_UNIT As UShort = 8
    '最大一括読込サンプル数
    Friend Const SIZE_WAVESAMP_READ As UShort = 4

    ''' <summary>
    ''' Index of the next sample to fetch; it sets the read address and advances by four per reply.
    ''' It is reset to zero when sampling completes and again after 256 samples.
    ''' </summary>
    Private NumReadSample As UShort
    Private Const STARTADR_HMON_RUN As UShort = &H3021
    Private Const STARTADR_HMON_SAMPT As UShort = &H3022
    Private Const STARTADR_HMON_HMONSTATUS As UShort = &HB2
    Private Const STARTADR_HMON_WAVEDATA As UShort = &H2400

    'HMONシーケンス
    Friend HMonSeq As HMON_RWSEQ

    '****************************************************************************************
    '   説明：  受信データ処理 
    '   引数：  
    '   戻値：  
    '****************************************************************************************
    Friend Sub RR_recv_HMon()
        Select Case HMonSeq
            Case HMON_RWSEQ.HMONSEQ_TRGWAIT
                '状態読み込み
                ReceiveStatus()

            Case HMON_RWSEQ.HMONSEQ_DATAREAD
                '波形データ読み込み
                ReceiveWave()
        End Select
    End Sub

    '****************************************************************************************
    '   説明：  受信データ処理 
    '   引数：  
    '   戻値：  
    '****************************************************************************************
    Friend Sub RW_recv_HMon()
        Select Case HMonSeq
            Case HMON_RWSEQ.HMONSEQ_NORMAL
                '認識する（エラー回避の為）
                Exit Select
        End Select
    End Sub

    '****************************************************************************************
    '   説明：  トリガ待ち状態チェック 
    '   引数：  
    '   戻値：  
    '****************************************************************************************
    Private Sub ReceiveStatus()
        ' Only the first received value is checked. A trigger-finished status only updates the
        ' label, so polling continues in trigger-wait until the sampling-finished status arrives.
        Select Case CType(RecvDt(0), HMON_STS)
            Case HMON_STS.HMONSTS_TRGFIN
                'ｽﾄｯﾌﾟ状態
                FrmHmonComm.LblJap.Text = FrmHmonComm.Str_Triggerd

            Case HMON_STS.HMONSTS_SAMPFIN
                '一括サンプリング完了状態
                NumReadSample = 0
                ' Switching phase here makes the next request a wave read starting from sample 0.
                HMonSeq = HMON_RWSEQ.HMONSEQ_DATAREAD
                FrmHmonComm.LblJap.Text = FrmHmonComm.Str_Triggerd
        End Select
    End Sub

    '****************************************************************************************
    '   説明：  HMONエリア波形データを読み込む処理 
    '   引数：  
    '   戻値：  
    '****************************************************************************************
    Private Sub ReceiveWave()
        Dim idx As Integer
        Dim no As Integer
        Dim ptn As Integer
        Dim ch As Integer

        Try
            With FrmHMon  '波形データ書き込みだけは特別扱い
                ' Each sample takes eight received values: offset 0 is a condition word, offsets 1
                ' to 6 go to channels 0 to 5 and offset 7 is skipped. For example, with
                ' NumReadSample 8 and idx 13, no is 5, so ptn is 8 + 1 = 9 and ch is 4.
                For idx = 0 To RcvDtSize - 2
                    no = idx Mod 8
                    ' idx - no is always a multiple of eight, so the division is exact before
                    ' CInt.
                    ptn = NumReadSample + CInt((idx - no) / 8)
                    If no = 0 Then
                        .CondDt(0, ptn) = RecvDt(idx)
                    ElseIf no < 7 Then
                        ch = no - 1
                        .WaveDt(0, ptn, ch) = ValINT16(Hex(RecvDt(idx)))
                    End If
                Next

                ' Advances by the fixed block size whatever number of values was actually parsed.
                NumReadSample += SIZE_WAVESAMP_READ
                With FrmHmonComm
                    ProgressNext(.ProgressBarHMon)
                End With
            End With

            ' 256 samples take 64 read replies of four samples each. Stopping here ends polling
            ' and hands the buffers to the display.
            If NumReadSample >= 256 Then
                NumReadSample = 0
                HMonSeq = HMON_RWSEQ.HMONSEQ_NORMAL
                With FrmHMon
                    .HorizReso(0) = .CmbScaleH.Text
                    .WaveTrgPos(0) = .TrgPosition
                    .DataCopy(1)
                    .DataCopy(0)
                End With
                FrmHMon.RefreshWaveMonitor()
                FrmHmonComm.Close()
            End If
        Catch ex As Exception
            ' Any parsing failure returns to NORMAL, which ends the read. NumReadSample is left as
            ' is until the next sampling-finished status resets it.
            HMonSeq = HMON_RWSEQ.HMONSEQ_NORMAL
            MsgBox("■■受信データに問題があります■■")
        End Try
    End Sub

    '****************************************************************************************
    '   説明：  HMONアクセス終了時の処理 
    '   引数：  
    '   戻値：  
    '****************************************************************************************
    Friend Sub HMON_ReceiveEnd()
        Select Case HMonSeq
            ' NORMAL and RUN end with a register write, while TRGWAIT and DATAREAD end with a
            ' register read.
            Case HMON_RWSEQ.HMONSEQ_NORMAL To HMON_RWSEQ.HMONSEQ_RUN
                RW_mk(PurposeCmd.For_HMon)

            Case HMON_RWSEQ.HMONSEQ_TRGWAIT To HMON_RWSEQ.HMONSEQ_DATAREAD
                RR_mk(PurposeCmd.For_HMon)

        End Select
    End Sub

    '****************************************************************************************
    '   説明：  送信するデータを作成
    '   引数：  
    '   戻値：  
    '****************************************************************************************
    Friend Function HMon_MakeSendData() As String
        Dim Buff As String = ""

        Select Case HMonSeq
            Case HMON_RWSEQ.HMONSEQ_NORMAL
                Buff = MakeWavemonSettingsWrite(False)

            Case HMON_RWSEQ.HMONSEQ_RUN
                ' The phase changes before the run command is built, so the following cycle
                ' already polls status.
                HMonSeq = HMON_RWSEQ.HMONSEQ_TRGWAIT 'まず待機に移ってから実行する
                Buff = MakeWavemonSettingsWrite(True)

            Case HMON_RWSEQ.HMONSEQ_TRGWAIT
                Buff = MakeWavemonStatusRead()

            Case HMON_RWSEQ.HMONSEQ_DATAREAD
                Buff = MakeWavedataRead()

        End Select

        Return Buff
    End Function

    '****************************************************************************************
    '   説明：  
    '   引数：  
    '   戻値：  
    '****************************************************************************************
    Private Function MakeWavemonSettingsWrite(ByVal runfg As Boolean) As String
        Dim Buff As String = ""
        Dim adr As String
        Dim size As String
        Dim data As UShort
        Dim Ud As Short

        'データ作成
        adr = FormatHex(STARTADR_HMON_RUN, 4)
        ' The length is 7, one for each value appended below: run flag, scale, slope, position,
        ' trigger source, trigger level and sample count.
        size = FormatHex(2 + 5, 4)
        Buff = "RW;" & adr & ";" & size

        '計測実行
        If runfg Then
            data = 1
        Else
            data = 0
        End If
        Buff = Buff & ";" & Hex(data)

        '感度
        data = FrmHMon.CmbScaleH.SelectedIndex
        Buff = Buff & ";" & Hex(data)

        '立ち上がり検出
        data = FrmHMon.TrgSlope
        Buff = Buff & ";" & Hex(data)

        '表示開始点
        data = FrmHMon.TrgPosition
        Buff = Buff & ";" & Hex(data)

        'トリガソース
        data = If(FrmHMon.CmbTrig.SelectedIndex < 0, UShort.MaxValue, CUShort(FrmHMon.CmbTrig.SelectedIndex))
        Select Case data
            Case 0
                data = 10
            Case 1
                data = 11
            Case 2
                data = 12
            Case 3
                data = 13
            Case 4
                data = 14
            Case 5
                data = 50
            Case 6
                data = 51
            Case 7
                data = 52
            Case 8
                data = 100
            Case 9
                data = 101
            Case 10
                data = 102
            Case 11
                data = 103
            Case 12
                data = 104
            Case 13
                data = 150
            Case 14
                data = 151
            Case 15
                data = 152
            Case 16
                data = 200
            Case 17
                data = 201
            Case 18
                data = 202
            Case 19
                data = 255
            Case 20
                data = 15
            Case Else
                data = 0
        End Select
        ' For example, combo index 6 maps to 51 and is sent as "33".
        Buff = Buff & ";" & Hex(data)

        'トリガレベル58d0=2.5V,2095d0=0.9375V
        Ud = FrmHMon.UpDownTrgLv.Value
        ' A negative level is sent in Hex as its 16-bit two's complement, for example -1 as
        ' "FFFF".
        Buff = Buff & ";" & Hex(Ud)

        'サンプル点数
        Buff = Buff & ";" & Right("0000" & FrmHMon.TxtAdd.Text, 4)

        MakeWavemonSettingsWrite = Buff
    End Function

    '****************************************************************************************
    '   説明：  状態読込
    '   引数：  
    '   戻値：  
    '****************************************************************************************
    Friend Function MakeWavemonStatusRead() As String
        Dim Buff As String = ""
        Dim adr As String
        Dim size As String

        'データ作成
        adr = FormatHex(STARTADR_HMON_HMONSTATUS, 4)
        ' A single value is read, which ReceiveStatus then checks.
        size = FormatHex(1, 4)
        Buff = "RR;" & adr & ";" & size

        MakeWavemonStatusRead = Buff
    End Function

    '****************************************************************************************
    '   説明：  波形データ読込
    '   引数：  
    '   戻値：  
    '****************************************************************************************
    Friend Function MakeWavedataRead() As String
        Dim Buff As String = ""
        Dim Adrs As UInteger
        Dim adr As String
        Dim size As String

        'データ作成
        Adrs = CInt(STARTADR_HMON_WAVEDATA) + (CInt(NumReadSample) * SIZE_WAVEDATA_UNIT)
        adr = FormatHex(Adrs, 4)
        ' 32 values cover four samples of eight values each, the layout that ReceiveWave parses.
        size = FormatHex(4 * 2 * 4, 4)
        Buff = "RR;" & adr & ";" & size

        MakeWavedataRead = Buff
    End Function
End Module
