Imports System.Configuration
Imports System.IO
Module grob_settings
    Friend Const REG_APP As String = "SOFTWARE\VB and VBA Program Settings\Synoro Electronics Si3Wave"
    '***************************************************************************
    '**  The function for reading Settings information
    '***************************************************************************
    '' [説明] 個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Public Sub LoadSetting_App()
        Try
            With My.Settings

                ' The language selection and its offset are reset to 0 on every load. The Language
                ' value written by SaveSetting_App and ResetSetting is not applied here.
                grob_str.LANG_SEL = 0
                Lang_Offset = 0

                ' SuperStart survives a restart only when both SuperStart and SuperStart_Fixed
                ' were saved as True. Otherwise both flags are cleared and written back into the
                ' in-memory settings, so the next save stores them as False.
                If (Not .SuperStart_Fixed) Or (Not .SuperStart) Then
                    .SuperStart = False
                    .SuperStart_Fixed = False
                End If
                ' The module-level SuperStart copies the flag only after the check above, so it
                ' can be True only when both saved flags were True.
                SuperStart = .SuperStart
            End With

        Catch ex As ConfigurationErrorsException
            Dim msgs As String
            Dim ttls As String
            msgs = "The configuration file is corrupted." & vbNewLine & _
                   "Initialize the configuration and start."
            ttls = "Si-Wave3"
            MessageBox.Show(msgs, ttls, MessageBoxButtons.OK, MessageBoxIcon.Error)

            ' Depending on where loading failed, the file path may be on the outer exception or
            ' only on the inner one. The outer one is checked first.
            Dim filename As String
            If String.IsNullOrEmpty(ex.Filename) Then
                filename = (TryCast(ex.InnerException, ConfigurationErrorsException)).Filename
            Else
                filename = ex.Filename
            End If
            ' The corrupted file is deleted before the restart so the next start rebuilds
            ' My.Settings from the default values. If the delete returns False, the restart still
            ' happens and the same file is read again.
            FileDeleteWait(filename)

            'Restart application on complete users data reset
            MDItbl.RestartApplication()

        End Try
    End Sub
    '***************************************************************************
    '**  The function for reading Main Panel information
    '***************************************************************************
    '' [説明] メインパネルの個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2013/02/21
    '***************************************************************************
    Friend Sub LoadSetting_MainPanel()
        With My.Settings

            'load from user data save location
            grob_tbl.FrmMainPanel.Auto_Connect.Checked = .MainPanel_Auto_Connect

        End With
    End Sub
    '***************************************************************************
    '**  The function for reading MDI parent window information
    '***************************************************************************
    '' [説明] 親ウィンドウの個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub LoadSetting_MDItbl()
        With My.Settings

            'load from user data save location
            grob_tbl.FrmParent.Left = .MDI_Left
            grob_tbl.FrmParent.Top = .MDI_Top
            grob_tbl.FrmParent.Width = .MDI_Width
            grob_tbl.FrmParent.Height = .MDI_Height
            ' WindowState is applied after the bounds. A Maximized or Normal state then takes
            ' effect on top of the restored position and size.
            grob_tbl.FrmParent.WindowState = .MDI_WndState

            ' Saved positions can be negative, which would place part of the parent above or left
            ' of the screen origin. They are clamped to 0. Width and height are not clamped here,
            ' so the minimum comes only from the save side.
            If grob_tbl.FrmParent.Left < 0 Then grob_tbl.FrmParent.Left = 0
            If grob_tbl.FrmParent.Top < 0 Then grob_tbl.FrmParent.Top = 0

        End With
    End Sub
    '***************************************************************************
    '**  The function for reading Mon2 information
    '***************************************************************************
    '' [説明] Mon2ウィンドウの個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub LoadSetting_Mon2()
        With My.Settings

            'load from user data save location
            grob_tbl.FrmMon2.Left = .Mon2_Left
            grob_tbl.FrmMon2.Top = .Mon2_Top
            ' Position is set before Visible. A window that is shown appears directly at its
            ' restored place.
            grob_tbl.FrmMon2.Visible = .Mon2_Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for reading CommComm information
    '***************************************************************************
    '' [説明] CommComm_ウィンドウの個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub LoadSetting_CommComm()
        With My.Settings

            'load from user data save location
            grob_tbl.FrmCommand.Left = .CommComm_Left
            grob_tbl.FrmCommand.Top = .CommComm_Top
            grob_tbl.FrmCommand.Width = .CommComm_Width
            grob_tbl.FrmCommand.Height = .CommComm_Height
            grob_tbl.FrmCommand.Visible = .CommComm_Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for reading Hmon information
    '***************************************************************************
    '' [説明] Hmonウィンドウの個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub LoadSetting_HMon()
        With My.Settings

            'load from user data save location
            grob_tbl.FrmHMon.Left = .HMon_Left
            grob_tbl.FrmHMon.Top = .HMon_Top
            grob_tbl.FrmHMon.Width = .HMon_Width
            grob_tbl.FrmHMon.Height = .HMon_Height
            grob_tbl.FrmHMon.Visible = .HMon_Visible

            ' SelectedIndex must be between -1 and the item count minus one, or the assignment
            ' throws. The combo items must already be filled before this loader runs.
            grob_tbl.FrmHMon.CmbTrig.SelectedIndex = .HMon_TrgSrc
            grob_tbl.FrmHMon.TrgSlope = .HMon_TrgSlope
            grob_tbl.FrmHMon.TrgPosition = .HMon_TrgPosition
            grob_tbl.FrmHMon.Zero(0) = .HMon_ZeroCH1
            grob_tbl.FrmHMon.Zero(1) = .HMon_ZeroCH2
            grob_tbl.FrmHMon.CmbStatus.SelectedIndex = .HMon_LogicSrc
            grob_tbl.FrmHMon.DataSrc(0) = .HMon_DataSrcCH1
            grob_tbl.FrmHMon.DataSrc(1) = .HMon_DataSrcCH2
            grob_tbl.FrmHMon.VertReso(0) = .HMon_VertResoCH1
            grob_tbl.FrmHMon.VertReso(1) = .HMon_VertResoCH2
            ' Only one horizontal resolution is stored. The save side takes index 0, and both
            ' channels receive that same value here.
            grob_tbl.FrmHMon.HorizReso(0) = .HMon_HorizReso
            grob_tbl.FrmHMon.HorizReso(1) = .HMon_HorizReso

            ' NumericUpDown.Value throws ArgumentOutOfRangeException outside Minimum..Maximum. The
            ' saved offsets and trigger level must fit the ranges these controls have when this
            ' runs.
            grob_tbl.FrmHMon.UDOffsetV_CH1.Value = .HMon_OffsetCH1
            grob_tbl.FrmHMon.UDOffsetV_CH2.Value = .HMon_OffsetCH2
            grob_tbl.FrmHMon.UDOffsetH.Value = .HMon_OffsetHoriz
            grob_tbl.FrmHMon.UpDownTrgLv.Value = .HMon_TrgLevel
            grob_tbl.FrmHMon.CursorVisible = .HMon_CursorVisible
            grob_tbl.FrmHMon.CursorPosition(0) = .HMon_CursorPosA
            grob_tbl.FrmHMon.CursorPosition(1) = .HMon_CursorPosB

        End With
    End Sub
    '***************************************************************************
    '**  The function for reading PrmUser information
    '***************************************************************************
    '' [説明] Prm_Userウィンドウの個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub LoadSeeting_PrmUser()
        With My.Settings

            'load from user data save location
            grob_tbl.FrmUprm.Left = .PrmUser_Left
            grob_tbl.FrmUprm.Top = .PrmUser_Top
            grob_tbl.FrmUprm.Width = .PrmUser_Width
            grob_tbl.FrmUprm.Height = .PrmUser_Height
            grob_tbl.FrmUprm.Visible = .PrmUser_Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for reading TblWrit information
    '***************************************************************************
    '' [説明] Tbl_Writウィンドウの個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub LoadSetting_TblWrit()
        With My.Settings

            'load from user data save location
            grob_tbl.FrmPtbl.Left = .TblWrit_Left
            grob_tbl.FrmPtbl.Top = .TblWrit_Top
            grob_tbl.FrmPtbl.Width = .TblWrit_Width
            grob_tbl.FrmPtbl.Height = .TblWrit_Height
            grob_tbl.FrmPtbl.Visible = .TblWrit_Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for reading Alarm information
    '***************************************************************************
    '' [説明] Alarmウィンドウの個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub LoadSetting_Alarm()
        With My.Settings

            'load from user data save location
            grob_tbl.FrmAlarm.Left = .Alarm_Left
            grob_tbl.FrmAlarm.Top = .Alarm_Top
            grob_tbl.FrmAlarm.Visible = .Alarm_Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for reading PrmSystem information
    '***************************************************************************
    '' [説明] Prm_Systemウィンドウの個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub LoadSetting_PrmSystem()
        With My.Settings

            'load from user data save location
            grob_tbl.FrmSprm.Left = .PrmSystem_Left
            grob_tbl.FrmSprm.Top = .PrmSystem_Top
            grob_tbl.FrmSprm.Width = .PrmSystem_Width
            grob_tbl.FrmSprm.Height = .PrmSystem_Height
            grob_tbl.FrmSprm.Visible = .PrmSystem_Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for reading PrmHosei information
    '***************************************************************************
    '' [説明] Prm_Hoseiウィンドウの個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub LoadSetting_PrmHosei()
        With My.Settings

            'load from user data save location
            grob_tbl.FrmHosei.Left = .PrmHosei_Left
            grob_tbl.FrmHosei.Top = .PrmHosei_Top
            grob_tbl.FrmHosei.Width = .PrmHosei_Width
            grob_tbl.FrmHosei.Height = .PrmHosei_Height
            grob_tbl.FrmHosei.Visible = .PrmHosei_Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for reading PrmMotor information
    '***************************************************************************
    '' [説明] Prm_Motorウィンドウの個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub LoadSetting_PrmMotor()
        With My.Settings

            'load from user data save location
            grob_tbl.FrmMprm.Left = .PrmMotor_Left
            grob_tbl.FrmMprm.Top = .PrmMotor_Top
            grob_tbl.FrmMprm.Width = .PrmMotor_Width
            grob_tbl.FrmMprm.Height = .PrmMotor_Height
            grob_tbl.FrmMprm.Visible = .PrmMotor_Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for reading Gain search and Resonance search information
    '***************************************************************************
    '' [説明]  Gain search and Resonance searchウィンドウの個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub LoadSetting_GainSearch()
        With My.Settings

            'load from user data save location
            grob_tbl.FrmGain.Left = .Tuning_Left
            grob_tbl.FrmGain.Top = .Tuning_Top
            grob_tbl.FrmGain.Visible = .Tuning_Visible

        End With
    End Sub
    Friend Sub LoadSetting_ResonanceSearch()
        With My.Settings

            'load from user data save location
            grob_tbl.FrmResonance.Left = .Tuning_Left
            grob_tbl.FrmResonance.Top = .Tuning_Top
            grob_tbl.FrmResonance.Visible = .Tuning_Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for reading InspectForm information
    '***************************************************************************
    ' [説明]  InspectFormウィンドウの個々のユーザーセッティングを取得する
    '' [引数] 変更点
    '' [戻値]
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
Friend Sub LoadSetting_InspectForm()
    With My.Settings

        'load from user data save location
        grob_tbl.FrmInspect.Left = .Inspect_Left
        grob_tbl.FrmInspect.Top = .Inspect_Top
        grob_tbl.FrmInspect.Visible = .Inspect_Visible

        ' DrvType is restored before the file paths. FilePath(0) maps to the Inspect_02_* settings
        ' and FilePath(1) to the Inspect_05_* settings. Saving uses the same pairing.
        grob_tbl.FrmInspect.DrvType = .Inspect_DrvType

        grob_tbl.FrmInspect.FilePath(0).inspect_prm = .Inspect_02_iprm
        grob_tbl.FrmInspect.FilePath(0).inspect_tbl = .Inspect_02_itbl
        grob_tbl.FrmInspect.FilePath(0).motor_prm = .Inspect_02_mprm
        grob_tbl.FrmInspect.FilePath(0).default_prm = .Inspect_02_def_prm
        grob_tbl.FrmInspect.FilePath(0).default_tbl = .Inspect_02_def_tbl

        grob_tbl.FrmInspect.FilePath(1).inspect_prm = .Inspect_05_iprm
        grob_tbl.FrmInspect.FilePath(1).inspect_tbl = .Inspect_05_itbl
        grob_tbl.FrmInspect.FilePath(1).motor_prm = .Inspect_05_mprm
        grob_tbl.FrmInspect.FilePath(1).default_prm = .Inspect_05_def_prm
        grob_tbl.FrmInspect.FilePath(1).default_tbl = .Inspect_05_def_tbl

    End With
