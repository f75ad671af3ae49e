' A settings dialog that copies the communication options from My.Settings into its controls, lets
' the user edit them, and writes them back when OK is pressed. On load it fills a device-name list
' from a WMI query, builds a fixed COM1–COM256 list, and picks the port mode from the stored port
' value. Each wait text box is clamped to its range by DataMinMax when it loses focus. On OK,
' DecidePortSelect turns the radio state into one integer: -1 for automatic, 0 for no list item,
' otherwise a port number, which GetComNumber parses from a device name in list mode.
Imports System.Management

Public Class CommSetting


    ''' <summary>
    ''' Fills every control before deciding the port mode, because that decision selects an item in
    ''' the COM list built further down.
    ''' </summary>
    Private Sub SerialPortSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call InitDisplayStrings() ' 表示文字列の初期化

        '設定読み込み
        Dim my_set As My.MySettings
        ' Keeps the stored port selection after the local settings reference is dropped; it is
        ' used only once the COM list exists.
        Dim nRet As Integer

        my_set = My.Settings
        ChkPCSETfg.Checked = my_set.PCSET_Fg
        TxtAxdetWait.Text = my_set.CommWait_Axdet.ToString
        TxtRecvWait.Text = my_set.CommWait_Recv.ToString
        TxtSendWait.Text = my_set.CommWait_Send.ToString
        ChkAutoPrmRead.Checked = my_set.AutoPrmRead_Fg
        nRet = my_set.MainPanel_PortSelect
        my_set = Nothing

        ' シリアルポート選択関連の初期化

        ' デバイスマネージャに登録されているシリアルポートのフレンドリー名を得る
        Call RefreshSerialPortList()

        ' COM1～256のリストを作る
        ListComPort.Items.Clear()  ' クリアをしてから
        ' Item i holds "COM" followed by i+1, so a SelectedIndex plus one is the port number; the
        ' load code and DecidePortSelect both depend on this.
        For Dum As Integer = 1 To 256
            ListComPort.Items.Add("COM" & Dum.ToString)
        Next
        ' Gives manual mode a selection from the start, so OK never reads -1 from the COM list.
        ListComPort.SelectedIndex = 0

        ' 値に従ってボタンのチェック状態を初期化する
        If nRet >= 1 And nRet <= 256 Then
            ' COM一発指定
            RdbManual.Checked = True
            ListDeviceName.Enabled = False
            ListComPort.Enabled = True
            ' A stored 12 selects index 11, "COM12". A port number saved from list mode also lands
            ' here, so list mode is never restored and reopens as manual.
            ListComPort.SelectedIndex = nRet - 1
        Else
            ' Auto
            RdbAuto.Checked = True
            ' Any value outside 1–256, such as -1 for automatic or 0 for an empty list choice,
            ' reopens in automatic mode with both lists disabled.
            ListDeviceName.Enabled = False
            ListComPort.Enabled = False
        End If

    End Sub

    ' ----------------------------------------------------------------------------
    '　関数名　：InitDisplayStrings
    '　機能　　：表示文字列初期化
    '　返り値　：none
    '　備考　　：none
    ' ----------------------------------------------------------------------------
    Private Sub InitDisplayStrings()
        ' Form の文字列
        Me.Text = GetStr("MpStr", 500 + Lang_Offset)

        ' ポート選択
        GroupBox1.Text = GetStr("MpStr", 501 + Lang_Offset)
        ' Each caption is looked up by key and numeric id, and Lang_Offset shifts the id so one id
        ' range serves each language.
        RdbAuto.Text = GetStr("MpStr", 502 + Lang_Offset)
        RdbList.Text = GetStr("MpStr", 503 + Lang_Offset)
        RdbManual.Text = GetStr("MpStr", 504 + Lang_Offset)
        BtnRefresh.Text = GetStr("MpStr", 505 + Lang_Offset)

        ' その他の通信設定
        GroupBox2.Text = GetStr("MpStr", 506 + Lang_Offset)
        ChkPCSETfg.Text = GetStr("MpStr", 507 + Lang_Offset)
        LblAxdetWait.Text = GetStr("MpStr", 508 + Lang_Offset)
        LblRecvWait.Text = GetStr("MpStr", 509 + Lang_Offset)
        LblSendWait.Text = GetStr("MpStr", 510 + Lang_Offset)
        ChkAutoPrmRead.Text = GetStr("MpStr", 511 + Lang_Offset)
        BtnDefault.Text = GetStr("MpStr", 512 + Lang_Offset)

        ' OK/Cancel
        BtnOK.Text = GetStr("BtnOK", 0 + Lang_Offset)
        BtnCancel.Text = GetStr("BtnCancel", 0 + Lang_Offset)

    End Sub

    ''' <summary>
    ''' Rebuilding the list clears its selection, so in list mode OK saves 0 unless an item is
    ''' chosen again.
    ''' </summary>
    Private Sub BtnRefresh_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles BtnRefresh.Click
        ' シリアルポート一覧再生成
        Call RefreshSerialPortList()
    End Sub

    ''' <summary>
    ''' One handler serves all three radio buttons and enables only the list that matches the chosen
    ''' mode.
    ''' </summary>
    Private Sub RadioButton_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) Handles RdbAuto.Click, RdbList.Click, RdbManual.Click
        ' ラジオボタンが押されたときの操作
        If (sender Is RdbAuto) Then
            ListDeviceName.Enabled = False
            ListComPort.Enabled = False
        ElseIf (sender Is RdbList) Then
            ListDeviceName.Enabled = True
            ListComPort.Enabled = False
            ' Preselecting the first device gives OK a port to save; with an empty list nothing is
            ' selected and DecidePortSelect returns 0.
            If ListDeviceName.Items.Count > 0 Then
                ListDeviceName.SelectedIndex = 0
            End If
        ElseIf (sender Is RdbManual) Then
            ListDeviceName.Enabled = False
            ListComPort.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The wait values are assigned as text and converted implicitly to the settings' types; the
    ''' LostFocus handlers have normally reduced them to whole numbers in range.
    ''' </summary>
    Private Sub BtnOK_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles BtnOK.Click
        'ボタンが押されたら設定をコミットして終了
        Dim my_set As My.MySettings

        my_set = My.Settings

        my_set.PCSET_Fg = ChkPCSETfg.Checked
        my_set.CommWait_Axdet = TxtAxdetWait.Text
        my_set.CommWait_Recv = TxtRecvWait.Text
        my_set.CommWait_Send = TxtSendWait.Text
        my_set.AutoPrmRead_Fg = ChkAutoPrmRead.Checked
        my_set.MainPanel_PortSelect = DecidePortSelect()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Nothing is written, so the settings keep the values read at load time.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles BtnCancel.Click
        'キャンセル
        Me.Close()
    End Sub

    ''' <summary>
    ''' Resets only the check boxes and wait fields in the form; the port mode is untouched and
    ''' nothing is stored until OK.
    ''' </summary>
    Private Sub BtnDefault_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles BtnDefault.Click
        '初期設定に戻す
        ChkPCSETfg.Checked = True
        TxtAxdetWait.Text = "200"
        TxtRecvWait.Text = "20"
        TxtSendWait.Text = "0"
        ChkAutoPrmRead.Checked = True

    End Sub


    Private Sub TxtAxdetWait_LostFocus(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) Handles TxtAxdetWait.LostFocus
        'フォーカス喪失時の値チェック　200-2000ms
        Dim strTmp As String

        ' "5000" becomes "2000", "50" becomes "200", and "abc" returns "--", so the box goes back
        ' to the stored value.
        strTmp = DataMinMax(TxtAxdetWait.Text, "200/2000")
        If strTmp <> "--" Then
            TxtAxdetWait.Text = strTmp
        Else
            TxtAxdetWait.Text = My.Settings.CommWait_Axdet.ToString()
        End If
    End Sub

    Private Sub TxtRecvWait_LostFocus(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) Handles TxtRecvWait.LostFocus
        'フォーカス喪失時の値チェック　20-200ms
        Dim strTmp As String

        ' Same clamping with a 20–200 range; "10" becomes "20".
        strTmp = DataMinMax(TxtRecvWait.Text, "20/200")
        If strTmp <> "--" Then
            TxtRecvWait.Text = strTmp
        Else
            TxtRecvWait.Text = My.Settings.CommWait_Recv.ToString()
        End If
    End Sub

    Private Sub TxtSendWait_LostFocus(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) Handles TxtSendWait.LostFocus
        'フォーカス喪失時の値チェック　0-200ms
        Dim strTmp As String

        ' Same clamping with a 0–200 range; a negative number such as "-5" becomes "0".
        strTmp = DataMinMax(TxtSendWait.Text, "0/200")
        If strTmp <> "--" Then
            TxtSendWait.Text = strTmp
        Else
            TxtSendWait.Text = My.Settings.CommWait_Send.ToString()
        End If
    End Sub

    ' ----------------------------------------------------------------------------
    '　関数名　：DataMinMax
    '　機能　　：範囲チェック
    '　返り値　：最小最大を超える場合値を丸めます
    '　　　　　　数値でない場合は "--" を返します
    '　備考　　：小数点数を処理するのでは無く整数のみ処理です
    ' ----------------------------------------------------------------------------
    Private Function DataMinMax(ByVal strSrc As String, ByVal strRange As String) As String
        Dim num As Long
        Dim lMin As Long
        Dim lMax As Long

        ' = 初期値
        DataMinMax = "--"

        Try
            ' IsNumeric also accepts decimals such as "12.7"; CLng further down rounds that to 13
            ' before the range check.
            If (Not IsNumeric(strSrc)) Then
                ' 数値じゃないんだけど
                Exit Function
            End If

            ' Check Range Value
            If (strRange = "") Then
                ' An empty range clamps every number to 0.
                strRange = "0/0"
            End If
            ' For "20/200", InStr finds "/" at 3, Left takes 2 characters ("20") and Right takes
            ' 6-3=3 characters ("200").
            lMin = Val(Strings.Left(strRange, InStr(strRange, "/") - 1))
            lMax = Val(Strings.Right(strRange, Len(strRange) - InStr(strRange, "/")))

            ' A number too large for Long makes CLng throw; the Catch leaves the result at "--".
            num = CLng(strSrc)
            If (num > lMax) Then
                ' 最大値を超えているので丸めます
                DataMinMax = lMax.ToString
            ElseIf (num < lMin) Then
                ' 最小値を超えているので丸めます
                DataMinMax = lMin.ToString
            Else
                DataMinMax = num.ToString
            End If

        Catch ex As System.Exception
            'エラー時は何もしない
        End Try

    End Function
    ' ----------------------------------------------------------------------------
    '　関数名　：RefreshSerialPortList
    '　機能　　：ポートリスト一覧再生成
    '　返り値　：none
    '　備考　　：none
    '------------------------------------------------------------------------------------------------------------
    Private Sub RefreshSerialPortList()
        ' The query keeps only Plug and Play devices whose ClassGuid equals one fixed device
        ' class, and it lists each matching device's Name.
        Dim DeviceInfo As ManagementObjectSearcher
        Dim ObjInfo As ManagementObject

        ' ポート一覧再生成
        ListDeviceName.Items.Clear()

        ' DeviceInfo から Win32_PNPEntity へのクエリ
        DeviceInfo = New ManagementObjectSearcher _
            ("Select * from Win32_PNPEntity Where (ClassGuid = '{4D36E978-E325-11CE-BFC1-08002BE10318}')")
        ' Win32を処理する列挙を得る
        ' WMI exists on Windows only; elsewhere (Mono) the query throws and the list stays empty.
        Try
            ' Only NotImplementedException is caught here; any other failure while enumerating
            ' passes to the caller.
            For Each ObjInfo In DeviceInfo.Get
                ' デバイス名を追加
                ListDeviceName.Items.Add(ObjInfo("Name").ToString)
            Next
        Catch ex As NotImplementedException
        End Try
    End Sub

    ' ----------------------------------------------------------------------------
    '　関数名　：GetComNumber
    '　機能　　：COM番号を返す
    '　返り値　：数値無しOKでボード番号　-1:Not Found
    '　備考　　：COM10だと10が必要だが,10,11,12,,,を返す
    ' ----------------------------------------------------------------------------
    Private Function GetComNumber(ByVal DeviceName As String) As Integer
        Dim SP As Integer
        Dim SL As Integer

        ' 初期値
        GetComNumber = -1

        Try
            SP = DeviceName.IndexOf("COM")
            ' A name that starts with "COM" (index 0) is also treated as not found, so a bare
            ' "COM3" returns -1.
            If SP <= 0 Then
                ' Not found
                Exit Function
            End If

            SP += 3
            ' The search for ")" starts after "COM", so earlier parentheses in the name are
            ' skipped.
            SL = DeviceName.IndexOf(")", SP)

            ' Example: "USB Serial Port (COM12)" gives SP at the "COM" index plus 3 and SL at the
            ' ")" after it, so "12" is returned as 12. The string is converted to Integer
            ' implicitly. With no ")" after "COM" SL is -1 and Substring throws; with non-numeric
            ' text the conversion throws. Both are caught, and the result stays -1.
            GetComNumber = DeviceName.Substring(SP, SL - SP)

        Catch ex As System.Exception
            'エラー時は何もしない
        End Try

    End Function

    ' ----------------------------------------------------------------------------
    '　関数名　：DecidePortSelect
    '　機能　　：現在のラジオボタン選択状態からポート数値に変換を行う
    '　返り値　：返り値としてポート数値を返す
    ' 　　　　　　　-1：CheckBox（自動認識）
    '　　　　　　　　0：アイテム未選択
    '　　　　　　　　1～256：各ポート指定
    '　　　　　　　（ComPort Number）
    '　備考　　：none
    '----------------------------------------------------------------------------------
    Private Function DecidePortSelect() As Integer

        ' 	初期値
        DecidePortSelect = -1

        ' Select Case True takes the first radio button that is checked, in the order automatic,
        ' list, manual.
        Select Case True
            Case RdbAuto.Checked
                ' Check
                DecidePortSelect = -1

            Case RdbList.Checked
                ' シリアルポート選択（新規作成）
                If ListDeviceName.SelectedItem IsNot Nothing Then
                    ' A name without a parsable COM number gives -1, which is saved as automatic
                    ' and reopens that way.
                    DecidePortSelect = GetComNumber(ListDeviceName.SelectedItem.ToString)
                Else
                    DecidePortSelect = 0
                End If

            ' The COM list holds COM1 at index 0, so index 0 is saved as 1.
            Case RdbManual.Checked
                ' シリアルポート選択（手動選択）
                DecidePortSelect = ListComPort.SelectedIndex + 1

            Case Else
                ' Not Selected
                DecidePortSelect = -1
        End Select

    End Function
End Class
