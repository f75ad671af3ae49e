''' <summary>
''' Shows a cancellable progress window. Loading resets the cancel button to its normal colour,
''' enables it and clears the progress label. Clicking cancel sets the shared RequestCancel flag to
''' True, turns the button pink and disables it, so the request is made only once.
''' </summary>
Public Class CommMonitor
    Inherits System.Windows.Forms.Form

    Friend StrCancel As String

    Private Sub WaitMonitor_TblWrit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        BtnCancel.BackColor = System.Drawing.SystemColors.Control
        BtnCancel.Enabled = True
        lblProgress.Text = ""

    End Sub

    ''//_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_
    ''//    中断処理
    ''//_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click

        RequestCancel = True
        BtnCancel.BackColor = System.Drawing.Color.Pink
        BtnCancel.Enabled = False

    End Sub

End Class
