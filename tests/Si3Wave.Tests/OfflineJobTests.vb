Imports System.IO
Imports Si3Wave

' The jobs that need no drive, each through the program's own
' forms as the program joins them. Each test opens the frame offline from the main panel and goes
' back to the main panel at its end (the program's "change axis"), so the program is left as it
' started. Modal dialogs are answered from a WinForms timer while the program waits in them.
<Collection("App")>
Public Class OfflineJobTests
    Inherits DialogAnswerBase

    ''' <summary>
    ''' A temporary folder of its own for each test instance: the constructor creates it and Dispose
    ''' deletes it with everything in it, so files saved by one test never reach another.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "si3wave-offline-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Read before the constructor points the setting at the temporary folder, so Dispose can put
    ''' the user's own value back and the reset test can avoid saving the temporary path.
    ''' </summary>
    Private ReadOnly initialDirectory As String = Si3Wave.My.MySettings.Default.InitialDirectory

    ' The test runner runs a shadow copy of Si3Wave.exe; the default parameter files the build puts
    ' beside the program are put beside that copy too.
    Shared Sub New()
        ' Runs once, before the first instance, and copies every .s3pm beside the test assembly
        ' into the program's folder; a file already there is skipped, because File.Copy without
        ' overwrite throws when the target exists.
        Dim programFolder As String = Si3Wave.My.MyProject.Application.Info.DirectoryPath
        For Each file As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.s3pm")
            Dim beside As String = Path.Combine(programFolder, Path.GetFileName(file))
            If Not IO.File.Exists(beside) Then IO.File.Copy(file, beside)
        Next
    End Sub

    Public Sub New()
        ' The folder must exist before the setting points at it, and both must be in place before
        ' the frame opens offline, so that every dialog a test answers starts in the temporary
        ' folder.
        Directory.CreateDirectory(folder)
        Si3Wave.My.MySettings.Default.InitialDirectory = folder   ' where the file dialogs open
        OpenOffline()
    End Sub

    Public Overrides Sub Dispose()
        ' The base is disposed before the settings, the main panel and the folder are restored.
        MyBase.Dispose()
        Si3Wave.My.MySettings.Default.InitialDirectory = initialDirectory
        grob_tbl.FrmParent.ShowMainPanel()
        ' Lets the panel's pending window messages run before the folder goes, so the next test's
        ' OpenOffline finds the panel in the state ShowMainPanel leaves.
        Application.DoEvents()
        Directory.Delete(folder, True)
    End Sub

    ' The main panel's offline button (the panel is where the program starts or "change axis" leads).
    Private Shared Sub OpenOffline()
        ' PerformClick raises nothing on a hidden button, so the panel is shown first when a
        ' previous test left it hidden.
        If Not grob_tbl.FrmMainPanel.Visible Then grob_tbl.FrmParent.ShowMainPanel()
        grob_tbl.FrmMainPanel.BtnOffLine.PerformClick()
        Application.DoEvents()
    End Sub

    ' A click as a user makes it, also on a window that is hidden (where PerformClick does nothing).
    Private Shared Sub Click(ctl As Control)
        ' Calls the control's protected OnClick through reflection, which raises Click whether or
        ' not the control can take focus.
        CallPrivate(ctl, "OnClick", EventArgs.Empty)
    End Sub

    ' Presses OK on the next message box, recording its text.
    Private Sub AnswerMessageBoxOK(seen As List(Of String))
        ' The handler reads the box's text from its non-public msgbox_text field before pressing
        ' OK through the private OkClick handler, so the caller can assert on the texts once the
        ' click that opened the box has returned.
        Answer("MessageBoxForm", Sub(f)
                                     seen.Add(CStr(f.GetType().GetField("msgbox_text", NonPublic).GetValue(f)))
                                     CallPrivate(f, "OkClick", f, EventArgs.Empty)
                                 End Sub)
    End Sub

    ''' <summary>
    ''' The offline button loads the default parameter file into the status table and the boxes,
    ''' switches to offline mode and shows the frame in place of the panel.
    ''' </summary>
    <Fact>
    Public Sub OfflineButtonOpensFrameWithDefaultParameters()
        grob_tbl.FrmParent.ShowMainPanel()
        ' Both parameters are zeroed, and the online/offline button is enabled, so that the
        ' asserts below can only pass if the offline click set them.
        grob_status.ViewPrmUser(0, 2) = 0
        grob_status.ViewPrmUser(3, 10) = 0
        grob_tbl.FrmDevice.BtnOnOffLine.Enabled = True

        grob_tbl.FrmMainPanel.BtnOffLine.PerformClick()
        Application.DoEvents()

        Assert.Equal(1UI, grob_status.ViewPrmUser(0, 2))      ' N0002 of Si-02DT_default.s3pm
        Assert.Equal(1000UI, grob_status.ViewPrmUser(3, 10))  ' N0310
        Assert.Equal("1000", PrmInit.TxtBoxPrm(3, 10).Text)
        Assert.Equal(grob_serial.MD_OFFLINE, grob_serial.CommMode)
        Assert.Equal(grob_tbl.FrmDevice.Str_Offline, grob_tbl.FrmDevice.BtnOnOffLine.Text)
        Assert.False(grob_tbl.FrmDevice.BtnOnOffLine.Enabled)
        Assert.True(grob_tbl.FrmParent.Visible)
        Assert.True(grob_tbl.FrmListTree.Visible)
        Assert.False(grob_tbl.FrmMainPanel.Visible)
    End Sub

    ''' <summary>
    ''' A wrong password is refused with a warning; the right one turns superuser on and adds the
    ''' driver group to the tree; a second click asks for confirmation and turns it off again.
    ''' </summary>
    <Fact>
    Public Sub SuperuserOnWithPasswordAndOffAfterConfirming()
        Dim frame As MDItbl = grob_tbl.FrmParent
        Dim group As TreeNode = grob_tbl.FrmListTree.treeNodeDriver3
        ' Turns superuser off directly, with no confirmation box, when an earlier test left it on.
        If frame.MenuSystem_Password.Checked Then grob_debug.SuperUser(False)
        ' Builds the answer for the password dialog: it types the word given and presses OK.
        Dim typeIn = Function(word As String) New Action(Of Form)(Sub(f)
                                                                      DirectCast(f, Password).TxtPassWord.Text = word
                                                                      DirectCast(f, Password).BtnOK.PerformClick()
                                                                  End Sub)

        Dim warned As New List(Of String)
        ' Two answers are queued before the click: the password dialog gets a wrong word, and the
        ' warning that follows is confirmed and recorded.
        Answer("Password", typeIn("wrong"))
        AnswerMessageBoxOK(warned)
        frame.MenuSystem_Password.PerformClick()
        Assert.Equal({"Invalid password!"}, warned)
        Assert.False(frame.MenuSystem_Password.Checked)
        Assert.False(grob_tbl.FrmListTree.TreeFormList.Nodes.Contains(group))

        ' With the right password no message box is expected, so only the dialog is answered.
        Answer("Password", typeIn(grob_tbl.STR_PASSWORD))
        frame.MenuSystem_Password.PerformClick()
        Assert.True(frame.MenuSystem_Password.Checked)
        Assert.True(grob_debug.FlgSuperUser)
        Assert.True(grob_tbl.FrmListTree.TreeFormList.Nodes.Contains(group))

        Dim asked As New List(Of String)
        ' Turning superuser off asks first, and OK on that box is what turns it off.
        AnswerMessageBoxOK(asked)
        frame.MenuSystem_Password.PerformClick()
        Assert.Equal({grob_str.GetStr("PassStr", 3 + grob_str.Lang_Offset)}, asked)
        Assert.False(frame.MenuSystem_Password.Checked)
        Assert.False(grob_debug.FlgSuperUser)
        Assert.False(grob_tbl.FrmListTree.TreeFormList.Nodes.Contains(group))
    End Sub

    ' A binary parameter file through the Save and Open buttons; an old .prm through Open, with
    ' the driver and motor asked for.
    <Fact>
    Public Sub ParameterFileSavedAndOpenedGivesSameValues()
        Dim prm As Prm_User = grob_tbl.FrmUprm
        Dim saved As String = Path.Combine(folder, "user.s3pm")
        grob_status.ViewPrmUser(0, 2) = 7
        ' The stored word of a signed parameter: -10 as a 32-bit two's complement, which the box
        ' must show as "-10" after reopening.
        grob_status.ViewPrmUser(4, 9) = &HFFFFFFF6UI   ' -10
        grob_status.ViewLinkUnit(3) = 12
        grob_status.ViewPrmSys(5) = 345
        ' The first filter of the dialog, the binary parameter format.
        prm.SaveFileDialog1.FilterIndex = 1
        AnswerFile(prm.SaveFileDialog1, saved)
        Click(prm.BtnSaveFile)
        Assert.True(File.Exists(saved))

        ' Everything saved is zeroed, so only the reopened file can bring the values back.
        grob_status.ViewPrmUser(0, 2) = 0 : grob_status.ViewPrmUser(4, 9) = 0
        grob_status.ViewLinkUnit(3) = 0 : grob_status.ViewPrmSys(5) = 0
        AnswerFile(prm.OpenFileDialog1, saved)
        Click(prm.BtnOpenFile)
        Assert.Equal(7UI, grob_status.ViewPrmUser(0, 2))
        Assert.Equal(&HFFFFFFF6UI, grob_status.ViewPrmUser(4, 9))
        Assert.Equal("-10", PrmInit.TxtBoxPrm(4, 9).Text)
        Assert.Equal(12US, grob_status.ViewLinkUnit(3))
        Assert.Equal(345US, grob_status.ViewPrmSys(5))

        ' The older drive's file: 110 Int32 words, converted onto Si-02DT_default.s3pm.
        Dim old As String = Path.Combine(folder, "old.prm")
        ' An upper bound of 109 gives the 110 words the older format holds.
        Dim words(109) As Integer
        words(2) = 3 : words(3) = 1   ' gear 10000/3 (word 3 is stored times 10000)
        words(18) = 1600              ' N0000, scaled by the motor's 10000 pulses over 1600
        words(21) = 500               ' N0310
        words(70) = 150               ' N0202, times 10
        ' BinaryWriter writes each Integer as four little-endian bytes, so the file is 440 bytes.
        Using w As New BinaryWriter(File.Create(old))
            For Each v As Integer In words
                w.Write(v)
            Next
        End Using
        ' Opening a .prm asks for the driver type and then the motor type, so both dialogs are
        ' answered before the click; the first motor in the list is chosen.
        Answer("DriverTypeSelect", Sub(f) DirectCast(f, DriverTypeSelect).Btn02DT.PerformClick())
        Answer("MotorTypeSelect", Sub(f)
                                      DirectCast(f, MotorTypeSelect).CmbMotorType.SelectedIndex = 0
                                      DirectCast(f, MotorTypeSelect).BtnOk.PerformClick()
                                  End Sub)
        AnswerFile(prm.OpenFileDialog1, old)
        Click(prm.BtnOpenFile)
        ' Worked values: the gear 3 over 1 becomes N0002 = 10000 and N0003 = 3, N0000 becomes 1600
        ' × 10000 / 1600 = 10000, N0310 stays 500, and N0202 becomes 150 × 10 = 1500.
        Assert.Equal(10000UI, grob_status.ViewPrmUser(0, 2))
        Assert.Equal(3UI, grob_status.ViewPrmUser(0, 3))
        Assert.Equal(10000UI, grob_status.ViewPrmUser(0, 0))
        Assert.Equal(500UI, grob_status.ViewPrmUser(3, 10))
        Assert.Equal(1500UI, grob_status.ViewPrmUser(2, 2))
    End Sub

    ' An out-of-range entry is clamped to its PrmMinMaxN range when the box is left.
    <Fact>
    Public Sub OutOfRangeParameterIsClampedOnLeaving()
        ' 0xFF is 255, above the maximum of 31, so leaving the box clamps it to 31 and shows it in
        ' hex as "1F".
        Dim hexBox As TextBox = PrmInit.TxtBoxPrm(0, 17)   ' hex, 0/31
        hexBox.Text = "FF"
        CallPrivate(hexBox, "OnLeave", EventArgs.Empty)
        Assert.Equal("1F", hexBox.Text)
        Assert.Equal(31UI, grob_status.ViewPrmUser(0, 17))

        Dim jogSpeed As TextBox = PrmInit.TxtBoxPrm(3, 10) ' decimal, 0/4294967295
        ' -5 is below the minimum of 0; the clamped N0310 also reaches the jog speed box of the
        ' command form, as the last assert checks.
        jogSpeed.Text = "-5"
        CallPrivate(jogSpeed, "OnLeave", EventArgs.Empty)
        Assert.Equal("0", jogSpeed.Text)
        Assert.Equal(0UI, grob_status.ViewPrmUser(3, 10))
        Assert.Equal("0", grob_tbl.FrmCommand.txtJogPrm_V.Text)
    End Sub

    ' The row buttons of the input (N0008-N0012) and output (N0013-N0016) functions open
    ' their dialogs showing the functions the parameters hold; OK with no change keeps them.
    <Fact>
    Public Sub FunctionDialogsShowTheParametersAndOkKeepsThem()
        ' Hex codes for N0008 to N0016, nine parameters. Both the text boxes and the status table
        ' are set, so the dialogs show these codes whichever of the two they read.
        Dim codes() As String = {"03", "05", "00", "06", "01", "07", "04", "00", "02"}
        For i As Integer = 0 To 8
            PrmInit.TxtBoxPrm(0, 8 + i).Text = codes(i)
            grob_status.ViewPrmUser(0, 8 + i) = Convert.ToUInt32(codes(i), 16)
        Next
        Dim shown As New List(Of String)
        Answer("InputFuncSel", Sub(f)
                                   ' The first two characters of each combo's text are the
                                   ' function code; the input dialog holds five combos and the
                                   ' output dialog four, so "shown" matches "codes" only when both
                                   ' dialogs list them in parameter order.
                                   shown.AddRange(DirectCast(f, InputFuncSel).cmbInputFunc.Select(Function(c) Left(c.Text, 2)))
                                   DirectCast(f, InputFuncSel).cmdOk.PerformClick()
                               End Sub)
        Click(PrmInit.BtnPrm(0, 8))
        Answer("OutputFuncSel", Sub(f)
                                    shown.AddRange(DirectCast(f, OutputFuncSel).cmbOutputFunc.Select(Function(c) Left(c.Text, 2)))
                                    DirectCast(f, OutputFuncSel).cmdOk.PerformClick()
                                End Sub)
        Click(PrmInit.BtnPrm(0, 13))
        Assert.Equal(codes, shown)
        Assert.Equal(codes.Select(Function(c) Convert.ToUInt32(c, 16)), Enumerable.Range(8, 9).Select(Function(n) grob_status.ViewPrmUser(0, n)))
    End Sub

    ''' <summary>
    ''' A point table row saved as .s3pt and reopened gets back the values of the save; a CSV saved
    ''' in between holds the grid with the later edits.
    ''' </summary>
    <Fact>
    Public Sub PointTableSavedAndOpenedGivesSameValues()
        Dim tbl As Tbl_Writ = grob_tbl.FrmPtbl
        Dim grid As DataGridView = tbl.GridViewPoints
        Dim saved As String = Path.Combine(folder, "points.s3pt")
        Dim setRow = Sub(locate As String, speed As String)
                         grid.Rows(3).Cells(tbl.Locate.Index).Value = locate
                         grid.Rows(3).Cells(tbl.Spd.Index).Value = speed
                     End Sub
        setRow("12345", "600")
        ' A content click on the abs/inc cell toggles its value; the toggled object is kept to
        ' compare against after reopening.
        CallPrivate(tbl, "GridViewPoint_CellContentClick", grid, New DataGridViewCellEventArgs(tbl.absInc.Index, 3))
        Dim absOn As Object = grid.Rows(3).Cells(tbl.absInc.Index).Value
        tbl.SaveFileDialog1.FilterIndex = 1
        AnswerFile(tbl.SaveFileDialog1, saved)
        Click(tbl.BtnSaveFile)
        Assert.True(File.Exists(saved))

        setRow("0", "0")
        ' Toggled back, so the value it had at the save can only come back from the file.
        CallPrivate(tbl, "GridViewPoint_CellContentClick", grid, New DataGridViewCellEventArgs(tbl.absInc.Index, 3))
        Assert.NotEqual(absOn, grid.Rows(3).Cells(tbl.absInc.Index).Value)
        ' The CSV holds the grid as shown, with the edits since the last save, each under its header.
        Dim csv As String = Path.Combine(folder, "points.csv")
        grid.Rows(3).Cells(tbl.Mcode.Index).Value = tbl.StrCmbMcode(3)
        tbl.SaveFileDialog1.FilterIndex = 2
        AnswerFile(tbl.SaveFileDialog1, csv)
        Click(tbl.BtnSaveFile)
        ' The row index ViewSector × 32 + 4 is the fourth row of the shown sector, after one line
        ' ahead of the first row; field 2 is the move amount edited to "0" after the save, field
        ' 17 the M code.
        Dim fields() As String = File.ReadAllLines(csv)(tbl.ViewSector * 32 + 4).Split(","c)
        Assert.Equal("0", fields(2))    ' the move amount
        Assert.Equal("3", fields(17))   ' the M code
        AnswerFile(tbl.OpenFileDialog1, saved)
        Click(tbl.BtnOpenFile)
        Assert.Equal("12345", CStr(grid.Rows(3).Cells(tbl.Locate.Index).Value))
        Assert.Equal("600", CStr(grid.Rows(3).Cells(tbl.Spd.Index).Value))
        ' Reference equality: the reopened cell holds the same value object it held at the save.
        Assert.Same(absOn, grid.Rows(3).Cells(tbl.absInc.Index).Value)
    End Sub

    ' The correction table's file holds the grid as shown, edits included.
    <Fact>
    Public Sub CorrectionTableSavedAndOpenedKeepsTheGridEdits()
        Dim hosei As Prm_Hosei = grob_tbl.FrmHosei
        Dim saved As String = Path.Combine(folder, "table.s3cr")
        Dim cell As DataGridViewCell = hosei.GridViewHosei.Rows(5).Cells(hosei.ValueHosei1.Index)
        grob_status.ViewHoseiTbl(5) = 0
        ' The status table is left at 0 while the grid cell shows -3, so the file can only get -3
        ' from the grid.
        cell.Value = -3
        hosei.SaveFileDialog1.FilterIndex = 1
        AnswerFile(hosei.SaveFileDialog1, saved)
        Click(hosei.BtnSaveFile)

        cell.Value = 0 : grob_status.ViewHoseiTbl(5) = 0
        AnswerFile(hosei.OpenFileDialog1, saved)
        Click(hosei.BtnLoadFile)
        ' -3 as a 16-bit two's complement is 0xFFFD (65533).
        Assert.Equal(&HFFFDUS, grob_status.ViewHoseiTbl(5))
        Assert.Equal(-3, CInt(cell.Value))
    End Sub

    ' The save and open buttons act on mouse-up.
    <Fact>
    Public Sub WaveformSavedAndOpenedGivesSameValues()
        Dim mon As HMon = grob_tbl.FrmHMon
        Dim saved As String = Path.Combine(folder, "wave.wvs")
        ' A left-button release with one click at (2, 2), for the buttons' OnMouseUp.
        Dim release As New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0)
        For i As Integer = 0 To HMon.SAMP_SIZE - 1
            ' Index 1 of the first dimension is the wave shown; channels 0 and 5 get i and -i, and
            ' the condition i Mod 4 makes CondDt(1, 7) equal 3.
            mon.WaveDt(1, i, 0) = CShort(i)
            mon.WaveDt(1, i, 5) = CShort(-i)
            mon.CondDt(1, i) = CShort(i Mod 4)
        Next
        mon.TrgPosition = 64
        mon.SaveFileDialog1.FilterIndex = 1
        AnswerFile(mon.SaveFileDialog1, saved)
        CallPrivate(mon.BtnSaveFile, "OnMouseUp", release)
        Assert.True(File.Exists(saved))

        For i As Integer = 0 To HMon.SAMP_SIZE - 1
            mon.WaveDt(1, i, 0) = 0 : mon.WaveDt(1, i, 5) = 0 : mon.CondDt(1, i) = 0
        Next
        ' The trigger position is cleared too, so reading back 64 shows it was saved with the
        ' samples.
        mon.TrgPosition = 0
        AnswerFile(mon.OpenFileDialog1, saved)
        CallPrivate(mon.BtnOpenFile, "OnMouseUp", release)
        Assert.Equal(200S, mon.WaveDt(1, 200, 0))
        Assert.Equal(-255S, mon.WaveDt(1, 255, 5))
        Assert.Equal(3S, mon.CondDt(1, 7))
        Assert.Equal(64S, mon.TrgPosition)
        Assert.Equal(0S, mon.WaveDt(2, 200, 0))   ' what was shown before moves to "previous"
    End Sub

    ''' <summary>
    ''' The mail address window shows the three addresses from the settings, and OK stores the
    ''' edited CC2; the settings are put back in Finally.
    ''' </summary>
    <Fact>
    Public Sub MailAddressWindowShowsTheSettingsAddresses()
        Dim s As Si3Wave.My.MySettings = Si3Wave.My.MySettings.Default
        Dim before() As String = {s.MailAddress_To, s.MailAddress_CC1, s.MailAddress_CC2}
        Try
            s.MailAddress_To = "service@example.com" : s.MailAddress_CC1 = "cc1@example.com" : s.MailAddress_CC2 = ""
            Dim shown() As String = Nothing
            Answer("MailAddress", Sub(f)
                                      Dim m As MailAddress = DirectCast(f, MailAddress)
                                      shown = {m.TxtTo.Text, m.TxtCC1.Text, m.TxtCC2.Text}
                                      m.TxtCC2.Text = "cc2@example.com"
                                      m.BtnOK.PerformClick()
                                  End Sub)
            grob_tbl.FrmParent.MenuSystem_MailAddress.PerformClick()
            Assert.Equal({"service@example.com", "cc1@example.com", ""}, shown)
            Assert.Equal("cc2@example.com", s.MailAddress_CC2)
            ' After OK the window is closed and is no longer among the open forms.
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is MailAddress)
        Finally
            s.MailAddress_To = before(0) : s.MailAddress_CC1 = before(1) : s.MailAddress_CC2 = before(2)
        End Try
    End Sub

    ''' <summary>
    ''' The version window shows the version and its caption and closes on its button.
    ''' </summary>
    <Fact>
    Public Sub VersionWindowShowsTheVersion()
        Dim version As String = Nothing
        Dim caption As String = Nothing
        Answer("VersionForm", Sub(f)
                                  version = DirectCast(f, VersionForm).LblVer.Text
                                  caption = DirectCast(f, VersionForm).Label7.Text
                                  DirectCast(f, VersionForm).Command1.PerformClick()
                              End Sub)
        grob_tbl.FrmParent.MenuSystem_Version.PerformClick()
        ' The label formats the version number with the current culture, so the separator is taken
        ' from that culture rather than written as a dot.
        Assert.Equal("Ver 1" & Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator & "03", version)
        Assert.Equal(grob_str.GetStr("VerStr", 1 + grob_str.Lang_Offset), caption)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is VersionForm)
    End Sub

    ' MenuResetSetting_Click ends with RestartApplication, whose Application.Exit closes the
    ' frame and so ends the test host: its steps before that run here, and RestartLauncher.exe runs
    ' out of process.
    <Fact>
    Public Sub ResetWritesDefaultsAndTheLauncherRestartsAfterTheProgramEnds()
        Dim s As Si3Wave.My.MySettings = Si3Wave.My.MySettings.Default
        ' Values that differ from the defaults, so each one the reset brings back shows the reset
        ' took effect.
        s.MDI_Width = 1234 : s.HMon_Height = 999 : s.TblWrit_Visible = True : s.SuperStart = True
        s.InitialDirectory = initialDirectory   ' this test's folder is not to be saved
        ' A window shown and moved, so that the layout reset has to hide it and put it back at
        ' Left 0.
        grob_tbl.FrmUprm.Show()
        grob_tbl.FrmUprm.Left = 77

        grob_settings.ResetWindowLayout()
        grob_settings.ResetSetting()
        grob_settings.SaveSettings_All()
        ' Reload reads the saved settings back, so the asserts check what was written, not only
        ' what is in memory.
        s.Reload()
        Assert.Equal(900, s.MDI_Width)
        Assert.Equal(520, s.HMon_Height)
        Assert.False(s.TblWrit_Visible)
        Assert.False(s.SuperStart)
        Assert.Equal(0, grob_tbl.FrmUprm.Left)
        Assert.False(grob_tbl.FrmUprm.Visible)

        Dim marker As String = Path.Combine(folder, "restarted")
        ' The launcher gets this process's id, a 30000 timeout and the command to run after that
        ' process ends; the command touches a marker file.
        Using program As Process = Process.Start(New ProcessStartInfo("sleep", "1") With {.UseShellExecute = False})
            Dim launcher As Process = Process.Start(New ProcessStartInfo("mono", String.Join(" ",
                """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RestartLauncher.exe") & """",
                """" & program.Id & """ ""30000""", "touch", """" & marker & """")) With {.UseShellExecute = False})
            ' About 300 ms in, the one-second process still runs, so the marker must not exist
            ' yet.
            Threading.Thread.Sleep(300)
            Assert.False(File.Exists(marker))            ' not while the program still runs
            Assert.True(launcher.WaitForExit(20000))
            Assert.True(program.HasExited)
            Assert.Equal(0, launcher.ExitCode)
        End Using
        ' Waits up to 50 × 100 ms = 5 seconds for the marker after the launcher has ended.
        For i As Integer = 1 To 50
            If File.Exists(marker) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(File.Exists(marker))
    End Sub

End Class
