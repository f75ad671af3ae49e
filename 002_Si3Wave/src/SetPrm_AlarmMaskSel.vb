''' <summary>
''' A dialog that edits four alarm-mask bits of user parameter (4, 13) as toggle buttons. On load it
''' sets captions from the string table, reads the current value and shows each button ON or OFF
''' according to bits 0 to 3. Clicking a button flips its caption and colour. OK rebuilds the value
''' from the buttons showing the ON caption and writes it to ViewPrmUser(4, 13) and, as hex, to the
''' matching PrmInit text box.
''' </summary>
Public Class SetPrm_AlarmMaskSel

    ''' <summary>
    ''' The button text itself holds each toggle's state, so every ON/OFF comparison depends on
    ''' these captions loaded by InitAlarmMaskSel.
    ''' </summary>
    Friend OFFcaption, ONcaption As String
    Const OFFbcl As Integer = &H80000005
    Const ONbcl As Integer = &HC0C0FF

    Private Sub AlarmMaskSel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        InitAlarmMaskSel()
        ' InitAlarmMaskSel must run first, because UpdateBtnAlarmMask writes ONcaption or
        ' OFFcaption into the buttons.
        InitPrmDisp()
    End Sub

    Private Sub InitAlarmMaskSel()
        Me.Text = GetStr("AlarmMaskSel", 0 + Lang_Offset)
        BtnOk.Text = GetStr("BtnOK", 0 + Lang_Offset)
        BtnCancel.Text = GetStr("BtnCancel", 0 + Lang_Offset)
        LblAlarmName_05.Text = GetStr("AlarmMaskSel", 1 + Lang_Offset)
        LblAlarmName_10.Text = GetStr("AlarmMaskSel", 2 + Lang_Offset)
        LblAlarmName_11.Text = GetStr("AlarmMaskSel", 3 + Lang_Offset)
        LblAlarmName_13.Text = GetStr("AlarmMaskSel", 4 + Lang_Offset)

        OFFcaption = GetStr("AlarmMaskSel", 5 + Lang_Offset)
        ONcaption = GetStr("AlarmMaskSel", 6 + Lang_Offset)
    End Sub

    Private Sub InitPrmDisp()
        Dim wk_str As String
        Dim istr As String
        Dim i32_data As UInteger
        '設定値を取得する
        Try
            istr = CStr(grob_status.ViewPrmUser(4, 13))
            wk_str = GetStr("PrmMinMaxN", 413)
            ' If reading or converting fails, for example a negative or non-numeric result for
            ' CUInt, the value becomes 0 and all four buttons show OFF.
            i32_data = CUInt(grob_status.MaxMinDec(istr, wk_str))
        Catch ex As Exception
            i32_data = 0
        End Try

        'ボタン表示設定
        UpdateBtnAlarmMask(BtnAlarmMask_05, (i32_data And &H1UI) <> 0)
        ' Bit 0 maps to 05, bit 1 to 10, bit 2 to 11 and bit 3 to 13; a value of 5 (binary 0101)
        ' turns 05 and 11 ON.
        UpdateBtnAlarmMask(BtnAlarmMask_10, (i32_data And &H2UI) <> 0)
        UpdateBtnAlarmMask(BtnAlarmMask_11, (i32_data And &H4UI) <> 0)
        UpdateBtnAlarmMask(BtnAlarmMask_13, (i32_data And &H8UI) <> 0)

    End Sub

    'キャンセル
    Private Sub BtnCancel_Click(eventSender As Object, eventArgs As EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

    'OK
    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        Dim Prm05_Data As UInteger = 0

        ' Follows the same bit mapping as InitPrmDisp: with 05 and 13 ON the result is 1 + 8 = 9,
        ' and with all four ON it is 15. Bits above bit 3 in the original value are not kept.
        If (BtnAlarmMask_05.Text = ONcaption) Then Prm05_Data = Prm05_Data + 1UI
        If (BtnAlarmMask_10.Text = ONcaption) Then Prm05_Data = Prm05_Data + 2UI
        If (BtnAlarmMask_11.Text = ONcaption) Then Prm05_Data = Prm05_Data + 4UI
        If (BtnAlarmMask_13.Text = ONcaption) Then Prm05_Data = Prm05_Data + 8UI

        grob_status.ViewPrmUser(4, 13) = Prm05_Data
        PrmInit.TxtBoxPrm(4, 13).Text = Hex(Prm05_Data)

        Me.Close()
    End Sub

    'ボタン処理
    Private Sub BtnInputLogic_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _
            BtnAlarmMask_05.Click,
            BtnAlarmMask_10.Click,
            BtnAlarmMask_11.Click,
            BtnAlarmMask_13.Click
        Dim BtnControl As Button = TryCast(eventSender, Button)

        ' Any text other than ONcaption counts as OFF, so the click sets it ON.
        If BtnControl.Text = ONcaption Then
            UpdateBtnAlarmMask(BtnControl, False)
        Else
            UpdateBtnAlarmMask(BtnControl, True)
        End If

    End Sub

    Private Sub UpdateBtnAlarmMask(ByRef BtnControl As System.Windows.Forms.Button, OnOff As Boolean)
        If OnOff Then
            BtnControl.Text = ONcaption
            BtnControl.BackColor = System.Drawing.ColorTranslator.FromOle(ONbcl)
        Else
            BtnControl.Text = OFFcaption
            BtnControl.BackColor = System.Drawing.ColorTranslator.FromOle(OFFbcl)
        End If
    End Sub

End Class
