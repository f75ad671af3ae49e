''' <summary>
''' Shows alarm state read from a device by polling in two alternating phases. ReadServoMain returns
''' the request string for the current phase, and RR_recv_Alarm passes the received RecvDt data to
''' the matching handler. Each handler fills its grid and switches AlarmRR to the other phase, so
''' every request must be followed by its reply before the next request. The active-alarm grid gains
''' rows as needed and blanks rows with no alarm, while the history grid keeps a fixed set of rows
''' created at load. Row clicks open detail text or a diagnostic view, buttons send fixed commands,
''' and closing only hides the form unless the MDI parent is closing.
''' </summary>
Public Class Alarm

    '----------------------------------------------------------------------
    '   定数定義
    '----------------------------------------------------------------------
    Friend Const SIZE_ALM As UShort = 16 '表示するアラームの数
    ''' <summary>
    ''' ReceiveHisAlm writes rows 0 to SIZE_HIST - 1 directly, so it relies on InitGridViewAlarmHist
    ''' having added exactly this many rows.
    ''' </summary>
    Friend Const SIZE_HIST As UShort = 31 '表示するヒストリーの数
    Friend Const NUM_READHIST As Byte = 1 '1回の問い合わせで取得するヒストリー数
    Friend Const NUM_READALM As Byte = 4 '1回の問い合わせで取得するアラーム数
    Private COLOR_ALM As Color = Color.Red                  'アラーム発生時の色
    Private COLOR_SELCTALM As Color = Color.DarkRed         'セル選択時のアラーム発生時の色
    Private COLOR_DEFAULTCELL As Color = SystemColors.Control  'デフォルトのセル色
    '----------------------------------------------------------------------
    '   変数定義
    '----------------------------------------------------------------------
    Private CountReadAlm As Byte
    Private ReadNumHist As UShort
    Friend ReadMNTHist As UShort
    ''' <summary>
    ''' Keeps Alarm_Load from clearing the grids and resetting the phase each time the hidden form
    ''' is shown again.
    ''' </summary>
    Friend FlgInit As Boolean
    Private Enum RR_Alarm As Short
        For_Nothing = 0
        For_NumALM = 1      '現在発生中のアラーム番号の要求
        For_HisAlm = 2      '履歴のあるアラーム番号の要求
    End Enum
    ''' <summary>
    ''' Holds the default For_Nothing until the first load, so ReadServoMain returns an empty string
    ''' and RR_recv_Alarm does nothing before then.
    ''' </summary>
    Private AlarmRR As RR_Alarm
    Private Sub Alarm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If FlgInit = False Then
            LoadSetting_Alarm()
            InitGridViewAlarm()
            InitGridViewAlarmHist()
            FlgInit = True
            AlarmRR = RR_Alarm.For_NumALM
        End If
    End Sub
    ''' <summary>
    ''' Returns the request for the current phase, or an empty string when AlarmRR is For_Nothing.
    ''' </summary>
    Friend Function ReadServoMain() As String
        Dim ret As String = ""
        Select Case AlarmRR
            Case RR_Alarm.For_NumALM
                ret = ReadNumAlarm()
            Case RR_Alarm.For_HisAlm
                ret = ReadHisAlm()
        End Select

        Return ret
    End Function
    '=========================================================================
    '
    '  機能:
    '   アラーム番号表示をレジスタから読み出し
    '=========================================================================
    Friend Function ReadNumAlarm() As String
        Return ("ALMP")
    End Function

    Friend Function ReadHisAlm() As String
        Return ("ALHP")
    End Function
    ''' <summary>
    ''' Must run on the reply to the last ReadServoMain request, because both branch on AlarmRR and
    ''' the handlers change it.
    ''' </summary>
    Friend Sub RR_recv_Alarm()
        Select Case AlarmRR
            Case RR_Alarm.For_NumALM
                ReceiveNumAlarm()
            Case RR_Alarm.For_HisAlm
                ReceiveHisAlm()
        End Select
    End Sub
    '=========================================================================
    '   発生中のアラーム一覧表示の更新
    '=========================================================================
    Friend Sub ReceiveNumAlarm()
        Dim NumAlmCode As String
        Dim ptrAlm As Integer
        With GridViewAlarm
            ' Each RecvDt slot maps to the grid row with the same index, and a value of zero means
            ' the slot has no alarm.
            For ptrAlm = 0 To SIZE_ALM - 1
                'アラームが発生している
                If RecvDt(ptrAlm) > 0 Then
                    ' The formatted code is the key suffix for the name lookup and is also stored
                    ' in Tag for the detail text lookup on click.
                    NumAlmCode = FormatHex(RecvDt(ptrAlm), &H4)
                    'カレントセルの行が行数を超えていたら行の追加
                    Do While ptrAlm > .Rows.Count - 1
                        .Rows.Add()
                    Loop
                    .Rows(ptrAlm).HeaderCell.Value = CStr(ptrAlm)
                    .Rows(ptrAlm).Cells(NumALM.Index).Value = NumAlmCode
                    .Rows(ptrAlm).Cells(NowALM.Index).Value = GetStrID("ALM" & CStr(CInt(LANG_SEL)) & NumAlmCode)
                    .Rows(ptrAlm).DefaultCellStyle.BackColor = COLOR_ALM
                    .Rows(ptrAlm).DefaultCellStyle.SelectionBackColor = COLOR_SELCTALM
                    .Rows(ptrAlm).DefaultCellStyle.SelectionForeColor = Color.White
                    .Rows(ptrAlm).Tag = NumAlmCode
                    '発生してない場合
                Else
                    'カレントセルの行が行数を超えていなかったら行の表示をクリア
                    If ptrAlm > .Rows.Count - 1 Then
                    Else
                        .Rows(ptrAlm).HeaderCell.Value = Nothing
                        .Rows(ptrAlm).Cells(NumALM.Index).Value = Nothing
                        .Rows(ptrAlm).Cells(NowALM.Index).Value = Nothing
                        ' Color.Empty drops the row override so the row falls back to the grid's
                        ' default style.
                        .Rows(ptrAlm).DefaultCellStyle.BackColor = Color.Empty
                        .Rows(ptrAlm).DefaultCellStyle.SelectionBackColor = Color.Empty
                        .Rows(ptrAlm).DefaultCellStyle.SelectionForeColor = Color.Empty
                        .Rows(ptrAlm).Tag = Nothing
                    End If
                End If
            Next
            .Refresh()
        End With
        ' The next poll asks for the history.
        AlarmRR = RR_Alarm.For_HisAlm
    End Sub
    Friend Sub ReceiveHisAlm()
        Dim ptrHis As Integer
        With GridViewAlarmHist
            For ptrHis = 0 To SIZE_HIST - 1
                ' History numbers shown to the user start at 1.
                .Rows(ptrHis).Cells(HistNum.Index).Value = ptrHis + 1
                ' Every slot is looked up, including slots whose value is zero.
                .Rows(ptrHis).Cells(NameAlarm.Index).Value = GetStrID("ALM" & CStr(CInt(LANG_SEL)) & FormatHex(RecvDt(ptrHis), &H4))
            Next
            .Refresh()
        End With
        ' The next poll returns to the active alarms, so the two phases alternate.
        AlarmRR = RR_Alarm.For_NumALM
    End Sub
    Private Sub Alarm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hiding instead of closing keeps the grids, FlgInit and the polling phase for the next
        ' time the form is shown.
        If e.CloseReason <> CloseReason.MdiFormClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
    '=========================================================================
    '
    ' 機能:
    '   アラーム一覧表示の初期化
    '
    '=========================================================================
    Private Sub InitGridViewAlarm()
        GridViewAlarm.Rows.Clear()
    End Sub
    '=========================================================================
    '
    ' 機能:
    '    アラーム発生履歴の初期化
    '
    '=========================================================================
    Private Sub InitGridViewAlarmHist()
        With GridViewAlarmHist
            .Rows.Clear()
            .Rows.Add(CInt(SIZE_HIST))
        End With
    End Sub
    Private Sub GridViewAlarm_CellMouseDown(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles GridViewAlarm.CellMouseDown
        If e.RowIndex >= 0 Then
            ' Only rows filled by ReceiveNumAlarm carry an alarm code in Tag, and that code
            ' selects the detail text.
            TextALM.Text = GetStrID("AlmDetail" & CStr(CInt(LANG_SEL)) & CStr(GridViewAlarm.Rows(e.RowIndex).Tag))
        End If
    End Sub
    Private Sub GridViewAlarmHist_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridViewAlarmHist.CellDoubleClick
        ' Row n is history entry n + 1, whose snapshot MonSin reads from slot ReadMNTHist + 1.
        If e.RowIndex >= 0 Then
            ' Set before StartDiagRead is called so the monitor form reads the entry for the
            ' clicked row.
            ReadMNTHist = CUShort(e.RowIndex)
            FrmMonsin.Show()
            FrmMonsin.Activate()
            FrmMonsin.StartDiagRead()
        End If
    End Sub
    '----------------------------------------------------------------------
    '   アラームコントロール　選択
    '----------------------------------------------------------------------
    Private Sub Alarm_Enter(sender As Object, e As System.EventArgs) Handles MyBase.Enter
        ' Records this form in the shared CommForm value each time it is entered.
        CommForm = ChildForm.FormAlam
    End Sub

    '----------------------------------------------------------------------
    '   アラームリセット
    '----------------------------------------------------------------------
    Private Sub BtnClearALM_Click(sender As System.Object, e As System.EventArgs) Handles BtnClearALM.Click
        ' Each button sends its own fixed command string through Send_Cmd and does not wait for a
        ' reply here.
        Send_Cmd("ARST")

    End Sub

    '----------------------------------------------------------------------
    '   履歴クリア
    '----------------------------------------------------------------------
    Private Sub BtnClearHist_Click_1(sender As System.Object, e As System.EventArgs) Handles BtnClearHist.Click
        Send_Cmd("HCL")
    End Sub

    '----------------------------------------------------------------------
    '   診断情報を記録
    '----------------------------------------------------------------------
    Private Sub BtnManualRec_Click(sender As System.Object, e As System.EventArgs) Handles BtnManualRec.Click
        Send_Cmd("REC;FFE0")
    End Sub

    '----------------------------------------------------------------------
    '   診断情報詳細表示
    '----------------------------------------------------------------------
    Private Sub BtnDiagChart_Click(sender As System.Object, e As System.EventArgs) Handles BtnDiagChart.Click
        FrmDiagChart.Show()
        FrmDiagChart.Activate()

        ' The chart grid is set up again on every click, after the form has been shown.
        FrmDiagChart.InitGridViewData()
    End Sub

    '----------------------------------------------------------------------
    '   アラームコード一覧
    '----------------------------------------------------------------------
    Private Sub BtnAlarmList_Click(sender As System.Object, e As System.EventArgs) Handles BtnAlarmList.Click
        FrmAlarmList.Show()
        FrmAlarmList.Activate()
    End Sub

End Class
