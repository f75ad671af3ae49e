''' <summary>
''' A dialog that fills the To and two CC address boxes from My.Settings with language-specific
''' captions, writes the edited text back to those settings only on OK, and closes on either button.
''' </summary>
Public Class MailAddress

    Private Sub MailAddress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' 言語対応
        Dim idx As Integer = 0
        ' Each caption is looked up by key plus an index shifted by grob_str.Lang_Offset, so
        ' "MailStr" index 0 and 1 give the title and To label for the current language.
        Me.Text = grob_str.GetStr("MailStr", idx + grob_str.Lang_Offset)

        idx = 1
        Me.LblTo.Text = grob_str.GetStr("MailStr", idx + grob_str.Lang_Offset)

        idx = 0
        Me.BtnOK.Text = grob_str.GetStr("BtnOK", idx + grob_str.Lang_Offset)
        Me.BtnCancel.Text = grob_str.GetStr("BtnCancel", idx + grob_str.Lang_Offset)

        ' My.Settingsから設定をロード
        With My.Settings
            Me.TxtTo.Text = .MailAddress_To
            Me.TxtCC1.Text = .MailAddress_CC1
            Me.TxtCC2.Text = .MailAddress_CC2
        End With
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click

        ' My.Settingsに設定を上書き
        With My.Settings
            .MailAddress_To = Me.TxtTo.Text
            .MailAddress_CC1 = Me.TxtCC1.Text
            .MailAddress_CC2 = Me.TxtCC2.Text
        End With

        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Closing here skips the write-back, so My.Settings keeps the values loaded at startup.
        Me.Close()
    End Sub
End Class
