Imports Si3Wave

' The long jobs of 002 through its own forms: auto-tuning (gain search), resonance search and
' data collection. The pretend drive of DeviceJobBase answers every frame; the test gives it the
' words the jobs wait on (MP status, the capture state at 00B2, the WMT samples) and checks what the
' job writes and shows.
<Collection("App")>
Public Class LongRunJobTests
    Inherits DeviceJobBase

    Private ReadOnly gain As GainSearch = grob_tbl.FrmGain
    Private ReadOnly profile() As String = {gain.TxtProfile_vel.Text, gain.TxtProfile_move.Text, gain.TxtProfile_INP.Text}
    Private ReadOnly startDir As Integer = gain.CmbStartDir.SelectedIndex

    Public Overrides Sub Dispose()
        gain.TxtProfile_vel.Text = profile(0) : gain.TxtProfile_move.Text = profile(1) : gain.TxtProfile_INP.Text = profile(2)
        gain.CmbStartDir.SelectedIndex = startDir
        MyBase.Dispose()
    End Sub

    Private Shared Function Words(values As IEnumerable(Of Integer)) As String
        Return String.Join(";", values.Select(Function(v) Hex(CShort(v))))
    End Function

    ' The drive's side of an impulse measurement, for both tuning runs: SVON and SVOFF in the MP
    ' status word, a capture started (RW;3021;7;1) done at once and stopped (RW;3021;7;0), and the
    ' impulse response as the WMT;3 blocks. Nothing of its own for any other frame.
    Private Function ImpulseReply(f As String, impulse() As Integer) As String
        Dim p() As String = f.Split(";"c)
        Select Case p(0)
            Case "SVON" : drive.MP(2) = 5
            Case "SVOFF" : drive.MP(2) = 4
            Case "RW"
                If f.StartsWith("RW;3021;7;1;") Then drive.Memory(&HB2) = 3
                If f.StartsWith("RW;3021;7;0;") Then drive.Memory(&HB2) = 0
            Case "WMT"
                If p(1) = "3" Then Return "WMT;" & Words(impulse.Skip(32 * Convert.ToInt32(p(2), 16)).Take(32))
        End Select
        Return Nothing
    End Function

    ' The high-gain run: backups, preset gains, the impulse measurement (its FFT peak becomes
    ' notch 1), then step pairs. The first pair overshoots (kv +50, kobs +25, JL the mean estimate),
    ' the second is clean: the tuned gains stay, the backups are written back, FLSCT;0 and the end
    ' message.
    <Fact>
    Public Sub AutoTuningRunsToTheEndAndKeepsTheTunedGains()
        ConnectWithoutRead()
        gain.TxtProfile_vel.Text = "100" : gain.TxtProfile_move.Text = "1" : gain.TxtProfile_INP.Text = "100"
        gain.CmbStartDir.SelectedIndex = 0
        drive.Memory(&H400C) = &H1234                       ' CMDSEL
        drive.Memory(&H4000) = 100                          ' INP
        drive.Memory(&H4814) = 300                          ' follow up
        drive.Memory(&H4042) = 150 : drive.Memory(&H4044) = 600 : drive.Memory(&H4046) = 300 : drive.Memory(&H4048) = 250   ' kp kv kobs JL
        drive.Memory(&H405C) = 700                          ' notch 1 before
        drive.Memory(&HA8) = 4                              ' status: emergency stop released
        drive.Memory(&H40) = 260                            ' estimated J
        drive.MP(2) = 4
        Dim steps As Integer = 0
        ' The impulse response: a 25-cycle cosine over the 256 samples (about 490 Hz at 200 µs).
        Dim impulse() As Integer = Enumerable.Range(0, 256).Select(Function(n) CInt(1000 * Math.Cos(2 * Math.PI * 25 * n / 256))).ToArray()
        drive.Special = Function(f)
                            If f = "RR;0040;1" Then steps += 1
                            If f.StartsWith("WMT;2;") Then Return "WMT;" & Words(Enumerable.Repeat(100, 32))
                            If f.StartsWith("WMT;5;") Then
                                ' The first pair overshoots past INP (-150 forward, +150 back).
                                Dim pdev As Integer = If(steps >= 2, 0, If(TuningComm.StepDir = 0, -150, 150))
                                Return "WMT;" & Words(Enumerable.Repeat(pdev, 32))
                            End If
                            Return ImpulseReply(f, impulse)
                        End Function
        OpenFromTree(grob_str.GetStr("GainStr", 0 + grob_str.Lang_Offset), gain)
        drive.RunUntil(Function() gain.BtnStart.Enabled, 4)
        Dim shown As List(Of String) = TestUi.DismissMessageBoxes()
        Answer("TuningStart", Sub(f) DirectCast(f, TuningStart).BtnHighGain.PerformClick())
        Dim before As Integer = drive.Got.Count
        TestUi.CallPrivate(gain.BtnStart, "OnClick", EventArgs.Empty)
        Assert.Equal(TuningComm.TUNING_SEQ.TUNING_START, TuningComm.TuningSeq)
        Assert.Equal(TuningComm.TUNE_MODE.HIGH, TuningComm.TuningMode)
        drive.RunUntil(Function() TuningComm.TuningSeq = TuningComm.TUNING_SEQ.NONE AndAlso drive.Got.Contains("FLSCT;0"), 600)

        ' The frames after the start (from the first tuning frame: a poll of the tree's screen may still
        ' be on the line), without the MP polls and without the RW checksums.
        Dim run = drive.Got.Skip(before).SkipWhile(Function(f) f <> "RR;400C;2").Where(Function(f) f <> "MP").Select(Function(f) If(f.StartsWith("RW;"), f.Substring(0, f.LastIndexOf(";"c)), f)).ToList()
        ' Backups and presets, in order.
        Assert.Equal({"RR;400C;2", "RW;400C;1;1555", "SVOFF", "RW;4040;2;0000;0000", "RR;4000;4", "RW;4000;2;64;0000",
                      "RR;4814;2", "RW;4814;2;1388;0000", "RR;4004;4", "RR;4042;8"}, run.Take(10))
        Dim gainWrites = run.Where(Function(f) f.StartsWith("RW;4042;8;")).ToList()
        Assert.Equal(2, gainWrites.Count)   ' preset, then the tuned gains; no write-back of the old ones
        Assert.Equal("RW;4042;8;C8;0;320;0;190;0;FA;0", gainWrites(0))
        Assert.Equal("RW;4042;8;C8;0;352;0;1A9;0;104;0", gainWrites(1))
        ' Two impulse measurements (one per gain write), eight blocks each; four steps, 16 blocks each.
        Assert.Equal(16, run.Where(Function(f) f.StartsWith("WMT;3;")).Count())
        Assert.Equal(32, run.Where(Function(f) f.StartsWith("WMT;5;")).Count())
        Assert.Equal({"STEPD;2710;64;64", "STEPD;FFFFD8F0;64;64", "STEPD;2710;64;64", "STEPD;FFFFD8F0;64;64"}, run.Where(Function(f) f.StartsWith("STEPD;")))
        ' The resonance found becomes notch 1.
        Assert.InRange(TuningComm.NotchFreq(0), 440, 540)
        Assert.StartsWith("RW;405C;10;" & Hex(TuningComm.NotchFreq(0)) & ";0;", run.Last(Function(f) f.StartsWith("RW;405C;10;") AndAlso Not f.StartsWith("RW;405C;10;0000")))
        Assert.Equal(TuningComm.NotchFreq(0), CInt(drive.Word(&H405C)))
        ' The restore chain, then the flash write.
        Assert.Equal({"RW;4000;2;64;0", "SVOFF", "RW;4814;2;12C;0", "RW;400C;2;1234;0", "FLSCT;0"}, run.Skip(run.Count - 5))
        Assert.Equal(&H352US, drive.Word(&H4044))
        Assert.Equal(&H1A9US, drive.Word(&H4046))
        Assert.Equal(&H104US, drive.Word(&H4048))
        Assert.Equal(&H1234US, drive.Word(&H400C))
        Assert.Equal(100US, drive.Word(&H4000))
        Assert.Equal(300US, drive.Word(&H4814))
        ' What the screen shows at the end.
        Assert.Equal("200", gain.LblGain_Kp.Text)
        Assert.Equal("850", gain.LblGain_Kv.Text)
        Assert.Equal("425", gain.LblGain_kobs.Text)
        Assert.Equal("260", gain.LblGain_JL.Text)
        Assert.Equal(1, shown.Count)
        Assert.Contains("GainStr00201", shown(0))
        Assert.Equal(grob_str.GetStr("GainStr", 3 + grob_str.Lang_Offset), gain.BtnStart.Text)
        Assert.True(grob_tbl.FrmListTree.Enabled)
        Assert.True(gain.TxtProfile_INP.Enabled)
    End Sub

    ' The resonance screen opened from the tuning screen and its search started, run until the drive
    ' got FLSCT;0: the frames from the start, without the MP polls and without the RW checksums, and
    ' the messages shown meanwhile.
    Private Function RunResonanceSearch(ByRef shown As List(Of String)) As List(Of String)
        OpenFromTree(grob_str.GetStr("GainStr", 0 + grob_str.Lang_Offset), gain)
        TestUi.CallPrivate(gain.BtnResonance, "OnClick", EventArgs.Empty)
        Dim res As ResonanceSearch = grob_tbl.FrmResonance
        opened.Add(res)
        drive.RunUntil(Function() res.BtnStart.Enabled, 4)
        shown = TestUi.DismissMessageBoxes()
        Dim before As Integer = drive.Got.Count
        TestUi.CallPrivate(res.BtnStart, "OnClick", EventArgs.Empty)
        drive.RunUntil(Function() TuningComm.TuningSeq = TuningComm.TUNING_SEQ.NONE AndAlso drive.Got.Contains("FLSCT;0"), 100)
        Return drive.Got.Skip(before).Where(Function(f) f <> "MP").Select(Function(f) If(f.StartsWith("RW;"), f.Substring(0, f.LastIndexOf(";"c)), f)).ToList()
    End Function

    ' A resonance search from the resonance screen, run to its end: the backups, the notch clear,
    ' the torque capture set up, SVON, the capture started, IMPULSE, the state polled until done,
    ' SVOFF, eight WMT;3 blocks; the FFT's peaks become the notches, which are written and shown, then
    ' the backups are written back, FLSCT;0 and the end message. The impulse response is two cosines,
    ' 25 and 60 cycles over the 256 samples: bins 25 and 60 of 19.53 Hz, 488 and 1172 Hz.
    <Fact>
    Public Sub ResonanceSearchRunsToTheEndAndShowsTheNotchesFound()
        ConnectWithoutRead()
        gain.TxtProfile_INP.Text = "100"
        drive.Memory(&H400C) = &H1234                       ' CMDSEL
        drive.Memory(&H4000) = 50                           ' INP
        drive.Memory(&H4814) = 300                          ' follow up
        drive.Memory(&H405C) = 700                          ' notch 1 before
        drive.MP(2) = 4                                     ' emergency stop released
        Dim impulse() As Integer = Enumerable.Range(0, 256).Select(Function(n) CInt(1000 * Math.Cos(2 * Math.PI * 25 * n / 256) + 600 * Math.Cos(2 * Math.PI * 60 * n / 256))).ToArray()
        drive.Special = Function(f) ImpulseReply(f, impulse)
        Dim shown As List(Of String) = Nothing
        ' The frames from the run's first (a poll of the tree's screen may still be on the line).
        Dim run = RunResonanceSearch(shown).SkipWhile(Function(f) f <> "RR;400C;2").ToList()
        Assert.Equal({"RR;400C;2", "RW;400C;1;1555", "SVOFF", "RW;4040;2;0000;0000", "RR;4000;4", "RW;4000;2;64;0000",
                      "RR;4814;2", "RW;4814;2;1388;0000", "RR;4004;4", "RR;4042;8", "RR;405C;10", "RW;405C;10" & String.Concat(Enumerable.Repeat(";0000", 16)),
                      "RW;3021;7;0;0;0;19;C;5A;0", "SVON", "RW;3021;7;1;0;0;19;C;5A;0", "IMPULSE;3E8;1", "RR;00A8;B", "SVOFF",
                      "WMT;3;0", "WMT;3;1", "WMT;3;2", "WMT;3;3", "WMT;3;4", "WMT;3;5", "WMT;3;6", "WMT;3;7",
                      "RW;405C;10;1E8;0;0000;0000;494;0;0000;0000;0;0;0000;0000;0;0;0000;0000",
                      "RW;4000;2;32;0", "SVOFF", "RW;4814;2;12C;0", "RW;400C;2;1234;0", "FLSCT;0"}, run)
        Assert.Equal({488, 1172, 0, 0}, TuningComm.NotchFreq)
        Assert.Equal({"488", "1172", "0", "0"}, {grob_tbl.FrmResonance.LblFreq_1.Text, grob_tbl.FrmResonance.LblFreq_2.Text, grob_tbl.FrmResonance.LblFreq_3.Text, grob_tbl.FrmResonance.LblFreq_4.Text})
        Assert.Equal(488US, drive.Word(&H405C))
        Assert.Equal(1172US, drive.Word(&H4060))
        Assert.Equal(50US, drive.Word(&H4000))
        Assert.Equal(1, shown.Count)
        Assert.Contains("GainStr00202", shown(0))
    End Sub

    ' The drive raises its alarm bit while the capture runs. The restore chain writes back
    ' INP (40000: a low word past 7FFF), the gains and then the notch frequencies cleared for the
    ' measurement, before FLSCT;0 saves them.
    <Fact>
    Public Sub HaltedResonanceSearchWritesTheNotchesAndInpBack()
        ConnectWithoutRead()
        gain.TxtProfile_INP.Text = "100"
        drive.Memory(&H4000) = 40000                        ' INP
        drive.Memory(&H405C) = 700                          ' notch 1 before
        drive.MP(2) = 4
        drive.Special = Function(f)
                            If Not f.StartsWith("RW;3021;7;1;") Then Return ImpulseReply(f, {})
                            drive.Memory(&HA8) = 4 Or 8                 ' the capture started: alarm, no capture
                            Return Nothing
                        End Function
        Dim shown As List(Of String) = Nothing
        Dim run As List(Of String) = RunResonanceSearch(shown)
        Assert.Contains("RW;4000;2;9C40;0", run)
        Assert.Equal({"RW;405C;10;2BC;0;0000;0000;0;0;0000;0000;0;0;0000;0000;0;0;0000;0000", "FLSCT;0"}, run.Skip(run.Count - 2))
        Assert.Equal({40000US, 0US, 700US}, {drive.Word(&H4000), drive.Word(&H4001), drive.Word(&H405C)})
        Assert.Equal(2, shown.Count)
    End Sub

    ' The repository's stubs/path (xdg-open and EXPLORER.EXE stand-ins that log what they are given).
    ' stubs/path of the checkout, above the test assembly's own (not shadow-copied) folder.
    Private Shared Function StubBin() As String
        Dim d As New IO.DirectoryInfo(IO.Path.GetDirectoryName(New Uri(GetType(LongRunJobTests).Assembly.CodeBase).LocalPath))
        Do While d IsNot Nothing AndAlso Not IO.Directory.Exists(IO.Path.Combine(d.FullName, "stubs", "path"))
            d = d.Parent
        Loop
        Return IO.Path.Combine(d.FullName, "stubs", "path")
    End Function

    ' Start reads every area in 32-word blocks (DIAG 0000-1FFF ... SPRM 7A00-7ADF), writes the
    ' CSV into the data folder (here a temporary one, set in the form's DataFileFolder once it has
    ' loaded) and tells where it is. Then it starts the mail (mailto:) and EXPLORER.EXE; the stand-ins
    ' of stubs/path are on PATH (only in this process) so that nothing real opens. Under Mono 6.8 the
    ' mailto: start throws (no handler), so does SendMail's web-form fallback, and RR_recv_DataCollect's
    ' catch closes the form: the mail and the explorer are not checked here.
    <Fact>
    Public Sub DataCollectionReadsTheDriveAndWritesTheCsv()
        Dim tmp As String = IO.Path.Combine(IO.Path.GetTempPath(), "dc" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(tmp)
        Dim env() As String = {"PATH", "TMPDIR"}
        Dim saved() As String = env.Select(Function(n) Environment.GetEnvironmentVariable(n)).ToArray()
        Try
            Environment.SetEnvironmentVariable("PATH", StubBin() & IO.Path.PathSeparator & saved(0))
            Environment.SetEnvironmentVariable("TMPDIR", tmp)   ' where the stand-ins log
            ConnectWithoutRead()
            drive.Memory(&H3400) = 5 : drive.Memory(&H3401) = &HFFFF : drive.Memory(&H3407) = 300   ' WAVE row 0
            drive.Memory(&H3BF8) = 1234                                                           ' WAVE row 255
            drive.Memory(&H4004) = &H1234 : drive.Memory(&H4005) = 1                              ' N0002 = 70196
            Dim form As DataCollect = grob_tbl.FrmDataCollect
            Dim folder = GetType(DataCollect).GetField("DataFileFolder", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Dim shown As List(Of String) = TestUi.DismissMessageBoxes()
            Answer("DataCollect", Sub(f)
                                      folder.SetValue(f, tmp & IO.Path.DirectorySeparatorChar)
                                      DirectCast(f, DataCollect).BtnStart.PerformClick()
                                  End Sub)
            Dim before As Integer = drive.Got.Count
            ' Answers from a timer while the dialog is modal, many frames a tick (some 560 reads).
            Dim busy As Boolean = False
            Dim answering As New Timer With {.Interval = 10}
            AddHandler answering.Tick, Sub()
                                           If busy Then Return
                                           busy = True
                                           Try
                                               For i As Integer = 1 To 40
                                                   If Not form.Visible OrElse drive.Failure IsNot Nothing Then Exit For
                                                   drive.Step()
                                               Next
                                           Catch ex As Exception
                                               drive.Failure = ex
                                               answering.Stop()
                                           Finally
                                               busy = False
                                           End Try
                                       End Sub
            answerers.Add(answering)
            answering.Start()
            OpenFromTree(grob_str.GetStr("DtCorrectStr", 0 + grob_str.Lang_Offset), Nothing)   ' modal until the end
            answering.Stop()
            If drive.Failure IsNot Nothing Then Throw drive.Failure

            Dim reads = drive.Got.Skip(before).Where(Function(f) f.StartsWith("RR;") AndAlso f.EndsWith(";0020")).ToList()
            Assert.Equal("RR;0000;0020", reads.First())
            Assert.Equal("RR;7AC0;0020", reads.Last())
            Assert.Equal(256 + 2 + 2 + 64 + 8 + 2 + 8 + 3 + 128 + 80 + 7, reads.Count)
            Assert.Contains("RR;4000;0020", reads)
            Assert.DoesNotContain("RR;4080;0020", reads)   ' the gap between PRM1 and PRM2 is not read
            Assert.False(form.Visible)

            Dim csv As String = IO.Directory.GetFiles(tmp, "*.csv").Single()
            Assert.Matches("_\d{12}\.csv$", csv)
            Dim lines() As String = IO.File.ReadAllLines(csv, Text.Encoding.Default)
            Assert.Contains("3400h,,,5,-1,0,0,0,0,0,300,", lines)
            Assert.Contains("3BF8h,,,1234,0,0,0,0,0,0,0,", lines)
            Dim n0002 As String = lines.Single(Function(l) l.StartsWith("4004h,N0002,"))
            Assert.EndsWith(",70196", n0002)
            Assert.Equal(1, shown.Count)
            Assert.Contains(IO.Path.GetFileName(csv), shown(0))
        Finally
            For i As Integer = 0 To env.Length - 1
                Environment.SetEnvironmentVariable(env(i), saved(i))
            Next
            Try
                IO.Directory.Delete(tmp, True)
            Catch ex As IO.IOException
            End Try
        End Try
    End Sub

End Class
