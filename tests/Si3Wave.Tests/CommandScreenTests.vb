' Exercises the command screen grob_tbl.FrmCommand inside the single 002 instance that AppFixture
' starts. No port is involved: button presses leave their command in grob_serial.SendBuf_BtnCmd,
' and MP replies are faked by writing status words into grob_serial.RecvDt and calling
' MP_recv_CommComm. These globals persist from one test to the next, so tests that queue a command
' call Clear_Cmd before and after. Click and Leave invoke the controls' protected OnClick and
' OnLostFocus through reflection.
Imports Si3Wave

' The command screen (CommComm): its frame buttons, the MP frames, the superuser buttons and the
' entry checks.
<Collection("App")>
Public Class CommandScreenTests

    ' A press on the button as a user makes it (the screen may be hidden, where PerformClick does nothing).
    Private Shared Sub Click(btn As Control)
        ' A FrameButton wraps its real button as its first child, so the click goes to that child.
        If TypeOf btn Is FrameButton Then btn = btn.Controls(0)
        TestUi.CallPrivate(btn, "OnClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub FrameButtonClickQueuesItsCommand()
        grob_serial.Clear_Cmd()
        Click(grob_tbl.FrmCommand.FBtnSVON)
        Assert.Equal("SVON", grob_serial.SendBuf_BtnCmd)
        Click(grob_tbl.FrmCommand.FBtnEMCON)
        ' EMCON queues its argument along with the command.
        Assert.Equal("EMCON;1", grob_serial.SendBuf_BtnCmd)
        grob_serial.Clear_Cmd()
    End Sub

    <Fact>
    Public Sub MpStatusWordsFrameTheButtons()
        Dim frm = grob_tbl.FrmCommand
        grob_serial.RecvDt(2) = &H80000000UI   ' EMC_O
        grob_serial.RecvDt(6) = &H2010   ' SVON and PJOG held on
        grob_serial.RecvDt(7) = &H4      ' TSEL2
        ' For each pair, the button matching the held state is framed and its partner is not.
        frm.MP_recv_CommComm()
        Assert.True(frm.FBtnSVON.FrameVisible)
        Assert.False(frm.FBtnSVOFF.FrameVisible)
        Assert.True(frm.FBtnEMCON.FrameVisible)
        Assert.True(frm.FBtnPJOG.FrameVisible)
        Assert.False(frm.FBtnJOGOFF.FrameVisible)
        Assert.True(frm.FBtnTSEL2.FrameVisible)
        Assert.False(frm.FBtnTSELOFF.FrameVisible)
        Assert.True(frm.FBtnSTROFF.FrameVisible)

        ' With every word at zero, the off buttons are framed instead.
        grob_serial.RecvDt(2) = 0 : grob_serial.RecvDt(6) = 0 : grob_serial.RecvDt(7) = 0
        frm.MP_recv_CommComm()
        Assert.False(frm.FBtnSVON.FrameVisible)
        Assert.True(frm.FBtnSVOFF.FrameVisible)
        Assert.True(frm.FBtnEMCOFF.FrameVisible)
        Assert.True(frm.FBtnJOGOFF.FrameVisible)
        Assert.True(frm.FBtnTSELOFF.FrameVisible)
    End Sub

    <Fact>
    Public Sub SuperUserButtonsSetTheSettingAndSendTheirCommands()
        Dim frm = grob_tbl.FrmCommand
        Dim fixedBefore = Si3Wave.My.MySettings.Default.SuperStart_Fixed
        ' Two presses restore the setting, so other tests see the same value. The button turns
        ' pink only while the setting is on.
        Click(frm.BtnSuperUser)
        Assert.Equal(Not fixedBefore, Si3Wave.My.MySettings.Default.SuperStart_Fixed)
        Assert.Equal(If(Si3Wave.My.MySettings.Default.SuperStart_Fixed, Color.Pink, SystemColors.Control), frm.BtnSuperUser.BackColor)
        Click(frm.BtnSuperUser)
        Assert.Equal(fixedBefore, Si3Wave.My.MySettings.Default.SuperStart_Fixed)

        Click(frm.BtnFUKEY)
        Assert.Equal("FUKEYWR", grob_serial.SendBuf_BtnCmd)
        Click(frm.BtnBTCNTRST)
        Assert.Equal("BTCNTRST", grob_serial.SendBuf_BtnCmd)
        grob_serial.Clear_Cmd()
    End Sub

    Private Shared Function Leave(box As TextBox, text As String) As String
        box.Text = text
        ' Losing focus runs the screen's entry check, and Leave returns the text that check leaves
        ' behind.
        TestUi.CallPrivate(box, "OnLostFocus", EventArgs.Empty)
        Return box.Text
    End Function

    <Fact>
    Public Sub EntriesAreCorrectedOnLeaving()
        Dim frm = grob_tbl.FrmCommand
        ' 300 is capped at 255 and text becomes 0, while TxtZSET keeps a negative value.
        Assert.Equal("255", Leave(frm.TxtPNT, "300"))
        Assert.Equal("0", Leave(frm.TxtPNT, "x"))
        Assert.Equal("0", Leave(frm.TxtDPS, "abc"))
        Assert.Equal("-1200", Leave(frm.TxtZSET, "-1200"))

        ' Jog speed mirrors user parameter 3-10 both ways.
        Assert.Equal("1500", Leave(frm.txtJogPrm_V, "1500"))
        ' A valid jog speed is stored in ViewPrmUser(3, 10) and copied into PrmInit's text box for
        ' that parameter.
        Assert.Equal(1500UI, grob_status.ViewPrmUser(3, 10))
        Assert.Equal("1500", PrmInit.TxtBoxPrm(3, 10).Text)
        Assert.Equal("0", Leave(frm.txtJogPrm_V, "fast"))
    End Sub

End Class