End Sub
    '***************************************************************************
    '**  The function for reading Torque research information
    '***************************************************************************
    ' [説明]  Torque Reseacchウィンドウの個々のユーザーセッティングを取得する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2014/04/15 
    '***************************************************************************
Friend Sub LoadSetting_TorqueResearch()
    With My.Settings

        grob_tbl.FrmTrqRsch.Left = .TrqRsch_Left
        grob_tbl.FrmTrqRsch.Top = .TrqRsch_Top
        grob_tbl.FrmTrqRsch.Height = .TrqRsch_Height
        grob_tbl.FrmTrqRsch.Width = .TrqRsch_Width
        grob_tbl.FrmTrqRsch.Visible = .TrqRsch_Visible

    End With
End Sub
    '***************************************************************************
    '**  The function for saving Settings information
    '***************************************************************************
    ' [説明] 全ての情報をセーブする
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Public Sub SaveSettings_All()
        ' Each step writes into the in-memory settings. A step that throws is skipped and the
        ' remaining steps and the final Save still run. A failure of the final Save is shown to
        ' the user. SaveSetting_MainPanel saves the file itself before the Save below.
        SaveStep(AddressOf SaveSetting_App)
        SaveStep(AddressOf SaveSetting_Alarm)
        SaveStep(AddressOf SaveSetting_CommComm)
        SaveStep(AddressOf SaveSetting_Hmon)
        SaveStep(AddressOf SaveSetting_MDItbl)
        SaveStep(AddressOf SaveSetting_Mon2)
        SaveStep(AddressOf SaveSetting_PrmUser)
        SaveStep(AddressOf SaveSetting_PrmHosei)
        SaveStep(AddressOf SaveSetting_PrmMotor)
        SaveStep(AddressOf SaveSetting_PrmSystem)
        SaveStep(AddressOf SaveSetting_TblWrit)
        SaveStep(AddressOf SaveSetting_Tuning)
        SaveStep(AddressOf SaveSetting_InspectForm)
        SaveStep(AddressOf SaveSetting_TorqueResearch)
        SaveStep(AddressOf SaveSetting_MainPanel)

        Try
            My.Settings.Save()  'save the configuration

        Catch ex As Exception   ' catch any exceptions
            MessageBox.Show(ex.ToString(), ex.Message)
        End Try
    End Sub
    Private Sub SaveStep(ByVal stepSub As Action)
        Try
            stepSub()
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
    End Sub
    '***************************************************************************
    '**  The function for saving application specific Settings information
    '***************************************************************************
    ' [説明] メニュー機能の個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Public Sub SaveSetting_App()
        With My.Settings

            'exit
            .Language = grob_str.LANG_SEL
            ' The saved SuperStart comes from the Password menu check. It is read back in
            ' LoadSetting_App only if SuperStart_Fixed is also True.
            .SuperStart = grob_tbl.FrmParent.MenuSystem_Password.Checked

        End With
    End Sub
    '***************************************************************************
    '**  The function for saving Main Panel Settings information
    '***************************************************************************
    ' [説明] メインパネルの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2013/02/25 
    '***************************************************************************
    Friend Sub SaveSetting_MainPanel()
        With My.Settings

            'Main Panel
            .MainPanel_Auto_Connect = grob_tbl.FrmMainPanel.Auto_Connect.Checked

            ' This writes the whole settings file, not only the Main Panel value. Every value set
            ' before this call is persisted too.
            .Save() 'save the configuration

        End With
    End Sub
    '***************************************************************************
    '**  The function for saving MDIparent Settings information
    '***************************************************************************
    ' [説明] 親ウィンドウの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub SaveSetting_MDItbl()
        With My.Settings

            'MDItbl
            If grob_tbl.FrmParent.WindowState = FormWindowState.Minimized Then
                .MDI_WndState = FormWindowState.Normal
                .MDI_Left = 0
                .MDI_Top = 0
                .MDI_Width = 734
                .MDI_Height = 586
            Else
                .MDI_WndState = grob_tbl.FrmParent.WindowState
                .MDI_Left = grob_tbl.FrmParent.Left
                .MDI_Top = grob_tbl.FrmParent.Top

                ' The saved size never goes below 734 x 586. For example, a parent shrunk to 600 x
                ' 400 is stored as 734 x 586.
                If grob_tbl.FrmParent.Width < 734 Then
                    .MDI_Width = 734
                Else
                    .MDI_Width = grob_tbl.FrmParent.Width
                End If

                If grob_tbl.FrmParent.Height < 586 Then
                    .MDI_Height = 586
                Else
                    .MDI_Height = grob_tbl.FrmParent.Height
                End If

            End If
            ' The parent's visibility is stored, but LoadSetting_MDItbl does not read it back.
            .MDI_Visible = grob_tbl.FrmParent.Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for saving Mon2 Settings information
    '***************************************************************************
    ' [説明] Mon2ウィンドウの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub SaveSetting_Mon2()
        With My.Settings

            .Mon2_Left = grob_tbl.FrmMon2.Left
            .Mon2_Top = grob_tbl.FrmMon2.Top
            .Mon2_Visible = grob_tbl.FrmMon2.Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for saving CommComm Settings information
    '***************************************************************************
    ' [説明] CommComnウィンドウの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub SaveSetting_CommComm()
        With My.Settings

            'CommComm
            .CommComm_Left = grob_tbl.FrmCommand.Left
            .CommComm_Top = grob_tbl.FrmCommand.Top
            .CommComm_Width = grob_tbl.FrmCommand.Width
            .CommComm_Height = grob_tbl.FrmCommand.Height
            .CommComm_Visible = grob_tbl.FrmCommand.Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for saving Hmon Settings information
    '***************************************************************************
    ' [説明] Hmonウィンドウの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/11
    '***************************************************************************
