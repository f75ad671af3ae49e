''' <summary>
''' Start-confirmation dialog that loads localized text and widens itself when Lang_Offset is
''' positive. Before closing, it records in TrqRschCmd whether the user chose to run (RUN) or cancel
''' (NONE).
''' </summary>
Public Class TrqRschStart
    Private Sub TrqRschStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Lang_Offset > 0 Then
            Me.Width = 680
        Else
            Me.Width = 540
        End If

        Me.Text = GetStr("TRStartStr", 0 + Lang_Offset)
        Label1.Text = GetStr("TRStartStr", 1 + Lang_Offset)
        Label2.Text = GetStr("TRStartStr", 2 + Lang_Offset)
        Label3.Text = GetStr("TRStartStr", 3 + Lang_Offset)
        BtnStart.Text = GetStr("TRStartStr", 4 + Lang_Offset)
        BtnCancel.Text = GetStr("TRStartStr", 5 + Lang_Offset)

        ' NONE is the default, so closing the dialog any other way counts as a cancel.
        TrqRschCmd = TRQRSCH_CMD.NONE
    End Sub
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        TrqRschCmd = TRQRSCH_CMD.NONE
        Me.Close()
    End Sub

    Private Sub BtnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStart.Click
        TrqRschCmd = TRQRSCH_CMD.RUN
        Me.Close()
    End Sub

End Class
