' Shows which function is assigned to each of five inputs and four outputs on a monitor child
' form, as label text with tooltips. Load restores the form's saved settings, seeds the first five
' words of grob_serial.RecvDt, and runs RR_recv_IOMon once so the labels are filled before regular
' data arrives. RR_recv_IOMon splits each received word into one or two byte-sized function codes.
' It turns each code into label text and tooltip text through the SetStr and SetTip lookup
' helpers, which fall back to "NOFUNC". Entering the form marks it in CommForm as the current
' child, and a close request is cancelled so the form stays alive.
Partial Public Class Mon2
    Inherits System.Windows.Forms.Form

    Public WithEvents LblNUM_ERR_Title As System.Windows.Forms.Label
    Public WithEvents LblNUM_POS_Title As System.Windows.Forms.Label
    Public WithEvents LblNUM_CPOS_Title As System.Windows.Forms.Label
    Public WithEvents LblNUM_ERR_Dt As System.Windows.Forms.Label
    Public WithEvents LblNUM_TRQP_Title As System.Windows.Forms.Label
    Public WithEvents LblNUM_POS_Dt As System.Windows.Forms.Label
    Public WithEvents LblNUM_CPOS_Dt As System.Windows.Forms.Label
    Public WithEvents LblNUM_TRQ_Title As System.Windows.Forms.Label
    Public WithEvents LblNUM_TRQP_Dt As System.Windows.Forms.Label
    Public WithEvents LblNUM_CS_Title As System.Windows.Forms.Label
    Public WithEvents LblNUM_TRQ_Dt As System.Windows.Forms.Label
    Public WithEvents LblNUM_CS_Dt As System.Windows.Forms.Label
    Public WithEvents LblIO_IN4_Title As System.Windows.Forms.Label
    Public WithEvents LblIO_IN4_Func As System.Windows.Forms.Label
    Public WithEvents LblIO_OUT3_Title As System.Windows.Forms.Label
    Public WithEvents LblIO_IN3_Title As System.Windows.Forms.Label
    Public WithEvents LblIO_OUT3_Func As System.Windows.Forms.Label
    Public WithEvents LblIO_IN3_Func As System.Windows.Forms.Label
    Public WithEvents LblIO_OUT1_Title As System.Windows.Forms.Label
    Public WithEvents LblIO_IN1_Title As System.Windows.Forms.Label
    Public WithEvents LblIO_OUT2_Title As System.Windows.Forms.Label
    Public WithEvents LblIO_IN2_Title As System.Windows.Forms.Label
    Public WithEvents LblIO_IN4_Cond As System.Windows.Forms.Label
    Public WithEvents LblIO_OUT1_Func As System.Windows.Forms.Label
    Public WithEvents LblIO_IN1_Func As System.Windows.Forms.Label
    Public WithEvents LblIO_OUT3_Cond As System.Windows.Forms.Label
    Public WithEvents LblIO_IN3_Cond As System.Windows.Forms.Label
    Public WithEvents LblIO_OUT0_Title As System.Windows.Forms.Label
    Public WithEvents LblIO_OUT2_Func As System.Windows.Forms.Label
    Public WithEvents LblIO_IN0_Title As System.Windows.Forms.Label
    Public WithEvents LblIO_OUT1_Cond As System.Windows.Forms.Label
    Public WithEvents LblIO_IN2_Func As System.Windows.Forms.Label
    Public WithEvents LblIO_OUT2_Cond As System.Windows.Forms.Label
    Public WithEvents LblIO_IN1_Cond As System.Windows.Forms.Label
    Public WithEvents LblIO_OUT0_Func As System.Windows.Forms.Label
    Public WithEvents LblIO_IN2_Cond As System.Windows.Forms.Label
    Public WithEvents LblIO_OUT0_Cond As System.Windows.Forms.Label
    Public WithEvents LblIO_IN0_Func As System.Windows.Forms.Label
    Public WithEvents LblIO_IN0_Cond As System.Windows.Forms.Label
    Public WithEvents LblNUM_PTN_Title As System.Windows.Forms.Label
    Public WithEvents LblNUM_PTN_Dt As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label

    '============================================================
    'モニタフォーム作成/終了
    Private Sub Mon2_Load(ByVal Sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call grob_settings.LoadSetting_Mon2()
        FlgInit = True

        '2015/10/01
        'I/O項目を手動で更新すると、'Index was outside the bounds of the array.'が発生する
        '原因はよくわからないが、とりあえず以下を追記して例外回避
        grob_serial.RecvDt(0) = 513
        grob_serial.RecvDt(1) = 1027
        grob_serial.RecvDt(2) = 1541
        grob_serial.RecvDt(3) = 513
        grob_serial.RecvDt(4) = 1027

        ' RecvDt(0) through RecvDt(4) are all assigned just above, so every index this first
        ' refresh reads already holds a value.
        Call RR_recv_IOMon()   '1回転送を呼んでおく(100ms定期転送開始までI/O表示なしを避けるため)
    End Sub
    '============================================================
    'フォーカス取得
    Private Sub Mon2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        ' Each time the form gets focus, this instance is recorded in the shared CommForm value as
        ' the active child form.
        CommForm = ChildForm.FormMon2
    End Sub
    '============================================================
    'スーパーユーザー時に表示
    Friend Sub SuperUser(ByVal OnOff As Boolean)
        Select Case OnOff
            Case True
                Me.Height = 394
            Case Else
                Me.Height = 394
        End Select
    End Sub
    Private Sub Mon2_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The close is cancelled for every CloseReason, so the form object and its label contents
        ' survive and can be shown again.
        e.Cancel = True                       '終了処理を中止する
        ' When the request comes from the MDI parent closing, the form is not hidden and is left
        ' as it is.
        If e.CloseReason <> CloseReason.MdiFormClosing Then
            Me.Hide()           '通常終了ではない場合は消去せずに隠す
        End If
    End Sub
    '############################################################
    'STR取得関数
    '############################################################
    '============================================================
    'IN_FUNC取得関数
    '############################################################
    Private Function SetStrFuncIn(ByVal DataPrm As Integer) As String
        Dim StrOut As String = ""
        ' Codes of &H80 and above skip the lookup and leave StrOut empty, so they show "NOFUNC". A
        ' code below &H80 whose table entry is empty also shows "NOFUNC". Lang_Offset shifts the
        ' index into the block for the active language.
        If DataPrm < &H80 Then
            StrOut = grob_str.GetStr("FuncIN", DataPrm + grob_str.Lang_Offset)
        End If
        If StrOut = "" Then
            StrOut = "NOFUNC"
        End If
        Return (StrOut)
    End Function
    '============================================================
    'OUT_FUNC取得関数
    '============================================================
    Private Function SetStrFuncOut(ByVal DataPrm As Integer) As String
        Dim StrOut As String = ""
        ' Works the same way as SetStrFuncIn, but reads the "FuncOUT" table, so output codes use
        ' their own text.
        If DataPrm < &H80 Then
            StrOut = grob_str.GetStr("FuncOUT", DataPrm + grob_str.Lang_Offset)
        End If
        If StrOut = "" Then
            StrOut = "NOFUNC"
        End If
        Return (StrOut)
    End Function
    '============================================================
    'IN_FUNC取得関数
    '============================================================
    Private Function SetTipFuncIn(ByVal DataPrm As Integer) As String
        Dim StrOut As String = ""
        If DataPrm < &H80 Then
            ' Tooltip text comes from the same "FuncIN" table, &H2328 entries past the label text
            ' for the same code and language. For example, code 5 reads entry 5 + &H2328 +
            ' Lang_Offset.
            StrOut = grob_str.GetStr("FuncIN", DataPrm + &H2328 + grob_str.Lang_Offset)
        End If
        If StrOut = "" Then
            StrOut = "NOFUNC"
        End If
        Return (StrOut)
    End Function
    '############################################################
    'OUT_FUNC取得関数
    '############################################################
    Private Function SetTipFuncOut(ByVal DataPrm As Integer) As String
        Dim StrOut As String = ""
        If DataPrm < &H80 Then
            ' This is the tooltip counterpart of SetStrFuncOut, offset by &H2328 in the "FuncOUT"
            ' table. It has the same &H80 limit and the same "NOFUNC" fallback.
            StrOut = grob_str.GetStr("FuncOUT", DataPrm + &H2328 + grob_str.Lang_Offset)
        End If
        If StrOut = "" Then
            StrOut = "NOFUNC"
        End If
        Return (StrOut)
    End Function
    '############################################################
    '============================================================
    'IO_ON/FUNC転送
    Friend Sub RR_recv_IOMon()
        ' Each RecvDt word packs two 8-bit function codes. The low byte is the even-numbered
        ' channel and the high byte the next one. Label text and tooltip come from the same code,
        ' so the two always describe the same function.
        Dim U16Dt As Integer
        'IO_IN0_IN1_FUNC
        U16Dt = CInt(grob_serial.RecvDt(0))
        LblIO_IN0_Func.Text = SetStrFuncIn(U16Dt And &HFF)
        ' Example: a word of &H0305 gives &H0305 And &HFF = 5 for IN0. It gives (&H0305 And
        ' &HFF00) >> 8 = 3 for IN1.
        LblIO_IN1_Func.Text = SetStrFuncIn((U16Dt And &HFF00) >> 8)
        ToolTip1.SetToolTip(LblIO_IN0_Func, SetTipFuncIn(U16Dt And &HFF))
        ToolTip1.SetToolTip(LblIO_IN1_Func, SetTipFuncIn((U16Dt And &HFF00) >> 8))

        'IO_IN2_IN3_FUNC
        U16Dt = CInt(grob_serial.RecvDt(1))
        LblIO_IN2_Func.Text = SetStrFuncIn(U16Dt And &HFF)
        LblIO_IN3_Func.Text = SetStrFuncIn((U16Dt And &HFF00) >> 8)
        ToolTip1.SetToolTip(LblIO_IN2_Func, SetTipFuncIn(U16Dt And &HFF))
        ToolTip1.SetToolTip(LblIO_IN3_Func, SetTipFuncIn((U16Dt And &HFF00) >> 8))

        'IO_IN4_FUNC
        U16Dt = CInt(grob_serial.RecvDt(2))
        ' RecvDt(2) carries only IN4, in its low byte. Its high byte is not displayed.
        LblIO_IN4_Func.Text = SetStrFuncIn(U16Dt And &HFF)
        ToolTip1.SetToolTip(LblIO_IN4_Func, SetTipFuncIn(U16Dt And &HFF))

        'IO_OUT0_OUT1_FUNC
        U16Dt = CInt(grob_serial.RecvDt(3))
        ' Output words use the same byte layout as the inputs, with OUT0 and OUT2 in the low
        ' bytes. They are looked up through the "FuncOUT" helpers.
        LblIO_OUT0_Func.Text = SetStrFuncOut(U16Dt And &HFF)
        LblIO_OUT1_Func.Text = SetStrFuncOut((U16Dt And &HFF00) >> 8)
        ToolTip1.SetToolTip(LblIO_OUT0_Func, SetTipFuncOut(U16Dt And &HFF))
        ToolTip1.SetToolTip(LblIO_OUT1_Func, SetTipFuncOut((U16Dt And &HFF00) >> 8))

        'IO_OUT2_OUT3_FUNC
        U16Dt = CInt(grob_serial.RecvDt(4))
        LblIO_OUT2_Func.Text = SetStrFuncOut(U16Dt And &HFF)
        LblIO_OUT3_Func.Text = SetStrFuncOut((U16Dt And &HFF00) >> 8)
        ToolTip1.SetToolTip(LblIO_OUT2_Func, SetTipFuncOut(U16Dt And &HFF))
        ToolTip1.SetToolTip(LblIO_OUT3_Func, SetTipFuncOut((U16Dt And &HFF00) >> 8))
    End Sub
    '############################################################
    'Read Servo Main
    Friend Function ReadServoMain() As String
        ' Returns a fixed string and reads no form or serial state.
        Return ("MP")
    End Function
    '############################################################
End Class
