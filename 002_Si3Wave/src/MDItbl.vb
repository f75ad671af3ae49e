Public Class MDItbl

    Public Const DEFAULT_HEIGHT As Integer = 600
    Public Const DEFAULT_WIDTH As Integer = 900


    Private Sub MDItbl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        grob_tbl.FrmParent = Me

        Me.Hide()
     
        '*2013/04/25 設定の読込.新規構成
        Call grob_settings.LoadSetting_App()

        '//多重起動した時のためMDI背景色を変更する
        Call ChangeMDIBackColor()

        grob_tbl.FrmSplash = New SplashScreen
        grob_tbl.FrmSplash.Show()
        grob_tbl.FrmSplash.Refresh()

        ' Park the frame off-screen so it stays unseen behind the splash while the child forms are
        ' built. It keeps a real size: a frame of 0 x 0 sends the MDI layout into endless recursion.
        Me.Width = DEFAULT_WIDTH
        Me.Height = DEFAULT_HEIGHT
        Me.Top = -1000
        Me.Left = -1000

        '//2013/09/18 言語選択基準
        Call InitMDI()
        ' The child forms already exist when the language is applied.
        grob_str.Lang_Offset = 0
        Call grob_str.LangSel(grob_str.LANG_SEL)

        Call grob_debug.SuperUser(grob_debug.SuperStart)

    End Sub

    Private Sub MDItbl_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' The Shown event makes the frame visible, so hide it again. The main panel below, owned
        ' by this frame, is what the user sees.
        Me.Hide()

        '*2013/04/25 設定の読込.新規構成
        Call grob_settings.LoadSetting_MDItbl()

        ' The splash is created in Load and closed only here.
        grob_tbl.FrmSplash.Close()

        grob_tbl.FrmMainPanel.Show(Me)
        grob_tbl.FrmMainPanel.Refresh()

    End Sub

    Friend Sub SuperMDI(ByVal OffOn As Boolean)

        ' The menu check mirrors the mode, and the debug menu is visible only while the mode is
        ' on.
        MenuSystem_Password.Checked = OffOn
        mnuDebug.Visible = OffOn
    End Sub

    ' Windows raises Enter on the MDI child that activates, and each screen's Enter handler makes it
    ' the target of the drive's replies (CommForm); Mono raises none, so the activation raises it.
    Private Sub MDItbl_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MdiChildActivate
        If ActiveMdiChild IsNot Nothing Then
            GetType(Control).GetMethod("OnEnter", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(ActiveMdiChild, {EventArgs.Empty})
        End If
    End Sub

    Private Sub MDItbl_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Cancelling stops the normal close, so the save below always runs first. End then stops
        ' the process at once; without it the window could never close.
        e.Cancel = True

        '*2013/04/25 設定の書込
        Call grob_settings.SaveSettings_All()

        End

    End Sub

    Friend Sub MenuChangeDriver()
        ' While connected (CommMode 0 with FlgINF 1), only the request flag is set and the device
        ' is not changed here. Otherwise the main panel opens at once.
        If grob_serial.CommMode = 0 And grob_serial.StsSerial.FlgINF = 1 Then         '接続モードの時
            grob_serial.RequestChangeDevice = True  'すぐに変更せず終了する
        Else
            Call ShowMainPanel()
        End If

    End Sub

    Friend Sub ShowMainPanel()
        ' Clear the request first so a pending change is not acted on again. Then close the port
        ' before switching to non-connected mode.
        grob_serial.RequestChangeDevice = False
        grob_tbl.FrmDevice.SerialPort1.Close()    'シリアルポートを閉じる
        grob_serial.CommMode = 1                       '非接続モードに移行する

        grob_tbl.FrmUprm.ResetPrmUser()  'ユーザーパラメータをリセット
        grob_tbl.FrmPtbl.ResetTblWrit()    'パラメータテーブル書込をリセット

        ' The frame hides and the main panel takes over as the visible window.
        Call Me.Hide()

        grob_tbl.FrmMainPanel.Show()
    End Sub

    Friend Sub MenuChangeDrName()
        Dim FrmDrName As New DrName

        FrmDrName.ShowDialog()

    End Sub

    Public Sub MenuSystem_Password_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSystem_Password.Click
        Dim Result As DialogResult

        ' Turning the mode on is left to the Password dialog. Turning it off needs confirmation.
        If MenuSystem_Password.Checked = False Then

            Dim FrmPass As New Password

            FrmPass.ShowDialog()

        Else

            Result = grob_str.ShowDialog_SuperUserOff
            If Result = System.Windows.Forms.DialogResult.OK Then


                Dim SuperMode As Boolean = False
                Call grob_debug.SuperUser(SuperMode)

                ' These parameter windows belong to superuser mode, so hide them when it ends.
                grob_tbl.FrmHosei.Hide()
                grob_tbl.FrmSprm.Hide()
                grob_tbl.FrmMprm.Hide()

                ' Persist the off state so the next start does not begin in superuser mode.
                My.Settings.SuperStart_Fixed = SuperMode
                Call grob_tbl.FrmCommand.UpdateBtn_CommCommSU()  '解除に合わせてCommCommとCommSUを連動 CommSUの外形ラベル名の変更

            End If

        End If

    End Sub

    Public Sub MenuSystem_Version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSystem_Version.Click

        Dim FrmVersion As New VersionForm

        FrmVersion.ShowDialog()
    End Sub

    Private Sub MenuSystem_MailAddress_Click(sender As System.Object, e As System.EventArgs) Handles MenuSystem_MailAddress.Click
        Dim Frm As New MailAddress

        Frm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Menu_Language_JP表示言語を日本語に設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 日本語ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Language_JP.Click
        ' 0 selects Japanese.
        grob_str.LANG_SEL = 0
        Call grob_str.LangSel(grob_str.LANG_SEL)
    End Sub

    ''' <summary>
    ''' Menu_Language_EN 表示言語をEnglishに設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub EnglishToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Language_EN.Click
        ' 1 selects English.
        grob_str.LANG_SEL = 1
        Call grob_str.LangSel(grob_str.LANG_SEL)
    End Sub

    Private Sub MenuResetSetting_Click(sender As System.Object, e As System.EventArgs) Handles MenuResetSetting.Click

        '//ウィンドウ配置と設定を初期状態にする
        Call grob_settings.ResetWindowLayout()
        Call grob_settings.ResetSetting()

        ' Save the defaults before restarting so the new process reads them.
        Call grob_settings.SaveSettings_All()
        Call RestartApplication()

    End Sub


    Private Sub InitMDI()

        grob_tbl.FrmMainPanel = New MainPanel
        grob_tbl.FrmDevice = New DeviceInfo                         '機種情報
        grob_tbl.FrmListTree = New FormListTree                     '一覧

        grob_tbl.FrmAlarm = New Alarm                               'アラーム
        grob_tbl.FrmCommand = New CommComm                          'コマンド/SU/通信設定
        grob_tbl.FrmHMon = New HMon                                 'ユーザー部操作モニタ
        grob_tbl.FrmUprm = New Prm_User                             'ユーザーパラメータ
        grob_tbl.FrmPtbl = New Tbl_Writ                             'パラメータテーブル書き込み
        grob_tbl.FrmMon2 = New Mon2                                 'モニタ
        grob_tbl.FrmGain = New GainSearch                           'ゲインサーチ
        grob_tbl.FrmResonance = New ResonanceSearch                 '共振周波数サーチ
        grob_tbl.FrmTrqRsch = New TorqueResearch                    'トルクレートリサーチ
        grob_tbl.FrmMonsin = New MonSin                             '正弦波試運転
        grob_tbl.FrmDiagChart = New DiagChart                       '診断チャート
        grob_tbl.FrmAlarmList = New AlarmList                       'アラームリスト

        grob_tbl.FrmSprm = New Prm_System                           'システムパラメータ
        grob_tbl.FrmHosei = New Prm_Hosei                           '補正パラメータ
        grob_tbl.FrmMprm = New Prm_Motor                            'モーターパラメータ

        grob_tbl.FrmCommSts = New CommMonitor                       '通信モニタ
        grob_tbl.FrmHmonComm = New HMon_ComMonitor                  '通信->HMON
        grob_tbl.FrmDataCollect = New DataCollect                   'データコレクタ

        grob_tbl.FrmDrType = New DrType
        grob_tbl.FrmInspect = New InspectForm
        grob_tbl.FrmIspSet = New InspectSettings


        'トップレベルコントロール=falseでないとParentプロパティを設定できない
        grob_tbl.FrmDevice.TopLevel = False  '機種情報
        PanelInfo.Controls.Add(grob_tbl.FrmDevice)
        grob_tbl.FrmDevice.Dock = System.Windows.Forms.DockStyle.Top

        grob_tbl.FrmListTree.TopLevel = False  '一覧
        PanelFormList.Controls.Add(grob_tbl.FrmListTree)
        grob_tbl.FrmListTree.Dock = System.Windows.Forms.DockStyle.Left

        ' Setting MdiParent before Show makes each form open inside this frame.
        grob_tbl.FrmAlarm.MdiParent = Me
        grob_tbl.FrmCommand.MdiParent = Me
        grob_tbl.FrmHMon.MdiParent = Me
        grob_tbl.FrmUprm.MdiParent = Me
        grob_tbl.FrmPtbl.MdiParent = Me
        grob_tbl.FrmMon2.MdiParent = Me
        grob_tbl.FrmGain.MdiParent = Me
        grob_tbl.FrmResonance.MdiParent = Me
        grob_tbl.FrmTrqRsch.MdiParent = Me
        grob_tbl.FrmMonsin.MdiParent = Me
        grob_tbl.FrmDiagChart.MdiParent = Me
        grob_tbl.FrmAlarmList.MdiParent = Me

        grob_tbl.FrmSprm.MdiParent = Me
        grob_tbl.FrmHosei.MdiParent = Me
        grob_tbl.FrmMprm.MdiParent = Me

        grob_tbl.FrmInspect.MdiParent = Me

        grob_tbl.FrmDevice.Show()  '機種情報
        grob_tbl.FrmListTree.Show()  '一覧
        grob_tbl.FrmAlarm.Show()
        grob_tbl.FrmCommand.Show()
        grob_tbl.FrmHMon.Show()
        grob_tbl.FrmUprm.Show()
        grob_tbl.FrmPtbl.Show()
        grob_tbl.FrmMon2.Show()
        grob_tbl.FrmGain.Show()
        grob_tbl.FrmResonance.Show()
        grob_tbl.FrmTrqRsch.Show()

        grob_tbl.FrmHosei.Show()
        grob_tbl.FrmSprm.Show()
        grob_tbl.FrmMprm.Show()

        grob_tbl.FrmInspect.Show()

    End Sub

    Public Sub RestartApplication()
        Dim currentPid As Integer = System.Diagnostics.Process.GetCurrentProcess().Id
        Dim restartTimeoutMS As Integer = 30000
        ' Arguments are the quoted process id, the quoted timeout in milliseconds, then the full
        ' current command line. Example: process id 1234 gives "1234" "30000" followed by that
        ' command line.
        Dim args As String = """" & currentPid.ToString() & """ """ & restartTimeoutMS.ToString() & """ " & Environment.CommandLine
        Dim restartLauncherPath As String = System.IO.Path.Combine(Application.StartupPath, "RestartLauncher.exe")
        Process.Start(restartLauncherPath, args)
        ' The launcher is started before this process exits. Closing the frame saves the settings and
        ' ends the program (MDItbl_FormClosing); Application.Exit would hang on End under Mono.
        Me.Close()
    End Sub

    Private Sub レジストリの初期化とリセットToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles レジストリの初期化とリセットToolStripMenuItem.Click

        '//起動中の全てのフォームを閉じる
        Try
            ' The device bar goes offline first (it frees the port), and after the screens away with
            ' its timers; the start below builds a new one.
            grob_tbl.FrmDevice.UpdateCommMode(False)
            For Each Frm As Form In Me.MdiChildren
                Frm.Close()
            Next
            grob_tbl.FrmDevice.Dispose()

            '//レジストリに保存している設定を消去
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("SOFTWARE\VB and VBA Program Settings\Synoro Electronics Si 3 Wave")

        Catch ex As Exception

        Finally
            ' Runs even when the delete throws (for example, when the key is absent), so the forms
            ' are rebuilt and settings reloaded every time. This repeats the full start-up,
            ' including a new splash screen: the frame is shown again, which loads the new screens
            ' (Mono loads none under a hidden frame), and Shown, raised once per form, is called
            ' to close the splash for MainPanel.
            Call MDItbl_Load(Me, e)
            Me.Show()
            Call MDItbl_Shown(Me, e)

        End Try


    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click


        PropertyForm.Show()

        '--アクティブフォーム設定-------------------------------------------------------------------------------------------------------------------------------------------------------------------------
        Dim Frm As Form
        Select Case CommForm
            '表示モニタ
            Case ChildForm.FormAlam : Frm = grob_tbl.FrmAlarm
            Case ChildForm.FormCommComm : Frm = grob_tbl.FrmCommand
            Case ChildForm.FormHMon : Frm = grob_tbl.FrmHMon
            Case ChildForm.FormMon2 : Frm = grob_tbl.FrmMon2
            Case ChildForm.FormPrmHosei : Frm = grob_tbl.FrmHosei
            Case ChildForm.FormPrmSystem : Frm = grob_tbl.FrmSprm
            Case ChildForm.FormPrmUser : Frm = grob_tbl.FrmUprm
            Case ChildForm.FormTblWrit : Frm = grob_tbl.FrmPtbl

            ' Any other CommForm value shows this frame's own properties.
            Case Else : Frm = Me
        End Select

        PropertyForm.PropertyGrid1.SelectedObject = Frm
        PropertyForm.Text = Frm.Name.ToString

    End Sub

    ''' <summary>
    ''' サムチェック送信有りと無しのトグル
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MenuNonSumSend_Click(sender As System.Object, e As System.EventArgs) Handles MenuNonSumSend.Click
        ' Only the check mark changes here.
        If MenuNonSumSend.Checked Then
            MenuNonSumSend.Checked = False
        Else
            MenuNonSumSend.Checked = True
        End If
    End Sub

    'MDIClientコントロールを取得する
    Private Function GetMdiClient(ByVal f As Form) As MdiClient
        ' IsMdiContainer = True adds an MdiClient among the form's controls. Returns Nothing if
        ' none is found.
        For Each c As Control In f.Controls
            If TypeOf c Is MdiClient Then
                Return DirectCast(c, MdiClient)
            End If
        Next c
        Return Nothing
    End Function

    '背景色を変更する
    Private Sub ChangeMDIBackColor()
        Dim mdi As MdiClient = GetMdiClient(Me)
        If mdi Is Nothing = False Then
            ' The MdiClient paints its own background, so the form's BackColor is copied to it and
            ' a repaint is forced.
            mdi.BackColor = Me.BackColor
            mdi.Invalidate()
        End If
    End Sub

End Class
