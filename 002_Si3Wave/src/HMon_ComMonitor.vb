''' <summary>
''' Shows a wait window while HMonSeq is HMONSEQ_RUN. Loading calls InitStr_WaitMonitorHMon first,
''' so Str_WaitTrg is set before it is copied into LblJap. It then focuses cancel, starts
''' ProgressBarHMon through InitProgress(256, 0, 4), and sets the run state. Cancelling or closing
''' the window sets HMonSeq back to HMONSEQ_NORMAL and re-enables FrmHMon.PictEnable. The cancel
''' click closes the form, so FormClosing repeats that reset harmlessly.
''' </summary>
Public Class HMon_ComMonitor
    Inherits System.Windows.Forms.Form

    Friend Str_WaitTrg As String
    Friend Str_Triggerd As String

    Private Sub WaitMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call InitComMonitor()
    End Sub

    Private Sub InitComMonitor()
        Call InitStr_WaitMonitorHMon()

        LblJap.Text = Str_WaitTrg

        BtnCancel.Focus()

        Call InitProgress(ProgressBarHMon, 256, 0, 4) '進捗状況表示 (再書込)
        HMonSeq = HMON_RWSEQ.HMONSEQ_RUN
    End Sub
    '//_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/
    '//   キャンセル処理
    '//_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/_/
    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click

        HMonSeq = HMON_RWSEQ.HMONSEQ_NORMAL
        FrmHMon.PictEnable.Enabled = True
        Me.Close()
    End Sub
    Private Sub CmdCancel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' フォーム消失（×ボタン押下時）
        HMonSeq = HMON_RWSEQ.HMONSEQ_NORMAL
        FrmHMon.PictEnable.Enabled = True
    End Sub
End Class