Friend Sub SaveSetting_Hmon()
    With My.Settings

        'Hmon
        .HMon_Left = grob_tbl.FrmHMon.Left
        .HMon_Top = grob_tbl.FrmHMon.Top
        .HMon_Height = grob_tbl.FrmHMon.Height
        .HMon_Width = grob_tbl.FrmHMon.Width
        .HMon_Visible = grob_tbl.FrmHMon.Visible

        .HMon_TrgSrc = grob_tbl.FrmHMon.CmbTrig.SelectedIndex
        ' A ComboBox with no selection reports -1. Storing 0 instead keeps the value valid when it
        ' is assigned back to SelectedIndex on load.
        If .HMon_TrgSrc < 0 Then .HMon_TrgSrc = 0
        .HMon_TrgSlope = grob_tbl.FrmHMon.TrgSlope
        .HMon_TrgPosition = grob_tbl.FrmHMon.TrgPosition
        .HMon_ZeroCH1 = grob_tbl.FrmHMon.Zero(0)
        .HMon_ZeroCH2 = grob_tbl.FrmHMon.Zero(1)
        .HMon_LogicSrc = grob_tbl.FrmHMon.CmbStatus.SelectedIndex
        ' Follows the same rule as the trigger source: -1 is stored as 0.
        If .HMon_LogicSrc < 0 Then .HMon_LogicSrc = 0
        .HMon_DataSrcCH1 = grob_tbl.FrmHMon.DataSrc(0)
        .HMon_DataSrcCH2 = grob_tbl.FrmHMon.DataSrc(1)
        .HMon_VertResoCH1 = grob_tbl.FrmHMon.VertReso(0)
        .HMon_VertResoCH2 = grob_tbl.FrmHMon.VertReso(1)
        ' Index 1 is not stored. On load, both channels get this value.
        .HMon_HorizReso = grob_tbl.FrmHMon.HorizReso(0)
        .HMon_OffsetCH1 = grob_tbl.FrmHMon.UDOffsetV_CH1.Value
        .HMon_OffsetCH2 = grob_tbl.FrmHMon.UDOffsetV_CH2.Value
        .HMon_OffsetHoriz = grob_tbl.FrmHMon.UDOffsetH.Value
        .HMon_TrgLevel = grob_tbl.FrmHMon.UpDownTrgLv.Value
        .HMon_CursorVisible = grob_tbl.FrmHMon.CursorVisible
        .HMon_CursorPosA = grob_tbl.FrmHMon.CursorPosition(0)
        .HMon_CursorPosB = grob_tbl.FrmHMon.CursorPosition(1)

    End With
