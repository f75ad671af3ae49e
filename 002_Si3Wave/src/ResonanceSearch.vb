''' <summary>
''' Shows a magnitude spectrum of sampled data and picks up to four resonance frequencies into the
''' shared NotchFreq array. MainResonanceSearch transforms FFTdat and fills FFTpa with
''' frequency/amplitude pairs. DetectFrequencyPeaks then sets the threshold and NotchFreq, and the
''' form redraws. MainDrawGraph layers a grid, the spectrum with its threshold line and four
''' coloured cursors onto a fresh bitmap, using GetPictX and GetPictHz to map 0–2500 Hz across the
''' picture. Drags and the up/down buttons edit NotchFreq directly, while Start and Write only set
''' shared TuningFunc and TuningSeq values when StsSerial.FlgINF is 1.
''' </summary>
Public Class ResonanceSearch

    ''' <summary>
    ''' インパルス指令　目盛り最大値
    ''' </summary>
    ''' <remarks></remarks>
    Public Const IMPULSE_HEIGHT As Integer = 1000

    ''' <summary>
    ''' インパルス指令　時間
    ''' </summary>
    ''' <remarks></remarks>
    Public Const IMPULSE_TIME As Integer = 1

    ''' <summary>
    ''' Number of spectrum bins kept; the transform input holds twice as many samples (256), so only
    ''' the lower half of the spectrum is used.
    ''' </summary>
    Private Const SIZE_FFT_SAMP As Integer = 128
    ''' <summary>
    ''' 200 µs gives a 5 kHz sample rate, whose half, 2500 Hz, equals FREQ_MAX.
    ''' </summary>
    Private Const FFT_DATA_CYCLE As Double = 200 / 1000000 '資料集取込周期 [s]
    ''' <summary>
    ''' Used both as the smallest vertical full scale and as the 100 Hz spacing of the vertical grid
    ''' lines.
    ''' </summary>
    Private Const GRAPH_VSCALE_MIN As Integer = 100
    ''' <summary>
    ''' Bins at or below this frequency are neither drawn nor accepted as peaks.
    ''' </summary>
    Private Const FREQ_MIN As Integer = 250
    Private Const FREQ_MAX As Integer = 2500
    Private Const PEAK_DET_RANK As Integer = 10
    ''' <summary>
    ''' Floor for the peak threshold, however flat the spectrum is.
    ''' </summary>
    Private Const PEAK_THRE_MIN As Integer = 15
    Private Const FREQ_UPDOWN_CLICK As Integer = 10

    Friend Structure FFT_PA
        Dim freq As Double  '[Hz]
        Dim amp As Double   'Not power,amplitude
    End Structure
    ''' <summary>
    ''' Upper bound SIZE_FFT_SAMP gives 129 elements; MainResonanceSearch fills only indices 0 to
    ''' 127.
    ''' </summary>
    Friend FFTpa(SIZE_FFT_SAMP) As FFT_PA
    Friend FFTdat As FFT.FFT_DATA
    ''' <summary>
    ''' Set by DetectFrequencyPeaks and drawn as the dotted line; only bins above it can become
    ''' peaks.
    ''' </summary>
    Private FFTampThreshold As Double
    ''' <summary>
    ''' 0 when no drag is active, otherwise the 1-based NotchFreq slot being dragged.
    ''' </summary>
    Private CursorDrug As Integer
    ''' <summary>
    ''' Counts move events during a drag so the graph is rebuilt on every third one.
    ''' </summary>
    Private CursorDispCnt As Integer
    Private Sub ResonanceSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '初期設定読込
        grob_settings.LoadSetting_ResonanceSearch()
        '文字設定読込
        grob_str.InitStr_ResonanceSearch()
        'インパルスUpDown
        UpDownImpLv.Value = 100
        'FFT資料集初期化
        FFTdat.bitlen = 8
        ' ReDim takes an upper bound, so with bitlen 8 each array gets 257 elements for a
        ' 256-point transform.
        ReDim FFTdat.x_real(2 ^ FFTdat.bitlen)
        ReDim FFTdat.x_img(2 ^ FFTdat.bitlen)
        ' Draws grid and cursors before any spectrum exists, while all FFTpa amplitudes are still
        ' zero.
        Call MainDrawGraph()
        BtnResonance.Select()
        Hide()

    End Sub

    Private Sub ResonanceSearch_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        CommForm = ChildForm.FormTuning
    End Sub

    Private Sub BtnGain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGain.Click
        FrmGain.Location = Me.Location
        FrmGain.Show()
        FrmGain.Activate()
        BtnResonance.Select()
        Me.Hide()
    End Sub

    Private Sub ResonanceSearch_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is always cancelled so the instance and its data survive; the form is hidden
        ' only when the MDI parent is not closing and no tuning sequence is running.
        e.Cancel = True
        If e.CloseReason <> CloseReason.MdiFormClosing And
        TuningSeq = TUNING_SEQ.NONE Then
            Me.Hide()
        End If

    End Sub

    Private Sub BtnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStart.Click
        ' Does nothing unless StsSerial.FlgINF is 1; otherwise it only records RESONANCE and
        ' TUNING_START in shared state.
        If StsSerial.FlgINF = 1 Then
            TuningFunc = TUNING_FUNC.RESONANCE
            TuningSeq = TUNING_SEQ.TUNING_START
        End If

    End Sub

    Private Sub BtnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWrite.Click
        If StsSerial.FlgINF = 1 Then
            TuningFunc = TUNING_FUNC.FREQ_WRITE
            TuningSeq = TUNING_SEQ.TUNING_START
        End If

    End Sub

    Private Sub MainDrawGraph()

        Dim newBmp As New Bitmap(WaveDisp.Width, WaveDisp.Height)
        Dim g As Graphics = Graphics.FromImage(newBmp)

        '一旦クリア
        Dim oldImg As Image = WaveDisp.Image
        ' The old image is detached first and disposed only after the new bitmap is assigned, so
        ' WaveDisp never holds a disposed image.
        WaveDisp.Image = Nothing

        ' Call order sets the layering: grid, then spectrum, then cursors on top.
        Call MainDrawAxis(newBmp, g)
        Call MainDrawWave(newBmp, g)
        Call MainDrawCursor(newBmp, g)

        '描画
        WaveDisp.Image = newBmp
        If oldImg IsNot Nothing Then oldImg.Dispose()

        '後処理(コメントアウト不要)
        g.Dispose()
    End Sub

    Private Sub MainDrawAxis(ByRef canvas As Bitmap, ByRef g As Graphics)
        Dim xs As Integer
        Dim xe As Integer
        Dim ys As Integer
        Dim ye As Integer
        Dim i As Integer
        'ペン作成
        Dim p_axit_bold As New Pen(System.Drawing.ColorTranslator.FromWin32(&H4000), 3)
        Dim p_axit As New Pen(System.Drawing.ColorTranslator.FromWin32(&H4000), 1) ' 濃緑色

        ' Nine lines at tenths of the height; the ninth, at 90%, is bold because MainDrawWave puts
        ' zero amplitude there. Height 300 gives lines at 30, 60 … 270.
        For i = 1 To 9
            ys = i * canvas.Height / 10
            xs = 0
            xe = canvas.Width
            If (i = 9) Then
                g.DrawLine(p_axit_bold, xs, ys, xe, ys)
            Else
                g.DrawLine(p_axit, xs, ys, xe, ys)
            End If
        Next i
        '時間軸
        For i = GRAPH_VSCALE_MIN To (FREQ_MAX - GRAPH_VSCALE_MIN) Step GRAPH_VSCALE_MIN
            xs = GetPictX(i)
            ys = 0
            ye = canvas.Height
            If (i Mod IMPULSE_HEIGHT = 0) Then
                g.DrawLine(p_axit_bold, xs, ys, xs, ye)
            Else
                g.DrawLine(p_axit, xs, ys, xs, ye)
            End If
        Next i
        ' Labels sit 19 px above the bottom; the 16 px left shift roughly centres the four-digit
        ' labels on their bold lines.
        ys = canvas.Height - 19
        Call DrawString(g, 1, ys, "0", 0)
        Call DrawString(g, GetPictX(IMPULSE_HEIGHT) - 16, ys, "1000", 0)
        Call DrawString(g, GetPictX(IMPULSE_HEIGHT * 2) - 16, ys, "2000", 0)
        'ペン解放
        p_axit_bold.Dispose()
        p_axit.Dispose()
    End Sub

    Private Sub MainDrawWave(ByRef canvas As Bitmap, ByRef g As Graphics)
        Dim xs As Integer
        Dim xe As Integer
        Dim ys As Integer
        Dim ye As Integer
        Dim i As Integer
        Dim max_amp As Double = 0
        Dim vscale As Integer = GRAPH_VSCALE_MIN / 2
        'ペン作成
        Dim p_wave As New Pen(Color.Yellow, 1)

        For i = 0 To SIZE_FFT_SAMP - 1
            If max_amp < FFTpa(i).amp Then max_amp = FFTpa(i).amp
        Next
        ' Full scale is 1.5 times the largest amplitude, at least 100, so the highest bin lands at
        ' 0.9 − 1/1.5 ≈ 0.23 of the height. Max 300 gives vscale 450.
        If max_amp > 0 Then vscale = max_amp * 1.5
        If vscale < GRAPH_VSCALE_MIN Then vscale = GRAPH_VSCALE_MIN

        ' Seeds the previous point with bin 0 so the loop can join each bin to the one before it.
        ye = canvas.Height * (0.9 - (FFTpa(0).amp / vscale))
        xe = GetPictX(FFTpa(0).freq)

        For i = 0 To SIZE_FFT_SAMP - 1
            ys = ye
            ye = canvas.Height * (0.9 - (FFTpa(i).amp / vscale))
            xs = xe
            xe = GetPictX(FFTpa(i).freq)
            ' A segment is drawn only when its end bin lies above FREQ_MIN, so the first one runs
            ' from bin 12 (about 234 Hz) to bin 13 (about 254 Hz).
            If FFTpa(i).freq > FREQ_MIN Then g.DrawLine(p_wave, xs, ys, xe, ye)
        Next i
        'Threshold line
        p_wave.DashStyle = Drawing2D.DashStyle.Dot
        ye = canvas.Height * (0.9 - (FFTampThreshold / vscale))
        g.DrawLine(p_wave, 0, ye, canvas.Width, ye)

        Call DrawString(g, 1, 1, "vscale=" & CStr(vscale), 0)
        'ペン解放
        p_wave.Dispose()
    End Sub

    Private Sub MainDrawCursor(ByRef canvas As Bitmap, ByRef g As Graphics)

        ' Channels 1–4 give cyan, magenta, yellow and lime in both DrawCursor and DrawString;
        ' labels are updated even for empty slots.
        Call DrawCursor(canvas, g, NotchFreq(0), 1)
        Call DrawCursor(canvas, g, NotchFreq(1), 2)
        Call DrawCursor(canvas, g, NotchFreq(2), 3)
        Call DrawCursor(canvas, g, NotchFreq(3), 4)

        LblFreq_1.Text = CStr(NotchFreq(0))
        LblFreq_2.Text = CStr(NotchFreq(1))
        LblFreq_3.Text = CStr(NotchFreq(2))
        LblFreq_4.Text = CStr(NotchFreq(3))

    End Sub

    Private Sub DrawString(ByRef g As Graphics, ByVal X As Integer, ByVal Y As Integer, ByVal str As String, ByVal ch As Integer)
        Dim font As New Font("MS P Gothic", 9) 'フォント
        Dim rect As RectangleF '描画領域
        Dim brush As Brush

        ' Any other channel, such as 0 for axis text, is drawn gray.
        Select Case ch
            Case 1
                brush = New SolidBrush(Color.Cyan)
            Case 2
                brush = New SolidBrush(Color.Magenta)
            Case 3
                brush = New SolidBrush(Color.Yellow)
            Case 4
                brush = New SolidBrush(Color.Lime)
            Case Else
                brush = New SolidBrush(Color.Gray)
        End Select

        '描画領域
        rect = New RectangleF(X, Y, 100, 15)

        g.DrawString(str, font, brush, rect)
        font.Dispose()
        brush.Dispose()
    End Sub

    Private Sub DrawCursor(ByRef canvas As Bitmap, ByRef g As Graphics, ByVal Hz As Integer, ByVal ch As Integer)
        Dim p_axit As Pen

        ' A zero or negative frequency marks an empty slot, so no cursor is drawn.
        If Hz <= 0 Then Exit Sub

        Select Case ch
            Case 1
                p_axit = New Pen(Color.Cyan)
            Case 2
                p_axit = New Pen(Color.Magenta)
            Case 3
                p_axit = New Pen(Color.Yellow)
            Case 4
                p_axit = New Pen(Color.Lime)
            Case Else
                p_axit = New Pen(Color.Gray)
        End Select
        p_axit.DashStyle = Drawing2D.DashStyle.Dot
        g.DrawLine(p_axit, GetPictX(Hz), 0, GetPictX(Hz), canvas.Height)
        p_axit.Dispose()

    End Sub

    Private Function GetPictX(ByVal Hz As Integer) As Integer
        ' Linear map of 0–FREQ_MAX Hz onto the client width, rounded to Integer on return; width
        ' 500 puts 1000 Hz at x = 200.
        GetPictX = (Hz * WaveDisp.ClientRectangle.Width) / FREQ_MAX
    End Function

    Private Function GetPictHz(ByVal x As Integer) As Integer
        ' Inverse of GetPictX: width 500 maps x = 200 back to 1000 Hz, in steps of FREQ_MAX/width
        ' Hz.
        GetPictHz = (x * FREQ_MAX) / WaveDisp.ClientRectangle.Width
    End Function

    Private Sub WaveDisp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WaveDisp.MouseDown
        ' MouseButtons.Left is &H100000 (1048576), so this division moves it to bit 0 for the
        ' later "And 1" test.
        Dim Current_e As Short = e.Button \ 1048576
        Dim i As Integer
        Dim NotchPictX(3) As Integer

        For i = 0 To 3
            NotchPictX(i) = GetPictX(NotchFreq(i))
        Next

        'ドラッグ開始
        CursorDrug = 0

        ' Any press clears CursorDrug first; a left press within 10 px then grabs the lowest-index
        ' cursor in range, including empty 0 Hz slots near the left edge.
        If ((Current_e And 1) <> 0) Then
            Dim Threshold As Integer = 10

            For i = 0 To 3
                If (Math.Abs(e.X - NotchPictX(i)) < Threshold) Then
                    CursorDrug = i + 1
                    Exit Sub
                End If
            Next

        End If

    End Sub

    Private Sub WaveDisp_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WaveDisp.MouseMove

        Dim X As Integer

        ' Clamping keeps a drag outside the picture at 0 or FREQ_MAX Hz.
        If e.X < 0 Then
            X = 0
        ElseIf e.X > WaveDisp.ClientRectangle.Width Then
            X = WaveDisp.ClientRectangle.Width
        Else
            X = e.X
        End If

        If CursorDrug > 0 Then
            NotchFreq(CursorDrug - 1) = GetPictHz(X)
            CursorDispCnt += 1
            ' Redrawing on every third move limits bitmap rebuilds; MouseUp draws the final
            ' position.
            If CursorDispCnt >= 3 Then
                CursorDispCnt = 0
                Call MainDrawGraph()
            End If
        End If

    End Sub

    Private Sub WaveDisp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WaveDisp.MouseUp
        Dim Current_e As Short = e.Button \ 1048576

        'ボタンのUP/DOWNに関係なく常に反応
        If ((Current_e And 1) <> 0) Then

            CursorDrug = 0
            CursorDispCnt = 0
            Call MainDrawGraph()
        End If

    End Sub

    Private Sub BtnFreqUp_Click(sender As Object, e As EventArgs) Handles BtnFreqUp_4.Click, BtnFreqUp_3.Click, BtnFreqUp_2.Click, BtnFreqUp_1.Click
        ' Each button's Tag holds 1–4, giving NotchFreq index 0–3.
        Dim Index As Integer = CInt(TryCast(sender, Button).Tag) - 1
        NotchFreq(Index) += FREQ_UPDOWN_CLICK
        If (NotchFreq(Index) > FREQ_MAX) Then NotchFreq(Index) = FREQ_MAX
        Call MainDrawGraph()
    End Sub

    Private Sub BtnFreqDown_Click(sender As Object, e As EventArgs) Handles BtnFreqDown_4.Click, BtnFreqDown_3.Click, BtnFreqDown_2.Click, BtnFreqDown_1.Click
        Dim Index As Integer = CInt(TryCast(sender, Button).Tag) - 1
        NotchFreq(Index) -= FREQ_UPDOWN_CLICK
        ' Clamping to 0 also hides that cursor, since DrawCursor skips 0 Hz.
        If (NotchFreq(Index) < 0) Then NotchFreq(Index) = 0
        Call MainDrawGraph()
    End Sub

    Private Sub ReadFFTdataFile(filename As String)
        Dim Line As String
        Dim cnt As Integer = 0
        ' All three file routines use file number 1, so none may run while another holds it open.
        FileOpen(1, filename, OpenMode.Input, OpenAccess.Read)
        Try
            ' Discards the header; each record has four comma fields, and only the second
            ' (frequency) and third (amplitude) are kept, up to 128 records.
            Line = LineInput(1)
            While (Not EOF(1)) And (cnt < SIZE_FFT_SAMP)
                Input(1, Line)
                Input(1, FFTpa(cnt).freq)
                Input(1, FFTpa(cnt).amp)
                Input(1, Line)
                cnt = cnt + 1
            End While
        Finally
            FileClose(1)
        End Try
    End Sub

    '<システム　タスク関連解析・ファイル入力>
    Private Sub ReadWaveDataFile(filename As String)
        Dim c As String
        Dim cnt As Integer = 0
        FileOpen(1, filename, OpenMode.Input, OpenAccess.Read)
        Try
            ' Discards the header; each record's first field is dropped and the second stored as a
            ' real sample with zero imaginary part, up to 256 samples.
            c = LineInput(1)
            While (Not EOF(1)) And (cnt < SIZE_FFT_SAMP * 2)
                Input(1, c)
                Input(1, FFTdat.x_real(cnt))
                FFTdat.x_img(cnt) = 0
                cnt = cnt + 1
            End While
        Finally
            FileClose(1)
        End Try
    End Sub

    '<システム　タスク関連解析・ファイル出力>
    Private Sub SaveWaveDataFile(filename As String)
        FileOpen(1, filename, OpenMode.Output, OpenAccess.Write)
        ' Writes 2^bitlen rows of index and real value, the two-column layout ReadWaveDataFile
        ' reads back.
        PrintLine(1, "time,torque")
        For i As Integer = 0 To (2 ^ FFTdat.bitlen) - 1
            PrintLine(1, CStr(i) & "," & CStr(FFTdat.x_real(i)))
        Next
        FileClose(1)
    End Sub

    Friend Sub MainResonanceSearch()
        Dim RealOut(SIZE_FFT_SAMP) As Double
        Dim ImagOut(SIZE_FFT_SAMP) As Double
        Dim FFTwork As New FFT
        FFTwork.FFT_Exe(FFTdat, 1)
        ' RealOut(i) is taken as the amplitude of bin i; ImagOut is not used afterwards.
        FFTwork.FFTtoPA(FFTdat, RealOut, ImagOut)
        For i As Integer = 0 To SIZE_FFT_SAMP - 1
            ' Bin spacing is 1/(200 µs × 256) ≈ 19.53 Hz, so i=0 maps to 0 Hz, i=13 to about
            ' 253.9 Hz (the first bin above FREQ_MIN) and i=127 to about 2480.5 Hz.
            FFTpa(i).freq = i / (FFT_DATA_CYCLE * (SIZE_FFT_SAMP * 2))
            FFTpa(i).amp = RealOut(i)
        Next
        ' Must run before drawing, because it sets the FFTampThreshold and NotchFreq that
        ' MainDrawGraph shows.
        Call DetectFrequencyPeaks()
        Call MainDrawGraph()
    End Sub

    Private Sub DetectFrequencyPeaks()
        Dim freq_ranked(3) As FFT_PA
        FFTampThreshold = GetArrayThreshold(FFTpa)

        Dim FreqPeak As FFT_PA = Nothing
        FreqPeak.freq = 0
        FreqPeak.amp = 0

        ' Runs one past the last bin so index SIZE_FFT_SAMP closes a run still open at the top.
        ' Each run of consecutive bins above both FREQ_MIN and the threshold yields one peak, its
        ' largest bin.
        For nCount = 0 To SIZE_FFT_SAMP
            If nCount < SIZE_FFT_SAMP AndAlso (FFTpa(nCount).freq > FREQ_MIN And FFTpa(nCount).amp > FFTampThreshold) Then
                If FFTpa(nCount).amp > FreqPeak.amp Then FreqPeak = FFTpa(nCount)
            Else
                If FreqPeak.amp > 0 Then
                    For i = 0 To 3
                        ' Inserts the peak into the descending top four by shifting lower entries
                        ' down; ties rank after existing entries. A run at bins 20–22 with
                        ' amplitudes 40, 60, 50 yields bin 21, about 410.2 Hz.
                        If FreqPeak.amp > freq_ranked(i).amp Then
                            For j = 3 To i + 1 Step -1
                                freq_ranked(j) = freq_ranked(j - 1)
                            Next
                            freq_ranked(i) = FreqPeak
                            Exit For
                        End If
                    Next
                End If
                ' Resetting only amp is enough, since a run is ranked only when its amp is above
                ' 0.
                FreqPeak.amp = 0
            End If
        Next

        ' Overwrites all four notches, discarding manual edits; fewer than four peaks leave 0 Hz
        ' slots.
        For nCount = 0 To 3
            NotchFreq(nCount) = freq_ranked(nCount).freq
        Next
    End Sub

    Private Function GetArrayThreshold(ByVal src As FFT_PA()) As Double
        ' Sorts a copy so FFTpa keeps its bin order; indices 0–127 are copied and sorted
        ' ascending.
        Dim arrcpy(UBound(src)) As Double

        For i As Integer = 0 To UBound(src) - 1
            arrcpy(i) = src(i).amp
        Next

        For i As Integer = 0 To UBound(src) - 1
            For j As Integer = i + 1 To UBound(src) - 1
                If arrcpy(i) > arrcpy(j) Then
                    SwapDouble(arrcpy(i), arrcpy(j))
                End If
            Next
        Next

        ' After the ascending sort, index 127 holds the largest amplitude and index 118 the tenth
        ' largest.
        Dim MxV As Double = arrcpy(UBound(src) - 1)
        Dim mdV As Double = arrcpy(UBound(src) - 10)
        ' The tenth largest is raised to a quarter of the maximum, then to PEAK_THRE_MIN: max 200
        ' with tenth 30 gives 50; max 40 with tenth 5 gives 15.
        If mdV < MxV / 4 Then mdV = MxV / 4
        If mdV < PEAK_THRE_MIN Then mdV = PEAK_THRE_MIN

        GetArrayThreshold = mdV
    End Function

    Private Sub SwapDouble(ByRef s1 As Double, ByRef s2 As Double)
        Dim work As Double
        work = s1
        s1 = s2
        s2 = work
    End Sub

End Class
