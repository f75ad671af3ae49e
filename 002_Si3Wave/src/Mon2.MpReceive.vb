' Refreshes this monitor form from one received data block, RecvDt, which must be filled before
' MP_recv_Mon2 is called. Word 2 is stored raw and split into one ON/OFF label per bit through
' Labeler_Mon2. The low bits of words 0 and 1 drive CLOSE/OPEN input and output labels through
' Labeler_Mon1. Words 10 to 16 are converted through ValINT16 or ValINT32 and shown as numbers.
' The TRST button sends a single command string.
Partial Public Class Mon2
    Inherits System.Windows.Forms.Form

    Friend Sub MP_recv_Mon2()
        ' Word 2 is kept raw in Servo_Status and is also decoded bit by bit below, so both views
        ' come from the same received value.
        Servo_Status = RecvDt(2)
        StatusBit1 = RecvDt(3)

        '表示項目
        LblNUM_CS_Dt.Text = Str(ValINT16(Hex(RecvDt(10))))
        ' Divides by 10 and keeps one decimal place, so a converted value of 123 shows as "12.3".
        LblNUM_TRQ_Dt.Text = Format(ValINT16(Hex(RecvDt(11))) / 10, "0.0")
        LblNUM_TRQP_Dt.Text = Format(ValINT16(Hex(RecvDt(12))) / 10, "0.0")
        ' Position-type words go through ValINT32 instead of ValINT16.
        LblNUM_POS_Dt.Text = Str(ValINT32(Hex(RecvDt(13))))
        LblNUM_CPOS_Dt.Text = Str(ValINT32(Hex(RecvDt(14))))
        LblNUM_ERR_Dt.Text = Str(ValINT32(Hex(RecvDt(15))))
        LblNUM_PTN_Dt.Text = Str(ValINT16(Hex(RecvDt(16))))

        ' Bit 31 needs the UI-suffixed literal because &H80000000 without it is a negative
        ' Integer, which CUInt cannot convert. Every lower mask is a positive Integer, so CUInt
        ' works for those.
        Labeler_Mon2(LblDosa_EMC_O_Cond, (RecvDt(2) And &H80000000UI) <> 0)
        Labeler_Mon2(LblDosa_SENS_O_Cond, (RecvDt(2) And CUInt(&H40000000)) <> 0)
        Labeler_Mon2(LblDosa_DEC_O_Cond, (RecvDt(2) And CUInt(&H20000000)) <> 0)
        Labeler_Mon2(LblDosa_CSTP_Cond, (RecvDt(2) And CUInt(&H10000000)) <> 0)
        Labeler_Mon2(LblDosa_WAR_Cond, (RecvDt(2) And CUInt(&H8000000)) <> 0)
        Labeler_Mon2(LblDosa_ZLT_Cond, (RecvDt(2) And CUInt(&H4000000)) <> 0)
        Labeler_Mon2(LblDosa_FINTFIN_Cond, (RecvDt(2) And CUInt(&H2000000)) <> 0)
        Labeler_Mon2(LblDosa_BK_Cond, (RecvDt(2) And CUInt(&H1000000)) <> 0)
        Labeler_Mon2(LblDosa_ZPLS_Cond, (RecvDt(2) And CUInt(&H800000)) <> 0)
        Labeler_Mon2(LblDosa_ZERO_Cond, (RecvDt(2) And CUInt(&H400000)) <> 0)
        Labeler_Mon2(LblDosa_PRF_Cond, (RecvDt(2) And CUInt(&H200000)) <> 0)
        Labeler_Mon2(LblDosa_PRG_Cond, (RecvDt(2) And CUInt(&H100000)) <> 0)
        Labeler_Mon2(LblDosa_OVD_Cond, (RecvDt(2) And CUInt(&H80000)) <> 0)
        Labeler_Mon2(LblDosa_TLMT_Cond, (RecvDt(2) And CUInt(&H40000)) <> 0)
        Labeler_Mon2(LblDosa_SLMT_Cond, (RecvDt(2) And CUInt(&H20000)) <> 0)
        Labeler_Mon2(LblDosa_NSOT_Cond, (RecvDt(2) And CUInt(&H10000)) <> 0)
        Labeler_Mon2(LblDosa_PSOT_Cond, (RecvDt(2) And CUInt(&H8000)) <> 0)
        Labeler_Mon2(LblDosa_NHOT_Cond, (RecvDt(2) And CUInt(&H4000)) <> 0)
        Labeler_Mon2(LblDosa_PHOT_Cond, (RecvDt(2) And CUInt(&H2000)) <> 0)
        Labeler_Mon2(LblDosa_VCMP_Cond, (RecvDt(2) And CUInt(&H1000)) <> 0)
        Labeler_Mon2(LblDosa_VZR_Cond, (RecvDt(2) And CUInt(&H800)) <> 0)
        Labeler_Mon2(LblDosa_SLT_Cond, (RecvDt(2) And CUInt(&H400)) <> 0)
        Labeler_Mon2(LblDosa_TFIN_Cond, (RecvDt(2) And CUInt(&H200)) <> 0)
        Labeler_Mon2(LblDosa_ZFIN_Cond, (RecvDt(2) And CUInt(&H100)) <> 0)
        Labeler_Mon2(LblDosa_DEN_Cond, (RecvDt(2) And CUInt(&H80)) <> 0)
        Labeler_Mon2(LblDosa_NEAR_Cond, (RecvDt(2) And CUInt(&H40)) <> 0)
        Labeler_Mon2(LblDosa_INP_Cond, (RecvDt(2) And CUInt(&H20)) <> 0)
        Labeler_Mon2(LblDosa_FIN_Cond, (RecvDt(2) And CUInt(&H10)) <> 0)
        Labeler_Mon2(LblDosa_ALM_Cond, (RecvDt(2) And CUInt(&H8)) <> 0)
        Labeler_Mon2(LblDosa_PON_Cond, (RecvDt(2) And CUInt(&H4)) <> 0)
        Labeler_Mon2(LblDosa_MRDY_Cond, (RecvDt(2) And CUInt(&H2)) <> 0)
        Labeler_Mon2(LblDosa_RDY_Cond, (RecvDt(2) And CUInt(&H1)) <> 0)

        ' Only the low five bits of word 0 are shown, as inputs IN0 to IN4. Any higher bits are
        ' ignored.
        Labeler_Mon1(LblIO_IN0_Cond, (RecvDt(0) And CUInt(&H1)) <> 0)
        Labeler_Mon1(LblIO_IN1_Cond, (RecvDt(0) And CUInt(&H2)) <> 0)
        Labeler_Mon1(LblIO_IN2_Cond, (RecvDt(0) And CUInt(&H4)) <> 0)
        Labeler_Mon1(LblIO_IN3_Cond, (RecvDt(0) And CUInt(&H8)) <> 0)
        Labeler_Mon1(LblIO_IN4_Cond, (RecvDt(0) And CUInt(&H10)) <> 0)

        ' Only the low four bits of word 1 are shown, as outputs OUT0 to OUT3.
        Labeler_Mon1(LblIO_OUT0_Cond, (RecvDt(1) And CUInt(&H1)) <> 0)
        Labeler_Mon1(LblIO_OUT1_Cond, (RecvDt(1) And CUInt(&H2)) <> 0)
        Labeler_Mon1(LblIO_OUT2_Cond, (RecvDt(1) And CUInt(&H4)) <> 0)
        Labeler_Mon1(LblIO_OUT3_Cond, (RecvDt(1) And CUInt(&H8)) <> 0)

    End Sub

    ''' <summary>
    ''' Rewrites both colour and text on every call, so a label whose bit has cleared goes back to
    ''' the default button colour.
    ''' </summary>
    Friend Sub Labeler_Mon2(ByRef ControlLbl As Label, ByRef OnOff As Boolean)
        Select Case OnOff
            Case True
                ControlLbl.BackColor = Color.Lime
                ControlLbl.Text = "ON"
            Case Else
                ControlLbl.BackColor = SystemColors.ButtonFace
                ControlLbl.Text = "OFF"
        End Select
    End Sub

    ''' <summary>
    ''' Works the same way as Labeler_Mon2 but shows CLOSE or OPEN, for the I/O labels.
    ''' </summary>
    Friend Sub Labeler_Mon1(ByRef ControlLbl As Label, ByRef OnOff As Boolean)
        Select Case OnOff
            Case True
                ControlLbl.BackColor = Color.Lime
                ControlLbl.Text = "CLOSE"
            Case Else
                ControlLbl.BackColor = SystemColors.ButtonFace
                ControlLbl.Text = "OPEN"
        End Select
    End Sub

#Region "TRST"
    Private Sub CmdTRST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTRST.Click
        ' Sends the fixed string "TRST" through Send_Cmd. Nothing on the form is changed here.
        Send_Cmd("TRST")
    End Sub
#End Region

End Class