End Sub
    '***************************************************************************
    '**  The function for saving Prm_User Settings information
    '***************************************************************************
    ' [説明] Prm_Userウィンドウの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub SaveSetting_PrmUser()
        With My.Settings

            'PrmUser
            .PrmUser_Left = grob_tbl.FrmUprm.Left
            .PrmUser_Top = grob_tbl.FrmUprm.Top
            .PrmUser_Width = grob_tbl.FrmUprm.Width
            .PrmUser_Height = grob_tbl.FrmUprm.Height
            .PrmUser_Visible = grob_tbl.FrmUprm.Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for saving TblWrit Settings information
    '***************************************************************************
    ' [説明] Tbl_Writウィンドウの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub SaveSetting_TblWrit()
        With My.Settings

            'TblWrit
            .TblWrit_Left = grob_tbl.FrmPtbl.Left
            .TblWrit_Top = grob_tbl.FrmPtbl.Top
            .TblWrit_Width = grob_tbl.FrmPtbl.Width
            .TblWrit_Height = grob_tbl.FrmPtbl.Height
            .TblWrit_Visible = grob_tbl.FrmPtbl.Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for saving Alarm Settings information
    '***************************************************************************
    ' [説明] Alarmウィンドウの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub SaveSetting_Alarm()
        With My.Settings

            .Alarm_Left = grob_tbl.FrmAlarm.Left
            .Alarm_Top = grob_tbl.FrmAlarm.Top
            .Alarm_Visible = grob_tbl.FrmAlarm.Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for saving PrmHosei Settings information
    '***************************************************************************
    ' [説明] Prm_Hoseiウィンドウの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub SaveSetting_PrmHosei()
        With My.Settings

            'PrmHosei
            .PrmHosei_Left = grob_tbl.FrmHosei.Left
            .PrmHosei_Top = grob_tbl.FrmHosei.Top
            .PrmHosei_Height = grob_tbl.FrmHosei.Height
            .PrmHosei_Width = grob_tbl.FrmHosei.Width
            ' PrmHosei visibility is kept only when SuperStart_Fixed is True. Otherwise it is
            ' saved as hidden, so the window does not reopen at start. Position and size are saved
            ' either way.
            If .SuperStart_Fixed Then
                .PrmHosei_Visible = grob_tbl.FrmHosei.Visible
            Else
                .PrmHosei_Visible = False
            End If

        End With
    End Sub
    '***************************************************************************
    '**  The function for saving PrmMotor Settings information
    '***************************************************************************
    ' [説明] Prm_Motorウィンドウの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub SaveSetting_PrmMotor()
        With My.Settings

            'PrmMotor
            .PrmMotor_Left = grob_tbl.FrmMprm.Left
            .PrmMotor_Top = grob_tbl.FrmMprm.Top
            .PrmMotor_Height = grob_tbl.FrmMprm.Height
            .PrmMotor_Width = grob_tbl.FrmMprm.Width
            ' Follows the same rule as PrmHosei: visibility is kept only under SuperStart_Fixed.
            If .SuperStart_Fixed Then
                .PrmMotor_Visible = grob_tbl.FrmMprm.Visible
            Else
                .PrmMotor_Visible = False
            End If

        End With
    End Sub
    '***************************************************************************
    '**  The function for saving PrmSystem Settings information
    '***************************************************************************
    ' [説明]Prm_Systemウィンドウの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub SaveSetting_PrmSystem()
        With My.Settings

            'PrmSystem
            .PrmSystem_Left = grob_tbl.FrmSprm.Left
            .PrmSystem_Top = grob_tbl.FrmSprm.Top
            .PrmSystem_Height = grob_tbl.FrmSprm.Height
            .PrmSystem_Width = grob_tbl.FrmSprm.Width
            ' Follows the same rule as PrmHosei: visibility is kept only under SuperStart_Fixed.
            If .SuperStart_Fixed Then
                .PrmSystem_Visible = grob_tbl.FrmSprm.Visible
            Else
                .PrmSystem_Visible = False
            End If

        End With
    End Sub
    '***************************************************************************
    '**  The function for saving Gain search and Resonance search information
    '***************************************************************************
    ' [説明] Gain Search and Resonance Searchウィンドウの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Friend Sub SaveSetting_Tuning()
        With My.Settings

            'Tuning Gain Search and Resonance Search
            .Tuning_Left = grob_tbl.FrmResonance.Left
            .Tuning_Top = grob_tbl.FrmResonance.Top
            If (grob_tbl.FrmGain.Visible = True) Or (grob_tbl.FrmResonance.Visible = True) Then
                .Tuning_Visible = True
            Else
                .Tuning_Visible = False
            End If

        End With
    End Sub
    '***************************************************************************
    '**  The function for saving InspectForm Settings information
    '***************************************************************************
    ' [説明] InspectFormウィンドウの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
