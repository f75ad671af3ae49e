''' <summary>
''' Form for editing the low two bits of the torque-limit option parameter held in ViewPrmUser(2,
''' 13), each shown as a toggle button. On load it reads the localized texts, then reads the current
''' value and sets each button's text and color from its bit. A click flips a button between its ON
''' and OFF text. OK rebuilds the value from the button texts, writes it back, shows it in hex in
''' PrmInit and closes; Cancel closes without writing.
''' </summary>
Public Class SetPrm_TorqueLimit
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Button state is later read back by comparing a button's text with these strings, so the ON
    ''' and OFF texts of a bit must differ.
    ''' </summary>
    Friend bit0_OFF As String
    Friend bit0_ON As String
    Friend bit1_OFF As String
    Friend bit1_ON As String

    Private Const OFFbcl As Integer = &H80000005
    Private Const ONbcl As Integer = &HC0C0FF


    ''' <summary>
    ''' InitStrings must run first, because InitPrmDisp sets button texts from the bit strings it
    ''' loads.
    ''' </summary>
    Private Sub SetPrm_TorqueLimit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call InitStrings() '各文字列の読込
        Call InitPrmDisp() '各パレメータを表示する
    End Sub

    Private Sub InitStrings()
        Me.Text = grob_str.GetStr("TorqueLimitOption", 0 + grob_str.Lang_Offset) 'トルク制限オプション機能
        Me.BtnOk.Text = grob_str.GetStr("BtnOK", 0 + grob_str.Lang_Offset)  'OK
        Me.BtnCancel.Text = grob_str.GetStr("BtnCancel", 0 + grob_str.Lang_Offset)  'キャンセル
        Me.LblBIT0.Text = grob_str.GetStr("TorqueLimitOption", 1 + grob_str.Lang_Offset) 'トルク制限値制御
        Me.LblBit1.Text = grob_str.GetStr("TorqueLimitOption", 2 + grob_str.Lang_Offset) 'ポイントテーブルトルク完了条件
        Me.bit0_OFF = grob_str.GetStr("TorqueLimitOption", 3 + grob_str.Lang_Offset) '旧機種互換（単純トルク指令値制限）
        Me.bit0_ON = grob_str.GetStr("TorqueLimitOption", 4 + grob_str.Lang_Offset) '通常モード（内部トルク制限値制御）
        Me.bit1_OFF = grob_str.GetStr("TorqueLimitOption", 5 + grob_str.Lang_Offset) '旧機種互換（指令完了連動）
        Me.bit1_ON = grob_str.GetStr("TorqueLimitOption", 6 + grob_str.Lang_Offset) '通常機能（トルク到達にて指令完了）
    End Sub

    Private Sub InitPrmDisp()
        '全bitだし
        '現在のパラメータ格納用ローカル変数定義
        Dim Prm As UInt32

        Dim strPrm As String '現在のパラメータ
        Dim strMaxMin As String '最大最小検査用文字列
        Try
            strPrm = ViewPrmUser(2, 13) '現在のパラメータの読込
            strMaxMin = grob_str.GetStr("PrmMinMaxN", 213) '最大最小検査用文字列を作成
            Prm = MaxMinDec(strPrm, strMaxMin) '取り込んだパラメータを検査
        Catch ex As Exception
            ' Any exception while reading the parameter or in MaxMinDec falls back to 0, so both
            ' buttons start in their OFF state.
            Prm = 0
        End Try
        ' For example, Prm = 2 shows bit 0 as OFF (white) and bit 1 as ON (pink).
        Call UpdateBtnDisplay(BtnBit0, (Prm And &H1) <> 0) 'Bit0のBtn表記更新
        Call UpdateBtnDisplay(BtnBit1, (Prm And &H2) <> 0) 'Bit1のBtn表記更新
    End Sub

    ''' <summary>
    ''' Text is chosen by checking whether the button is BtnBit0 or BtnBit1; any other button only
    ''' gets its color changed.
    ''' </summary>
    Private Sub UpdateBtnDisplay(ByRef BtnControl As Button, ByVal OnOff As Boolean)
        If BtnControl Is BtnBit0 Then
            If OnOff Then
                BtnControl.Text = bit0_ON  '通常機能（内部トルク制限値制御）
            Else
                BtnControl.Text = bit0_OFF  '旧機種互換（単純トルク指令値制限）
            End If
        ElseIf BtnControl Is BtnBit1 Then
            If OnOff Then
                BtnControl.Text = bit1_ON  '通常機能（トルク到達にて指令完了）
            Else
                BtnControl.Text = bit1_OFF  '旧機種互換（指令完了連動）
            End If
        End If
        If OnOff Then
            BtnControl.BackColor = Color.Pink '色を赤色に（色ピンクに）
        Else
            BtnControl.BackColor = Color.White '色を白色に
        End If
    End Sub

    Private Sub BtnBit0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBit0.Click
        ' The button's text is its only stored state, so this comparison decides the toggle
        ' direction.
        If BtnBit0.Text = bit0_ON Then '通常機能（内部トルク制限値制御）
            Call UpdateBtnDisplay(BtnBit0, False) '元に戻す
        Else
            Call UpdateBtnDisplay(BtnBit0, True) '反転
        End If
    End Sub

    Private Sub BtnBit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBit1.Click
        If BtnBit1.Text = bit1_ON Then '通常機能（トルク到達にて指令完了）
            Call UpdateBtnDisplay(BtnBit1, False) '元に戻す
        Else
            Call UpdateBtnDisplay(BtnBit1, True) '反転
        End If
    End Sub

    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        Dim NewData As UInt32
        ' Only bits 0 and 1 are rebuilt, so any other bits of the old value are written back as
        ' zero.
        NewData = 0
        If BtnBit0.Text = bit0_ON Then '通常機能（内部トルク制限値制御）
            NewData = NewData + 1 'lsbを立てる
        End If
        ' If both buttons show ON, NewData becomes 1 + 2 = 3, and the text box shows "3".
        If BtnBit1.Text = bit1_ON Then '通常機能（トルク到達にて指令完了）
            NewData = NewData + 2 'bsb+1を立てる
        End If
        ViewPrmUser(2, 13) = NewData '書き込み用変数に代入
        PrmInit.TxtBoxPrm(2, 13).Text = Hex(NewData) '表示
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Closes without writing, so ViewPrmUser(2, 13) keeps its previous value.
        Me.Close()
    End Sub

End Class
