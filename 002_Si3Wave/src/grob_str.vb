' Looks up UI text in the project's resources and pushes it into the application's forms, menus,
' grid headers, tooltips, combo lists and message boxes. All text comes from GetStr, which builds
' a key from a group name and a five-digit number: the string's index plus Lang_Offset, which is 0
' for Japanese and 10000 for English. LangSel sets that offset and the language menu check marks,
' then calls InitLanguage, which re-runs a fixed set of per-form InitStr routines so the open
' forms switch language. The other InitStr routines are not reached from InitLanguage and read
' whatever offset is current when they are called. The ShowDialog functions build OK/Cancel
' message boxes from the same keys and return the user's choice.
Option Strict On

''' <summary>
''' The current language lives here as shared module state, and the target forms are reached through
''' grob_tbl. Every InitStr routine reads Lang_Offset at the moment it runs, so a routine called
''' before LangSel renders Japanese, because the field's default is 0.
''' </summary>
Module grob_str
    Friend Const Lang_Offset_JPN As Short = 0
    ''' <summary>
    ''' English strings sit 10000 above their Japanese counterparts. For example, MpStr index 200 is
    ''' key MpStr00200 in Japanese and MpStr10200 in English. Every index used in this module stays
    ''' below 10000, so the two ranges never overlap.
    ''' </summary>
    Friend Const Lang_Offset_ENG As Short = 10000
    ''' <summary>
    ''' Holds either Lang_Offset_JPN or Lang_Offset_ENG and is added to each index before lookup. It
    ''' is a Short, but adding the Integer indexes used here widens the sum to Integer, so values
    ''' such as 10000 + 9231 cannot overflow the Short.
    ''' </summary>
    Friend Lang_Offset As Short
    Friend LANG_SEL As Short = 0

    Friend DefaultEncoding As System.Text.Encoding = System.Text.Encoding.UTF8

    ''' <summary>
    ''' Formats StrNum with at least five digits and appends it to the group name. With StrNum 9231
    ''' and the Japanese offset the key is "monstr09231"; with the English offset it is
    ''' "monstr19231". A number above 99999 would produce six digits. ResourceManager.GetString
    ''' returns Nothing when no resource has that name, and callers pass the result straight into
    ''' control text.
    ''' </summary>
    Friend Function GetStr(ByVal StrGroup As String, ByVal StrNum As Integer) As String
        Return My.Resources.ResourceManager.GetString(StrGroup & StrNum.ToString("D5"))
    End Function
    ''' <summary>
    ''' Uses the key exactly as given, with no language offset and no padding, so any language
    ''' choice must already be part of StrID.
    ''' </summary>
    Friend Function GetStrID(ByVal StrID As String) As String
        Return My.Resources.ResourceManager.GetString(StrID)
    End Function

    ''' <summary>
    ''' The first Show argument is the message body (PassStr index 3) and the second is the caption
    ''' (index 4). The caller receives OK or Cancel and decides what to do with it.
    ''' </summary>
    Friend Function ShowDialog_SuperUserOff() As DialogResult
        Dim ResDialog As DialogResult = MessageBox.Show(GetStr("PassStr", 3 + Lang_Offset), _
                                                        GetStr("PassStr", 4 + Lang_Offset), _
                                                        MessageBoxButtons.OKCancel, _
                                                        MessageBoxIcon.Information)
        Return ResDialog
    End Function

    ''' <summary>
    ''' The body is FileMsg index 0 and the caption is index 1, both shifted by the current language
    ''' offset.
    ''' </summary>
    Friend Function ShowDialog_NotFoundFile() As DialogResult
        Dim ResDialog As DialogResult = MessageBox.Show(GetStr("FileMsg", 0 + Lang_Offset), _
                                                        GetStr("FileMsg", 1 + Lang_Offset), _
                                                        MessageBoxButtons.OKCancel, _
                                                        MessageBoxIcon.Exclamation)
        Return ResDialog
    End Function

    ''' <summary>
    ''' Maps 0 to Japanese and 1 to English, and keeps the two menu items mutually exclusive by
    ''' checking one and clearing the other. Any other value matches neither case, so the offset and
    ''' the check marks stay as they were. InitLanguage still runs afterwards and re-applies the
    ''' current language.
    ''' </summary>
    Friend Sub LangSel(ByVal NumLangage As Short)
        Select Case NumLangage
            Case 0
                Lang_Offset = grob_str.Lang_Offset_JPN
                grob_tbl.FrmParent.Menu_Language_JP.Checked = True
                grob_tbl.FrmParent.Menu_Language_EN.Checked = False
            Case 1
                Lang_Offset = grob_str.Lang_Offset_ENG
                grob_tbl.FrmParent.Menu_Language_JP.Checked = False
                grob_tbl.FrmParent.Menu_Language_EN.Checked = True
        End Select
        ' Refreshes the forms only after Lang_Offset has changed, because every routine that
        ' InitLanguage calls reads the offset when it runs.
        InitLanguage()
    End Sub
    ''' <summary>
    ''' Re-texts the forms covered by a language switch. Several callees chain further:
    ''' InitStr_Alarm also does InitStr_MonSin, InitStr_TblWrit also does
    ''' InitStr_WaitMonitorTblWrit, and InitStr_Hmon also does InitStr_WaitMonitorHMon. The main
    ''' panel, system, correction, motor, gain, resonance, torque and diagnosis routines are not
    ''' called from here.
    ''' </summary>
    Friend Sub InitLanguage()
        InitStr_Mdi()
        InitStr_DeviceInfo()
        InitStr_Alarm()
        InitStr_CommComm()
        ' The user-parameter labels are touched only once the parameter form's FlgInit flag is
        ' set. Before that, InitStr_PrmUser and its PrmInit label arrays are skipped entirely,
        ' including the form's title and file names.
        If grob_tbl.FrmUprm.FlgInit Then InitStr_PrmUser()
        InitStr_TblWrit()
        InitStr_Hmon()
        InitStr_Mon2()
    End Sub
    ''' <summary>
    ''' Sets the main panel's title, buttons and grid column headers from the MpStr group. Indexes
    ''' are grouped by purpose: 1 for the title, 100s for columns, 200s for buttons and 300s for
    ''' messages.
    ''' </summary>
    Friend Sub InitStrMainPanel()
        With grob_tbl.FrmMainPanel
            .Text = grob_str.GetStr("MpStr", grob_str.Lang_Offset + 1)
            .BtnUpdateDevice.Text = grob_str.GetStr("MpStr", grob_str.Lang_Offset + 200)
            .BtnOffLine.Text = grob_str.GetStr("MpStr", grob_str.Lang_Offset + 201)
            .BtnSerialPort.Text = grob_str.GetStr("MpStr", grob_str.Lang_Offset + 202)
            .Auto_Connect.Text = grob_str.GetStr("MpStr", grob_str.Lang_Offset + 203)
            .ColumnNameDriver.HeaderText = grob_str.GetStr("MpStr", grob_str.Lang_Offset + 100)
            .ColumnSerialDriver.HeaderText = grob_str.GetStr("MpStr", grob_str.Lang_Offset + 101)
            .ColumnAxisID.HeaderText = grob_str.GetStr("MpStr", grob_str.Lang_Offset + 102)
            .ColumnCOM.HeaderText = grob_str.GetStr("MpStr", grob_str.Lang_Offset + 103)
            .ColumnMotorType.HeaderText = grob_str.GetStr("MpStr", grob_str.Lang_Offset + 104)
            ' These two connection messages are stored in grob_serial rather than on a control.
            ' Serial code that shows them therefore gets the language that was current when this
            ' routine last ran.
            grob_serial.STR_CONNECTION_NG = grob_str.GetStr("MpStr", grob_str.Lang_Offset + 300)
            grob_serial.STR_CONNECTION_OLD = grob_str.GetStr("MpStr", grob_str.Lang_Offset + 301)
        End With
    End Sub
    ''' <summary>
    ''' Sets the MDI parent's caption and System menu texts.
    ''' </summary>
    Friend Sub InitStr_Mdi()
        With grob_tbl.FrmParent
            ' The caption depends on the communication mode at call time: MdiStr index 0 when
            ' online, index 1 otherwise. If the mode changes later, this routine must run again
            ' for the caption to follow.
            If grob_serial.CommMode = MD_ONLINE Then
                .Text = grob_str.GetStr("MdiStr", grob_str.Lang_Offset)
            Else
                .Text = grob_str.GetStr("MdiStr", grob_str.Lang_Offset + 1)
            End If
            ' Menu strings use the 1000s range of MdiMenu. Index 1001 is skipped here.
            .MenuSystem.Text = grob_str.GetStr("MdiMenu", Lang_Offset + 1000)
            .MenuSystem_MailAddress.Text = grob_str.GetStr("MdiMenu", Lang_Offset + 1002)
            .MenuSystem_Password.Text = grob_str.GetStr("MdiMenu", Lang_Offset + 1003)
            .MenuResetSetting.Text = grob_str.GetStr("MdiMenu", Lang_Offset + 1004)

            .MenuSystem_Version.Text = grob_str.GetStr("MdiMenu", Lang_Offset + 1005)
        End With
    End Sub
    ''' <summary>
    ''' Mixes two groups: DeviceStr supplies the axis label and the online/offline words, and MesStr
    ''' index 4 supplies the reboot caution.
    ''' </summary>
    Friend Sub InitStr_DeviceInfo()
        With grob_tbl.FrmDevice
            .LabelAxis.Text = grob_str.GetStr("DeviceStr", Lang_Offset + 4)
            ' Str_Online and Str_Offline are stored as form fields rather than shown directly, so
            ' the device form can pick one later according to connection state.
            .Str_Online = grob_str.GetStr("DeviceStr", Lang_Offset + 5)
            .Str_Offline = grob_str.GetStr("DeviceStr", Lang_Offset + 6)
            .lblRebootCaution.Text = grob_str.GetStr("MesStr", Lang_Offset + 4)
        End With
    End Sub
    ''' <summary>
    ''' Sets the monitor form's frames and numeric title labels from monstr indexes 0–3 and 101–108,
    ''' then its tooltips.
    ''' </summary>
    Friend Sub InitStr_Mon2()
        With grob_tbl.FrmMon2
            .Text = grob_str.GetStr("monstr", Lang_Offset + 0)
            .Frame1.Text = grob_str.GetStr("monstr", Lang_Offset + 1)
            .FrameInput.Text = grob_str.GetStr("monstr", Lang_Offset + 2)
            .FrmDosaJ.Text = grob_str.GetStr("monstr", Lang_Offset + 3)
            .LblNUM_CS_Title.Text = grob_str.GetStr("monstr", Lang_Offset + 101)
            .LblNUM_TRQ_Title.Text = grob_str.GetStr("monstr", Lang_Offset + 102)
            .LblNUM_TRQP_Title.Text = grob_str.GetStr("monstr", Lang_Offset + 103)
            .LblNUM_POS_Title.Text = grob_str.GetStr("monstr", Lang_Offset + 104)
            .LblNUM_CPOS_Title.Text = grob_str.GetStr("monstr", Lang_Offset + 105)
            .LblNUM_ERR_Title.Text = grob_str.GetStr("monstr", Lang_Offset + 106)
            .LblNUM_PTN_Title.Text = grob_str.GetStr("monstr", Lang_Offset + 107)
            .CmdTRST.Text = grob_str.GetStr("monstr", Lang_Offset + 108)

            ' Tooltip indexes live in the 9000s. The reset button uses 9000, and the status bit
            ' labels run consecutively from 9200 (RDY) to 9231 (EMC_O), so inserting a label in
            ' the middle means renumbering every resource after it.
            .ToolTip1.SetToolTip(.CmdTRST, grob_str.GetStr("monstr", Lang_Offset + 9000))
            .ToolTip1.SetToolTip(.LblDosa_RDY_Title, grob_str.GetStr("monstr", Lang_Offset + 9200))
            .ToolTip1.SetToolTip(.LblDosa_MRDY_Title, grob_str.GetStr("monstr", Lang_Offset + 9201))
            .ToolTip1.SetToolTip(.LblDosa_PON_Title, grob_str.GetStr("monstr", Lang_Offset + 9202))
            .ToolTip1.SetToolTip(.LblDosa_ALM_Title, grob_str.GetStr("monstr", Lang_Offset + 9203))
            .ToolTip1.SetToolTip(.LblDosa_FIN_Title, grob_str.GetStr("monstr", Lang_Offset + 9204))
            .ToolTip1.SetToolTip(.LblDosa_INP_Title, grob_str.GetStr("monstr", Lang_Offset + 9205))
            .ToolTip1.SetToolTip(.LblDosa_NEAR_Title, grob_str.GetStr("monstr", Lang_Offset + 9206))
            .ToolTip1.SetToolTip(.LblDosa_DEN_Title, grob_str.GetStr("monstr", Lang_Offset + 9207))
            .ToolTip1.SetToolTip(.LblDosa_ZFIN_Title, grob_str.GetStr("monstr", Lang_Offset + 9208))
            .ToolTip1.SetToolTip(.LblDosa_TFIN_Title, grob_str.GetStr("monstr", Lang_Offset + 9209))
            .ToolTip1.SetToolTip(.LblDosa_SLT_Title, grob_str.GetStr("monstr", Lang_Offset + 9210))
            .ToolTip1.SetToolTip(.LblDosa_VZR_Title, grob_str.GetStr("monstr", Lang_Offset + 9211))
            .ToolTip1.SetToolTip(.LblDosa_VCMP_Title, grob_str.GetStr("monstr", Lang_Offset + 9212))
            .ToolTip1.SetToolTip(.LblDosa_PHOT_Title, grob_str.GetStr("monstr", Lang_Offset + 9213))
            .ToolTip1.SetToolTip(.LblDosa_NHOT_Title, grob_str.GetStr("monstr", Lang_Offset + 9214))
            .ToolTip1.SetToolTip(.LblDosa_PSOT_Title, grob_str.GetStr("monstr", Lang_Offset + 9215))
            .ToolTip1.SetToolTip(.LblDosa_NSOT_Title, grob_str.GetStr("monstr", Lang_Offset + 9216))
            .ToolTip1.SetToolTip(.LblDosa_SLMT_Title, grob_str.GetStr("monstr", Lang_Offset + 9217))
            .ToolTip1.SetToolTip(.LblDosa_TLMT_Title, grob_str.GetStr("monstr", Lang_Offset + 9218))
            .ToolTip1.SetToolTip(.LblDosa_OVD_Title, grob_str.GetStr("monstr", Lang_Offset + 9219))
            .ToolTip1.SetToolTip(.LblDosa_PRG_Title, grob_str.GetStr("monstr", Lang_Offset + 9220))
            .ToolTip1.SetToolTip(.LblDosa_PRF_Title, grob_str.GetStr("monstr", Lang_Offset + 9221))
            .ToolTip1.SetToolTip(.LblDosa_ZERO_Title, grob_str.GetStr("monstr", Lang_Offset + 9222))
            .ToolTip1.SetToolTip(.LblDosa_ZPLS_Title, grob_str.GetStr("monstr", Lang_Offset + 9223))
            .ToolTip1.SetToolTip(.LblDosa_BK_Title, grob_str.GetStr("monstr", Lang_Offset + 9224))
            .ToolTip1.SetToolTip(.LblDosa_FINTFIN_Title, grob_str.GetStr("monstr", Lang_Offset + 9225))
            .ToolTip1.SetToolTip(.LblDosa_ZLT_Title, grob_str.GetStr("monstr", Lang_Offset + 9226))
            .ToolTip1.SetToolTip(.LblDosa_WAR_Title, grob_str.GetStr("monstr", Lang_Offset + 9227))
            .ToolTip1.SetToolTip(.LblDosa_CSTP_Title, grob_str.GetStr("monstr", Lang_Offset + 9228))
            .ToolTip1.SetToolTip(.LblDosa_DEC_O_Title, grob_str.GetStr("monstr", Lang_Offset + 9229))
            .ToolTip1.SetToolTip(.LblDosa_SENS_O_Title, grob_str.GetStr("monstr", Lang_Offset + 9230))
            .ToolTip1.SetToolTip(.LblDosa_EMC_O_Title, grob_str.GetStr("monstr", Lang_Offset + 9231))


        End With
    End Sub
    ''' <summary>
    ''' Sets the alarm form's title, grid headers and buttons from almstr.
    ''' </summary>
    Friend Sub InitStr_Alarm()
        With grob_tbl.FrmAlarm
            .Text = grob_str.GetStr("almstr", Lang_Offset + 0)
            .NumALM.HeaderText = grob_str.GetStr("almstr", Lang_Offset + 1)
            .NowALM.HeaderText = grob_str.GetStr("almstr", Lang_Offset + 2)
            ' The history column takes index 9 although it sits between indexes 2 and 3 in the
            ' code. Indexes 7 and 8 are not used here.
            .HistNum.HeaderText = grob_str.GetStr("almstr", Lang_Offset + 9)
            .NameAlarm.HeaderText = grob_str.GetStr("almstr", Lang_Offset + 3)
            .BtnClearALM.Text = grob_str.GetStr("almstr", Lang_Offset + 4)
            .BtnClearHist.Text = grob_str.GetStr("almstr", Lang_Offset + 5)
            .BtnManualRec.Text = grob_str.GetStr("almstr", Lang_Offset + 6)

            .BtnAlarmList.Text = grob_str.GetStr("almstr", Lang_Offset + 10)
            .BtnDiagChart.Text = grob_str.GetStr("almstr", Lang_Offset + 11)
            ' Called inside the alarm form's With block but opens its own With, so the alarm
            ' form's texts are already complete before the MonSin form is updated.
            InitStr_MonSin()
        End With
    End Sub
    ''' <summary>
    ''' Sets the MonSin form's title, column headers and buttons. It also sets two file-related
    ''' strings, BIN_FILE and CSV_FILE, taken from MonSinFile index 0 and 1.
    ''' </summary>
    Friend Sub InitStr_MonSin()
        With grob_tbl.FrmMonsin
            .Text = grob_str.GetStr("MonSinStr", Lang_Offset + 0)
            .AddMNT.HeaderText = grob_str.GetStr("MonSinStr", Lang_Offset + 1)
            .NameMNT.HeaderText = grob_str.GetStr("MonSinStr", Lang_Offset + 2)
            .ValueMNT.HeaderText = grob_str.GetStr("MonSinStr", Lang_Offset + 3)
            .BtnSaveMNT.Text = grob_str.GetStr("MonSinStr", Lang_Offset + 4)
            .BtnSendMNT.Text = grob_str.GetStr("MonSinStr", Lang_Offset + 5)
            .BtnOpenMNT.Text = grob_str.GetStr("MonSinStr", Lang_Offset + 6)
            .BIN_FILE = grob_str.GetStr("MonSinFile", Lang_Offset)
            .CSV_FILE = grob_str.GetStr("MonSinFile", Lang_Offset + 1)
        End With
    End Sub
    ''' <summary>
    ''' Sets the command form's labels, frames, buttons and monitor selector from the ComStr group.
    ''' </summary>
    Friend Sub InitStr_CommComm()
        With grob_tbl.FrmCommand
            .Text = grob_str.GetStr("ComStr", Lang_Offset + 0)
            .Frame_Kihon.Text = grob_str.GetStr("ComStr", Lang_Offset + 1)
            .LblComSVON.Text = grob_str.GetStr("ComStr", Lang_Offset + 2)
            .LblComEmc.Text = grob_str.GetStr("ComStr", Lang_Offset + 3)

            .LblComZSTR.Text = grob_str.GetStr("ComStr", Lang_Offset + 4)
            .LblComSTR.Text = grob_str.GetStr("ComStr", Lang_Offset + 5)

            ' Index 6 and index 7 are each shared by several start-style and stop-style buttons in
            ' this routine, so editing one of those resources changes all of them at once.
            .FBtnZSTRP.ButtonText = grob_str.GetStr("ComStr", Lang_Offset + 6)
            .FBtnZSTRSTOP.ButtonText = grob_str.GetStr("ComStr", Lang_Offset + 7)
            .FBtnSTRP.ButtonText = grob_str.GetStr("ComStr", Lang_Offset + 6)
            .FBtnSTROFF.ButtonText = grob_str.GetStr("ComStr", Lang_Offset + 7)

            .LblPointSpecify.Text = grob_str.GetStr("ComStr", Lang_Offset + 8)
            .LblTeach.Text = grob_str.GetStr("ComStr", Lang_Offset + 9)
            .LblReset.Text = grob_str.GetStr("ComStr", Lang_Offset + 10)
            .GroupBox1.Text = grob_str.GetStr("ComStr", Lang_Offset + 11)
            .Frame_Monitor.Text = grob_str.GetStr("ComStr", Lang_Offset + 12)
            .Frame_SetVA.Text = grob_str.GetStr("ComStr", Lang_Offset + 13)
            .LblJogV.Text = grob_str.GetStr("ComStr", Lang_Offset + 14)
            .LblJogA.Text = grob_str.GetStr("ComStr", Lang_Offset + 15)
            .Frame_Jogging.Text = grob_str.GetStr("ComStr", Lang_Offset + 16)
            .FBtnJOGOFF.ButtonText = grob_str.GetStr("ComStr", Lang_Offset + 7)
            .Frame_Step.Text = grob_str.GetStr("ComStr", Lang_Offset + 17)
            .Label4.Text = grob_str.GetStr("ComStr", Lang_Offset + 18)
            .Label3.Text = grob_str.GetStr("ComStr", Lang_Offset + 6)
            .Frame_DPS.Text = grob_str.GetStr("ComStr", Lang_Offset + 19)
            .Label5.Text = grob_str.GetStr("ComStr", Lang_Offset + 20)
            .CmdDPS.Text = grob_str.GetStr("ComStr", Lang_Offset + 6)
            .CmdSTOP.Text = grob_str.GetStr("ComStr", Lang_Offset + 7)

            .Frame_ErrorCount.Text = grob_str.GetStr("ComStr", Lang_Offset + 21)
            .Frame_RewriteMecha.Text = grob_str.GetStr("ComStr", Lang_Offset + 22)
            .BtnFUKEY.Text = grob_str.GetStr("ComStr", Lang_Offset + 23)
            .BtnSuperUser.Text = grob_str.GetStr("ComStr", Lang_Offset + 24)

            .BtnBTCNTRST.Text = grob_str.GetStr("ComStr", Lang_Offset + 25)

            ' The list is cleared first so that a language switch replaces the entries instead of
            ' appending a second set.
            .CmbMonitor.Items.Clear()
            ' Adds 22 entries, ComStr 1000 through 1021. Their positions in the list are 0–21, so
            ' code that reads SelectedIndex relies on this order.
            For i As Integer = 1000 To 1021
                .CmbMonitor.Items.Add(grob_str.GetStr("ComStr", Lang_Offset + i))
            Next i
            ' Resets the selection to the first entry on every call, so a language switch drops
            ' the user's previous monitor choice.
            .CmbMonitor.SelectedIndex = 0
        End With
    End Sub
    ''' <summary>
    ''' Sets the user-parameter form's per-parameter name and unit labels, its file names and its
    ''' captions.
    ''' </summary>
    Friend Sub InitStr_PrmUser()

        ' Walks five parameter groups; group i takes its count from GetCountPrm(i + 4).
        For i = 0 To 4
            For j = 0 To grob_status.GetCountPrm(i + 4) - 1
                ' Packs the group and the position into one number. For example, group 2, item 7
                ' gives 207, and in English its unit key is "PrmUnitN10207". This only stays
                ' unique while every group has fewer than 100 entries; at 100 an entry would
                ' collide with the next group's first entry.
                Dim num As Integer = 100 * i + j
                Dim address As String = grob_status.GetAddFromPrmN(num)
                ' The name comes from grob_status by address, not from the resources, so this line
                ' does not depend on Lang_Offset. Only the unit text below does.
                PrmInit.LblPrmName(i, j).Text = grob_status.GetDataNameAdd(address)
                ' Wraps the localized unit in square brackets, so a unit resource "mm" is shown as
                ' "[mm]".
                PrmInit.LblPrmUnit(i, j).Text = "[" & grob_str.GetStr("PrmUnitN", num + Lang_Offset) & "]"
            Next
        Next

        ' These file strings come from PrmFile indexes 0, 1 and 6. NameFilePRM and NameFileCSV
        ' below reuse indexes 0 and 1, so each pair always holds the same text.
        grob_tbl.FrmUprm.BIN_FILE = grob_str.GetStr("PrmFile", 0 + Lang_Offset)
        grob_tbl.FrmUprm.CSV_FILE = grob_str.GetStr("PrmFile", 1 + Lang_Offset)
        grob_tbl.FrmUprm.BIN_FILE_SI2 = grob_str.GetStr("PrmFile", 6 + Lang_Offset)

      

        With grob_tbl.FrmUprm
            .Text = grob_str.GetStr("PrmStr", Lang_Offset)
            .BtnOpenFile.Text = grob_str.GetStr("PrmStr", Lang_Offset + 1)
            .BtnSaveFile.Text = grob_str.GetStr("PrmStr", Lang_Offset + 2)
            .BtnReadServo.Text = grob_str.GetStr("PrmStr", Lang_Offset + 3)
            .BtnWriteServo.Text = grob_str.GetStr("PrmStr", Lang_Offset + 4)
            .BtnSendFile.Text = grob_str.GetStr("PrmStr", Lang_Offset + 5)
            ' Same resources as BIN_FILE and CSV_FILE above, stored in a second pair of form
            ' fields.
            .NameFilePRM = grob_str.GetStr("PrmFile", 0 + Lang_Offset)
            .NameFileCSV = grob_str.GetStr("PrmFile", 1 + Lang_Offset)
            .RB_Kihon.Text = grob_str.GetStr("PrmStr", Lang_Offset + 9)
            .RB_Servo.Text = grob_str.GetStr("PrmStr", Lang_Offset + 10)
            .RB_Trq.Text = grob_str.GetStr("PrmStr", Lang_Offset + 11)
            .RB_DecJog.Text = grob_str.GetStr("PrmStr", Lang_Offset + 12)
            .RB_Other.Text = grob_str.GetStr("PrmStr", Lang_Offset + 13)
        End With

    End Sub
    ''' <summary>
    ''' Sets the point-table form: buttons, grid headers, toggle-button caption pairs, tooltips,
    ''' combo lists and file strings. At the end it updates the communication-status form's cancel
    ''' text.
    ''' </summary>
    Friend Sub InitStr_TblWrit()
        With grob_tbl.FrmPtbl
            .Text = grob_str.GetStr("PntStr", Lang_Offset)
            .BtnClearAll.Text = grob_str.GetStr("PntStr", Lang_Offset + 1)
            .BtnOpenFile.Text = grob_str.GetStr("PntStr", Lang_Offset + 2)
            .BtnSaveFile.Text = grob_str.GetStr("PntStr", Lang_Offset + 3)
            .Frame1.Text = grob_str.GetStr("PntStr", Lang_Offset + 4)
            .BtnReadServo_Now.Text = grob_str.GetStr("PntStr", Lang_Offset + 5)
            .BtnReadServo_All.Text = grob_str.GetStr("PntStr", Lang_Offset + 6)
            .Frame2.Text = grob_str.GetStr("PntStr", Lang_Offset + 7)
            ' The Now and All write buttons reuse the same PntStr indexes (5 and 6) as the read
            ' buttons. The enclosing frames (indexes 4 and 7) tell the read and write sets apart.
            .BtnWriteServo_Now.Text = grob_str.GetStr("PntStr", Lang_Offset + 5)
            .BtnWriteServo_All.Text = grob_str.GetStr("PntStr", Lang_Offset + 6)
            .BtnFlash.Text = grob_str.GetStr("PntStr", Lang_Offset + 8)
            .BtnSendFile.Text = grob_str.GetStr("PntStr", Lang_Offset + 9)
            ' These two messages are kept as form fields, so the form can show them itself during
            ' read and write operations.
            .StrReadServo = grob_str.GetStr("MesStr", Lang_Offset + 24)
            .StrWriteServo = grob_str.GetStr("MesStr", Lang_Offset + 25)


            .NumPoint.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 0)
            .absInc.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 1)
            .Locate.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 2)
            .Spd.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 3)
            .KGJit.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 4)
            .Duel.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 5)
            .Renzoku.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 6)
            .Jump.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 7)
            .SLine.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 8)
            .JumpEx1.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 9)
            .JumpEx2.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 10)
            .JumpEx3.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 11)
            .setLoop.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 12)
            .JumpLoop.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 13)

            .Trq.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 14)
            .Sense.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 15)
            .McodeInOut.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 16)
            .Mcode.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 17)
            .LPCLR.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 18)
            .LevelJump.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 19)
            .Gjit.HeaderText = grob_str.GetStr("PntHead", Lang_Offset + 20)


            ' Each StrBtn pair holds the captions for a grid button's two states, element 0 and
            ' element 1. For abs and McodeInOut, element 0 takes the lower index. For Renzoku,
            ' SLine and LevelJump it takes the higher one; for Renzoku, element 0 is index 3 and
            ' element 1 is index 2.
            .StrBtn_abs(0) = grob_str.GetStr("PntBtnGrid", Lang_Offset + 0)
            .StrBtn_abs(1) = grob_str.GetStr("PntBtnGrid", Lang_Offset + 1)
            .StrBtn_Renzoku(0) = grob_str.GetStr("PntBtnGrid", Lang_Offset + 3)
            .StrBtn_Renzoku(1) = grob_str.GetStr("PntBtnGrid", Lang_Offset + 2)
            .StrBtn_SLine(0) = grob_str.GetStr("PntBtnGrid", Lang_Offset + 5)
            .StrBtn_SLine(1) = grob_str.GetStr("PntBtnGrid", Lang_Offset + 4)
            .StrBtn_LevelJump(0) = grob_str.GetStr("PntBtnGrid", Lang_Offset + 7)
            .StrBtn_LevelJump(1) = grob_str.GetStr("PntBtnGrid", Lang_Offset + 6)

            .StrBtn_McodeInOut(0) = grob_str.GetStr("PntBtnGrid", Lang_Offset + 8)
            .StrBtn_McodeInOut(1) = grob_str.GetStr("PntBtnGrid", Lang_Offset + 9)

            ' Column tooltips come from pntstr 2001–2020, one per column in header order. NumPoint
            ' gets no tooltip.
            .absInc.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2001)
            .Locate.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2002)
            .Spd.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2003)
            .KGJit.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2004)
            .Duel.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2005)
            .Renzoku.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2006)
            .Jump.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2007)
            .SLine.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2008)
            .JumpEx1.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2009)
            .JumpEx2.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2010)
            .JumpEx3.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2011)
            .setLoop.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2012)
            .JumpLoop.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2013)
            .Trq.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2014)
            .Sense.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2015)
            .McodeInOut.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2016)
            .Mcode.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2017)
            .LPCLR.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2018)
            .LevelJump.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2019)
            .Gjit.ToolTipText = grob_str.GetStr("pntstr", Lang_Offset + 2020)

            'Combo Sense
            .StrCmb_SensInvalid = grob_str.GetStr("PntTblCmb", Lang_Offset + 0)
            ' Clearing before the fill keeps a language switch from duplicating entries.
            ' StrCmbSense mirrors the three combo items by position, and item 0 is the same text
            ' as StrCmb_SensInvalid.
            .Sense.Items.Clear()
            ' Fills three entries, PntTblCmb 0–2, into both the grid column and the string array,
            ' so the array must have room for index 2.
            For i As Integer = 0 To 2
                Dim stritem As String = grob_str.GetStr("PntTblCmb", Lang_Offset + i)
                .Sense.Items.Add(stritem)
                .StrCmbSense(i) = stritem
            Next
            'cmbMcode
            .StrCmb_McodeInvalid = grob_str.GetStr("PntTblCmb", Lang_Offset + 100)
            ' The Mcode list is item 0 (PntTblCmb 100, also stored as StrCmb_McodeInvalid)
            ' followed by items 1–7 (101–107). That gives eight entries, mirrored one-to-one into
            ' StrCmbMcode(0..7).
            .Mcode.Items.Clear()
            .Mcode.Items.Add(grob_str.GetStr("PntTblCmb", Lang_Offset + 100))
            .StrCmbMcode(0) = grob_str.GetStr("PntTblCmb", Lang_Offset + 100)
            For i As Integer = 1 To 7
                .Mcode.Items.Add(grob_str.GetStr("PntTblCmb", Lang_Offset + 100 + i))
                .StrCmbMcode(i) = grob_str.GetStr("PntTblCmb", Lang_Offset + 100 + i)
            Next
            ' Three file strings, PntFile indexes 0–2, kept as form fields.
            .FLT_SAVE = grob_str.GetStr("PntFile", Lang_Offset + 0)
            .CSV_SAVE = grob_str.GetStr("PntFile", Lang_Offset + 1)
            .FLT_SAVE_SI2 = grob_str.GetStr("PntFile", Lang_Offset + 2)
        End With
        ' Runs after the point-table form is finished, so a language switch also updates the
        ' status form's cancel text.
        InitStr_WaitMonitorTblWrit()
    End Sub
    ''' <summary>
    ''' Only the cancel caption on the communication-status form depends on language here. It is
    ''' MesStr index 26.
    ''' </summary>
    Friend Sub InitStr_WaitMonitorTblWrit()
        grob_tbl.FrmCommSts.StrCancel = grob_str.GetStr("MesStr", Lang_Offset + 26)
    End Sub
    ''' <summary>
    ''' The body is MesStr 20 and the caption is PntStr 0, which is also the point-table form's own
    ''' title. OK or Cancel is returned to the caller.
    ''' </summary>
    Friend Function ShowDialog_ClearPntTbl() As DialogResult
        Dim ResDialog As DialogResult = MessageBox.Show(grob_str.GetStr("MesStr", 20 + Lang_Offset), _
                                                       grob_str.GetStr("PntStr", 0 + Lang_Offset), _
                                                       MessageBoxButtons.OKCancel, _
                                                       MessageBoxIcon.Exclamation)
        Return ResDialog
    End Function
    ''' <summary>
    ''' Sets the waveform monitor form: frames, labels, combo lists, state-dependent strings,
    ''' tooltips and file strings. It ends by updating the monitor-wait form.
    ''' </summary>
    Public Sub InitStr_Hmon()


        With grob_tbl.FrmHMon
            ' Only the English case touches these properties. With the Japanese offset they keep
            ' whatever values they already hold.
            If Lang_Offset = 10000 Then
                .LblTrgView.Text = "V"
                .LblZero_CH1.Text = "<"
                .LblZero_CH2.Text = "<"
                .LblTrgView.TextAlign = ContentAlignment.TopCenter
                ' An OLE color is laid out as 0x00BBGGRR, so 255 maps to pure red.
                .LblTrgView.ForeColor = ColorTranslator.FromOle(255)
            End If

            .Text = grob_str.GetStr("HMonStr", Lang_Offset)
            .FrameCh1.Text = grob_str.GetStr("HMonStr", Lang_Offset + 1)
            .FrameCh2.Text = grob_str.GetStr("HMonStr", Lang_Offset + 2)
            .FrameSts.Text = grob_str.GetStr("HMonStr", Lang_Offset + 3)
            .Frame1.Text = grob_str.GetStr("HMonStr", Lang_Offset + 4)
            .FrameHzn.Text = grob_str.GetStr("HMonStr", Lang_Offset + 5)

            .LblSrc_CH1.Text = grob_str.GetStr("HMonStr", Lang_Offset + 6)
            .LblSrc_CH2.Text = grob_str.GetStr("HMonStr", Lang_Offset + 6)
            .LblSrc_Sts.Text = grob_str.GetStr("HMonStr", Lang_Offset + 6)
            .Label4.Text = grob_str.GetStr("HMonStr", Lang_Offset + 7)
            .LblTrgSrc.Text = grob_str.GetStr("HMonStr", Lang_Offset + 8)
            .LblTrgEdge.Text = grob_str.GetStr("HMonStr", Lang_Offset + 9)
            .LblTrgLv.Text = grob_str.GetStr("HMonStr", Lang_Offset + 10)
            ' The unit suffixes are literal text appended after the localized "scale" word, so
            ' they are identical in both languages.
            .LblScaleV_CH1.Text = grob_str.GetStr("HMonStr", Lang_Offset + 11) & "[min-1/div]"
            .LblScaleV_CH2.Text = grob_str.GetStr("HMonStr", Lang_Offset + 11) & "[%/div]"
            .LblScaleH.Text = grob_str.GetStr("HMonStr", Lang_Offset + 11) & "[ms/div]"
            .LblOffsetV_CH1.Text = grob_str.GetStr("HMonStr", Lang_Offset + 12)
            .LblOffsetV_CH2.Text = grob_str.GetStr("HMonStr", Lang_Offset + 12)
            .LblOffsetH.Text = grob_str.GetStr("HMonStr", Lang_Offset + 12)

            .BtnRun.Text = grob_str.GetStr("HMonStr", Lang_Offset + 13)
            .BtnOpenFile.Text = grob_str.GetStr("HMonStr", Lang_Offset + 18)
            .BtnSaveFile.Text = grob_str.GetStr("HMonStr", Lang_Offset + 19)
            .ChkBoxCursor.Text = grob_str.GetStr("HMonStr", Lang_Offset + 14)
            ' Both channel source lists are cleared and refilled with the same five HMonCmbSrcItem
            ' entries, 0–4, and each is then reset to its first entry.
            .CmbSrc_CH1.Items.Clear()
            .CmbSrc_CH2.Items.Clear()
            For i As Integer = 0 To 4
                .CmbSrc_CH1.Items.Add(grob_str.GetStr("HMonCmbSrcItem", Lang_Offset + i))
                .CmbSrc_CH2.Items.Add(grob_str.GetStr("HMonCmbSrcItem", Lang_Offset + i))
            Next
            .CmbSrc_CH1.SelectedIndex = 0
            .CmbSrc_CH2.SelectedIndex = 0

            .CmbStatus.Items.Clear()
            ' Fourteen status choices, HMonCmbStatusItem 0–13.
            For i As Integer = 0 To 13
                .CmbStatus.Items.Add(grob_str.GetStr("HMonCmbStatusItem", Lang_Offset + i))
            Next
            .CmbStatus.SelectedIndex = 0

            .CmbTrig.Items.Clear()
            ' The trigger list takes 20 entries from the same HMonCmbSrcItem group. Its first five
            ' entries are therefore the same strings as the channel source lists, followed by
            ' indexes 5–19.
            For i As Integer = 0 To 19
                .CmbTrig.Items.Add(grob_str.GetStr("HMonCmbSrcItem", Lang_Offset + i))
            Next
            .CmbTrig.SelectedIndex = 0

            ' These two-element arrays hold alternate texts that the form picks between at run
            ' time. They are the wave-view states, the trigger slopes and the two cursor captions
            ' (HMonStr 16 and 17).
            .Str_LblWaveView(0) = grob_str.GetStr("HMonWave", Lang_Offset)
            .Str_LblWaveView(1) = grob_str.GetStr("HMonWave", Lang_Offset + 1)
            .Str_LblTrgSlope(0) = grob_str.GetStr("HMonCmbTrgEdge", Lang_Offset)
            .Str_LblTrgSlope(1) = grob_str.GetStr("HMonCmbTrgEdge", Lang_Offset + 1)
            .Str_Cursor(0) = grob_str.GetStr("HMonStr", Lang_Offset + 16)
            .Str_Cursor(1) = grob_str.GetStr("HMonStr", Lang_Offset + 17)

            ' The file-not-found message is HMonMsg index 1 and the not-a-wave-file message is
            ' index 0. ShowDialog_NotDataHMon also uses index 0.
            .Str_NotFoundFile = grob_str.GetStr("HMonMsg", Lang_Offset + 1)
            .Str_NotWaveFile = grob_str.GetStr("HMonMsg", Lang_Offset + 0)

            .ToolTip1.SetToolTip(.LblWaveView, grob_str.GetStr("HMonToolStrip", Lang_Offset + 0))
            ' The wave label and the wave picture share tooltip 0. Further down, both
            ' trigger-level panels share tooltip 17.
            .ToolTip1.SetToolTip(.PctWaveView, grob_str.GetStr("HMonToolStrip", Lang_Offset + 0))

            .ToolTip1.SetToolTip(.WaveDispCH1, grob_str.GetStr("HMonToolStrip", Lang_Offset + 1))
            .ToolTip1.SetToolTip(.WaveDispCH2, grob_str.GetStr("HMonToolStrip", Lang_Offset + 2))
            .ToolTip1.SetToolTip(.WaveDispSts, grob_str.GetStr("HMonToolStrip", Lang_Offset + 3))
            .ToolTip1.SetToolTip(.CmbTrig, grob_str.GetStr("HMonToolStrip", Lang_Offset + 4))
            .ToolTip1.SetToolTip(.CmbStatus, grob_str.GetStr("HMonToolStrip", Lang_Offset + 5))
            .ToolTip1.SetToolTip(.BtnRun, grob_str.GetStr("HMonToolStrip", Lang_Offset + 6))
            .ToolTip1.SetToolTip(.BtnOpenFile, grob_str.GetStr("HMonToolStrip", Lang_Offset + 7))
            .ToolTip1.SetToolTip(.BtnSaveFile, grob_str.GetStr("HMonToolStrip", Lang_Offset + 8))

            .ToolTip1.SetToolTip(.CmbScaleV_CH1, grob_str.GetStr("HMonToolStrip", Lang_Offset + 9))
            .ToolTip1.SetToolTip(.CmbSrc_CH1, grob_str.GetStr("HMonToolStrip", Lang_Offset + 10))
            .ToolTip1.SetToolTip(.CmbScaleV_CH2, grob_str.GetStr("HMonToolStrip", Lang_Offset + 11))
            .ToolTip1.SetToolTip(.CmbSrc_CH2, grob_str.GetStr("HMonToolStrip", Lang_Offset + 12))
            .ToolTip1.SetToolTip(.CmbScaleH, grob_str.GetStr("HMonToolStrip", Lang_Offset + 13))

            .ToolTip1.SetToolTip(.PnlTrgView, grob_str.GetStr("HMonToolStrip", Lang_Offset + 14))
            .ToolTip1.SetToolTip(.LblZero_CH1, grob_str.GetStr("HMonToolStrip", Lang_Offset + 15))
            .ToolTip1.SetToolTip(.LblZero_CH2, grob_str.GetStr("HMonToolStrip", Lang_Offset + 16))
            .ToolTip1.SetToolTip(.PnlTrgLv_CH1, grob_str.GetStr("HMonToolStrip", Lang_Offset + 17))
            .ToolTip1.SetToolTip(.PnlTrgLv_CH2, grob_str.GetStr("HMonToolStrip", Lang_Offset + 17))
            .ToolTip1.SetToolTip(.UpDownTrgLv, grob_str.GetStr("HMonToolStrip", Lang_Offset + 18))
            .ToolTip1.SetToolTip(.PctTrgSlope, grob_str.GetStr("HMonToolStrip", Lang_Offset + 19))

            .ToolTip1.SetToolTip(.UDOffsetV_CH1, grob_str.GetStr("HMonToolStrip", Lang_Offset + 20))
            .ToolTip1.SetToolTip(.UDOffsetV_CH2, grob_str.GetStr("HMonToolStrip", Lang_Offset + 21))
            .ToolTip1.SetToolTip(.UDOffsetH, grob_str.GetStr("HMonToolStrip", Lang_Offset + 22))

            .ToolTip1.SetToolTip(.lblCursorPos_Now, grob_str.GetStr("HMonToolStrip", Lang_Offset + 23))
            .ToolTip1.SetToolTip(.lblCursorPos_Old, grob_str.GetStr("HMonToolStrip", Lang_Offset + 24))
            .ToolTip1.SetToolTip(.lblCursorPos_Def, grob_str.GetStr("HMonToolStrip", Lang_Offset + 25))
            .ToolTip1.SetToolTip(.BtnCursorMoveLeft_CH1, grob_str.GetStr("HMonToolStrip", Lang_Offset + 26))
            .ToolTip1.SetToolTip(.BtnCursorMoveRight_CH1, grob_str.GetStr("HMonToolStrip", Lang_Offset + 27))
            .ToolTip1.SetToolTip(.BtnCursorMoveLeft_CH2, grob_str.GetStr("HMonToolStrip", Lang_Offset + 28))
            .ToolTip1.SetToolTip(.BtnCursorMoveRight_CH2, grob_str.GetStr("HMonToolStrip", Lang_Offset + 29))


            .ToolTip1.SetToolTip(.LblTrgView, grob_str.GetStr("HMonToolStrip", Lang_Offset + 30))
            .ToolTip1.SetToolTip(.lblWaveTrg_Now, grob_str.GetStr("HMonToolStrip", Lang_Offset + 31))
            .ToolTip1.SetToolTip(.lblWaveTrg_Old, grob_str.GetStr("HMonToolStrip", Lang_Offset + 32))


            ' Two file strings for the waveform form, HMonFile index 0 and 1.
            .NameFileWVS = grob_str.GetStr("HMonFile", 0 + Lang_Offset)
            .NameFileCSV = grob_str.GetStr("HMonFile", 1 + Lang_Offset)

            ' Updates the monitor-wait form after the monitor form, so both switch language
            ' together.
            InitStr_WaitMonitorHMon()

        End With
    End Sub
    ''' <summary>
    ''' Stores the waiting-for-trigger and triggered texts, HMonWait 0 and 1, as fields on the
    ''' monitor-wait form.
    ''' </summary>
    Friend Sub InitStr_WaitMonitorHMon()
        With grob_tbl.FrmHmonComm
            .Str_WaitTrg = grob_str.GetStr("HMonWait", 0 + Lang_Offset)
            .Str_Triggerd = grob_str.GetStr("HMonWait", 1 + Lang_Offset)
        End With
    End Sub
    ''' <summary>
    ''' Reuses HMonMsg index 0 as the body and borrows the point-table title, PntStr 0, as the
    ''' caption.
    ''' </summary>
    Friend Function ShowDialog_NotDataHMon() As DialogResult
        Dim ResDialog As DialogResult = MessageBox.Show(grob_str.GetStr("HMonMsg", 0 + Lang_Offset), _
                                                       grob_str.GetStr("PntStr", 0 + Lang_Offset), _
                                                       MessageBoxButtons.OKCancel, _
                                                       MessageBoxIcon.Exclamation)
        Return ResDialog
    End Function
    ''' <summary>
    ''' Only the system-parameter form's title is language-dependent here.
    ''' </summary>
    Friend Sub InitStr_SystemPrm()
        grob_tbl.FrmSprm.Text = grob_str.GetStr("SprmStr", Lang_Offset + 0)


    End Sub
    ''' <summary>
    ''' Takes the title and two file strings from CprmStr 0–2. The four buttons reuse PrmStr 1–4,
    ''' the same texts as the user-parameter form's open, save, read and write buttons.
    ''' </summary>
    Friend Sub InitStr_PrmHosi()
        grob_tbl.FrmHosei.Text = grob_str.GetStr("CprmStr", Lang_Offset)
        grob_tbl.FrmHosei.BIN_FILE = grob_str.GetStr("CprmStr", Lang_Offset + 1)
        grob_tbl.FrmHosei.CSV_FILE = grob_str.GetStr("CprmStr", Lang_Offset + 2)
        grob_tbl.FrmHosei.BtnLoadFile.Text = grob_str.GetStr("PrmStr", Lang_Offset + 1)
        grob_tbl.FrmHosei.BtnSaveFile.Text = grob_str.GetStr("PrmStr", Lang_Offset + 2)
        grob_tbl.FrmHosei.BtnReadHosei.Text = grob_str.GetStr("PrmStr", Lang_Offset + 3)
        grob_tbl.FrmHosei.BtnWriteHosei.Text = grob_str.GetStr("PrmStr", Lang_Offset + 4)

    End Sub
    ''' <summary>
    ''' Takes the title, two file strings and Label1 from MprmStr indexes 0, 1, 2 and 6. As with the
    ''' correction form, the buttons share PrmStr 1–4.
    ''' </summary>
    Friend Sub InitStr_PrmMotor()
        grob_tbl.FrmMprm.Text = grob_str.GetStr("MprmStr", Lang_Offset + 0)
        grob_tbl.FrmMprm.BIN_FILE = grob_str.GetStr("MprmStr", Lang_Offset + 1)
        grob_tbl.FrmMprm.CSV_FILE = grob_str.GetStr("MprmStr", Lang_Offset + 2)
        grob_tbl.FrmMprm.Label1.Text = grob_str.GetStr("MprmStr", Lang_Offset + 6)
        grob_tbl.FrmMprm.BtnOpenMotor.Text = grob_str.GetStr("PrmStr", Lang_Offset + 1)
        grob_tbl.FrmMprm.BtnSaveMotor.Text = grob_str.GetStr("PrmStr", Lang_Offset + 2)
        grob_tbl.FrmMprm.BtnReadMotor.Text = grob_str.GetStr("PrmStr", Lang_Offset + 3)
        grob_tbl.FrmMprm.BtnWriteMotor.Text = grob_str.GetStr("PrmStr", Lang_Offset + 4)

    End Sub
    ''' <summary>
    ''' Sets the gain-search form's title, buttons, gain and profile labels and unit labels from the
    ''' GainStr group.
    ''' </summary>
    Friend Sub InitStr_GainSearch()
        With grob_tbl.FrmGain
            .Text = grob_str.GetStr("GainStr", Lang_Offset + 0)
            .BtnGain.Text = grob_str.GetStr("GainStr", Lang_Offset + 1)
            .BtnResonance.Text = grob_str.GetStr("GainStr", Lang_Offset + 2)
            .BtnStart.Text = grob_str.GetStr("GainStr", Lang_Offset + 3)
            .FrameServoGain.Text = grob_str.GetStr("GainStr", Lang_Offset + 5)
            .LblGainName_Kp.Text = grob_str.GetStr("GainStr", Lang_Offset + 6)
            .LblGainName_Kv.Text = grob_str.GetStr("GainStr", Lang_Offset + 7)
            .LblGainName_kobs.Text = grob_str.GetStr("GainStr", Lang_Offset + 8)
            .LblGainName_JL.Text = grob_str.GetStr("GainStr", Lang_Offset + 9)
            .FrameProfile.Text = grob_str.GetStr("GainStr", Lang_Offset + 10)
            .LblProfile_dir.Text = grob_str.GetStr("GainStr", Lang_Offset + 11)
            .LblProfile_vel.Text = grob_str.GetStr("GainStr", Lang_Offset + 12)
            .LblProfile_move.Text = grob_str.GetStr("GainStr", Lang_Offset + 13)
            .LblProfile_INP.Text = grob_str.GetStr("GainStr", Lang_Offset + 14)
            .LblUnit_0.Text = grob_str.GetStr("GainStr", Lang_Offset + 15)
            .LblUnit_1.Text = grob_str.GetStr("GainStr", Lang_Offset + 16)
            .LblUnit_2.Text = grob_str.GetStr("GainStr", Lang_Offset + 17)
            ' No Clear precedes these two adds. Each call appends GainStr 18 and 19 after any
            ' entries already present, and SelectedIndex 0 then selects the first entry in the
            ' list.
            .CmbStartDir.Items.Add(grob_str.GetStr("GainStr", Lang_Offset + 18))
            .CmbStartDir.Items.Add(grob_str.GetStr("GainStr", Lang_Offset + 19))
            .CmbStartDir.SelectedIndex = 0


        End With
    End Sub
    ''' <summary>
    ''' Indexes 0–2 are shared with the gain-search form, so the two forms show the same title and
    ''' the same Gain and Resonance button texts. The resonance-specific texts use 24–27.
    ''' </summary>
    Friend Sub InitStr_ResonanceSearch()
        With grob_tbl.FrmResonance
            .Text = grob_str.GetStr("GainStr", Lang_Offset + 0)
            .BtnGain.Text = grob_str.GetStr("GainStr", Lang_Offset + 1)
            .BtnResonance.Text = grob_str.GetStr("GainStr", Lang_Offset + 2)
            .GroupBox1.Text = grob_str.GetStr("GainStr", Lang_Offset + 24)
            .LblGainName_Impulse.Text = grob_str.GetStr("GainStr", Lang_Offset + 25)
            .BtnStart.Text = grob_str.GetStr("GainStr", Lang_Offset + 26)
            .BtnWrite.Text = grob_str.GetStr("GainStr", Lang_Offset + 27)

        End With
    End Sub
    ''' <summary>
    ''' Sets the torque form's texts from the TRStr group.
    ''' </summary>
    Friend Sub InitStr_TorqueResearch()
        With grob_tbl.FrmTrqRsch
            .Text = grob_str.GetStr("TRStr", Lang_Offset)
            .Str_Valid = grob_str.GetStr("TRStr", Lang_Offset + 1)
            .Str_Invalid = grob_str.GetStr("TRStr", Lang_Offset + 2)
            ' The waiting and running captions are stored on the form so the start button can be
            ' switched between them later. The button starts out showing the waiting caption.
            .BTNTXT_WAIT = grob_str.GetStr("TRStr", Lang_Offset + 3)
            .BTNTXT_RUN = grob_str.GetStr("TRStr", Lang_Offset + 4)

            .GroupBox1.Text = grob_str.GetStr("TRStr", Lang_Offset + 5)


            .BtnLoadFile.Text = grob_str.GetStr("TRStr", Lang_Offset + 6)
            .BtnSaveFile.Text = grob_str.GetStr("TRStr", Lang_Offset + 7)
            .BtnReadHosei.Text = grob_str.GetStr("TRStr", Lang_Offset + 8)
            .BtnWriteHosei.Text = grob_str.GetStr("TRStr", Lang_Offset + 9)
            ' Reads the field assigned just above, so these assignments must stay in this order or
            ' the button shows the previous language.
            .BtnStart.Text = .BTNTXT_WAIT

            .Position_a1.HeaderText = grob_str.GetStr("TRStr", Lang_Offset + 10)
            .Value_a1.HeaderText = grob_str.GetStr("TRStr", Lang_Offset + 11)
            ' The area label is the localized word followed by a literal digit, for example the
            ' English word for index 12 then "1". Both areas share header indexes 10 and 11 and
            ' average label 13.
            .LblArea1.Text = grob_str.GetStr("TRStr", Lang_Offset + 12) & "1"
            ' Both validity labels start out showing the invalid text. The form switches between
            ' Str_Valid and Str_Invalid from its own code.
            .LblValid1.Text = .Str_Invalid
            .LblAve1.Text = grob_str.GetStr("TRStr", Lang_Offset + 13)
            .Position_a2.HeaderText = grob_str.GetStr("TRStr", Lang_Offset + 10)
            .Value_a2.HeaderText = grob_str.GetStr("TRStr", Lang_Offset + 11)
            .LblArea2.Text = grob_str.GetStr("TRStr", Lang_Offset + 12) & "2"
            .LblValid2.Text = .Str_Invalid
            .LblAve2.Text = grob_str.GetStr("TRStr", Lang_Offset + 13)
        End With
    End Sub
    ''' <summary>
    ''' Sets the diagnosis chart form's title, two file strings (DiagMonFile 0 and 1), buttons and
    ''' grid headers.
    ''' </summary>
    Friend Sub InitStr_DiagChart()
        With grob_tbl.FrmDiagChart
            .Text = grob_str.GetStr("DiagMonStr", Lang_Offset + 0)
            .BIN_FILE = grob_str.GetStr("DiagMonFile", Lang_Offset + 0)
            .CSV_FILE = grob_str.GetStr("DiagMonFile", Lang_Offset + 1)
            .BtnReadServo.Text = grob_str.GetStr("DiagMonStr", Lang_Offset + 1)
            .BtnLoadFile.Text = grob_str.GetStr("DiagMonStr", Lang_Offset + 2)
            .BtnSaveFile.Text = grob_str.GetStr("DiagMonStr", Lang_Offset + 3)
            .BtnSendFile.Text = grob_str.GetStr("DiagMonStr", Lang_Offset + 4)

            .DiagName.HeaderText = grob_str.GetStr("DiagMonStr", Lang_Offset + 5)
            .Unit.HeaderText = grob_str.GetStr("DiagMonStr", Lang_Offset + 6)

        End With
    End Sub
End Module