Friend Sub SaveSetting_InspectForm()
    With My.Settings

        'SI Inspection
        .Inspect_Left = grob_tbl.FrmInspect.Left
        .Inspect_Top = grob_tbl.FrmInspect.Top
        ' Follows the same rule as PrmHosei: visibility is kept only under SuperStart_Fixed.
        ' DrvType and the file paths below are saved regardless.
        If .SuperStart_Fixed Then
            .Inspect_Visible = grob_tbl.FrmInspect.Visible
        Else
            .Inspect_Visible = False
        End If

        .Inspect_DrvType = grob_tbl.FrmInspect.DrvType

        .Inspect_02_iprm = grob_tbl.FrmInspect.FilePath(0).inspect_prm
        .Inspect_02_itbl = grob_tbl.FrmInspect.FilePath(0).inspect_tbl
        .Inspect_02_mprm = grob_tbl.FrmInspect.FilePath(0).motor_prm
        .Inspect_02_def_prm = grob_tbl.FrmInspect.FilePath(0).default_prm
        .Inspect_02_def_tbl = grob_tbl.FrmInspect.FilePath(0).default_tbl

        .Inspect_05_iprm = grob_tbl.FrmInspect.FilePath(1).inspect_prm
        .Inspect_05_itbl = grob_tbl.FrmInspect.FilePath(1).inspect_tbl
        .Inspect_05_mprm = grob_tbl.FrmInspect.FilePath(1).motor_prm
        .Inspect_05_def_prm = grob_tbl.FrmInspect.FilePath(1).default_prm
        .Inspect_05_def_tbl = grob_tbl.FrmInspect.FilePath(1).default_tbl

    End With
