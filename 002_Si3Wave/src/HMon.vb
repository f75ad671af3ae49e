''' <summary>
''' Windows form that plots two selectable analog signals and one selected status bit from
''' 256-sample captures. When WaveView is NewAndOld it overlays the previous capture on the current
''' one. Samples sit in the shared WaveDt and CondDt arrays by slot: slot 1 holds the current
''' capture and slot 2 the previous one, and DataCopy shifts 1 into 2 before a file's data is
''' loaded. Combo, key and mouse handlers update fields such as VertReso, Zero, TrgPosition and
''' CursorPosition, then call RefreshWaveMonitor, which redraws each channel bitmap through
''' DrawDispCH and the status strip through CondWave. Drawing stays off until Load sets FlgInitWave
''' last, and a capture can be saved as a binary data-plus-settings file or a CSV, and the binary
''' form read back.
''' </summary>
Public Class HMon
    Public Const DEFAULT_HEIGHT As Integer = 520
    Public Const DEFAULT_WIDTH As Integer = 600
    ''' <summary>
    ''' Minimum form height; RedrawControl grows the plots by half of any height above it.
    ''' </summary>
    Friend Const FRM_HMIN As Integer = 520
    Friend Const FRM_WMIN As Integer = 600

    ' The left button as the mouse handlers compute Button (Left:1 Right:2 Middle:4).
    Private Const vbLeftButton As Short = 1
    Private Const CH1 As Short = 0
    Private Const CH2 As Short = 1
    ''' <summary>
    ''' Slot indices into WaveDt, CondDt, HorizReso and WaveTrgPos: 1 is the current capture, 2 the
    ''' previous one. Slot 0 of HorizReso follows the horizontal combo instead.
    ''' </summary>
    Private Const NewData As Short = 1
    Private Const OldData As Short = 2
    Private Const Horiz As Short = 2
    ''' <summary>
    ''' Samples per capture. The drawing code treats 10 horizontal divisions as 250 samples, so a
    ''' ms/div value divided by 25 gives ms per sample.
    ''' </summary>
    Public Const SAMP_SIZE As Short = 256

    Private TrgLvSelFg As Boolean
    ''' <summary>
    ''' Vertical units per division for the two channel combos, filled by InitCmb. The combo index
    ''' plus 10 is stored in VertReso, and six divisions times the value give the full-height span
    ''' used by DrawWave (100 per div gives 600).
    ''' </summary>
    Private ItemsScaleV() As Integer = {10, 25, 50, 100, 250, 500, 1000, 2500}
    ''' <summary>
    ''' Horizontal ms per division choices. Their ascending order matters because FindString matches
    ''' prefixes and returns the first hit, so "100" finds index 4 before "1000" at index 7.
    ''' </summary>
    Private ItemsScaleH() As Integer = {5, 10, 25, 50, 100, 250, 500, 1000}
    Friend Str_LblWaveView(2) As String
    Friend Str_LblTrgSlope(2) As String
    Friend Str_Cursor(2) As String
    Friend Str_NotFoundFile As String
    Friend Str_NotWaveFile As String
    Friend NameFileWVS As String
    Friend NameFileCSV As String

    ''' <summary>
    ''' Last selected index of each channel's vertical-scale combo, used by DrawWave and
    ''' SetTrgLvView to pick the full-height span.
    ''' </summary>
    Private SelectIndexCmbScale(2) As Integer
    ''' <summary>
    ''' Last selected source index per channel; it selects the third index of WaveDt, whose valid
    ''' values are 0 to 5.
    ''' </summary>
    Private SelectIndexCmbSrc(2) As Integer
    ''' <summary>
    ''' Vertical offset per channel in the channel's units, subtracted from each sample before
    ''' scaling.
    ''' </summary>
    Private ValueOffset(2) As Decimal
    ''' <summary>
    ''' 0 draws only slot 1; 1 also draws slot 2, since the drawing loops run LoopNewOld from
    ''' WaveView + 1 down to 1.
    ''' </summary>
    Friend WaveView As Short
    Private Const NewOnly As Short = 0 'WaveView
    Private Const NewAndOld As Short = 1 'WaveView
    ''' <summary>
    ''' Trigger position in samples, kept within 0 to 256 by SetTrgView; clicks and arrow keys move
    ''' it in steps of 16.
    ''' </summary>
    Friend TrgPosition As Short
    ''' <summary>
    ''' Zero-line offset per channel in thirtieths of the plot height, kept within -15 to 15 by
    ''' SetZero; -15 puts the zero line at the top and 15 at the bottom.
    ''' </summary>
    Friend Zero(2) As Short
    ''' <summary>
    ''' Source setting per channel, stored as combo index plus 10; LoadWaveSrc accepts only 10 to
    ''' 14.
    ''' </summary>
    Friend DataSrc(2) As Short
    ''' <summary>
    ''' Vertical scale per channel, stored as combo index plus 10 (10 to 17); LoadWaveScale also
    ''' maps small values through fixed tables.
    ''' </summary>
    Friend VertReso(2) As Short
    ''' <summary>
    ''' Trigger edge, 0 or 1 once TrgSlope_change has wrapped it.
    ''' </summary>
    Friend TrgSlope As UShort
    ''' <summary>
    ''' Index of the horizontal combo to select in LoadWaveScale, set from HorizReso(0) by InitCmb
    ''' or from a loaded file.
    ''' </summary>
    Friend Tumamibf As UShort
    ''' <summary>
    ''' Set last in Load. DrawDispCH, CondWave and the resize handler do nothing until it is True,
    ''' so selection events raised while combos are filled draw nothing.
    ''' </summary>
    Friend FlgInitWave As Boolean

    ''' <summary>
    ''' Waveform samples by slot (0 to 3), sample (0 to 256) and signal (0 to 5, chosen by the
    ''' source combo).
    ''' </summary>
    Friend WaveDt(3, 256, 2 * 3 - 1) As Short
    ''' <summary>
    ''' Status word per slot and sample; DrawSts tests one bit of it.
    ''' </summary>
    Friend CondDt(3, 256) As Short
    ''' <summary>
    ''' Horizontal ms/div per slot: slot 0 follows the combo, slots 1 and 2 hold the resolution each
    ''' capture was taken with. GetWaveScale uses the ratio to stretch a slot's data onto the
    ''' current axis.
    ''' </summary>
    Friend HorizReso(3) As Short
    ''' <summary>
    ''' Trigger sample per slot; all display math uses slot 1 as the time origin.
    ''' </summary>
    Friend WaveTrgPos(3) As Short

    Friend CursorVisible As Boolean
    ''' <summary>
    ''' Cursor A and B times in ms, measured from the trigger sample of slot 1.
    ''' </summary>
    Friend CursorPosition(1) As Double
    ''' <summary>
    ''' Cursor being dragged: 0 none, 1 cursor A, 2 cursor B (cursor index plus 1).
    ''' </summary>
    Friend CursorDrug As Short
    ''' <summary>
    ''' Counts mouse-move events during a drag so the view is redrawn only on every third one.
    ''' </summary>
    Friend CursorDrugCnt As Short
    Private Const CursorA As Short = 0
    Private Const CursorB As Short = 1

    ''' <summary>
    ''' Order matters here. LoadSetting_HMon runs before anything reads TrgPosition, HorizReso,
    ''' DataSrc or VertReso. InitCmb fills the combos before LoadWaveSrc and LoadWaveScale select
    ''' indexes, and FlgInitWave is set last so the selection events raised along the way skip
    ''' drawing.
    ''' </summary>
    Private Sub HMon_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadSetting_HMon()
        ' All three slots start with the same trigger sample, so the previous-trigger marker sits
        ' on the current one until the data differs.
        WaveTrgPos(0) = TrgPosition
        WaveTrgPos(1) = TrgPosition
        WaveTrgPos(2) = TrgPosition
        Call InitCmb()
        Call InitFileDlog(OpenFileDialog1, SaveFileDialog1)
        WaveView = NewAndOld
        LblWaveView.Text = Str_LblWaveView(NewAndOld)

        Call LoadWaveSrc()
        Call LoadWaveScale()
        Call UpdateCursorVisible(CursorVisible)

        Call TrgSlope_change()
        ' Layout is queued with BeginInvoke, so it runs from the message queue after Load returns
        ' rather than inside it.
        Call Me.BeginInvoke(New HMonDelegate(AddressOf RedrawControl))
        HMonComm.HMonSeq = HMonComm.HMON_RWSEQ.HMONSEQ_NORMAL
        FlgInitWave = True
    End Sub
    Private Sub HMon_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Queues a re-layout and redraws right away with the current layout.
        Call Me.BeginInvoke(New HMonDelegate(AddressOf RedrawControl))
        Call RefreshWaveMonitor()
    End Sub
    Private Sub HMon_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        ' Records this form in the shared CommForm variable whenever it takes focus.
        CommForm = ChildForm.FormHMon
    End Sub
    ''' <summary>
    ''' With True, appends one extra item to both source combos and to the trigger combo and shows
    ''' the address box. False changes nothing, and calling with True twice appends the item twice.
    ''' </summary>
    Friend Sub SuperUser(ByVal OnOff As Boolean)
        If OnOff = True Then
            CmbSrc_CH1.Items.Add(GetStr("HMonCmbSrcItem", 20 + Lang_Offset))
            CmbSrc_CH2.Items.Add(GetStr("HMonCmbSrcItem", 20 + Lang_Offset))
            CmbTrig.Items.Add(GetStr("HMonCmbSrcItem", 20 + Lang_Offset))
            TxtAdd.Visible = True
            LblAdd.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Fills both vertical combos and the horizontal combo with eight items each, then finds which
    ''' horizontal item matches HorizReso(0).
    ''' </summary>
    Private Sub InitCmb()
        For i As Integer = 0 To 7
            CmbScaleV_CH1.Items.Add(ItemsScaleV(i))
            CmbScaleV_CH2.Items.Add(ItemsScaleV(i))
        Next
        For i As Integer = 0 To 7
            CmbScaleH.Items.Add(ItemsScaleH(i))
        Next
        Try
            ' FindString returns -1 when no item starts with the text, and CUShort(-1) throws, so
            ' the Catch falls back to index 0. For example, HorizReso(0) = 50 gives index 3.
            Tumamibf = CUShort(CmbScaleH.FindString(CStr(HorizReso(0))))
        Catch
            Tumamibf = 0
        End Try

    End Sub
    ''' <summary>
    ''' Turns stored DataSrc values back into combo selections: 10 to 14 map to indices 0 to 4, and
    ''' anything else selects 0 for CH1 and 3 for CH2. A changed index raises
    ''' CmbSrc_SelectedIndexChanged, which rewrites DataSrc as index plus 10.
    ''' </summary>
    Private Sub LoadWaveSrc()
        If DataSrc(CH1) >= 10 And DataSrc(CH1) < 15 Then
            CmbSrc_CH1.SelectedIndex = DataSrc(CH1) - 10
        Else
            CmbSrc_CH1.SelectedIndex = 0
        End If
        Call SetDataUnit(CH1)

        If DataSrc(CH2) >= 10 And DataSrc(CH2) < 15 Then
            CmbSrc_CH2.SelectedIndex = DataSrc(CH2) - 10
        Else
            CmbSrc_CH2.SelectedIndex = 3
        End If
        Call SetDataUnit(CH2)
    End Sub
    ''' <summary>
    ''' Selects the vertical and horizontal combos from VertReso and Tumamibf. VertReso 10 to 17
    ''' maps to value minus 10. CH1 maps 0 to 4 and CH2 maps 0 to 3 through fixed tables (CH1 value
    ''' 1 gives index 6, CH2 value 1 gives index 3), and anything else selects index 0.
    ''' </summary>
    Private Sub LoadWaveScale()
        Select Case VertReso(CH1)
            Case 0
                CmbScaleV_CH1.SelectedIndex = 7
            Case 1
                CmbScaleV_CH1.SelectedIndex = 6
            Case 2
                CmbScaleV_CH1.SelectedIndex = 5
            Case 3
                CmbScaleV_CH1.SelectedIndex = 4
            Case 4
                CmbScaleV_CH1.SelectedIndex = 2
            Case Else
                If VertReso(CH1) >= 10 And VertReso(CH1) < 18 Then
                    CmbScaleV_CH1.SelectedIndex = VertReso(CH1) - 10
                Else
                    CmbScaleV_CH1.SelectedIndex = 0
                End If
        End Select
        Select Case VertReso(CH2)
            Case 0
                CmbScaleV_CH2.SelectedIndex = 4
            Case 1
                CmbScaleV_CH2.SelectedIndex = 3
            Case 2
                CmbScaleV_CH2.SelectedIndex = 2
            Case 3
                CmbScaleV_CH2.SelectedIndex = 1
            Case Else
                If VertReso(CH2) >= 10 And VertReso(CH2) < 18 Then
                    CmbScaleV_CH2.SelectedIndex = VertReso(CH2) - 10
                Else
                    CmbScaleV_CH2.SelectedIndex = 0
                End If
        End Select


        If Tumamibf >= 0 Then
            CmbScaleH.SelectedIndex = Tumamibf
        Else
            CmbScaleH.SelectedIndex = 3
        End If
        ' The combo text becomes the resolution of both the current and previous slots, so both
        ' traces start on the same time scale; index 3 sets both to 50.
        HorizReso(NewData) = CShort(CmbScaleH.Text)
        HorizReso(OldData) = HorizReso(NewData)
        ' Each up/down step of the horizontal offset moves by one division.
        UDOffsetH.Increment = CInt(CmbScaleH.Text)
        Call SetTrgView()
    End Sub
    ''' <summary>
    ''' Closing is always cancelled. Unless the MDI parent is closing, the form is hidden instead,
    ''' so the same instance and its data can be shown again.
    ''' </summary>
    Private Sub HMon_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = True

        If e.CloseReason <> CloseReason.MdiFormClosing Then
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Creates a new HMon_ComMonitor on each click and shows it as a child control, centred
    ''' horizontally and a third of the way down, with its progress bar at the minimum.
    ''' </summary>
    Private Sub CmdRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRun.Click
        FrmHmonComm = New HMon_ComMonitor

        With FrmHmonComm
            .TopLevel = False
            .Parent = PictEnable
            ' Adding it to Me.Controls after setting Parent makes the form its parent, so
            ' disabling PictEnable below does not disable the monitor itself.
            Me.Controls.Add(FrmHmonComm)
            .Show()
            .Left = CInt((Me.Width - .Width) / 2)
            .Top = CInt((Me.Height - .Height) / 3)
            .BringToFront()
            .ProgressBarHMon.Value = .ProgressBarHMon.Minimum
        End With
        ' Disables PictEnable together with every control inside it.
        PictEnable.Enabled = False
    End Sub


    ''' <summary>
    ''' Each vertical combo's Tag holds its channel index (0 or 1). The index is stored plus 10 in
    ''' VertReso, the channel is redrawn, and the offset up/down then steps by one division of the
    ''' new scale, for example 250 per click for the 250 item.
    ''' </summary>
    Private Sub CmbScaleV_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbScaleV_CH1.SelectedIndexChanged, CmbScaleV_CH2.SelectedIndexChanged
        Dim cbo As ComboBox = TryCast(sender, ComboBox)
        Dim SelectIndex As Integer = cbo.SelectedIndex
        Dim IndexCH As Short = CShort(cbo.Tag)

        SelectIndexCmbScale(IndexCH) = SelectIndex
        VertReso(IndexCH) = CShort(SelectIndexCmbScale(IndexCH) + 10)

        DrawDispCH(IndexCH)
        Select Case IndexCH
            Case CH1
                UDOffsetV_CH1.Increment = CInt(CmbScaleV_CH1.Text)
            Case CH2
                UDOffsetV_CH2.Increment = CInt(CmbScaleV_CH2.Text)
        End Select
        Call SetTrgLvIncrement()
    End Sub
    ''' <summary>
    ''' Only slot 0 of HorizReso follows the combo. Slots 1 and 2 keep each capture's own
    ''' resolution, and GetWaveScale uses the ratio to stretch or shrink each trace.
    ''' </summary>
    Private Sub CmbScaleH_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbScaleH.SelectedIndexChanged

        HorizReso(0) = CShort(CmbScaleH.Text)
        UDOffsetH.Increment = CInt(CmbScaleH.Text)

        Call SetTrgView()  '     LblTrgView/PnlTrgView
        Call RefreshWaveMonitor()
    End Sub
    ''' <summary>
    ''' SelectIndexCmbSrc is updated before SetDataUnit, because SetDataUnit reads it to pick the
    ''' unit text. DataSrc then stores index plus 10.
    ''' </summary>
    Private Sub CmbSrc_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbSrc_CH1.SelectedIndexChanged, CmbSrc_CH2.SelectedIndexChanged
        Dim cbo As ComboBox = TryCast(sender, ComboBox)
        Dim SelectIndex As Integer = cbo.SelectedIndex
        Dim IndexCH As Short = CShort(cbo.Tag)
        SelectIndexCmbSrc(IndexCH) = SelectIndex
        Call SetDataUnit(IndexCH)
        DataSrc(IndexCH) = CShort(SelectIndexCmbSrc(IndexCH) + 10)
        DrawDispCH(IndexCH)
    End Sub
    ''' <summary>
    ''' Sets the channel's vertical unit label by source index: 0 and 1 get [min-1/dv], 2 and 3 get
    ''' [%/dv], and anything else gets [pls/dv]. The horizontal label is always rewritten as
    ''' [ms/div].
    ''' </summary>
    Private Sub SetDataUnit(ByRef IndexCH As Short)
        Dim SelectIndex As Integer = SelectIndexCmbSrc(IndexCH)
        Dim DataUnit As String = GetStr("HMonStr", 11 + Lang_Offset)
        Dim TgtLbl As Label = LblScaleV_CH1
        If IndexCH = CH2 Then TgtLbl = LblScaleV_CH2
        Select Case SelectIndex
            Case 0, 1
                TgtLbl.Text = DataUnit + "[min-1/dv]"
            Case 2, 3
                TgtLbl.Text = DataUnit + "[%/dv]"
            Case Else
                TgtLbl.Text = DataUnit + "[pls/dv]"
        End Select
        LblScaleH.Text = DataUnit + "[ms/div]"

    End Sub
    ''' <summary>
    ''' Each click advances the edge, and TrgSlope_change wraps 2 back to 0, so clicks toggle
    ''' between the Edge_up and Edge_down images.
    ''' </summary>
    Private Sub PctTrgSlope_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PctTrgSlope.Click, LblEdge.Click
        TrgSlope += 1US
        Call TrgSlope_change()
    End Sub
    Private Sub TrgSlope_change()
        If TrgSlope >= 2 Then TrgSlope = 0
        Select Case TrgSlope
            Case 0
                PctTrgSlope.Image = My.Resources.Edge_up
                LblEdge.Text = Str_LblTrgSlope(0)
            Case 1
                PctTrgSlope.Image = My.Resources.Edge_down
                LblEdge.Text = Str_LblTrgSlope(1)
        End Select
        Call SetTrgLvView()
    End Sub
    ''' <summary>
    ''' A new trigger source can show or hide each channel's level marker, so the markers are
    ''' recomputed.
    ''' </summary>
    Private Sub CmbTrig_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbTrig.SelectedIndexChanged
        Call SetTrgLvView()
        Call SetTrgLvIncrement()
    End Sub

    Private Sub VisibleAddBox(ByVal OnOff As Boolean)
        TxtAdd.Visible = OnOff
        LblAdd.Visible = OnOff
    End Sub
    Private Sub TxtAdd_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtAdd.Enter
        TxtAdd.SelectAll()
    End Sub
    Private Sub TxtAdd_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtAdd.Leave
        Call CheckTxtAdd()
    End Sub
    Private Sub TxtAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAdd.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            Call CheckTxtAdd()
        End If
    End Sub
    ''' <summary>
    ''' Keeps the text only if "&amp;H" plus the text converts to a UShort, that is a hex value up
    ''' to FFFF. Anything else, such as "1G" or "12345", resets both the box and the returned string
    ''' to "0000".
    ''' </summary>
    Private Function CheckTxtAdd() As String
        Dim str As String = TxtAdd.Text
        Try
            Dim value As UShort = CUShort("&H" + str)
        Catch ex As Exception
            str = "0000"
            TxtAdd.Text = "0000"
        End Try
        Return str
    End Function
    Private Sub CmbStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbStatus.SelectedIndexChanged
        Call RefreshWaveMonitor()
    End Sub
    ''' <summary>
    ''' Toggles between the current-only and current-plus-previous views, then redraws.
    ''' </summary>
    Private Sub PctWaveView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PctWaveView.Click, LblWaveView.Click
        Call WaveView_change()
        Call RefreshWaveMonitor()
    End Sub
    Private Sub WaveView_change()
        If WaveView = NewOnly Then
            WaveView = NewAndOld
            PctWaveView.Image = My.Resources.Wave_both
            LblWaveView.Text = Str_LblWaveView(NewAndOld)
        Else
            WaveView = NewOnly
            PctWaveView.Image = My.Resources.Wave_now
            LblWaveView.Text = Str_LblWaveView(NewOnly)
        End If
    End Sub
    ''' <summary>
    ''' A click on the trigger strip nudges the trigger 16 samples toward the side of the bar's
    ''' centre that was clicked. Focus goes to TxtDummy1 so the arrow keys can keep nudging it.
    ''' </summary>
    Private Sub LblCursor1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlTrgView.MouseDown
        Dim xx As Single = e.X
        Dim AddAmount As Short
        TxtDummy1.Focus()
        If xx < LblTrgView.Left + LblTrgView.Width / 2 Then
            AddAmount = -16
        Else
            AddAmount = 16
        End If
        TrgPosition += AddAmount
        Call SetTrgView()
    End Sub

    ''' <summary>
    ''' Drags the trigger bar with the left button, centring it under the pointer. A move that would
    ''' put the bar's centre outside the strip is ignored rather than clamped.
    ''' </summary>
    Private Sub LblTrgView_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LblTrgView.MouseMove

        ' MouseButtons.Left, Right and Middle are &H100000, &H200000 and &H400000, so integer
        ' division by &H100000 yields 1, 2 and 4.
        Dim Button As Short = CShort(CInt(e.Button) \ &H100000) 'Left:1 Right:2 Middle:4
        Dim xx As Single = e.X
        Dim LBL_LEFT As Double = LblTrgView.Left + xx - LblTrgView.Width / 2
        Dim PNL_LEFT As Double = -LblTrgView.Width / 2
        Dim PNL_RIGHT As Double = PnlTrgView.Width - LblTrgView.Width / 2

        If (Button And vbLeftButton) <> 0 Then
            If PNL_LEFT <= LBL_LEFT And LBL_LEFT <= PNL_RIGHT Then
                LblTrgView.Left = CShort(LBL_LEFT)
            End If
        End If
    End Sub
    ''' <summary>
    ''' On release, the bar's centre pixel is turned into a sample. For example, centre 256 on a
    ''' 512-pixel strip gives 256 * 256 / 512 = 128.
    ''' </summary>
    Private Sub LblTrgView_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LblTrgView.MouseUp
        Dim Button As Short = CShort(CInt(e.Button) \ &H100000) 'Left:1 Right:2 Middle:4

        If (Button And vbLeftButton) <> 0 Then
            Dim PCTxx As Double = LblTrgView.Left + LblTrgView.Width / 2
            TrgPosition = CShort(PCTxx * SAMP_SIZE / PnlTrgView.Width)
            Call SetTrgView()
            Call RefreshWaveMonitor()
        End If
    End Sub
    ''' <summary>
    ''' Places three markers on the trigger strip: the user's trigger bar, the current capture's
    ''' trigger, and the previous capture's trigger mapped onto the current time scale.
    ''' </summary>
    Private Sub SetTrgView()
        Dim CtrPos As Double = PnlTrgView.Width / 2
        Dim OneUnitLen As Double = PnlTrgView.Width / SAMP_SIZE
        ' Clamps before use, so callers may step TrgPosition past either end.
        If TrgPosition < 0 Then TrgPosition = 0
        If TrgPosition > 256 Then TrgPosition = 256
        ' Maps samples 0 to 256 linearly across the strip; for example, 64 on a 512-pixel strip
        ' puts the bar's centre at pixel 128.
        LblTrgView.Left = CInt(TrgPosition * PnlTrgView.Width / 256 - LblTrgView.Width / 2)
        Dim WaveTrgPosTmp As Double
        Try
            If CmbScaleH.Text <> "" Then WaveTrgPosTmp = WaveTrgPos(1) Else WaveTrgPosTmp = 0.0
            ' CtrPos + OneUnitLen * (pos - 128) equals pos * OneUnitLen; pos 64 on 512 pixels
            ' gives 256 - 128 = 128. An overflow from CInt leaves the label where it was.
            lblWaveTrg_Now.Left = CInt(CtrPos + OneUnitLen * (WaveTrgPosTmp - (SAMP_SIZE / 2)) - lblWaveTrg_Now.Width / 2)
        Catch ex As System.OverflowException
        End Try

        WaveTrgPosTmp = 0.0
        Try
            ' The previous trigger is offset from the current one by their sample distance times
            ' the ratio of old to current resolution. For example, slot 1 at 128, slot 2 at 64,
            ' HorizReso(2) 100 and combo 50 give 128 - 64 * 2 = 0.
            If CmbScaleH.Text <> "" Then WaveTrgPosTmp = WaveTrgPos(1) + (CDbl(WaveTrgPos(2)) - CDbl(WaveTrgPos(1))) * HorizReso(2) / CDbl(CmbScaleH.Text) Else WaveTrgPosTmp = 0
            lblWaveTrg_Old.Left = CInt(CtrPos + OneUnitLen * (WaveTrgPosTmp - (SAMP_SIZE / 2)) - lblWaveTrg_Old.Width / 2)
        Catch ex As System.OverflowException
        End Try
    End Sub
    Private Sub TxtDummy1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDummy1.Enter
        ' Highlights the strip while the hidden box has focus; Leave restores a transparent
        ' background.
        PnlTrgView.BackColor = System.Drawing.Color.LightSteelBlue
    End Sub
    ''' <summary>
    ''' TxtDummy1 takes focus only to catch arrow keys: Left and Right move the trigger 16 samples,
    ''' and SetTrgView clamps the result.
    ''' </summary>
    Private Sub TxtDummy1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtDummy1.KeyDown
        Select Case e.KeyCode
            Case Windows.Forms.Keys.Left
                TrgPosition -= 16
                Call SetTrgView()
            Case Windows.Forms.Keys.Right
                TrgPosition += 16
                Call SetTrgView()
        End Select
    End Sub
    Private Sub TxtDummy1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDummy1.Leave
        PnlTrgView.BackColor = System.Drawing.Color.Transparent
    End Sub
    ''' <summary>
    ''' Clicking the zero strip above or below the zero marker moves the zero line two steps and
    ''' snaps it to an even value. For example, 3 clicked above becomes 1 and then 2, while -3
    ''' becomes -5 and then -4.
    ''' </summary>
    Private Sub LblCursor2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlCursorZero_CH1.MouseDown, PnlCursorZero_CH2.MouseDown
        Dim yy As Single = e.Y
        Dim IndexCH As Short = CShort(TryCast(sender, Panel).Tag)
        Dim Pct As PictureBox = WaveDispCH1
        Dim Lbl As Label = LblZero_CH1
        If IndexCH = CH2 Then
            Pct = WaveDispCH2
            Lbl = LblZero_CH2
        End If
        Pct.Focus()
        '--- マウスのクリックされた点が、ゼロ点ラベルの上下どちらにあるか
        If yy < Lbl.Top + Lbl.Height / 2 Then
            Zero(IndexCH) -= 2
            If Zero(IndexCH) Mod 2 <> 0 Then Zero(IndexCH) += 1
        Else
            Zero(IndexCH) += 2
            If Zero(IndexCH) Mod 2 <> 0 Then Zero(IndexCH) -= 1
        End If
        Call SetZero(IndexCH)
        Call DrawDispCH(IndexCH)
        ' The channel index is written to TxtDummy2 before it is focused. Its TextChanged handler
        ' highlights that channel's strip, and its KeyDown handler reads the index back.
        If IndexCH < 2 Then
            TxtDummy2.Text = IndexCH.ToString()
            TxtDummy2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Drags the zero marker vertically with the left button. As with the trigger bar, a move that
    ''' would put its centre outside the strip is ignored.
    ''' </summary>
    Private Sub LblZero_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LblZero_CH1.MouseMove, LblZero_CH2.MouseMove
        Dim Button As Short = CShort(CInt(e.Button) \ &H100000) 'Left:1 Right:2 Middle:4
        Dim yy As Single = e.Y
        Dim IndexCH As Short = CShort(TryCast(sender, Label).Tag)
        Dim LBL As Label = LblZero_CH1
        Dim PNL As Panel = PnlCursorZero_CH1
        If IndexCH = CH2 Then
            LBL = LblZero_CH2
            PNL = PnlCursorZero_CH2
        End If
        Dim LblTop As Integer = CInt(LBL.Top + yy - LBL.Height / 2)
        Dim PnlTop As Integer = CInt(-LBL.Height / 2)
        Dim PnlBttm As Integer = CInt(PNL.Height - LBL.Height / 2)
        If (Button And vbLeftButton) <> 0 Then
            If PnlTop <= LblTop And LblTop <= PnlBttm Then
                LBL.Top = LblTop
            End If
        End If
    End Sub

    ''' <summary>
    ''' On release, the marker centre maps to -15..15 as centre * 30 / height - 15. Centre 90 on a
    ''' 180-pixel strip gives 0, and the top edge gives -15.
    ''' </summary>
    Private Sub LblZero_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LblZero_CH1.MouseUp, LblZero_CH2.MouseUp
        Dim Button As Short = CShort(CInt(e.Button) \ &H100000) 'Left:1 Right:2 Middle:4
        Dim IndexCH As Short = CShort(TryCast(sender, Label).Tag)
        Dim LBL As Label = LblZero_CH1
        Dim PNL As Panel = PnlCursorZero_CH1
        If IndexCH = CH2 Then
            LBL = LblZero_CH2
            PNL = PnlCursorZero_CH2
        End If
        If (Button And vbLeftButton) <> 0 Then
            Dim PCTyy As Double = LBL.Top + LBL.Height / 2
            Zero(IndexCH) = CShort(((PCTyy * 30) / PNL.Height) - 15)
            Call SetZero(IndexCH)
            Call DrawDispCH(IndexCH)
        End If
    End Sub
    ''' <summary>
    ''' Clamps Zero to -15..15 and places the marker with the inverse of the MouseUp formula; Zero 5
    ''' on a 180-pixel strip puts the centre at 20 * 180 / 30 = 120.
    ''' </summary>
    Private Sub SetZero(ByRef IndexCH As Short)
        If Zero(IndexCH) < -15 Then Zero(IndexCH) = -15
        If Zero(IndexCH) > 15 Then Zero(IndexCH) = 15
        Dim LBL As Label = LblZero_CH1
        Dim PNL As Panel = PnlCursorZero_CH1
        If IndexCH = CH2 Then
            LBL = LblZero_CH2
            PNL = PnlCursorZero_CH2
        End If
        LBL.Top = CInt(((Zero(IndexCH) + 15) * PNL.Height / 30) - (LBL.Height / 2))
        LBL.Left = 0
    End Sub


    ''' <summary>
    ''' The text holds the selected channel, 0 or 1, or -1 after Leave, and only the matching strip
    ''' is highlighted.
    ''' </summary>
    Private Sub TxtDummy2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDummy2.TextChanged
        Dim IndexCH As Short = CShort(TxtDummy2.Text)
        PnlCursorZero_CH1.BackColor = System.Drawing.Color.Transparent
        PnlCursorZero_CH2.BackColor = System.Drawing.Color.Transparent
        Select Case IndexCH
            Case CH1
                PnlCursorZero_CH1.BackColor = System.Drawing.Color.LightSteelBlue
            Case CH2
                PnlCursorZero_CH2.BackColor = System.Drawing.Color.LightSteelBlue
        End Select
    End Sub
    ''' <summary>
    ''' Up lowers Zero, which raises the zero marker, and Down raises it. Keys are ignored while the
    ''' text is -1.
    ''' </summary>
    Private Sub TxtDummy2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtDummy2.KeyDown
        Dim IndexCH As Short = CShort(TxtDummy2.Text)
        If IndexCH = 0 Or IndexCH = 1 Then
            Select Case e.KeyCode
                Case Windows.Forms.Keys.Up
                    Zero(IndexCH) -= 1
                    Call SetZero(IndexCH)
                Case Windows.Forms.Keys.Down
                    Zero(IndexCH) += 1
                    Call SetZero(IndexCH)
            End Select
        End If
    End Sub
    Private Sub TxtDummy2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDummy2.Leave
        PnlCursorZero_CH1.BackColor = System.Drawing.Color.Transparent
        PnlCursorZero_CH2.BackColor = System.Drawing.Color.Transparent
        ' -1 marks that no channel's zero strip is selected.
        TxtDummy2.Text = CStr(-1)
    End Sub
    ''' <summary>
    ''' Picks which cursor a left click grabs. Cursor times become pixels as (trigger sample + time
    ''' / ms per sample - offset samples) * width / 256. For example, trigger 128, cursor 20 ms, 50
    ''' ms/div (2 ms per sample), no offset and width 512 give 276. A click within 10 pixels of A
    ''' grabs A, which wins when both are in range; otherwise B, otherwise nothing.
    ''' </summary>
    Private Sub Picture1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WaveDispCH1.MouseDown, WaveDispCH2.MouseDown, WaveDispSts.MouseDown
        Dim Button As Short = CShort(CInt(e.Button) \ &H100000) 'Left:1 Right:2 Middle:4
        Dim Scale, Offset As Double
        Dim CursorPixA, CursorPixB As Integer
        If CmbScaleH.Text <> "" Then
            Scale = CDbl(CmbScaleH.Text) * 10 / 250
            Offset = Convert.ToDouble(UDOffsetH.Value) / Scale
            CursorPixA = CInt((WaveTrgPos(1) + (CursorPosition(CursorA) / Scale) - Offset) * WaveDispCH1.ClientRectangle.Width / SAMP_SIZE)
            If CursorPixA > WaveDispCH1.ClientRectangle.Width Then CursorPixA = WaveDispCH1.ClientRectangle.Width
            If CursorPixA < 0 Then CursorPixA = 0
            CursorPixB = CInt((WaveTrgPos(1) + (CursorPosition(CursorB) / Scale) - Offset) * WaveDispCH1.ClientRectangle.Width / SAMP_SIZE)
            If CursorPixB > WaveDispCH1.ClientRectangle.Width Then CursorPixB = WaveDispCH1.ClientRectangle.Width
            If CursorPixB < 0 Then CursorPixB = 0

        Else
            CursorPixA = 0
            CursorPixB = 0
        End If
        If CursorVisible = True Then
            If (Button And vbLeftButton) <> 0 Then
                Dim FTV As Integer = 10 'カーソルのドラッグが有効となる幅
                If (CursorPixA - FTV <= e.X) And (e.X <= CursorPixA + FTV) Then
                    CursorDrug = CursorA + 1
                ElseIf (CursorPixB - FTV <= e.X) And (e.X <= CursorPixB + FTV) Then
                    CursorDrug = CursorB + 1
                Else
                    CursorDrug = 0
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' While a cursor is dragged, the pointer x is clamped to the plot width and turned back into a
    ''' time with the inverse of the MouseDown formula; x 276 gives (138 + 0 - 128) * 2 = 20 ms.
    ''' With an empty horizontal combo Scale is 0, so the cursor time becomes 0.
    ''' </summary>
    Private Sub Picture1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WaveDispCH1.MouseMove, WaveDispCH2.MouseMove, WaveDispSts.MouseMove
        Dim xx As Integer = e.X
        Dim Scale, Offset As Double
        If CmbScaleH.Text <> "" Then
            Scale = CDbl(CmbScaleH.Text) * 10 / 250
            Offset = Convert.ToDouble(UDOffsetH.Value) / Scale
        Else
            Scale = 0.0
            Offset = 0.0
        End If
        If xx < 0 Then
            xx = 0
        ElseIf xx > WaveDispCH1.ClientRectangle.Width Then
            xx = WaveDispCH1.ClientRectangle.Width
        End If
        If CursorDrug > 0 Then
            CursorPosition(CursorDrug - 1) = (((xx * SAMP_SIZE) / WaveDispCH1.ClientRectangle.Width) + Offset - WaveTrgPos(1)) * Scale
            CursorDrugCnt += 1
            If CursorDrugCnt >= 3 Then
                CursorDrugCnt = 0 '反応し過ぎ!
                Call RefreshWaveMonitor()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Releasing the left button ends any drag and redraws. A Tag below 2 then moves focus to
    ''' TxtDummy2, so arrow keys act on that channel's zero line.
    ''' </summary>
    Private Sub Picture1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WaveDispCH1.MouseUp, WaveDispCH2.MouseUp, WaveDispSts.MouseUp
        Dim Button As Short = CShort(CInt(e.Button) \ &H100000) 'Left:1 Right:2 Middle:4
        Dim IndexCH As Short = CShort(TryCast(sender, PictureBox).Tag)
        If (Button And vbLeftButton) <> 0 Then
            CursorDrug = 0
            CursorDrugCnt = 0
            Call RefreshWaveMonitor()
        End If
        If IndexCH < 2 Then
            TxtDummy2.Text = IndexCH.ToString()
            TxtDummy2.Focus()
        End If
    End Sub
    Private Sub UDOffsetV1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UDOffsetV_CH1.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            DrawDispCH(CH1)
        End If
    End Sub
    Private Sub UDOffsetV2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UDOffsetV_CH2.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            DrawDispCH(CH2)
        End If
    End Sub
    Private Sub UDOffsetH_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UDOffsetH.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            Call RefreshWaveMonitor()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every value change: the new offset is stored for DrawWave and SetTrgLvView, and the
    ''' channel is redrawn.
    ''' </summary>
    Private Sub UDOffsetV1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UDOffsetV_CH1.ValueChanged
        ValueOffset(CH1) = UDOffsetV_CH1.Value
        DrawDispCH(CH1)
    End Sub
    Private Sub UDOffsetV2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UDOffsetV_CH2.ValueChanged
        ValueOffset(CH2) = UDOffsetV_CH2.Value
        DrawDispCH(CH2)
    End Sub
    Private Sub UDOffsetH_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UDOffsetH.ValueChanged
        Call RefreshWaveMonitor()
    End Sub

    ''' <summary>
    ''' Selects the digits on entry so that typing replaces the value.
    ''' </summary>
    Private Sub Text_Enter(ByVal Sender As Object, ByVal e As System.EventArgs) Handles UpDownTrgLv.Enter, UDOffsetH.Enter, UDOffsetV_CH2.Enter, UDOffsetV_CH1.Enter
        Dim nup As NumericUpDown = TryCast(Sender, NumericUpDown)
        nup.Select(0, nup.Value.ToString.Length)
    End Sub

    Private Sub UpDownTrgLv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UpDownTrgLv.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            Call SetTrgLvView()
        End If
    End Sub

    Private Sub UpDownTrgLv_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpDownTrgLv.ValueChanged
        Call SetTrgLvView()
    End Sub
    ''' <summary>
    ''' Places each channel's trigger-level marker at the level's height on that channel's axis,
    ''' using the same zero line, offset and full-height span as DrawWave. For example, height 180,
    ''' Zero 0, offset 0 and 100 per div (span 600) put level 300 at 90 - 90 = 0, minus half the
    ''' label height. PnlTrgLv_CH1's height serves both channels, and RedrawControl gives both
    ''' strips the same height.
    ''' </summary>
    Public Sub SetTrgLvView()
        Dim SelectIndex As Integer = CmbTrig.SelectedIndex
        Dim ScaleV, OffsetV As Double

        Dim TrgLv_BB As Double
        If TrgSlope = 0 Or TrgSlope = 1 Then
            TrgLv_BB = Convert.ToDouble(UpDownTrgLv.Value)
        Else
            TrgLv_BB = Convert.ToDouble(-UpDownTrgLv.Value)
        End If
        Dim IndexCH As Integer
        For IndexCH = 0 To 1
            Dim LblTrgDummy As Label
            Dim BBTop As Integer
            Dim LblTrgLvVisible As Boolean
            Select Case IndexCH
                Case CH1
                    LblTrgDummy = LblTrgLv_CH1
                Case CH2
                    LblTrgDummy = LblTrgLv_CH2
                Case Else
                    LblTrgDummy = LblTrgLv_CH1
            End Select
            ' The span is six divisions of the selected combo value: 10 gives 60, up to 2500
            ' giving 15000.
            Select Case SelectIndexCmbScale(IndexCH)
                Case 0
                    ScaleV = 60.0
                Case 1
                    ScaleV = 150.0
                Case 2
                    ScaleV = 300.0
                Case 3
                    ScaleV = 600.0
                Case 4
                    ScaleV = 1500.0
                Case 5
                    ScaleV = 3000.0
                Case 6
                    ScaleV = 6000.0
                Case 7
                    ScaleV = 15000.0
                Case Else
                    ScaleV = 600.0
            End Select
            Dim ZeroTop As Double = (PnlTrgLv_CH1.ClientRectangle.Height / 2) + (Zero(IndexCH) * PnlTrgLv_CH1.ClientRectangle.Height / 30)
            OffsetV = Convert.ToDouble(ValueOffset(IndexCH))
            BBTop = CInt(ZeroTop - ((TrgLv_BB - OffsetV) * PnlTrgLv_CH1.ClientRectangle.Height / ScaleV) - LblTrgDummy.Height / 2)
            ' Clamps so the marker centre stays within the strip.
            If BBTop < CInt(-LblTrgDummy.Height / 2) Then
                BBTop = CInt(-LblTrgDummy.Height / 2)
            ElseIf BBTop > CInt(PnlTrgLv_CH1.ClientRectangle.Height - LblTrgDummy.Height / 2) Then
                BBTop = CInt(PnlTrgLv_CH1.ClientRectangle.Height - LblTrgDummy.Height / 2)
            End If
            LblTrgLvVisible = False
            ' The marker shows only on the channel whose source matches the trigger source. Source
            ' index 5 pairs with trigger index 20, and any other source pairs with the equal
            ' trigger index.
            If SelectIndexCmbSrc(IndexCH) = 5 Then
                If CmbTrig.SelectedIndex = 20 Then
                    LblTrgLvVisible = True
                End If
            Else
                If CmbTrig.SelectedIndex = SelectIndexCmbSrc(IndexCH) Then
                    LblTrgLvVisible = True
                End If
            End If

            LblTrgDummy.Top = BBTop
            LblTrgDummy.Visible = LblTrgLvVisible
        Next
    End Sub

    ''' <summary>
    ''' Fixed step of 5, whatever the scale.
    ''' </summary>
    Private Sub SetTrgLvIncrement()
        UpDownTrgLv.Increment = 5
    End Sub

    ''' <summary>
    ''' Before Load finishes, resizing leaves the layout alone.
    ''' </summary>
    Private Sub HMon_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If FlgInitWave = True Then Call RedrawControl()

    End Sub
    Friend Delegate Sub HMonDelegate()
    Private Delegate Sub RedrawControlDelegate()

    ''' <summary>
    ''' Only in the Normal window state: stretches both plots, zero strips and level strips to 181
    ''' pixels plus half the height above FRM_HMIN (a 620-pixel form gives 231). CH2 is stacked 1
    ''' pixel below CH1 and the status strip 3 pixels below CH2, the communication monitor is
    ''' re-centred, and then the markers are re-placed and everything is redrawn.
    ''' </summary>
    Private Sub RedrawControl()
        If Me.WindowState = FormWindowState.Normal Then
            WaveDispCH1.Height = CInt(181 + ((Me.Height - FRM_HMIN) / 2))
            WaveDispCH2.Height = CInt(181 + ((Me.Height - FRM_HMIN) / 2))
            WaveDispCH2.Top = CInt(WaveDispCH1.Top + WaveDispCH1.Height + 1)
            WaveDispSts.Top = WaveDispCH2.Top + WaveDispCH2.Height + 3
            FrameCh2.Top = WaveDispCH2.Top
            PnlTrgView.Width = WaveDispCH1.Width
            PnlCursorZero_CH1.Height = CInt(181 + ((Me.Height - FRM_HMIN) / 2))
            PnlCursorZero_CH1.Left = WaveDispCH1.Left + WaveDispCH1.Width
            PnlCursorZero_CH1.Top = WaveDispCH1.Top
            PnlCursorZero_CH2.Height = CInt(181 + ((Me.Height - FRM_HMIN) / 2))
            PnlCursorZero_CH2.Left = WaveDispCH2.Left + WaveDispCH2.Width
            PnlCursorZero_CH2.Top = WaveDispCH2.Top

            PnlTrgLv_CH1.Height = CInt(181 + ((Me.Height - FRM_HMIN) / 2))
            PnlTrgLv_CH1.Top = WaveDispCH1.Top
            PnlTrgLv_CH2.Height = CInt(181 + ((Me.Height - FRM_HMIN) / 2))
            PnlTrgLv_CH2.Top = WaveDispCH2.Top

            '動作中の通信モニタ枠をセンタリング
            FrmHmonComm.Left = CInt((Me.Width - FrmHmonComm.Width) / 2)
            FrmHmonComm.Top = CInt((Me.Height - FrmHmonComm.Height) / 3)

            Call SetTrgView()
            ' Both zero markers are re-placed because their strips were just resized.
            Dim IndexCH As Short = 0
            Call SetZero(IndexCH)
            IndexCH = 1
            Call SetZero(IndexCH)
            Call RefreshWaveMonitor()
        End If
    End Sub


    ''' <summary>
    ''' Any state other than Unchecked counts as on, since CBool of a nonzero CheckState is True.
    ''' </summary>
    Private Sub ChkCursor_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkBoxCursor.CheckStateChanged
        Call UpdateCursorVisible(CBool(ChkBoxCursor.CheckState))
        Call RefreshWaveMonitor()
    End Sub
    ''' <summary>
    ''' Keeps the checkbox, CursorVisible and the four step buttons in step. Setting CheckState to a
    ''' new value raises the changed event, which calls back here with the same value.
    ''' </summary>
    Private Sub UpdateCursorVisible(ByVal OnOff As Boolean)
        If OnOff = True Then
            ChkBoxCursor.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            ChkBoxCursor.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        CursorVisible = OnOff
        BtnCursorMoveLeft_CH1.Enabled = CursorVisible
        BtnCursorMoveRight_CH1.Enabled = CursorVisible
        BtnCursorMoveLeft_CH2.Enabled = CursorVisible
        BtnCursorMoveRight_CH2.Enabled = CursorVisible
    End Sub
    ''' <summary>
    ''' The channel constant doubles as the cursor index, so the CH1 buttons move cursor A and the
    ''' CH2 buttons move cursor B.
    ''' </summary>
    Private Sub BtnCursorMoveLeft1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCursorMoveLeft_CH1.MouseDown
        Call UpdateCursorPosition(CH1, False)
        Call RefreshWaveMonitor()
    End Sub
    Private Sub BtnCursorMoveRight1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCursorMoveRight_CH1.MouseDown
        Call UpdateCursorPosition(CH1, True)
        Call RefreshWaveMonitor()
    End Sub
    Private Sub BtnCursorMoveLeft2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCursorMoveLeft_CH2.MouseDown
        Call UpdateCursorPosition(CH2, False)
        Call RefreshWaveMonitor()
    End Sub
    Private Sub BtnCursorMoveRight2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCursorMoveRight_CH2.MouseDown
        Call UpdateCursorPosition(CH2, True)
        Call RefreshWaveMonitor()
    End Sub
    ''' <summary>
    ''' Moves a cursor by one sample's time, or by ten with Shift, Ctrl or Alt held (those keys are
    ''' &amp;H10000, &amp;H20000 and &amp;H40000, so the quotient is nonzero). At 50 ms/div one step
    ''' is 2 ms, or 20 ms with a modifier. With an empty combo MoveAmount stays 0 and the cursor
    ''' does not move.
    ''' </summary>
    Private Sub UpdateCursorPosition(ByVal IndexCH As Short, ByVal PlusUp As Boolean)
        Dim ModKey As Boolean
        Dim Scale As Double
        Dim MoveAmount As Double
        ModKey = (CInt(System.Windows.Forms.Control.ModifierKeys) \ &H10000) <> 0
        If CmbScaleH.Text <> "" Then
            Scale = CDbl(CmbScaleH.Text) * 10 / 250
            If ModKey Then
                MoveAmount = Scale * 10
            Else
                MoveAmount = Scale
            End If
        Else
            Scale = 1.0
        End If

        Select Case PlusUp
            Case False 'Move Left
                CursorPosition(IndexCH) = CursorPosition(IndexCH) - MoveAmount
            Case True 'Move Right
                CursorPosition(IndexCH) = CursorPosition(IndexCH) + MoveAmount
        End Select
    End Sub
    ''' <summary>
    ''' Redraws both channels and the status strip, and shows the previous-trigger marker only when
    ''' the previous trace is drawn.
    ''' </summary>
    Public Sub RefreshWaveMonitor()
        Call DrawDispCH(CH1)
        Call DrawDispCH(CH2)
        Call CondWave()
        If WaveView = 1 Then
            lblWaveTrg_Old.Visible = True
        Else
            lblWaveTrg_Old.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Draws a channel into a new bitmap sized to its picture box: grid, wave, then cursors. The
    ''' old image is detached and disposed before the new one is assigned, so each redraw frees the
    ''' previous bitmap.
    ''' </summary>
    Private Sub DrawDispCH(ByVal IndexCH As Short)
        If FlgInitWave = False Then Exit Sub
        If WindowState = FormWindowState.Minimized Then Exit Sub
        Dim WorkPictCH As PictureBox = WaveDispCH1
        If IndexCH = CH2 Then WorkPictCH = WaveDispCH2
        Dim g As Graphics
        Dim Cv As New Bitmap(WorkPictCH.Width, WorkPictCH.Height)
        g = Graphics.FromImage(Cv)
        Dim OldImage As System.Drawing.Image = WorkPictCH.Image
        WorkPictCH.Image = Nothing
        If OldImage IsNot Nothing Then OldImage.Dispose()
        Call DrawAxis(Cv, g, IndexCH)
        Call DrawWave(Cv, g, IndexCH)
        Call SetTrgLvView()
        ' The level markers are re-placed at once, while SetTrgView is queued to run after the
        ' current event returns.
        Call Me.BeginInvoke(New HMonDelegate(AddressOf SetTrgView))
        If CursorVisible = True Then Call DrawCursor(Cv, g, IndexCH)
        WorkPictCH.Image = Cv
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Same bitmap swap as DrawDispCH, for the status strip. Index 2 tells DrawCursor to draw the
    ''' lines and readouts but no channel values.
    ''' </summary>
    Private Sub CondWave()
        If FlgInitWave = False Then Exit Sub
        If WindowState = FormWindowState.Minimized Then Exit Sub

        Dim g As Graphics
        Dim Cv As New Bitmap(WaveDispSts.Size.Width, WaveDispSts.Size.Height)
        g = Graphics.FromImage(Cv)
        Dim OldImage As System.Drawing.Image = WaveDispSts.Image
        WaveDispSts.Image = Nothing
        If OldImage IsNot Nothing Then OldImage.Dispose()
        Call DrawAxisSts(Cv, g)
        Call DrawSts(Cv, g)
        If CursorVisible = True Then Call DrawCursor(Cv, g, 2)
        WaveDispSts.Image = Cv
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Grid of 6 horizontal and 10 vertical divisions; the middle lines are 3 pixels wide and the
    ''' others 1.
    ''' </summary>
    Private Sub DrawAxis(ByRef canvas As Bitmap, ByRef g As Graphics, ByVal IndexCH As Short)
        Dim x1, x2, y1, y2 As Integer

        Dim PenGrid As Pen
        Dim PenGridHalf As Pen
        PenGrid = New Pen(ColorTranslator.FromWin32(&H4000), 3)
        PenGridHalf = New Pen(ColorTranslator.FromWin32(&H4000), 1)
        For i As Integer = 1 To 5 '6div
            y1 = CInt((i * canvas.Height / 6))
            y2 = y1
            x1 = 0
            x2 = canvas.Width
            If i = 3 Then    'Center
                g.DrawLine(PenGrid, x1, y1, x2, y2)
            Else
                g.DrawLine(PenGridHalf, x1, y1, x2, y2)
            End If
        Next

        For i As Integer = 1 To 9 '10div
            ' Vertical lines sit at samples 28, 53, and so on up to 228, 25 apart, so the centre
            ' line falls at sample 128; width 512 puts it at pixel 256.
            x1 = CInt(((i * 25) + 3) * canvas.Width / SAMP_SIZE)
            x2 = x1
            y1 = 0
            y2 = canvas.Height
            If i = 5 Then    'Center
                g.DrawLine(PenGrid, x1, y1, x2, y2)
            Else
                g.DrawLine(PenGridHalf, x1, y1, x2, y2)
            End If
        Next
        PenGrid.Dispose()
        PenGridHalf.Dispose()
    End Sub
    ''' <summary>
    ''' Status grid: one thick horizontal centre line plus the same vertical divisions as DrawAxis.
    ''' </summary>
    Private Sub DrawAxisSts(ByRef canvas As Bitmap, ByRef g As Graphics)
        Dim x1, x2, y1, y2 As Integer

        Dim PenGrid As Pen
        Dim PenGridHalf As Pen
        PenGrid = New Pen(ColorTranslator.FromWin32(&H4000), 3)
        PenGridHalf = New Pen(ColorTranslator.FromWin32(&H4000), 1)


        x1 = 0
        x2 = WaveDispSts.ClientRectangle.Width
        y1 = CInt(WaveDispSts.ClientRectangle.Height / 2)
        y2 = y1
        g.DrawLine(PenGrid, x1, y1, x2, y2)
        For i As Integer = 1 To 9 '10div
            x1 = CInt(((i * 25) + 3) * WaveDispSts.ClientRectangle.Width / SAMP_SIZE)
            x2 = x1
            y1 = 0
            y2 = WaveDispSts.ClientRectangle.Height
            If i = 5 Then    'Center
                g.DrawLine(PenGrid, x1, y1, x2, y2)
            Else
                g.DrawLine(PenGridHalf, x1, y1, x2, y2)
            End If
        Next

        PenGrid.Dispose()
        PenGridHalf.Dispose()
    End Sub


    ''' <summary>
    ''' Draws one channel's trace for each shown slot, slot 2 first so slot 1 lands on top. Y is
    ''' ZeroTop - (value - offset) * height / span, so height 180, Zero 0, span 600 and value 300
    ''' give 0. X comes from GetPictX, so each slot is stretched to the current time axis. Slot 2 is
    ''' drawn with Pen_Wave and 1 pixel lower, slot 1 with Pen_Wave_Prev.
    ''' </summary>
    Private Sub DrawWave(ByRef canvas As Bitmap, ByRef g As Graphics, ByVal IndexCH As Short)
        Dim WaveData_MinusPrevious As Integer
        Dim ScaleV, ZeroTop, OffsetV As Double
        Dim ScaleVH As PictScaleWidth
        Dim Pen_Wave As New Pen(ColorTranslator.FromWin32(255), 1)
        Dim Pen_Wave_Prev As New Pen(ColorTranslator.FromWin32(37814271))
        Dim TrgPoint, PrevPoint, yy, xx As Integer
        Dim SelectIndex As Integer = SelectIndexCmbScale(IndexCH)
        Select Case SelectIndex
            Case 0
                ScaleV = 60.0
            Case 1
                ScaleV = 150.0
            Case 2
                ScaleV = 300.0
            Case 3
                ScaleV = 600.0
            Case 4
                ScaleV = 1500.0
            Case 5
                ScaleV = 3000.0
            Case 6
                ScaleV = 6000.0
            Case 7
                ScaleV = 15000.0
            Case Else
                ScaleV = 600.0
        End Select
        ' The source index picks the signal column of WaveDt; a negative value means no selection
        ' and falls back to 0.
        WaveData_MinusPrevious = SelectIndexCmbSrc(IndexCH)
        If WaveData_MinusPrevious < 0 Then WaveData_MinusPrevious = 0

        ZeroTop = (canvas.Height / 2) + (Zero(IndexCH) * canvas.Height / 30)
        OffsetV = Convert.ToDouble(ValueOffset(IndexCH))
        For LoopNewOld As Integer = WaveView + 1 To 1 Step -1
            '---- 横軸倍率はここで求める
            ScaleVH = GetWaveScale(LoopNewOld)
            ' Seeds yy with sample 0, so the first segment drawn is a single point.
            yy = CInt(ZeroTop - ((WaveDt(LoopNewOld, 0, WaveData_MinusPrevious) - OffsetV) * canvas.Height / ScaleV))
            TrgPoint = GetPictX(ScaleVH, 0)

            For Ctr As Short = 0 To SAMP_SIZE - 1
                ' xx keeps the previous sample's y, not an x.
                xx = yy
                yy = CInt(ZeroTop - ((WaveDt(LoopNewOld, Ctr, WaveData_MinusPrevious) - OffsetV) * canvas.Height / ScaleV))
                PrevPoint = TrgPoint
                TrgPoint = GetPictX(ScaleVH, Ctr)
                If LoopNewOld = 2 Then
                    g.DrawLine(Pen_Wave, PrevPoint, xx + (LoopNewOld - 1), TrgPoint, yy + (LoopNewOld - 1))
                Else
                    g.DrawLine(Pen_Wave_Prev, PrevPoint, xx + (LoopNewOld - 1), TrgPoint, yy + (LoopNewOld - 1))
                End If
            Next
        Next
        Pen_Wave.Dispose()
        Pen_Wave_Prev.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the chosen status bit as a two-level trace: y 12 when the bit is set and 38 when
    ''' clear. A vertical edge is drawn wherever the bit differs from the previous sample, and slot
    ''' 2 is drawn 1 pixel lower.
    ''' </summary>
    Private Sub DrawSts(ByRef canvas As Bitmap, ByRef g As Graphics)
        Dim SelectIndex As Integer = CmbStatus.SelectedIndex
        Dim ZeroPoint As Integer
        Dim BitData As Integer
        ' The status combo index picks the bit: 0 to 7 are bits 0 to 7 and 8 to 13 are bits 9 to
        ' 14, skipping bit 8. Any other index leaves BitData 0, so the trace stays low.
        Select Case SelectIndex
            Case 0
                BitData = &H1
            Case 1
                BitData = &H2
            Case 2
                BitData = &H4
            Case 3
                BitData = &H8
            Case 4
                BitData = &H10
            Case 5
                BitData = &H20
            Case 6
                BitData = &H40
            Case 7
                BitData = &H80
            Case 8
                BitData = &H200
            Case 9
                BitData = &H400
            Case 10
                BitData = &H800
            Case 11
                BitData = &H1000
            Case 12
                BitData = &H2000
            Case 13
                BitData = &H4000
        End Select
        Dim Pen_Wave As New Pen(ColorTranslator.FromWin32(255), 1)
        Dim Br_Wave As New SolidBrush(ColorTranslator.FromWin32(255))
        Dim Pen_Wave_Prev As New Pen(ColorTranslator.FromWin32(37814271))
        Dim Br_Wave_Prev As New SolidBrush(ColorTranslator.FromWin32(255))
        Dim xx, yy As Integer
        Dim WorkPen As Pen
        Dim WorkBr As SolidBrush
        Dim ScaleVH As PictScaleWidth
        For LoopNewOld As Integer = WaveView + 1 To 1 Step -1
            '---- 横軸倍率はここで求める
            ScaleVH = GetWaveScale(LoopNewOld)
            If LoopNewOld = 2 Then
                WorkPen = Pen_Wave
                WorkBr = Br_Wave
            Else
                WorkPen = Pen_Wave_Prev
                WorkBr = Br_Wave_Prev
            End If
            For Ctr As Short = 0 To SAMP_SIZE - 1       '    Connect To Next Sample
                xx = GetPictX(ScaleVH, Ctr)
                ' yy here is the x of the next sample; for sample 255 it is sample 256, the right
                ' end.
                yy = GetPictX(ScaleVH, CShort(Ctr + 1))
                If (CondDt(LoopNewOld, Ctr) And BitData) = 0 Then
                    ZeroPoint = 38
                Else
                    ZeroPoint = 12
                End If
                g.FillRectangle(WorkBr, xx, ZeroPoint + (LoopNewOld - 1), 1, 1)
                g.DrawLine(WorkPen, xx, ZeroPoint + (LoopNewOld - 1), yy, ZeroPoint + (LoopNewOld - 1))
                If Ctr > 0 Then
                    If (CondDt(LoopNewOld, Ctr) And BitData) <> (CondDt(LoopNewOld, CShort(Ctr - 1)) And BitData) Then
                        g.DrawLine(WorkPen, xx, 38 + (LoopNewOld - 1), xx, 12 + (LoopNewOld - 1))
                    End If
                End If
            Next Ctr
        Next LoopNewOld
        Pen_Wave.Dispose()
        Br_Wave.Dispose()
        Pen_Wave_Prev.Dispose()
        Br_Wave_Prev.Dispose()
    End Sub
    ''' <summary>
    ''' Returns the range of a slot's samples that spans the plot width at the current ms/div,
    ''' pivoting on slot 1's trigger. Trigger 128, combo 50 and slot resolution 100 give Left 64 and
    ''' Right 192, so the middle half of the coarser capture fills the width. A 20 ms offset adds 20
    ''' / 2 * 0.5 = 5 samples to both. With an empty combo the full 0 to 256 is used.
    ''' </summary>
    Private Function GetWaveScale(ByVal NewOld As Integer) As PictScaleWidth
        Dim WorkScale As Double
        Dim Scale As Double
        Dim Offset As Double
        Dim PictScale As PictScaleWidth
        If CmbScaleH.Text <> "" Then
            WorkScale = CDbl(CmbScaleH.Text)
            Scale = WorkScale * 10 / 250
            Offset = Convert.ToDouble(UDOffsetH.Value) / Scale * (WorkScale / HorizReso(NewOld))
            PictScale.Left = CInt(WaveTrgPos(1) + (((0.0 - WaveTrgPos(1)) * WorkScale) / HorizReso(NewOld)) + Offset)
            PictScale.Right = CInt(WaveTrgPos(1) + (((CDbl(SAMP_SIZE) - WaveTrgPos(1)) * WorkScale) / HorizReso(NewOld)) + Offset)
        Else
            PictScale.Left = 0
            PictScale.Right = SAMP_SIZE
        End If
        Return PictScale
    End Function
    ''' <summary>
    ''' Linear map from sample to pixel across that range; Left 64, Right 192 and width 512 put
    ''' sample 128 at pixel 256.
    ''' </summary>
    Private Function GetPictX(ByVal hScale As PictScaleWidth, ByVal samp As Short) As Integer
        Return CInt(((samp - hScale.Left) * WaveDispCH1.ClientRectangle.Width) / (hScale.Right - hScale.Left))
    End Function
    ''' <summary>
    ''' Draws dotted lines for cursors A and B, and writes their times, their difference and the
    ''' matching frequency to the labels. On the channel canvases it also prints each trace's value
    ''' at each cursor.
    ''' </summary>
    Private Sub DrawCursor(ByRef canvas As Bitmap, ByRef g As Graphics, ByVal IndexCH As Short)
        Dim Scale As Double
        Dim Offset As Double

        Dim PenCursorA As Pen
        Dim PenCursorB As Pen
        Dim CursorPixA As Integer
        Dim CursorPixB As Integer
        Dim BrushCursorA As System.Drawing.Brush
        Dim BrushCursorB As System.Drawing.Brush
        Dim CsrPosNow, CsrPosOld, CsrPosDef As Double

        Dim CursorLabel As String
        PenCursorA = New Pen(ColorTranslator.FromWin32(&HFF00), 1)
        PenCursorB = New Pen(ColorTranslator.FromWin32(&HFFFF00), 1)
        Dim CursorValue As Integer

        If CmbScaleH.Text <> "" Then
            Scale = CDbl(CmbScaleH.Text) * 10 / 250
            Offset = Convert.ToDouble(UDOffsetH.Value) / Scale
            CursorPixA = CInt((WaveTrgPos(1) + (CursorPosition(CursorA) / Scale) - Offset) * canvas.Width / SAMP_SIZE)
            CursorPixB = CInt((WaveTrgPos(1) + (CursorPosition(CursorB) / Scale) - Offset) * canvas.Width / SAMP_SIZE)
        Else
            Scale = 1.0
            CursorPixA = 0
            CursorPixB = 0
        End If
        ''--- カーソルライン 
        PenCursorA.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        PenCursorB.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        g.DrawLine(PenCursorA, CursorPixA, 0, CursorPixA, canvas.Height)      '縦線
        g.DrawLine(PenCursorB, CursorPixB, 0, CursorPixB, canvas.Height)      '縦線
        PenCursorA.Dispose()
        PenCursorB.Dispose()

        '--- カーソル値/差
        CsrPosNow = CursorPosition(CursorA)
        CsrPosOld = CursorPosition(CursorB)
        If (CsrPosNow - CsrPosOld) <> 0 Then
            ' 1000 / |B - A| turns a difference in ms into Hz; A at 10 ms and B at 30 ms give 50
            ' Hz, and equal cursors give 0.
            CsrPosDef = Math.Abs(1000 / (CsrPosOld - CsrPosNow))    '周波数
        Else
            CsrPosDef = 0
        End If
        ' Scale 0.2 or 0.4 means 5 or 10 ms/div, where one sample is under 1 ms, so the readouts
        ' keep one decimal.
        If Scale = 0.2 Or Scale = 0.4 Then
            ' Padding with spaces and taking the last five characters right-aligns the number in
            ' five columns.
            lblCursorPos_Now.Text = "A:" + Strings.Right("     " + Format(CsrPosNow, "##0.0"), 5) + "ms"
            lblCursorPos_Old.Text = "B:" + Strings.Right("     " + Format(CsrPosOld, "##0.0"), 5) + "ms"
            lblCursorPos_Def.Text = "d :" + Format(CsrPosOld - CsrPosNow, "##0.0") + "ms(" + Format(CsrPosDef, "##0.0") + "Hz)"
        Else
            lblCursorPos_Now.Text = "A:" + Strings.Right("     " + Format(CsrPosNow, "0"), 5) + "ms"
            lblCursorPos_Old.Text = "B:" + Strings.Right("     " + Format(CsrPosOld, "0"), 5) + "ms"
            lblCursorPos_Def.Text = "d :" + Format(CsrPosOld - CsrPosNow, "0") + "ms(" + Format(CsrPosDef, "0.0") + "Hz)"
        End If
        ''--- カーソルの波形値
        If IndexCH = CH1 OrElse IndexCH = CH2 Then
            ' Values at cursor A go top left and at cursor B top right: slot 1 on the first row
            ' and, in NewAndOld view, slot 2 below it.
            If SelectIndexCmbSrc(IndexCH) >= 0 Then
                Dim Font As System.Drawing.Font = New System.Drawing.Font("MS P Gothic", 9)
                BrushCursorA = New SolidBrush(Color.Lime)
                BrushCursorB = New SolidBrush(ColorTranslator.FromWin32(&HFFFF00))
                Dim AreaCurA As New RectangleF(5, 5, 100, 15)       '連続データを表示するスペース
                Dim AreaCurB As New RectangleF(5, 20, 100, 15)
                Dim AreaCurATop As RectangleF
                Dim AreaCurBTop As RectangleF
                CursorValue = CursorWaveData(CursorA, IndexCH, NewData)
                CursorLabel = Str_Cursor(0) + CStr(CursorValue)
                g.DrawString(CursorLabel, Font, BrushCursorA, AreaCurA)
                If WaveView = NewAndOld Then                    '今回＋前回
                    CursorValue = CursorWaveData(CursorA, IndexCH, OldData)
                    CursorLabel = Str_Cursor(1) + CStr(CursorValue)
                    g.DrawString(CursorLabel, Font, BrushCursorA, AreaCurB)
                End If

                AreaCurATop = New RectangleF(canvas.Width - 80, 5, 100, 15)   '連続データを表示するスペース
                AreaCurBTop = New RectangleF(canvas.Width - 80, 20, 100, 15)
                CursorValue = CursorWaveData(CursorB, IndexCH, NewData)
                CursorLabel = Str_Cursor(0) + CStr(CShort(CursorValue))
                g.DrawString(CursorLabel, Font, BrushCursorB, AreaCurATop)
                If WaveView = NewAndOld Then                '今回＋前回
                    CursorValue = CursorWaveData(CursorB, IndexCH, OldData)
                    CursorLabel = Str_Cursor(1) + CStr(CursorValue)
                    g.DrawString(CursorLabel, Font, BrushCursorB, AreaCurBTop)
                End If

                Font.Dispose()
                BrushCursorA.Dispose()
                BrushCursorB.Dispose()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads a trace at a cursor by linear interpolation. The cursor time becomes a fractional
    ''' sample of the slot: trigger + time / ms per sample * combo / slot resolution. For example,
    ''' 11 ms at 50 ms/div with slot resolution 50 gives 128 + 5.5 = 133.5, halfway between samples
    ''' 133 and 134. Positions at or beyond 0 and 255, an empty combo, or any exception give 0.
    ''' </summary>
    Private Function CursorWaveData(ByRef CursorAB As Short, ByRef IndexCH As Short, ByRef NewOld As Short) As Integer
        Dim Scale As Double
        Dim PosTmp As Double
        Dim SampTmp As Double
        Dim Samp As Integer
        Dim V1, V2, V3 As Double
        Dim TmpVal As Integer
        Try
            If CmbScaleH.Text = "" Then
                TmpVal = 0
            Else
                Scale = CDbl(CmbScaleH.Text) * 10 / 250
                PosTmp = CursorPosition(CursorAB)
                SampTmp = WaveTrgPos(1) + PosTmp / Scale * CDbl(CmbScaleH.Text) / HorizReso(NewOld)
                If SampTmp < SAMP_SIZE - 1 And SampTmp > 0 Then
                    Samp = CInt(Fix(SampTmp))
                    V1 = SampTmp - Samp
                    V2 = WaveDt(NewOld, Samp, SelectIndexCmbSrc(IndexCH))
                    V3 = WaveDt(NewOld, Samp + 1, SelectIndexCmbSrc(IndexCH))
                    TmpVal = CInt(V2 + ((V3 - V2) * V1))
                Else
                    TmpVal = 0
                End If
            End If
        Catch ex As Exception
            TmpVal = 0
        End Try
        Return TmpVal
    End Function
    ''' <summary>
    ''' Range of sample indices that GetPictX maps onto the plot width.
    ''' </summary>
    Private Structure PictScaleWidth
        Public Left As Integer
        Public Right As Integer
    End Structure
    ''' <summary>
    ''' Highlights the zero strip of the channel whose index is in the sender's text and makes that
    ''' strip the active control.
    ''' </summary>
    Private Sub DummyTxt_gotfocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case CShort(TryCast(sender, TextBox).Text)
            Case CH1
                PnlCursorZero_CH1.BackColor = System.Drawing.Color.LightSteelBlue
                ActiveControl = PnlCursorZero_CH1
            Case CH2
                PnlCursorZero_CH2.BackColor = System.Drawing.Color.LightSteelBlue
                ActiveControl = PnlCursorZero_CH2
        End Select
    End Sub
    Private Sub DummyTxt_lostfocus(ByVal sender As Object, ByVal e As System.EventArgs)
        PnlCursorZero_CH1.BackColor = System.Drawing.Color.Transparent
        PnlCursorZero_CH2.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Runs on mouse release over the save button. Saves slot 1 to the file chosen in the dialog,
    ''' in the binary layout when the first filter is picked and as CSV otherwise, and remembers the
    ''' folder in the settings.
    ''' </summary>
    Private Sub CmdFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSaveFile.MouseUp
        SaveFileDialog1.Filter = NameFileWVS + "|" + NameFileCSV
        SaveFileDialog1.InitialDirectory = My.Settings.InitialDirectory
        Dim ret As DialogResult
        ret = SaveFileDialog1.ShowDialog
        If Not (ret = DialogResult.Cancel) Then
            My.Settings.InitialDirectory = System.IO.Path.GetDirectoryName(SaveFileDialog1.FileName)

            If (SaveFileDialog1.FilterIndex = 1) Then
                ' Binary layout: 7 shorts per sample (status, then signals 0 to 5) for 256
                ' samples, which is 1792 shorts, followed by a 20-short trailer, 1812 shorts in
                ' all.
                Dim ArrayWork(SAMP_SIZE * 7 + 19) As Short
                Dim Ctr As Integer
                Dim Repo As Integer
                '--- 常に新データを保存
                For Ctr = 0 To SAMP_SIZE - 1
                    Repo = Ctr * 7
                    ArrayWork(Repo) = CondDt(NewData, Ctr)
                    ArrayWork(Repo + 1) = WaveDt(NewData, Ctr, 0)
                    ArrayWork(Repo + 2) = WaveDt(NewData, Ctr, 1)
                    ArrayWork(Repo + 3) = WaveDt(NewData, Ctr, 2)
                    ArrayWork(Repo + 4) = WaveDt(NewData, Ctr, 3)
                    ArrayWork(Repo + 5) = WaveDt(NewData, Ctr, 4)
                    ArrayWork(Repo + 6) = WaveDt(NewData, Ctr, 5)
                Next


                ' Trailer order: trigger source index, edge, position, the horizontal combo index
                ' of the capture's resolution (an index, not the value, which the loader feeds
                ' back through Tumamibf), both VertReso, both Zero, the status index, both
                ' DataSrc, then zeros.
                Repo = SAMP_SIZE * 7
                ArrayWork(Repo) = CShort(CmbTrig.SelectedIndex) 'TriggerSource
                ArrayWork(Repo + 1) = CShort(TrgSlope) 'TriggerEdge
                ArrayWork(Repo + 2) = TrgPosition
                'A/D分解能
                ArrayWork(Repo + 3) = CShort(CmbScaleH.FindString(CStr(HorizReso(NewData))))
                ArrayWork(Repo + 4) = VertReso(CH1)
                ArrayWork(Repo + 5) = VertReso(CH2)
                ArrayWork(Repo + 6) = Zero(CH1)
                ArrayWork(Repo + 7) = Zero(CH2)
                ArrayWork(Repo + 8) = CShort(CmbStatus.SelectedIndex)  'StateMonto
                ArrayWork(Repo + 9) = DataSrc(CH1)
                ArrayWork(Repo + 10) = DataSrc(CH2)
                For Ctr = Repo + 11 To SAMP_SIZE * 7 + 19
                    ArrayWork(Ctr) = 0
                Next
                ' Finally closes file 2 even when the write throws.
                FileOpen(2, SaveFileDialog1.FileName, OpenMode.Binary, OpenAccess.Write)
                Try
                    FilePut(2, ArrayWork)
                Finally
                    FileClose(2)
                End Try

            Else
                Dim Ctr As Short
                Dim HScale As Double
                Dim Repo As Integer
                ' The ms per sample for the CSV time column is the combo value divided by 25.
                ' Index 3 (50 ms/div) gives 2, so sample 10 is written as 20.
                Select Case CmbScaleH.FindString(CStr(HorizReso(NewData)))
                    Case 0
                        HScale = 0.2
                    Case 1
                        HScale = 0.4
                    Case 2
                        HScale = 1.0
                    Case 3
                        HScale = 2.0
                    Case 4
                        HScale = 4.0
                    Case 5
                        HScale = 10.0
                    Case 6
                        HScale = 20.0
                    Case 7
                        HScale = 40.0
                    Case Else
                        HScale = 0.2
                End Select
                FileOpen(2, SaveFileDialog1.FileName, OpenMode.Output)
                Try
                    Dim BufLine As String
                    '見出し行を書き込む
                    BufLine = ""
                    ' The header row is eight localized strings, each followed by a comma.
                    For Repo = 20 To 27
                        BufLine += GetStr("HMonStr", Repo + Lang_Offset) + ","
                    Next
                    PrintLine(2, BufLine)
                    For Ctr = 0 To SAMP_SIZE - 1
                        PrintLine(2, CStr(Ctr * HScale) + "," + CStr(WaveDt(NewData, Ctr, 0)) + "," _
                                                    + CStr(WaveDt(NewData, Ctr, 1)) + "," _
                                                    + CStr(WaveDt(NewData, Ctr, 2)) + "," _
                                                    + CStr(WaveDt(NewData, Ctr, 3)) + "," _
                                                    + CStr(WaveDt(NewData, Ctr, 4)) + "," _
                                                    + CStr(WaveDt(NewData, Ctr, 5)) + "," _
                                                    + CStr(CondDt(NewData, Ctr)))
                    Next
                Finally
                    FileClose(2)
                End Try
            End If
            ' Only the bare name is kept, so both dialogs next propose it inside the remembered
            ' folder.
            SaveFileDialog1.FileName = System.IO.Path.GetFileName(SaveFileDialog1.FileName)
            OpenFileDialog1.FileName = System.IO.Path.GetFileName(SaveFileDialog1.FileName)

        End If
    End Sub

    ''' <summary>
    ''' Runs on mouse release over the open button. Shifts the shown capture into slot 2 so it
    ''' becomes the previous trace, loads the binary file into slot 1, restores the trailer settings
    ''' and redraws.
    ''' </summary>
    Private Sub CmdFileRead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnOpenFile.MouseUp
        OpenFileDialog1.Filter = NameFileWVS
        OpenFileDialog1.InitialDirectory = My.Settings.InitialDirectory

        Dim ret As DialogResult
        ret = OpenFileDialog1.ShowDialog
        If Not (ret = DialogResult.Cancel) Then
            Dim ArrayWork(SAMP_SIZE * 7 + 19) As Short
            My.Settings.InitialDirectory = System.IO.Path.GetDirectoryName(OpenFileDialog1.FileName)

            ' FileGet is passed an Array variable, and the filled array is cast back to Short()
            ' below; record 1 is the first byte in Binary mode.
            Dim ArrWork As Array = ArrayWork
            FileOpen(2, OpenFileDialog1.FileName, OpenMode.Binary, OpenAccess.Read)
            Try
                FileGet(2, ArrWork, 1)
            Finally
                FileClose(2)
            End Try
            ArrayWork = DirectCast(ArrWork, Short())

            Dim Ctr As Integer
            Dim Base As Integer
            Call DataCopy(NewData)
            For Ctr = 0 To SAMP_SIZE - 1
                Base = Ctr * 7
                CondDt(NewData, Ctr) = ArrayWork(Base)
                WaveDt(NewData, Ctr, 0) = ArrayWork(Base + 1)
                WaveDt(NewData, Ctr, 1) = ArrayWork(Base + 2)
                WaveDt(NewData, Ctr, 2) = ArrayWork(Base + 3)
                WaveDt(NewData, Ctr, 3) = ArrayWork(Base + 4)
                WaveDt(NewData, Ctr, 4) = ArrayWork(Base + 5)
                WaveDt(NewData, Ctr, 5) = ArrayWork(Base + 6)
            Next

            Base = SAMP_SIZE * 7
            ' Combo indices are range-checked against the item counts, and -1 is allowed and
            ' clears the selection. The horizontal index is likewise taken into Tumamibf only when
            ' it is within CmbScaleH's items.
            If ArrayWork(Base) >= -1 And ArrayWork(Base) < CmbTrig.Items.Count Then CmbTrig.SelectedIndex = ArrayWork(Base) 'TriggerSource
            If ArrayWork(Base + 1) >= 0 Then TrgSlope = CUShort(ArrayWork(Base + 1)) Else TrgSlope = 0 'TriggerEdge
            Call TrgSlope_change()
            ' TrgPosition is not checked here; SetTrgView clamps it to 0..256 further down.
            TrgPosition = ArrayWork(Base + 2)
            WaveTrgPos(1) = TrgPosition

            Zero(CH1) = ArrayWork(Base + 6)
            Zero(CH2) = ArrayWork(Base + 7)
            If ArrayWork(Base + 8) >= -1 And ArrayWork(Base + 8) < CmbStatus.Items.Count Then CmbStatus.SelectedIndex = ArrayWork(Base + 8)  'StateMonto
            ' SetZero clamps the loaded zero values to -15..15.
            Call SetZero(CH1)
            Call SetZero(CH2)
            DataSrc(CH1) = ArrayWork(Base + 9)
            DataSrc(CH2) = ArrayWork(Base + 10)

            'A/D分解能
            If ArrayWork(Base + 3) >= 0 And ArrayWork(Base + 3) < CmbScaleH.Items.Count Then Tumamibf = CUShort(ArrayWork(Base + 3))
            VertReso(CH1) = ArrayWork(Base + 4)
            VertReso(CH2) = ArrayWork(Base + 5)


            Call LoadWaveSrc()
            ' LoadWaveScale also overwrites the previous slot's resolution with the combo value.
            ' The value DataCopy just copied is therefore saved and put back, keeping the previous
            ' trace on its own time scale.
            Dim OldReso As Short = HorizReso(OldData)
            Call LoadWaveScale()
            HorizReso(OldData) = OldReso
            Call SetTrgView()
            Call RefreshWaveMonitor()
            OpenFileDialog1.FileName = OpenFileDialog1.SafeFileName
            SaveFileDialog1.FileName = OpenFileDialog1.SafeFileName
        End If
    End Sub


    ''' <summary>
    ''' Copies slot NewOld into slot NewOld + 1: every sample's status and six signals, plus the
    ''' trigger sample and resolution. With NewData this turns the current capture into the previous
    ''' one. The arrays have a slot 3, so NewOld up to 2 stays in range.
    ''' </summary>
    Friend Sub DataCopy(ByRef NewOld As Short)
        Dim WorkNewOld As Short
        Dim Ctr As Short
        WorkNewOld = CShort(NewOld + 1)
        For Ctr = 0 To SAMP_SIZE - 1
            CondDt(WorkNewOld, Ctr) = CondDt(NewOld, Ctr)
            WaveDt(WorkNewOld, Ctr, 0) = WaveDt(NewOld, Ctr, 0)
            WaveDt(WorkNewOld, Ctr, 1) = WaveDt(NewOld, Ctr, 1)
            WaveDt(WorkNewOld, Ctr, 2) = WaveDt(NewOld, Ctr, 2)
            WaveDt(WorkNewOld, Ctr, 3) = WaveDt(NewOld, Ctr, 3)
            WaveDt(WorkNewOld, Ctr, 4) = WaveDt(NewOld, Ctr, 4)
            WaveDt(WorkNewOld, Ctr, 5) = WaveDt(NewOld, Ctr, 5)
        Next
        WaveTrgPos(WorkNewOld) = WaveTrgPos(NewOld)
        HorizReso(WorkNewOld) = HorizReso(NewOld)
    End Sub
End Class
