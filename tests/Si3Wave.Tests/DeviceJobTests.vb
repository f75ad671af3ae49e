Imports Si3Wave

' The jobs that talk to a drive, through 002's own forms
' and the pretend drive of DeviceJobBase.
<Collection("App")>
Public Class DeviceJobTests
    Inherits DeviceJobBase

    Private ReadOnly userPrm(,) As UInteger = DirectCast(grob_status.ViewPrmUser.Clone(), UInteger(,))
    Private ReadOnly sysPrm() As UShort = DirectCast(grob_status.ViewPrmSys.Clone(), UShort())
    Private ReadOnly linkPrm() As UShort = DirectCast(grob_status.ViewLinkUnit.Clone(), UShort())
    Private ReadOnly hosei() As UShort = DirectCast(grob_status.ViewHoseiTbl.Clone(), UShort())
    Private ReadOnly motorPrm(,) As UShort = DirectCast(grob_status.ViewMotorPrm.Clone(), UShort(,))

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        Array.Copy(userPrm, grob_status.ViewPrmUser, userPrm.Length)
        Array.Copy(sysPrm, grob_status.ViewPrmSys, sysPrm.Length)
        Array.Copy(linkPrm, grob_status.ViewLinkUnit, linkPrm.Length)
        Array.Copy(hosei, grob_status.ViewHoseiTbl, hosei.Length)
        Array.Copy(motorPrm, grob_status.ViewMotorPrm, motorPrm.Length)
    End Sub

    ' The RW checksum: Hex(sum of every field after the command, mod &H10000).
    Private Shared Function RwSum(frame As String) As String
        Dim f() As String = frame.Split(";"c)
        Dim sum As Integer = f.Skip(1).Take(f.Length - 2).Sum(Function(x) Convert.ToInt32(x, 16))
        Return Hex(sum Mod &H10000)
    End Function

    ' The first MP reply starts the automatic read; the RR replies become the user parameters.
    <Fact>
    Public Sub UserParametersAreReadFromTheDriveAfterConnecting()
        Si3Wave.My.MySettings.Default.AutoPrmRead_Fg = True
        drive.Memory(&H4004) = &H1234 : drive.Memory(&H4005) = 1     ' N0002 = &H11234
        drive.Memory(&H4154) = 1500                                  ' N0310 (jog speed)
        drive.Memory(&H4812) = &HFFF6 : drive.Memory(&H4813) = &HFFFF ' N0409 = -10
        drive.Connect()
        drive.RunUntil(Function() grob_tbl.FrmDevice.CommStartupFg)

        Assert.Equal({"INFDR", "RR;2016;5", "MP", "RR;4000;20", "RR;4020;A", "RR;4040;20"}, drive.Got.Take(6))
        Assert.Equal(&H11234UI, grob_status.ViewPrmUser(0, 2))
        Assert.Equal(1500UI, grob_status.ViewPrmUser(3, 10))
        Assert.Equal(&HFFFFFFF6UI, grob_status.ViewPrmUser(4, 9))
        Assert.Equal("1500", PrmInit.TxtBoxPrm(3, 10).Text)
        Assert.Equal("-10", PrmInit.TxtBoxPrm(4, 9).Text)
        Assert.Equal("1500", grob_tbl.FrmCommand.txtJogPrm_V.Text)
    End Sub

    ' The write button sends every group as RW frames with their checksum, then FLSCT;0.
    <Fact>
    Public Sub UserParametersAreWrittenToTheDriveWithChecksums()
        ConnectWithoutRead()
        grob_status.ViewPrmUser(0, 2) = &H11234UI
        grob_status.ViewPrmUser(3, 10) = 1500
        drive.ClickAnswering(grob_tbl.FrmUprm.BtnWriteServo)

        Dim writes = drive.Got.Where(Function(f) f.StartsWith("RW;")).ToList()
        Assert.Equal(10, writes.Count)   ' 42, 56, 44, 32 and 80 words in blocks of 32
        Assert.StartsWith("RW;4000;20;", writes(0))
        Assert.Equal({"1234", "1"}, writes(0).Split(";"c).Skip(7).Take(2))   ' N0002, low word first
        Assert.All(writes, Sub(f) Assert.Equal(RwSum(f), f.Split(";"c).Last()))
        Assert.Contains("FLSCT;0", drive.Got)
        Assert.Equal(&H1234US, drive.Word(&H4004))
        Assert.Equal(1US, drive.Word(&H4005))
        Assert.Equal(1500US, drive.Word(&H4154))
        Assert.False(grob_tbl.FrmCommSts.Visible)
    End Sub

    ' ALMP and ALHP replies fill the alarm screen's grids, names from the ALM resources; a
    ' double-click on history row n reads that entry's snapshot, slot n + 1 at 256 * (n + 1).
    <Fact>
    Public Sub AlarmsAndHistoryShowAndAHistoryEntryReadsItsSnapshot()
        ConnectWithoutRead()
        drive.Alarms(0) = &H100 : drive.Alarms(1) = &HA01
        drive.History(0) = &H200 : drive.History(1) = &H100
        drive.Memory(&H200) = &H100    ' word 0 of slot 2: its alarm code
        Dim alarm As Alarm = grob_tbl.FrmAlarm
        Dim opening As Integer = drive.Got.Count
        OpenFromTree(grob_str.GetStr("almstr", 0 + grob_str.Lang_Offset), alarm)
        drive.RunUntil(Function() drive.Got.Skip(opening).Contains("ALMP") AndAlso drive.Got.Skip(opening).Contains("ALHP"), 10)

        Assert.Equal(2, alarm.GridViewAlarm.Rows.Count)
        Assert.Equal("0A01", CStr(alarm.GridViewAlarm.Rows(1).Cells(alarm.NumALM.Index).Value))
        Assert.Equal("ALM00100", CStr(alarm.GridViewAlarm.Rows(0).Cells(alarm.NowALM.Index).Value))
        Assert.Equal("ALM00A01", CStr(alarm.GridViewAlarm.Rows(1).Cells(alarm.NowALM.Index).Value))
        Assert.Equal("ALM00200", CStr(alarm.GridViewAlarmHist.Rows(0).Cells(alarm.NameAlarm.Index).Value))
        Assert.Equal(2, CInt(alarm.GridViewAlarmHist.Rows(1).Cells(alarm.HistNum.Index).Value))

        ' Slot 0 clears and slot 3 rises past the free slot 2: each alarm stays on its slot's row.
        drive.Alarms(0) = 0 : drive.Alarms(3) = &H100
        Dim polled As Integer = drive.Got.Count
        drive.RunUntil(Function() drive.Got.Skip(polled).Count(Function(f) f = "ALMP") >= 2, 10)
        Assert.Equal({"", "0A01", "", "0100"}, alarm.GridViewAlarm.Rows.Cast(Of DataGridViewRow).Select(Function(r) "" & CStr(r.Cells(alarm.NumALM.Index).Value)))

        opened.Add(grob_tbl.FrmMonsin)
        Dim before As Integer = drive.Got.Count
        TestUi.CallPrivate(alarm, "GridViewAlarmHist_CellDoubleClick", alarm.GridViewAlarmHist, New DataGridViewCellEventArgs(alarm.NameAlarm.Index, 1))
        drive.RunUntil(Function() grob_tbl.FrmMonsin.BtnSaveMNT.Enabled, 40)
        Dim reads = drive.Got.Skip(before).Where(Function(f) f.StartsWith("RR;")).ToList()
        Assert.Equal("RR;200;0010", reads.First())
        Assert.Equal("RR;2F0;0010", reads.Last())
        Assert.Equal(16, reads.Count)
        Assert.Equal("ALM00100", grob_tbl.FrmMonsin.LblNameALM.Text)
    End Sub

    ' An MP reply sets the status monitor's numbers and lamps.
    <Fact>
    Public Sub StatusMonitorShowsTheMpWords()
        ConnectWithoutRead()
        Dim mon As Mon2 = grob_tbl.FrmMon2
        OpenFromTree(grob_str.GetStr("monstr", 0 + grob_str.Lang_Offset), mon)
        drive.MP(0) = &H2                 ' IN1
        drive.MP(2) = &H80000021UI        ' RDY, INP, EMC_O
        drive.MP(10) = &HFF38             ' speed -200
        drive.MP(13) = &HFFFFFF9CUI       ' position -100
        drive.MP(16) = 7                  ' point 7
        drive.RunUntil(Function() mon.LblNUM_POS_Dt.Text.Trim() = "-100", 4)

        Assert.Equal("-200", mon.LblNUM_CS_Dt.Text.Trim())
        Assert.Equal("7", mon.LblNUM_PTN_Dt.Text.Trim())
        Assert.Equal("ON", mon.LblDosa_RDY_Cond.Text)
        Assert.Equal("ON", mon.LblDosa_INP_Cond.Text)
        Assert.Equal("ON", mon.LblDosa_EMC_O_Cond.Text)
        Assert.Equal("OFF", mon.LblDosa_ALM_Cond.Text)
        Assert.Equal(Color.Lime, mon.LblDosa_RDY_Cond.BackColor)
        Assert.Equal("CLOSE", mon.LblIO_IN1_Cond.Text)
        Assert.Equal("OPEN", mon.LblIO_IN0_Cond.Text)
    End Sub

    ' The axis name dialog sends DRSERWR with the serial and the new name.
    <Fact>
    Public Sub AxisNameIsRewrittenThroughTheNameDialog()
        ConnectWithoutRead()
        Dim shownName As String = Nothing
        Answer("DrName", Sub(f)
                             Dim d As DrName = DirectCast(f, DrName)
                             shownName = d.TxtAxisName.Text
                             d.TxtAxisName.Text = "Lift"
                             d.BtnOK.PerformClick()
                         End Sub)
        OpenFromTree(grob_str.GetStr("DrNameStr", 0 + grob_str.Lang_Offset), Nothing)
        drive.RunUntil(Function() drive.Got.Contains("DRSERWR;SER01;Lift"), 4)
        Assert.Equal("Axis1", shownName)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is DrName)
    End Sub

    ' Change axis while connected waits for the next reply, then the main panel is back.
    <Fact>
    Public Sub ChangeAxisWhileConnectedReturnsToTheMainPanel()
        ConnectWithoutRead()
        TestUi.CallPrivate(grob_tbl.FrmListTree.BtnAxisChange, "OnClick", EventArgs.Empty)
        Assert.True(grob_serial.RequestChangeDevice)
        Assert.True(grob_tbl.FrmParent.Visible)
        drive.Step()
        Assert.False(grob_serial.RequestChangeDevice)
        Assert.True(grob_tbl.FrmMainPanel.Visible)
        Assert.False(grob_tbl.FrmParent.Visible)
        Assert.False(grob_tbl.FrmDevice.SerialPort1.IsOpen)
        Assert.Equal(grob_serial.MD_OFFLINE, grob_serial.CommMode)
    End Sub

    ' The debug menu's reload (superuser) while connected ends as the start does: the
    ' drive's port freed, the new screens loaded (the system parameter rows that reads and files
    ' fill), the splash closed, the main panel showing.
    <Fact>
    Public Sub ReloadFromTheDebugMenuEndsAtTheMainPanel()
        ConnectWithoutRead()
        Dim device As DeviceInfo = grob_tbl.FrmDevice
        grob_debug.SuperUser(True)
        grob_tbl.FrmParent.レジストリの初期化とリセットToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.False(device.SerialPort1.IsOpen)
        Assert.Equal(&HE0, grob_tbl.FrmSprm.GridViewSystem.Rows.Count)
        Assert.False(grob_tbl.FrmSplash.Visible)
        Assert.True(grob_tbl.FrmMainPanel.Visible)
        Assert.False(grob_tbl.FrmParent.Visible)
    End Sub

    ' A refused command: ERR code 4 shows its message box.
    <Fact>
    Public Sub RefusedCommandShowsTheErrorMessage()
        ConnectWithoutRead()
        drive.Special = Function(f) If(f = "SVON", "ERR;4", Nothing)
        Dim shown As List(Of String) = TestUi.DismissMessageBoxes()
        Dim svon As Control = grob_tbl.FrmCommand.FBtnSVON.Controls(0)
        TestUi.CallPrivate(svon, "OnClick", EventArgs.Empty)
        drive.RunUntil(Function() drive.Got.Contains("SVON"), 4)
        Assert.Equal(1, shown.Count)
        Assert.Contains("CommCmdErr00002", shown(0))
        Assert.Contains("CommCmdErr00000", shown(0))
    End Sub

    ' The page read fills the point grid from 16-word points and enables the page write, which
    ' sends them back as RW frames of two points with their checksum.
    <Fact>
    Public Sub PointTablePageIsReadAndWritten()
        ConnectWithoutRead()
        Dim tbl As Tbl_Writ = grob_tbl.FrmPtbl
        OpenFromTree(grob_str.GetStr("PntStr", 0 + grob_str.Lang_Offset), tbl)
        ' A file gives every point's words 7; the page read below leaves the other pages so.
        Dim sevens As String = IO.Path.Combine(IO.Path.GetTempPath(), "sevens.s3pt")
        IO.File.WriteAllBytes(sevens, Enumerable.Repeat(New Byte() {7, 0, 0, 0}, 257 * 16).SelectMany(Function(b) b).ToArray())
        AnswerFile(tbl.OpenFileDialog1, sevens)
        TestUi.CallPrivate(tbl.BtnOpenFile, "OnClick", EventArgs.Empty)
        IO.File.Delete(sevens)
        drive.Memory(&H5030) = &H3039 : drive.Memory(&H5031) = 0   ' point 3: move 12345
        drive.Memory(&H5032) = 600                                ' speed
        drive.ClickAnswering(tbl.BtnReadServo_Now)
        Dim reads = drive.Got.Where(Function(f) f.StartsWith("RR;5")).ToList()
        Assert.Equal(16, reads.Count)
        Assert.Equal("RR;5000;20", reads(0))
        Assert.Equal("RR;51E0;20", reads(15))
        Assert.Equal("12345", CStr(tbl.GridViewPoints.Rows(3).Cells(tbl.Locate.Index).Value))
        Assert.Equal("600", CStr(tbl.GridViewPoints.Rows(3).Cells(tbl.Spd.Index).Value))
        tbl.PntSelButton_1.Checked = True
        Assert.Equal("7", CStr(tbl.GridViewPoints.Rows(0).Cells(tbl.Locate.Index).Value))
        tbl.PntSelButton_0.Checked = True

        ' The page's write button is enabled by the device bar's timer once the page has been read.
        WaitEnabledByTimer(tbl.BtnWriteServo_Now)
        tbl.GridViewPoints.Rows(3).Cells(tbl.Locate.Index).Value = "-2"
        drive.ClickAnswering(tbl.BtnWriteServo_Now)
        Dim writes = drive.Got.Where(Function(f) f.StartsWith("RW;5")).ToList()
        Assert.Equal(16, writes.Count)
        Assert.StartsWith("RW;5020;20;", writes(1))
        Assert.All(writes, Sub(f) Assert.Equal(RwSum(f), f.Split(";"c).Last()))
        Assert.Equal(&HFFFEUS, drive.Word(&H5030))
        Assert.Equal(&HFFFFUS, drive.Word(&H5031))
        Assert.Equal(600US, drive.Word(&H5032))
    End Sub

    ' The correction table's read button reads 266 words from 4300; values above 7FFF show
    ' signed.
    <Fact>
    Public Sub CorrectionTableIsReadFromTheDrive()
        ConnectWithoutRead()
        Dim hoseiForm As Prm_Hosei = grob_tbl.FrmHosei
        drive.Memory(&H4300) = 25
        drive.Memory(&H4409) = &HFFFF   ' the last of the 266
        drive.ClickAnswering(hoseiForm.BtnReadHosei)
        Dim reads = drive.Got.Where(Function(f) f.StartsWith("RR;43") OrElse f.StartsWith("RR;44")).ToList()
        Assert.Equal(9, reads.Count)
        Assert.Equal("RR;4400;A", reads.Last())
        Assert.Equal(25US, grob_status.ViewHoseiTbl(0))
        Assert.Equal(&HFFFFUS, grob_status.ViewHoseiTbl(265))
        Assert.Equal(-1, CInt(hoseiForm.GridViewHosei.Rows(265).Cells(hoseiForm.ValueHosei1.Index).Value))
        Assert.Equal(25, CInt(hoseiForm.GridViewHosei.Rows(0).Cells(hoseiForm.ValueHosei1.Index).Value))
    End Sub

    ' Run writes 1 to 3021, polls 00B2 until the capture is done (3), then reads 256 samples of 8
    ' words from 2400 into the waveform.
    <Fact>
    Public Sub WaveformIsCapturedFromTheDrive()
        ConnectWithoutRead()
        Dim mon As HMon = grob_tbl.FrmHMon
        OpenFromTree(grob_str.GetStr("HMonStr", 0 + grob_str.Lang_Offset), mon)
        For i As Integer = 0 To 255
            drive.Memory(&H2400 + 8 * i) = CUShort(i Mod 4)            ' condition bits
            drive.Memory(&H2400 + 8 * i + 1) = CUShort(i)              ' ch0
            drive.Memory(&H2400 + 8 * i + 6) = CUShort((-i) And &HFFFF) ' ch5
        Next
        Dim polls As Integer = 0
        drive.Special = Function(f)
                            If f.StartsWith("RW;3021;0007;1;") Then drive.Memory(&HB2) = 1
                            If f = "RR;00B2;0001" Then
                                polls += 1
                                If polls = 2 Then drive.Memory(&HB2) = 3
                            End If
                            Return Nothing
                        End Function
        drive.RunUntil(Function() drive.Got.Any(Function(f) f.StartsWith("RW;3021;0007;0;")), 4)
        TestUi.CallPrivate(mon.BtnRun, "OnClick", EventArgs.Empty)
        drive.RunUntil(Function() HMonComm.HMonSeq = HMonComm.HMON_RWSEQ.HMONSEQ_NORMAL AndAlso drive.Got.Contains("RR;2BE0;0020"), 120)

        Assert.Equal(2, polls)
        Dim reads = drive.Got.Where(Function(f) f.StartsWith("RR;2") AndAlso f.EndsWith(";0020")).ToList()
        Assert.Equal(64, reads.Count)
        Assert.Equal("RR;2400;0020", reads(0))
        Assert.Equal(200S, mon.WaveDt(1, 200, 0))
        Assert.Equal(-255S, mon.WaveDt(1, 255, 5))
        Assert.Equal(3S, mon.CondDt(1, 7))
        Assert.True(mon.PictEnable.Enabled)
    End Sub

    ' A torque research run: TSTROFF, the parameter check (RR;411C;A), the status check on MP,
    ' TSTRON, MP until FIN, TSTROFF and the end message; then the correction table is read and the
    ' area average shown.
    <Fact>
    Public Sub TorqueResearchRunsToTheEndAndReadsTheResult()
        ConnectWithoutRead()
        Dim trq As TorqueResearch = grob_tbl.FrmTrqRsch
        drive.MP(2) = &H105                          ' RDY, PON, ZFIN
        drive.Memory(&H411C) = 3                     ' area 1 on
        drive.Memory(&H4120) = 1000                  ' area 1: 0 to 1000
        drive.Memory(&H4400) = 123                   ' area 1 average (correction word 100h)
        drive.Special = Function(f)
                            If f = "TSTRON" Then drive.MP(2) = &H115   ' the measurement ends: FIN
                            Return Nothing
                        End Function
        OpenFromTree(grob_str.GetStr("TRStr", 0 + grob_str.Lang_Offset), trq)
        Dim shown As List(Of String) = TestUi.DismissMessageBoxes()
        Answer("TrqRschStart", Sub(f) DirectCast(f, TrqRschStart).BtnStart.PerformClick())
        Dim before As Integer = drive.Got.Count
        TestUi.CallPrivate(trq.BtnStart, "OnClick", EventArgs.Empty)
        Assert.Equal(TrqRschComm.TRQRSCH_SEQ.SEQ_START, TrqRschComm.TrqRschSeq)
        drive.RunUntil(Function() TrqRschComm.TrqRschSeq = TrqRschComm.TRQRSCH_SEQ.NONE AndAlso drive.Got.Contains("RR;4400;A"), 40)

        Dim run = drive.Got.Skip(before).SkipWhile(Function(f) f <> "TSTROFF").Where(Function(f) f <> "MP").Take(4).ToList()
        Assert.Equal({"TSTROFF", "RR;411C;A", "TSTRON", "TSTROFF"}, run)
        Assert.Equal(1, shown.Count)
        Assert.Contains("TRmesStr00013", shown(0))
        Assert.Equal(123US, grob_status.ViewHoseiTbl(&H100))
        Assert.Equal("12" & Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator & "3", trq.LblDataAve1.Text)
        Assert.Equal(trq.BTNTXT_WAIT, trq.BtnStart.Text)
    End Sub

    ' Cancel on the transfer dialog drops the reply in flight and ends the parameter read.
    <Fact>
    Public Sub CancelStopsTheParameterRead()
        ConnectWithoutRead()
        drive.Memory(&H4004) = 77      ' N0002, in the first group, which arrives before the cancel
        drive.Memory(&H4040) = 88      ' N0100, in the group whose reply is dropped
        drive.Special = Function(f)
                            If f = "RR;4040;20" Then TestUi.CallPrivate(grob_tbl.FrmCommSts.BtnCancel, "OnClick", EventArgs.Empty)
                            Return Nothing
                        End Function
        grob_status.ViewPrmUser(1, 0) = 5
        drive.ClickAnswering(grob_tbl.FrmUprm.BtnReadServo)

        Assert.Contains("RR;4040;20", drive.Got)
        Assert.DoesNotContain(drive.Got, Function(f) f.StartsWith("RR;4060"))
        Assert.Equal(77UI, grob_status.ViewPrmUser(0, 2))
        Assert.Equal(5UI, grob_status.ViewPrmUser(1, 0))
        Assert.False(grob_serial.RequestCancel)
        Assert.False(grob_tbl.FrmCommSts.Visible)
    End Sub

    ' The resonance screen's notch write: the notch frequencies go out as RW;405C;10 (low, high,
    ' two zero words each), then FLSCT;0 and the end message. DeviceJobBase puts the notches back.
    <Fact>
    Public Sub NotchFrequenciesAreWrittenFromTheResonanceScreen()
        ConnectWithoutRead()
        OpenFromTree(grob_str.GetStr("GainStr", 0 + grob_str.Lang_Offset), grob_tbl.FrmGain)
        TestUi.CallPrivate(grob_tbl.FrmGain.BtnResonance, "OnClick", EventArgs.Empty)
        Dim res As ResonanceSearch = grob_tbl.FrmResonance
        opened.Add(res)
        TuningComm.NotchFreq(0) = 300 : TuningComm.NotchFreq(1) = 1200
        TuningComm.NotchFreq(2) = 0 : TuningComm.NotchFreq(3) = 0
        TestUi.CallPrivate(res.BtnFreqUp_1, "OnClick", EventArgs.Empty)   ' 310 Hz
        Dim shown As List(Of String) = TestUi.DismissMessageBoxes()
        TestUi.CallPrivate(res.BtnWrite, "OnClick", EventArgs.Empty)
        drive.RunUntil(Function() TuningComm.TuningSeq = TuningComm.TUNING_SEQ.NONE AndAlso drive.Got.Contains("FLSCT;0"), 20)

        Dim write As String = drive.Got.Single(Function(f) f.StartsWith("RW;405C;"))
        Assert.StartsWith("RW;405C;10;136;0;0000;0000;4B0;0;0000;0000;0;0;0000;0000;0;0;0000;0000;", write)
        Assert.Equal(RwSum(write), write.Split(";"c).Last())
        Assert.Equal(310US, drive.Word(&H405C))
        Assert.Equal(1200US, drive.Word(&H4060))
        Assert.Equal(1, shown.Count)
        Assert.Contains("GainStr00203", shown(0))
    End Sub

    ' The motor parameters (a superuser screen). The read button reads the 20 motor tables of
    ' 128 words from 7000 in 80 blocks of 32 and shows the selected motor's; the device bar's timer
    ' then enables the write button, which sends every table back as 80 RW frames with their
    ' checksum, then FLSCT;2. DeviceJobTests puts the tables back.
    <Fact>
    Public Sub MotorParametersAreReadAndWrittenBack()
        Dim mprm As Prm_Motor = grob_tbl.FrmMprm
        Dim superUser As Boolean = grob_debug.FlgSuperUser
        Dim readAlready As Boolean = grob_status.PrmMotor_Read_Already
        Dim shownMotor As Integer = mprm.CmbMotor.SelectedIndex
        Dim motor As Integer = (shownMotor + 2) Mod 20          ' another motor than the one shown
        Dim table As Integer = &H7000 + 128 * motor
        Dim nextTable As Integer = &H7000 + 128 * ((motor + 1) Mod 20)
        drive.Memory(table + 5) = 1234          ' M005
        drive.Memory(table + 127) = &HFFFF      ' M127
        drive.Memory(nextTable + 5) = 77        ' M005 of the next motor, not shown
        Dim value = Function(row As Integer) mprm.GridViewMotor.Rows(row).Cells(mprm.ValueMotorPrm.Index).Value
        Try
            grob_status.PrmMotor_Read_Already = False
            ConnectWithoutRead()
            If Not superUser Then grob_debug.SuperUser(True)
            OpenFromTree(grob_tbl.FrmListTree.treeNodeDriver3.Nodes(FormListTree.Form_index3.PrmMotor).Text, mprm)
            mprm.CmbMotor.SelectedIndex = motor
            drive.ClickAnswering(mprm.BtnReadMotor, 60)
            Dim reads = drive.Got.Where(Function(f) f.StartsWith("RR;7")).ToList()
            Assert.Equal(80, reads.Count)
            Assert.Equal("RR;7000;0020", reads(0))
            Assert.Equal("RR;79E0;0020", reads(79))
            Assert.Equal(1234, CInt(value(5)))
            Assert.Equal(65535, CInt(value(127)))
            Assert.Equal(0, CInt(value(6)))

            ' The write button is enabled by the device bar's timer once the tables have been read.
            WaitEnabledByTimer(mprm.BtnWriteMotor)
            mprm.GridViewMotor.Rows(5).Cells(mprm.ValueMotorPrm.Index).Value = "4321"
            drive.ClickAnswering(mprm.BtnWriteMotor, 60)
            Dim writes = drive.Got.Where(Function(f) f.StartsWith("RW;7")).ToList()
            Assert.Equal(80, writes.Count)
            Assert.StartsWith("RW;7000;0020;", writes(0))
            Assert.StartsWith("RW;79E0;0020;", writes(79))
            Assert.All(writes, Sub(f) Assert.Equal(RwSum(f), f.Split(";"c).Last()))
            Assert.Equal("FLSCT;2", drive.Got(drive.Got.LastIndexOf(writes(79)) + 1))
            Assert.Equal(4321US, drive.Word(table + 5))
            Assert.Equal(&HFFFFUS, drive.Word(table + 127))
            Assert.Equal(77US, drive.Word(nextTable + 5))
            Assert.False(grob_tbl.FrmCommSts.Visible)
        Finally
            If Not superUser AndAlso grob_debug.FlgSuperUser Then grob_debug.SuperUser(False)
            grob_status.PrmMotor_Read_Already = readAlready
            ' The motor shown before, with its values as they were (the change of motor first keeps
            ' the grid in the table it leaves; Dispose puts that one back).
            Array.Copy(motorPrm, grob_status.ViewMotorPrm, motorPrm.Length)
            mprm.CmbMotor.SelectedIndex = shownMotor
        End Try
    End Sub

    ' The alarm screen's button opens the diagnostic chart and reads the 31 history slots
    ' (0100-1FFF, 248 blocks of 32 words); column n shows slot n: row 0 word 0 (the alarm code) as
    ' four hex digits and "h", row 1 word 1, row 2 words 2-3 as one value, low word first. The
    ' chart's read button reads them again.
    <Fact>
    Public Sub DiagnosticChartShowsTheHistorySlotsOfTheDrive()
        ConnectWithoutRead()
        drive.Memory(&H100) = &HA01                                   ' slot 1: alarm 0A01
        drive.Memory(&H1F00) = &H5AA5                                 ' slot 31
        drive.Memory(&H201) = 1500                                    ' slot 2, word 1
        drive.Memory(&H302) = &H5678 : drive.Memory(&H303) = &H1234   ' slot 3, words 2-3
        OpenFromTree(grob_str.GetStr("almstr", 0 + grob_str.Lang_Offset), grob_tbl.FrmAlarm)
        Dim chart As DiagChart = grob_tbl.FrmDiagChart
        opened.Add(chart)
        Dim cell = Function(row As Integer, slot As Integer) chart.DataGridView1.Rows(row).Cells(chart.Unit.Index + slot).Value

        Dim before As Integer = drive.Got.Count
        drive.ClickAnswering(grob_tbl.FrmAlarm.BtnDiagChart, 120)
        Assert.True(chart.Visible)
        Dim reads = drive.Got.Skip(before).Where(Function(f) f.StartsWith("RR;") AndAlso f.EndsWith(";0020")).ToList()
        Assert.Equal(248, reads.Count)
        Assert.Equal("RR;0100;0020", reads(0))
        Assert.Equal("RR;1FE0;0020", reads(247))
        Assert.Equal("0A01h", CStr(cell(0, 1)))
        Assert.Equal("0000h", CStr(cell(0, 2)))
        Assert.Equal("5AA5h", CStr(cell(0, 31)))
        Assert.Equal("1500", CStr(cell(1, 2)))
        Assert.Equal(&H12345678L, CLng(cell(2, 3)))

        drive.Memory(&H100) = &H100                                   ' slot 1 now holds alarm 0100
        drive.ClickAnswering(chart.BtnReadServo, 120)
        Assert.Equal("0100h", CStr(cell(0, 1)))
        Assert.Equal("1500", CStr(cell(1, 2)))
        Assert.False(grob_tbl.FrmCommSts.Visible)
    End Sub

    ' The driver inspection (a superuser screen). Its settings dialog picks the 05DT model (the
    ' drive's) and the five files; the inspection write sends the parameter file (user, then system and
    ' link-unit parameters, FLSCT;0), the point table file and the motor parameter file (FLSCT;2) as RW
    ' frames, then FLSCT;1, EMCON;1 and RESET, a step a second from DeviceInfo's timer; the default
    ' write sends its parameter and point table files, then FLASH, HCL, EMCON;1 and RESET. Each ends
    ' with a message naming the files it wrote to the drive.
    <Fact>
    Public Sub DriverInspectionAndDefaultWriteSendTheFilesOfTheSettings()
        Dim tmp As String = IO.Path.Combine(IO.Path.GetTempPath(), "insp" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(tmp)
        Dim inspect As InspectForm = grob_tbl.FrmInspect
        Dim paths() As InspectForm.FILEPATH_STRUCTURE = DirectCast(inspect.FilePath.Clone(), InspectForm.FILEPATH_STRUCTURE())
        Dim drvType As Integer = inspect.DrvType
        Dim initialDirectory As String = Si3Wave.My.MySettings.Default.InitialDirectory
        Dim superUser As Boolean = grob_debug.FlgSuperUser
        Si3Wave.My.MySettings.Default.InitialDirectory = tmp   ' where the file dialogs open
        Try
            ' The files as the screens save them: their arrays through FilePut.
            Dim save = Sub(name As String, data As Array)
                           Dim n As Integer = FreeFile()
                           FileOpen(n, IO.Path.Combine(tmp, name), OpenMode.Binary, OpenAccess.Write)
                           FilePut(n, data)
                           FileClose(n)
                       End Sub
            Dim prm(856) As Long, points(256, 15) As Integer, motor(2560) As Long
            prm(2) = &H11234 : prm(605) = 345 : save("inspect.s3pm", prm)   ' N0002, S005
            points(3, 0) = 12345 : points(3, 1) = 600 : save("inspect.s3pt", points)
            motor(5) = 77 : motor(2559) = 9 : save("motor.s3mt", motor)      ' M005 of motor 0, M127 of motor 19
            prm(2) = 7 : prm(605) = 0 : save("default.s3pm", prm)
            points(3, 0) = 5 : points(3, 1) = 0 : save("default.s3pt", points)

            ConnectWithoutRead()
            If Not superUser Then grob_debug.SuperUser(True)
            OpenFromTree(grob_tbl.FrmListTree.treeNodeDriver3.Nodes(FormListTree.Form_index3.InspectForm).Text, inspect)
            Answer("InspectSettings", Sub(f)
                                          Dim d As InspectSettings = DirectCast(f, InspectSettings)
                                          d.BtnDrvType_05DT.PerformClick()
                                          For Each pick In {(d.BtnPath_iprm, "inspect.s3pm"), (d.BtnPath_itbl, "inspect.s3pt"), (d.BtnPath_mprm, "motor.s3mt"), (d.BtnPath_def_prm, "default.s3pm"), (d.BtnPath_def_tbl, "default.s3pt")}
                                              AnswerFile(d.OpenFileDialog1, IO.Path.Combine(tmp, pick.Item2))
                                              pick.Item1.PerformClick()
                                          Next
                                          d.BtnOK.PerformClick()
                                      End Sub)
            TestUi.CallPrivate(inspect.BtnSetting, "OnClick", EventArgs.Empty)
            drive.RunUntil(Function() inspect.BtnDataSet_Inspect.Enabled, 200)
            Dim shown As List(Of String) = TestUi.DismissMessageBoxes()
            answerers.Add(drive.AnswerWhileModal())
            ' A write button (modal while the parameters go out), then the steps until the sequence ends;
            ' the frames sent meanwhile that are neither RW, RR nor a poll.
            Dim commandsAfter = Function(button As Button) As List(Of String)
                                    Dim before As Integer = drive.Got.Count
                                    Dim ends As Date = Date.Now.AddSeconds(60)
                                    TestUi.CallPrivate(button, "OnClick", EventArgs.Empty)
                                    Do While inspect.InspectSeq <> InspectForm.INSPECT_SEQ.NONE AndAlso drive.Failure Is Nothing AndAlso Date.Now < ends
                                        Application.DoEvents()
                                        Threading.Thread.Sleep(10)
                                    Loop
                                    If drive.Failure IsNot Nothing Then Throw drive.Failure
                                    Return drive.Got.Skip(before).Where(Function(x) Not {"RW;", "RR;", "MON;", "MP", "ALMP", "ALHP"}.Any(Function(p) x.StartsWith(p))).ToList()
                                End Function

            ' The point table screen last opened a .ptc file; the inspection's table file is read as its own.
            grob_tbl.FrmPtbl.OpenFileDialog1.FileName = IO.Path.Combine(tmp, "last.ptc")
            Assert.Equal({"FLSCT;0", "FLSCT;2", "FLSCT;1", "EMCON;1", "RESET"}, commandsAfter(inspect.BtnDataSet_Inspect))
            Assert.Equal({&H1234US, 1US, 345US, &H3039US, 600US, 77US, 9US}, {&H4004, &H4005, &H7A05, &H5030, &H5032, &H7005, &H79FF}.Select(Function(a) drive.Word(a)))
            Assert.Equal({"FLSCT;0", "FLASH", "HCL", "EMCON;1", "RESET"}, commandsAfter(inspect.BtnDataSet_Default))
            Assert.Equal({7US, 0US, 0US, 5US, 0US, 77US}, {&H4004, &H4005, &H7A05, &H5030, &H5032, &H7005}.Select(Function(a) drive.Word(a)))
            Assert.Equal(2, shown.Count)
            Assert.All({"inspect.s3pm", "inspect.s3pt", "motor.s3mt"}, Sub(n) Assert.Contains(n, shown(0)))
            Assert.All({"default.s3pm", "default.s3pt"}, Sub(n) Assert.Contains(n, shown(1)))
        Finally
            If Not superUser AndAlso grob_debug.FlgSuperUser Then grob_debug.SuperUser(False)
            inspect.FilePath = paths : inspect.DrvType = drvType
            grob_tbl.FrmPtbl.OpenFileDialog1.FileName = ""
            Si3Wave.My.MySettings.Default.InitialDirectory = initialDirectory
            IO.Directory.Delete(tmp, True)
        End Try
    End Sub

End Class