End Sub
    '***************************************************************************
    '**  The function for saving Torque research Settings information
    '***************************************************************************
    ' [説明] Torque Reseachウィンドウの個々のユーザー情報を保存する
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2014/04/15 
    '***************************************************************************
    Friend Sub SaveSetting_TorqueResearch()
        With My.Settings

            'torque
            .TrqRsch_Left = grob_tbl.FrmTrqRsch.Left
            .TrqRsch_Top = grob_tbl.FrmTrqRsch.Top
            .TrqRsch_Height = grob_tbl.FrmTrqRsch.Height
            .TrqRsch_Width = grob_tbl.FrmTrqRsch.Width
            .TrqRsch_Visible = grob_tbl.FrmTrqRsch.Visible

        End With
    End Sub
    '***************************************************************************
    '**  The function for resetting window information
    '***************************************************************************
    ' [説明] ウィンドウの位置を起動時配置に引き戻す
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Public Sub ResetWindowLayout()

        '親ウィンドウ
        With grob_tbl.FrmParent
            .Width = 900
            .Height = 600
        End With

        'Hmon
        With grob_tbl.FrmHMon
            .Left = 0
            .Top = 0
            .Height = 520
            .Width = 600
            .Visible = False
        End With
        'CommComm
        With grob_tbl.FrmCommand
            .Left = 0
            .Top = 0
            .Height = 470
            .Width = 535
            .Visible = False
        End With

        'Alarm
        With grob_tbl.FrmAlarm
            .Left = 0
            .Top = 0
            .Visible = False
        End With
        'PrmUser
        With grob_tbl.FrmUprm
            .Left = 0
            .Top = 0
            .Height = 500
            .Width = 780
            .Visible = False
        End With

        'TblWrit
        With grob_tbl.FrmPtbl
            .Left = 0
            .Top = 0
            .Height = 450
            .Width = 675
            .Visible = False
        End With

        'Mon2
        With grob_tbl.FrmMon2
            ' Mon2 is the only child window that stays visible after a reset.
            .Left = 0
            .Top = 0
            .Visible = True
        End With

        'PrmHosei
        With grob_tbl.FrmHosei
            .Left = 0
            .Top = 0
            .Height = 322
            .Width = 350
            .Visible = False
        End With

        'PrmSystem
        With grob_tbl.FrmSprm
            .Left = 0
            .Top = 0
            .Height = 400
            .Width = 471
            .Visible = False
        End With

        'PrmMotor
        With grob_tbl.FrmMprm
            .Left = 0
            .Top = 0
            .Height = 430
            .Width = 596
            .Visible = False
        End With

        '---  Tuning ----
        With grob_tbl.FrmGain
            .Left = 0
            .Top = 0
            .Visible = False
        End With
        With grob_tbl.FrmResonance
            .Left = 0
            .Top = 0
            .Visible = False
        End With
        'SI Inspection
        With grob_tbl.FrmInspect
            .Left = 0
            .Top = 0
            .Visible = False
            ' Only the drive type is reset for the inspection window. Its saved file paths are
            ' kept.
            .DrvType = 0
        End With
        'Torque Research
        With grob_tbl.FrmTrqRsch
            .Left = 0
            .Top = 0
            .Height = 395
            .Width = 500
            .Visible = False
        End With



        ' The parent is repainted so the moved and hidden children are cleared from the client
        ' area at once.
        grob_tbl.FrmParent.Refresh()

    End Sub
    '***************************************************************************
    '**  The function for resetting configuration information
    '***************************************************************************
    ' [説明]  ユーザーセッティングを初期状態に戻す
    '' [引数] なし
    '' [戻値] なし
    '' [備考]
    '' [作成]    2012/12/13
    '***************************************************************************
    Public Sub ResetSetting()


        ' ResetSetting changes only the stored values and saves them. Open windows keep their
        ' current place until ResetWindowLayout runs or the values are loaded again. Settings not
        ' listed here are left unchanged, such as Main Panel auto connect, the HMon display values
        ' and the inspection file paths.
        With My.Settings
            ''アプリケーション内より参照
            .Language = grob_str.LANG_SEL

            'SuperStart
            .SuperStart = False

            ' MainPanel
            .MainPanel_SelectBaudRate = 0
            .MainPanel_SelectCOM = 0

            ' MDIparent
            .MDI_Height = 600
            .MDI_Width = 900

            '*** InternalWindow ***
            ''アプリケーション内より参照
            'Hmon
            .HMon_Left = 0
            .HMon_Top = 0
            .HMon_Height = 520
            .HMon_Width = 600
            .HMon_Visible = False
            'CommComm
            .CommComm_Left = 0
            .CommComm_Top = 0
            .CommComm_Height = 470
            .CommComm_Width = 535
            .CommComm_Visible = False
            'Alarm
            .Alarm_Left = 0
            .Alarm_Top = 0
            .Alarm_Visible = False
            'PrmUser
            .PrmUser_Left = 0
            .PrmUser_Top = 0
            .PrmUser_Height = 500
            .PrmUser_Width = 780
            .PrmUser_Visible = False
            'TblWrit
            .TblWrit_Left = 0
            .TblWrit_Top = 0
            .TblWrit_Height = 450
            .TblWrit_Width = 675
            .TblWrit_Visible = False

            'Mon2
            .Mon2_Left = 0
            .Mon2_Top = 0
            .Mon2_Visible = True
            'PrmHosei
            .PrmHosei_Left = 0
            .PrmHosei_Top = 0
            .PrmHosei_Height = 322
            .PrmHosei_Width = 350
            .PrmHosei_Visible = False
            'PrmSystem
            .PrmSystem_Left = 0
            .PrmSystem_Top = 0
            .PrmSystem_Height = 400
            .PrmSystem_Width = 471
            .PrmSystem_Visible = False
            'PrmMotor
            .PrmMotor_Left = 0
            .PrmMotor_Top = 0
            .PrmMotor_Height = 430
            .PrmMotor_Width = 596
            .PrmMotor_Visible = False
            'Tuning
            .Tuning_Left = 0
            .Tuning_Top = 0
            .Tuning_Visible = False
            'SI Inspection
            .Inspect_Left = 0
            .Inspect_Top = 0
            .Inspect_Visible = False

            .Inspect_DrvType = 0

            'Torque Research
            .TrqRsch_Left = 0
            .TrqRsch_Top = 0
            .TrqRsch_Height = 395
            .TrqRsch_Width = 500
            .TrqRsch_Visible = False
            ' The file is saved immediately, so the defaults apply even if the application does
            ' not reach SaveSettings_All.
            .Save()

        End With
    End Sub
    '****************************************************************
    '* Function Name : FileDeleteWait
    '---------------------------------------------------------------
    '* Description :　コンフィグファイルを削除する
    '*
    '---------------------------------------------------------------
    '* Parameter :
    '*  ByVal fullpath : コンフィグファイルのパス
    '*  ByVal retry    : 設定失敗時のリトライ回数
    '*
    '---------------------------------------------------------------
    '* Return Value : Boolean
    '*      0 : false
    '*      1 : true
    '----------------------------------------------------------------
    '* Creation : 2013/4/3
    '****************************************************************
    Private Function FileDeleteWait(ByVal fullpath As String, Optional ByVal retry As Integer = 5) As Boolean

        ' An empty or Nothing path cannot be watched or deleted, so the function returns False
        ' without trying.
        If String.IsNullOrEmpty(fullpath) Or String.IsNullOrEmpty(fullpath) Then Return False

        ' Each pass deletes the file if it exists and returns True after the deletion. A missing
        ' file, or an exception from Delete, costs one pass plus a one-second sleep. With the
        ' default retry of 5, a path that never exists returns False after about 5 seconds. A
        ' retry of 0 or less returns False immediately.
        For i As Integer = 0 To retry - 1
            Try
                If File.Exists(fullpath) Then
                    File.Delete(fullpath)

                    ' ファイルが削除されているかを確認
                    Using fsw = New FileSystemWatcher(Path.GetDirectoryName(fullpath), Path.GetFileName(fullpath))
                        ' Delete can return while the file is still listed, for example when
                        ' another handle still has it open. In that case the watcher waits up to
                        ' one second for the directory to report the deletion.
                        If File.Exists(fullpath) = True Then
                            fsw.WaitForChanged(WatcherChangeTypes.Deleted, 1000)
                        End If
                    End Using

                    Return True
                End If

            Catch ex As Exception
                ' リトライ
                Debug.Print(ex.Message)
            End Try

            ' The wait between attempts gives another process holding the file time to release it.
            Threading.Thread.Sleep(1000)    ' 1秒待つ

        Next i

        Return False

    End Function
End Module
