' Runs an automatic servo gain search and plots its step-response waveforms. BtnStart_Click
' validates the profile fields and shows a confirmation dialog, then TuningStartEnd sets the
' shared TuningFunc/TuningSeq state and locks the settings and other child forms. For each sweep
' direction, code elsewhere fills WaveData and then calls MainGainSearch with seq 0 for the first
' direction and seq 1 for the second. Each call analyses the samples for overshoot, reverse
' overshoot and oscillation into InspectData. Only the seq 1 call adjusts ServoGain and averages
' the inertia estimate. Every call redraws the waveform bitmap, and closing the form only hides
' it.
Imports System.Drawing.Drawing2D

Public Class GainSearch
	'   共通定数
	Private Const OSCILATE_AMP_THRE As Integer = 10		'   振動検出振幅閾値[enc]
	''' <summary>
	''' DetectOscillation counts alternating crossings beyond the INP band, so the pattern -,+,-,+,-
	''' reaches 5 and sets the oscillation flag.
	''' </summary>
	Private Const OSCILATE_REPEAT_THRE As Integer = 5	'   振動検出繰返し閾値[回]

	''' <summary>
	''' BtnStart_Click compares the button text with this string to tell idle from running, so it
	''' must be loaded at form load before any click.
	''' </summary>
	Private BTNTXT_WAIT As String						'   ボタン文字列(待機中)
	Private BTNTXT_RUN As String						'   ボタン文字列(動作中)

#Region "構造体"
	'----------------------------------------------------------------------------------------
	'   構造体定義
	'----------------------------------------------------------------------------------------
	Friend Structure WAVE_DATA							'   波形データ / WaveData
		Dim cspd As Integer								'   速度指令
		Dim pdev As Integer								'   位置偏差
	End Structure

	Private Structure INSPECT_RET						'   波形分析結果 / InspectData
		Dim estJ As Integer								'   推定負荷慣性モーメント
		Dim ovsh_pls As Integer							'   オーバーシュート量
		Dim ovsh_tm As Integer							'   オーバーシュート連続数
		Dim rvs_pls As Integer							'   逆転オーバーシュート量
		Dim rvs_tm As Integer							'   逆転オーバーシュート連続数
		Dim oscillation As Boolean						'   振動検出
	End Structure
#End Region

#Region "フォーム初期化・クロージング制御"
	'----------------------------------------------------------------------------------------
	'   フォーム起動・終了制御
	'----------------------------------------------------------------------------------------
	Friend WaveData(256) As WAVE_DATA					'   波形信号 / WaveData
	''' <summary>
	''' Index 0 holds the CCW analysis and index 1 the CW analysis, chosen by dirIdx in
	''' MainGainSearch.
	''' </summary>
	Private InspectData(2) As INSPECT_RET				'   分析結果 / InspectData
	''' <summary>
	''' Number of completed round trips, used as the weight of the previous JL when the inertia is
	''' averaged; TuningStartEnd resets it to 0.
	''' </summary>
	Private StepRepeat As Integer						'   片方向繰返し数

	''' <summary>
	''' Button texts are read only after the string table is initialised. MainDrawGraph then draws
	''' the axes with the default all-zero WaveData.
	''' </summary>
	Private Sub GainSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		LoadSetting_GainSearch()											'   初期設定読込
		InitStr_GainSearch()												'   文字列初期化
		BTNTXT_WAIT = GetStr("GainStr", 3 + Lang_Offset)					'   ボタン文字列(待機中)
		BTNTXT_RUN = GetStr("GainStr", 4 + Lang_Offset)						'   ボタン文字列(動作中)
		Call MainDrawGraph()												'   画面初期化
		BtnGain.Select()													'   初期フォーカスボタン(ゲイン自動検出)
	End Sub

	Private Sub GainSearch_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
		CommForm = ChildForm.FormTuning										'   アクティブ子フォーム情報更新
	End Sub

	''' <summary>
	''' Swaps to the resonance form at the same screen position and hides this one instead of
	''' closing it.
	''' </summary>
	Private Sub BtnResonance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResonance.Click
		FrmResonance.Location = Me.Location									'   フォーム表示位置(位置・大きさ)
		FrmResonance.Show()													'   フォーム表示
		FrmResonance.Activate()												'   フォームアクティブ化
		BtnGain.Select()													'   初期フォーカスボタン(ゲイン自動検出)
		Me.Hide()															'   当該フォームを非表示
	End Sub

	Private Sub GainSearch_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Closing is always cancelled, so the form object and its WaveData survive. It is hidden
		' only when the MDI parent is not closing and no tuning sequence is active.
		e.Cancel = True														'   クロージングイベントキャンセル

		'	非表示動作のみ受付/ ignore other operation
		If e.CloseReason <> CloseReason.MdiFormClosing And TuningSeq = TUNING_SEQ.NONE Then
			Me.Hide()														'   フォーム非表示
		End If
	End Sub
