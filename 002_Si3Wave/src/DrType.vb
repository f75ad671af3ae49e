''' <summary>
''' Dialog that lets the user pick one of two driver types with radio buttons and sends the choice
''' through grob_serial.Send_Cmd. OK is enabled, and the stored CodeDriver preselected, only when
''' grob_serial.StsSerial.FlgINF is 1. Cancel closes without sending.
''' </summary>
Public Class DrType

    Private Sub DrType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (grob_serial.StsSerial.FlgINF = 1) Then
            BtnOK.Enabled = True
            UpdateRadioButton(grob_serial.StsSerial.CodeDriver)
        Else
            BtnOK.Enabled = False
        End If

        Me.Text = grob_str.GetStr("DrModelStr", (0 + grob_str.Lang_Offset))
        RadioBtn02DT.Text = grob_str.GetStr("DrModelStr", (1 + grob_str.Lang_Offset))
        RadioBtn05DT.Text = grob_str.GetStr("DrModelStr", (2 + grob_str.Lang_Offset))
        BtnOK.Text = grob_str.GetStr("BtnOK", (0 + grob_str.Lang_Offset))
        BtnCancel.Text = grob_str.GetStr("BtnCancel", (0 + grob_str.Lang_Offset))
        BtnCancel.Enabled = True

        BtnCancel.Focus()
    End Sub

    Private Sub RadioBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBtn02DT.Click, RadioBtn05DT.Click
        ' RadioBtn02DT maps to 0 and any other sender maps to 1, matching the button order in
        ' UpdateRadioButton.
        If ((TryCast(sender, System.Windows.Forms.RadioButton) Is RadioBtn02DT) = True) Then
            '小容量ボタン
            UpdateRadioButton(0)
        Else
            '大容量ボタン
            UpdateRadioButton(1)
        End If
    End Sub

    Private Sub UpdateRadioButton(ByVal drtype As UShort)
        Dim RadioButtonList() As System.Windows.Forms.RadioButton = {RadioBtn02DT, RadioBtn05DT}

        Try
            ' drtype indexes the two-button array, so 0 or 1 is valid. Any other value, for
            ' example a CodeDriver of 2, throws, the exception is swallowed, and the check state
            ' stays unchanged.
            RadioButtonList(drtype).Checked = True
        Catch ex As Exception
            'インデックス指定を誤らない限りは、例外は発生しないはずだが、
            '例外発生時は、何もしないこととする。
        End Try
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Dim drvtype As Integer

        If (RadioBtn02DT.Checked = True) Then
            drvtype = 0
        Else
            drvtype = 1
        End If
        ' Sends "DRTYPWR;0" for RadioBtn02DT and "DRTYPWR;1" otherwise, even when neither button
        ' is checked.
        grob_serial.Send_Cmd("DRTYPWR;" & CStr(drvtype))
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

End Class
