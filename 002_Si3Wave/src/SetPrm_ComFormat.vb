' Edits one packed communication-format user parameter, entry (4, 19): its low three bits hold a
' baud code, bit value 8 drives the HEX caption toggle and bit value 16 selects ETX over EOT. On
' load the captions come from the string table, the baud combo is filled, and ReadPrm then decodes
' the stored value into the controls. OK encodes the controls back into the parameter and shows
' the result in hex in the PrmInit text box. Each toggle button's back color holds its on/off
' state, so OK reads colors rather than captions.
Partial Public Class SetPrm_ComFormat
    Friend SmallCaption As String
    Friend LargeCaption As String

    Private SelectBaudrate As UInteger
    ''' <summary>
    ''' True while the stored baud code is 5 to 7, which the combo does not show; OK then writes
    ''' SelectBaudrate back unchanged instead of the combo index.
    ''' </summary>
    Private FlgSecret As Boolean = False

    Private Const OFFbcl As Integer = &H80000005
    Private Const ONbcl As Integer = &HC0C0FF

    Public Sub New()
        MyBase.New()
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    Private Sub CommFormatSel_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        InitStr_ComFormat()
        grob_serial.InitCmbBaudrate(CmbBaud)
        ' Must run after the captions and the combo items are set, because the decode assigns
        ' SelectedIndex and the toggle captions.
        Call ReadPrm()
    End Sub

    Private Sub InitStr_ComFormat()
        '文字列を変更したらStrTbl_language.csvを外部編集
        Me.Text = grob_str.GetStr("ComFormat", 0 + grob_str.Lang_Offset)
        BtnOk.Text = grob_str.GetStr("BtnOK", 0 + grob_str.Lang_Offset)
        BtnCancel.Text = grob_str.GetStr("BtnCancel", 0 + grob_str.Lang_Offset)

        LblDataName_BaudRate.Text = grob_str.GetStr("ComFormat", 1 + grob_str.Lang_Offset)
        LblDataName_HEX.Text = grob_str.GetStr("ComFormat", 2 + grob_str.Lang_Offset)
        LblDataName_EOTETX.Text = grob_str.GetStr("ComFormat", 3 + grob_str.Lang_Offset)
        SmallCaption = grob_str.GetStr("ComFormat", 4 + grob_str.Lang_Offset)
        LargeCaption = grob_str.GetStr("ComFormat", 5 + grob_str.Lang_Offset)
    End Sub

    Private Sub ReadPrm()
        Dim CommFormatData As UInteger = grob_status.ViewPrmUser(4, 19)

        Try
            ' The value is checked by MaxMinDec against limits from string-table entry 419. Any
            ' exception gives 0: baud index 0 with both toggles off.
            CommFormatData = grob_status.MaxMinDec(grob_status.ViewPrmUser(4, 19), grob_str.GetStr("PrmMinMaxN", 419))
        Catch ex As Exception
            CommFormatData = 0
        End Try

        ' Example: 29 gives 29 And 7 = 5, so the combo shows index 0 and FlgSecret is set; 29 And
        ' 8 = 8 turns HEX on, and 29 And 16 = 16 selects ETX.
        SelectBaudrate = CommFormatData And 7
        If SelectBaudrate < 5 Then
            CmbBaud.SelectedIndex = CommFormatData And 7
            FlgSecret = False
        Else
            CmbBaud.SelectedIndex = 0
            FlgSecret = True
        End If

        Dim onoff As Boolean = CBool(CommFormatData And 8)
        UpdateBtn_HEX(onoff)
        onoff = CBool(CommFormatData And 16)
        UpdateBtn_EOTETX(onoff)

    End Sub

    Private Sub UpdateBtn_HEX(OnOff As Boolean)
        If OnOff Then
            BtnCommFormat_HEX.Text = LargeCaption
            BtnCommFormat_HEX.BackColor = System.Drawing.ColorTranslator.FromOle(ONbcl)
        Else
            BtnCommFormat_HEX.Text = SmallCaption
            BtnCommFormat_HEX.BackColor = System.Drawing.ColorTranslator.FromOle(OFFbcl)
        End If
    End Sub

    Private Sub UpdateBtn_EOTETX(OnOff As Boolean)
        If OnOff Then
            BtnCommFormat_EOTETX.Text = "ETX"
            BtnCommFormat_EOTETX.BackColor = System.Drawing.ColorTranslator.FromOle(ONbcl)
        Else
            BtnCommFormat_EOTETX.Text = "EOT"
            BtnCommFormat_EOTETX.BackColor = System.Drawing.ColorTranslator.FromOle(OFFbcl)
        End If
    End Sub

    Private Sub BtnCommFormat_EOTETX_Click(sender As System.Object, e As System.EventArgs) Handles BtnCommFormat_EOTETX.Click
        If TryCast(sender, Button).Text = "EOT" Then
            UpdateBtn_EOTETX(True)
        Else
            UpdateBtn_EOTETX(False)
        End If
    End Sub

    Private Sub BtnCommFormat_HEX_Click(sender As System.Object, e As System.EventArgs) Handles BtnCommFormat_HEX.Click
        If TryCast(sender, Button).Text = SmallCaption Then
            UpdateBtn_HEX(True)
        Else
            UpdateBtn_HEX(False)
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

    Private Sub BtnOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnOk.Click
        Dim PrmSend As UInteger

        If FlgSecret Then
            PrmSend = SelectBaudrate
        Else
            PrmSend = CUInt(CmbBaud.SelectedIndex)
        End If

        ' Example: combo index 2 with HEX on and ETX off gives 2 + 8 = 10, shown as "A".
        If System.Drawing.ColorTranslator.ToOle(BtnCommFormat_HEX.BackColor) = ONbcl Then
            PrmSend += 8
        End If

        If System.Drawing.ColorTranslator.ToOle(BtnCommFormat_EOTETX.BackColor) = ONbcl Then
            PrmSend += 16
        End If

        grob_status.ViewPrmUser(4, 19) = PrmSend
        '通信パラメータTxtBox更新
        PrmInit.TxtBoxPrm(4, 19).Text = Hex(PrmSend)

        Me.Close()
    End Sub

    Private Sub CmbBaud_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbBaud.SelectedIndexChanged
        ' Index 0, which ReadPrm itself selects, keeps the hidden code. Picking any other entry
        ' clears the flag for good, so going back to 0 then writes 0.
        If FlgSecret = False OrElse CmbBaud.SelectedIndex <> 0 Then
            FlgSecret = False
        End If
    End Sub
End Class