#End Region

#Region "自動ゲイン調整動作制御"
	'----------------------------------------------------------------------------------------
	'   自動ゲイン調整動作制御
	'----------------------------------------------------------------------------------------
	Private Sub BtnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStart.Click
		'--- 通信機能が不調の時は抜ける ---
		If StsSerial.FlgINF <> 1 Then												'   シリアルI/O状態 1:正常 / not enable
			Exit Sub
		End If

		'--- 実行状態の時は、中断要求出力して抜ける ---
		If BtnStart.Text <> BTNTXT_WAIT Then										'   待機中
			TuningHalt = True														'   中断要求
			Exit Sub
		End If

		'--- 条件チェック ---
		If CheckSetting() = False Then Exit Sub										'   条件チェック

		' Reached only after valid settings and a confirmed dialog.
		Call TuningStartEnd(True)													'   自動ゲイン調整開始
	End Sub

	Private Function CheckSetting() As Boolean
		' Gives flags 0 to PRM_CHK_NUM; each Try block sets one flag, and non-numeric text makes
		' CInt throw, which also counts as an error.
		Const PRM_CHK_NUM As Integer = 4 - 1										'   チェック項目数
		Dim errflg(PRM_CHK_NUM) As Boolean											'   不正検出フラグ
		Dim tmp As Integer															'   設定値格納

		'--- 設定パラメータエラーチェック ---
		Try
			tmp = CInt(TxtProfile_vel.Text)											'   設定値:速度パラメータ
			' Velocity must be 1 to 6000, so "6000" passes while "0", "6001" or "abc" fail.
			If tmp < 1 Or tmp > 6000 Then
				errflg(0) = True
			Else
				errflg(0) = False
			End If
		Catch ex As Exception
			errflg(0) = True
		End Try

		Try
			tmp = CInt(TxtProfile_move.Text)										'   設定値:移動量パラメータ
			If tmp < 0 Or tmp > 100 Then
				errflg(1) = True
			Else
				errflg(1) = False
			End If
		Catch ex As Exception
			errflg(1) = True
		End Try

		Try
			' INP width 0 is accepted, which makes any non-zero deviation count in the detectors.
			tmp = CInt(TxtProfile_INP.Text)											'   設定値:INP幅
			If tmp < 0 Or tmp > 999999 Then
				errflg(2) = True
			Else
				errflg(2) = False
			End If
		Catch ex As Exception
			errflg(2) = True
		End Try

		'--- エラー検出時の処理 ---
		If errflg(0) = True Or errflg(1) = True Or errflg(2) = True Then
			MessageBox.Show(GetStr("GainStr", 20 + Lang_Offset), GetStr("GainStr", 21 + Lang_Offset), MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return (False)
		End If

		'--- 動作確認 ---
		Dim MsgFrm As New TuningStart												'   確認ダイアログ作成
		MsgFrm.ShowDialog()															'   確認ダイアログ表示
		MsgFrm.Dispose()
		If TuningMode <> TUNE_MODE.NONE Then										'   実行選択時
			Return (True)															'   動作許可
		End If
		Return (False)																'   動作不許可
	End Function
#End Region

#Region "検出動作制御・成分解析"
	'----------------------------------------------------------------------------------------
	'   ゲイン検出動作制御
	'----------------------------------------------------------------------------------------
	Friend Sub DisplayServoGain()													'   ゲイン値表示
		LblGain_Kp.Text = CStr(ServoGain.kp)										'	位置比例ゲイン
		LblGain_Kv.Text = CStr(ServoGain.kv)										'	速度比例ゲイン
		LblGain_kobs.Text = CStr(ServoGain.kobs)									'	外乱ゲイン
		LblGain_JL.Text = CStr(ServoGain.JL)										'	負荷慣量
	End Sub

	''' <summary>
	''' Called once per sweep direction; JL is the inertia estimate for that sweep. Returns True
	''' when tuning should stop, either because no fault is found after a round trip or because kp
	''' has fallen below 30.
	''' </summary>
	Friend Function MainGainSearch(seq As Integer, JL As Integer) As Boolean		'   調整処理　戻り値は調整終了可否判定
		MainGainSearch = False															'   調整未完了

		'--- 設定値読込 ---
		Dim Inp_pls As Integer = CInt(TxtProfile_INP.Text)								'   設定値：INP幅
		Dim dirIdx As Integer															'   解析方向 0:CCW / 1:CW

		' If the start direction index is 0, seq 0 analyses CCW and seq 1 analyses CW; otherwise
		' the order is swapped. Either way, both InspectData slots are filled each round trip.
		If CmbStartDir.SelectedIndex = 0 Then
			If seq = 0 Then
				dirIdx = 0																'   CCW方向解析
			Else
				dirIdx = 1																'   CW方向解析
			End If
		Else
			If seq = 0 Then
				dirIdx = 1
			Else
				dirIdx = 0
			End If
		End If

		InspectData(dirIdx).estJ = JL													'   推定負荷慣性モーメント記録
		Call DetectOvershoot(dirIdx)													'   オーバーシュート検出
		Call DetectReverse(dirIdx)														'   反転検出
		Call DetectOscillation(dirIdx)													'   振動検出

		'--- 比例ゲイン決定 ---
		If seq = 1 Then																	'   片道終了時
			' Weighted mean in which the old JL counts StepRepeat times, plus the two new
			' estimates. For example, JL 100, StepRepeat 2 and estimates 110 and 130 give
			' (200+240)/4 = 110. On the first round trip it is just the mean of the two estimates.
			Dim tmpInertia As Integer = CInt((ServoGain.JL * StepRepeat + InspectData(0).estJ + InspectData(1).estJ) / (StepRepeat + 2))
			StepRepeat += 1																'   回数インクリメント
			' Only the first matching case applies, in priority order: oscillation, then reverse
			' overshoot beyond INP (kobs lowered by 20, kv kept), then overshoot beyond INP.
			If InspectData(0).oscillation = True Or InspectData(1).oscillation = True Then    ' 振動発生時
				' Oscillation backs off: kp drops by 10 and kv by 50, capped at 700. For example,
				' kv 800 becomes 750 and is then capped to 700, with kobs set to 350.
				ServoGain.kp -= OSCILATE_AMP_THRE										'   前段階パラメータ更新
				ServoGain.kv -= 50 
				If ServoGain.kv > 700 Then ServoGain.kv = 700
				ServoGain.kobs = CInt(ServoGain.kv / 2)
				ServoGain.JL = tmpInertia
			ElseIf InspectData(0).rvs_pls > Inp_pls Or InspectData(1).rvs_pls > Inp_pls Then '	逆転発生時
				'---  負荷慣量再算定、次段階処理へ ---
				ServoGain.kobs -= 20													'   前段階パラメータ更新
				'ServoGain.kv unchanged                                              	'   変更なし
				ServoGain.JL = tmpInertia												'   負荷慣量再設定
			ElseIf InspectData(0).ovsh_pls > Inp_pls Or InspectData(1).ovsh_pls > Inp_pls Then
				'	オーバーシュート発生時
				If ServoGain.kv >= 1000 Then 
					' With kv already at or above 1000, overshoot backs off kp and resets kv to
					' 700 and kobs to 350. Below 1000, kv rises by 50 and kobs by 25.
					ServoGain.kp -= OSCILATE_AMP_THRE									'   前段階パラメータ更新
					ServoGain.kv = 700
					ServoGain.kobs = CInt(ServoGain.kv / 2)
				Else 
					'---  再算定・次段階へ ---
					ServoGain.kv += 50												'   前段階パラメータ更新
					ServoGain.kobs += 25											'   前段階パラメータ更新
				End If
				' Every non-finishing case, including the reverse case above, adopts the averaged
				' inertia.
				ServoGain.JL = tmpInertia                                           	'   負荷慣量再設定
			Else																	' 逆転・オーバーシュート・振動の全てが発生してない時
				'---  調整完了、最終設定値を記録して終了 ---
				MainGainSearch = True												'   調整完了
			End If
		End If
		' Runs on both seq values, so the gains and waveform refresh after every sweep.
		Call DisplayServoGain()															'   ゲイン表示

		'   波形表示更新
		MainDrawGraph()

		'   位置比例ゲイン下限到達時は終了
		If ServoGain.kp < 30 Then
			' Checked on every call, so tuning can end during a seq 0 call as well.
			MainGainSearch = True														'   調整終了
		End If

		Return (MainGainSearch)
	End Function

	'   オーバーシュート検出(負と正の最大値がオーバーシュート量) / search over shoot=plus max or nega max
	Private Sub DetectOvershoot(ByVal dir As Integer)								'   オーバーシュート検出 / dir=0:CCW direct /dir=1 CW direct
		'---------------------------------------------------
		'   設定値読込
		'---------------------------------------------------
		Dim Inp_pls As Integer = CInt(TxtProfile_INP.Text)							'   設定値：INP幅

		' Starts at 0, so if no sample lies on the overshoot side, the amount recorded is 0.
		Dim maxOvsh As Integer = 0													'   最大オーバーシュート量

		InspectData(dir).ovsh_tm = 0												'   オーバーシュート発生時間初期化

		' Only the second half of the samples is searched. CCW (dir 0) treats negative deviation
		' as overshoot, and CW treats positive deviation as overshoot.
		For i = 128 To 255
			If dir = 0 Then
				If WaveData(i).pdev < maxOvsh Then maxOvsh = WaveData(i).pdev		'   最大オーバーシュート量更新(- 方向) 
				' Counts samples beyond INP, whether or not they are consecutive.
				If WaveData(i).pdev < (-Inp_pls) Then InspectData(dir).ovsh_tm += 1	'   オーバーシュート継続時間更新
			Else
				If WaveData(i).pdev > maxOvsh Then maxOvsh = WaveData(i).pdev		'   最大オーバーシュート量更新(+ 方向)
				If WaveData(i).pdev > Inp_pls Then InspectData(dir).ovsh_tm += 1	'   オーバーシュート継続時間更新
			End If
		Next i

		' Stored as a magnitude so MainGainSearch can compare it with Inp_pls for either
		' direction.
		InspectData(dir).ovsh_pls = Math.Abs(maxOvsh)								'   オーバーシュート量記録

	End Sub
	'   逆転検出関数 / search reverse = plus max
	Private Sub DetectReverse(ByVal dir As Integer)									'   逆転オーバーシュート検出 / dir=0:CCW direct /dir=1 CW direct
		'---------------------------------------------------
		'   設定値読込
		'---------------------------------------------------
		Dim Inp_pls As Integer = CInt(TxtProfile_INP.Text)							'   設定値：INP幅

		' Mirror of DetectOvershoot: for each direction, it looks at deviation of the opposite
		' sign.
		Dim maxRvs As Integer = 0													'   最大rversal量

		InspectData(dir).rvs_tm = 0													'   rversal発生時間初期化

		For i = 128 To 255
			If dir = 0 Then
				If WaveData(i).pdev > maxRvs Then maxRvs = WaveData(i).pdev			'   最大rversal量更新(+ 方向) 
				If WaveData(i).pdev > Inp_pls Then InspectData(dir).rvs_tm += 1		'   rversal継続時間更新
			Else
				If WaveData(i).pdev < maxRvs Then maxRvs = WaveData(i).pdev			'   最大rversal量更新(- 方向)
				If WaveData(i).pdev < (-Inp_pls) Then InspectData(dir).rvs_tm += 1	'   rversal継続時間更新
			End If
		Next i

		InspectData(dir).rvs_pls = Math.Abs(maxRvs)									'   rversal量記録
	End Sub

	'   振動検出関数
	Private Sub DetectOscillation(ByVal dir As Integer)								'   振動検出 / dir=0:CCW direct /dir=1 CW direct
		'---------------------------------------------------
		'   設定値読込
		'---------------------------------------------------
		Dim Inp_pls As Integer = CInt(TxtProfile_INP.Text)							'   設定値：INP幅

		' Two-state tracker: state 0 waits for deviation below -INP and state 1 waits for
		' deviation above +INP, with each switch counted. Unlike the other detectors, it scans the
		' whole record.
		Dim oscilationSts As Integer = 0											'   振動処理時状態格納
		Dim oscilationCnt As Integer = 0											'   振動回数

		InspectData(dir).oscillation = False										'   振動発生フラグ初期化

		For i = 0 To 255
			If oscilationSts = 0 And WaveData(i).pdev < (-Inp_pls) Then				'   位置偏差が- 方向にINP幅超
				oscilationSts = 1													'   処理状態更新(- )
				oscilationCnt += 1													'   処理回数インクリメント
			ElseIf oscilationSts = 1 And WaveData(i).pdev > Inp_pls Then			'   位置偏差が+ 方向にINP幅超
				oscilationSts = 0													'   処理状態更新(+)
				oscilationCnt += 1													'   処理回数インクリメント
			End If
			' The scan stops early once the count reaches the threshold; below it, the flag stays
			' False.
			If oscilationCnt >= OSCILATE_REPEAT_THRE Then							'   処理回数が閾値回超
				InspectData(dir).oscillation = True									'   振動発生フラグの更新
				Exit For															'   分析処理停止
			End If
		Next i
	End Sub
#End Region

#Region "自動ゲイン調整動作ステータス制御"
	'----------------------------------------------------------------------------------------
	'   自動ゲイン調整動作ステータス制御
	'----------------------------------------------------------------------------------------
	Friend Sub TuningStartEnd(ByVal fg As Boolean)									'   自動ゲイン調整開始/終了設定
		' Both branches end by clearing TuningHalt and StepRepeat, so a new run starts with no
		' stale halt request and a fresh inertia average.
		If fg = True Then
			Call EnableControl(False)												'   操作ボタン非活性
			TuningFunc = TUNING_FUNC.ALL											'   自動ゲイン調整機能指定
			' A TuningSeq other than NONE also makes FormClosing refuse to hide the form.
			TuningSeq = TUNING_SEQ.TUNING_START										'   自動ゲイン調整動作シーケンス初期化
			BtnStart.Text = BTNTXT_RUN												'   ボタン文字列(動作中)
			Call EnableForm(False)													'	他の子フォームはアクセス禁止
		Else
			Call EnableControl(True)												'   操作ボタン活性
			TuningFunc = TUNING_FUNC.NONE											'   自動ゲイン調整機能クリア
			TuningSeq = TUNING_SEQ.NONE												'   動作シーケンスクリア
			BtnStart.Text = BTNTXT_WAIT												'   ボタン文字列(待機中)
			Call EnableForm(True)													'	他の子フォームアクセス制限解除
		End If
		TuningHalt = False															'   中断要求クリア
		StepRepeat = 0																'   繰返し数初期化
	End Sub

	''' <summary>
	''' Locks the fields that MainGainSearch and the detectors reread during tuning.
	''' </summary>
	Private Sub EnableControl(ByVal fg As Boolean)									'   操作ボタン活性制御
		CmbStartDir.Enabled = fg
		TxtProfile_vel.Enabled = fg
		TxtProfile_move.Enabled = fg
		TxtProfile_INP.Enabled = fg
	End Sub

	''' <summary>
	''' Keeps the listed child forms from being used while tuning runs.
	''' </summary>
	Private Sub EnableForm(ByVal fg As Boolean)										'   子フォームアクセス抑制
		'	他の子フォームはアクセス禁止/ disable access to other child
		FrmAlarm.Enabled = fg
		FrmCommand.Enabled = fg
		FrmHMon.Enabled = fg
		FrmUprm.Enabled = fg
		FrmPtbl.Enabled = fg
		FrmMon2.Enabled = fg
		FrmTrqRsch.Enabled = fg
		FrmMonsin.Enabled = fg
		FrmSprm.Enabled = fg
		FrmHosei.Enabled = fg
		FrmMprm.Enabled = fg
		FrmInspect.Enabled = fg
		FrmDevice.Enabled = fg

		'   テーブルエディタ用
		FrmListTree.Enabled = fg
	End Sub
#End Region

#Region "描画処理"
	'----------------------------------------------------------------------------------------
	'   描画処理共通制御
	'----------------------------------------------------------------------------------------
	' メイン描画更新/ display update of main function
	Private Sub MainDrawGraph()
		' A new bitmap is drawn on each refresh and then assigned to WaveDisp.
		Dim canvas As New Bitmap(WaveDisp.Width, WaveDisp.Height)
		Dim g As Graphics = Graphics.FromImage(canvas)

		Dim oldImage As Image = WaveDisp.Image
		' The old image is detached before it is disposed, so the picture box never references a
		' disposed image.
		WaveDisp.Image = Nothing
		If oldImage IsNot Nothing Then oldImage.Dispose()

		Call MainDrawAxis(canvas, g)														'   グラフ軸描画
		Call MainDrawWave(canvas, g, 0)														'   信号描画 L
		Call MainDrawWave(canvas, g, 1)														'   信号描画 R
		Call MainDrawCursor(canvas, g)														'   カーソル描画

		WaveDisp.Image = canvas

		g.Dispose()
	End Sub

	' メイン軸線描画/ drawing axis
	Private Sub MainDrawAxis(ByRef canvas As Bitmap, ByRef g As Graphics)
		Dim penMainAxis As New Pen(ColorTranslator.FromWin32(&H4000), 3)										'   主線ペン生成
		Dim penSubAxis As New Pen(ColorTranslator.FromWin32(&H4000), 1)											'   副線ペン生成
		Dim i As Integer, x1 As Integer, x2 As Integer, y1 As Integer, y2 As Integer

		' Ten horizontal bands. The thick line at i = 5 is the vertical centre, which matches the
		' 0.5 offset that MainDrawWave uses for zero.
		For i = 1 To 9																'   水平線(500[min-1]毎)
			y1 = CInt(i * canvas.Height / 10)
			x1 = 0
			x2 = canvas.Width
			If i = 5 Then
				g.DrawLine(penMainAxis, x1, y1, x2, y1)
			Else
				g.DrawLine(penSubAxis, x1, y1, x2, y1)
			End If
		Next

		' Index steps 3, 28, ..., 253 give 11 lines; the thick one sits at sample 128, where the
		' detectors' analysis window starts.
		For i = 3 To 253 Step 25														'   垂直線(25[ms]毎)
			x1 = GetPictX(i)
			y1 = 0
			y2 = canvas.Height
			If i = 128 Then
				g.DrawLine(penMainAxis, x1, y1, x1, y2)
			Else
				g.DrawLine(penSubAxis, x1, y1, x1, y2)
			End If
		Next

		' Label colours follow the DrawString ch codes: red (5) for speed and yellow (3) for
		' deviation, matching the trace pens.
		DrawString(g, canvas.Width - 60, canvas.Height - 19, "25ms/div", 0)
		DrawString(g, 0, 0, GetStr("GainStr", 22 + Lang_Offset) + vbCrLf + "500min-1/div", 5)										' 左上
		DrawString(g, canvas.Width - 75, 0, GetStr("GainStr", 23 + Lang_Offset) + vbCrLf + "25pulse/div", 3)							' 右上

		'--- オブジェクト破棄 ---
		penMainAxis.Dispose()
		penSubAxis.Dispose()
	End Sub

	' メイン信号描画/ drawing wave pattern
	Private Sub MainDrawWave(ByRef canvas As Bitmap, ByRef g As Graphics, ByVal ch As Integer)
		Dim penWr As New Pen(Color.Red, 1)											'   赤色系信号用ペン生成
		Dim penWb As New Pen(Color.Yellow, 1)										'   黄色系信号用ペン生成
		Dim maxScale As Integer														'   最大座標値
		Dim d As Double																'   表示座標
		Dim x1 As Integer, x2 As Integer, y1 As Integer, y2 As Integer				'   描画座標

		' The full picture height spans maxScale, so each of the 10 bands is 500 for speed or 25
		' for deviation, as the axis labels state. For example, with height 200 and speed 1000, y
		' = 200*(0.5-0.2) = 60.
		If ch = 0 Then maxScale = 5000 Else maxScale = 250							'   チャンネル毎(1)表示座標系設定

		If ch = 0 Then
			' y2 and x1 are seeded from sample 0, so the first segment has zero length and each
			' later segment joins consecutive samples.
			d = WaveData(0).cspd
		Else
			d = WaveData(0).pdev
		End If

		y2 = CInt(canvas.Height * (0.5 - d / maxScale))								'   波形の縦座標
		x1 = GetPictX(0)															'   データ間の横座標

		For i = 0 To 255
			'--- (3)描画処理 ---
			If ch = 0 Then
				d = WaveData(i).cspd
			Else
				d = WaveData(i).pdev
			End If

			y1 = y2																	'   前データの縦座標
			y2 = CInt(canvas.Height * (0.5 - d / maxScale))							'   波形の縦座標
			x2 = x1																	'   前データの横座標
			x1 = GetPictX(i)														'   波形の横座標

			'--- (4)描画(1) ---
			If ch = 0 Then
				g.DrawLine(penWr, x2, y1, x1, y2)
			Else
				' Deviation is drawn 1 pixel lower than its computed position.
				g.DrawLine(penWb, x2, y1 + 1, x1, y2 + 1)							'   グラフ幅が狭いので、グラフをy方向に1つシフト
			End If
		Next

		'--- オブジェクト破棄 ---
		penWr.Dispose()
		penWb.Dispose()
	End Sub


	' メインカーソル描画/ drawing cursor
	Private Sub MainDrawCursor(ByRef canvas As Bitmap, ByRef g As Graphics)
	End Sub

	' 文字描画/ drowing string
	Private Sub DrawString(ByRef g As Graphics, ByVal X As Integer, ByVal Y As Integer, ByVal str As String, ByVal ch As Integer)
		' The font and brush are created on each call and disposed after drawing; the text is
		' clipped to a 100 by 30 rectangle.
		Dim fontSt As New Font("MS P Gothic", 9)									'   フォント設定
		Dim fontColor As Brush														'   文字色格納

		Select Case ch
			Case 1
				fontColor = New SolidBrush(Color.Cyan)
			Case 2
				fontColor = New SolidBrush(Color.Magenta)
			Case 3
				fontColor = New SolidBrush(Color.Yellow)
			Case 4
				fontColor = New SolidBrush(Color.Lime)
			Case 5
				fontColor = New SolidBrush(Color.Red)
			Case Else
				fontColor = New SolidBrush(Color.White)
		End Select

		Dim stRect As New RectangleF(X, Y, 100, 30)									'   文字表示位置設定

		'--- テキスト描画 ---
		g.DrawString(str, fontSt, fontColor, stRect)
		fontSt.Dispose()
		fontColor.Dispose()
	End Sub

	''' <summary>
	''' Draws a dotted vertical line at sample index Hz, coloured by ch; Hz of 0 or less draws
	''' nothing.
	''' </summary>
	Private Sub DrawCursor(ByRef canvas As Bitmap, ByRef g As Graphics, ByVal Hz As Integer, ByVal ch As Integer)
		Dim tmp As Pen
		If Hz > 0 Then
			Select Case ch
				Case 1
					tmp = New Pen(Color.Cyan)
				Case 2
					tmp = New Pen(Color.Magenta)
				Case 3
					tmp = New Pen(Color.Yellow)
				Case 4
					tmp = New Pen(Color.Lime)
				Case Else
					tmp = New Pen(Color.Gray)
			End Select
			tmp.DashStyle = DashStyle.Dot
			g.DrawLine(tmp, GetPictX(Hz), 0, GetPictX(Hz), canvas.Height)
			tmp.Dispose()
		End If
	End Sub

	Private Function GetPictX(ByVal idx As Integer) As Integer
		' Maps sample index 0 to 255 linearly across the client width; for example, width 512 puts
		' index 128 at x = 256.
		Return (CInt(idx * WaveDisp.ClientRectangle.Width / 256))
	End Function

	Private Function GetPictIdx(ByVal x As Integer) As Integer
		' Inverse of GetPictX, turning a pixel x back into a sample index.
		Return (CInt(x * 256 / WaveDisp.ClientRectangle.Width))
	End Function
#End Region
End Class
