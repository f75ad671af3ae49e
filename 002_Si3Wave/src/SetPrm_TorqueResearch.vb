' Edits one user parameter, slot (2, 14) of grob_status.ViewPrmUser, as a set of bit fields on a
' dialog. On load, localized captions are fetched first, then the stored value is split onto four
' buttons. Bits 1-0 and 3-2 are each shown as one of three states, and bits 4 and 5 as on/off
' toggles. Each button's Text is its only state: clicks cycle it, and OK rebuilds the number from
' those texts. OK writes the number back and shows it in hex on the PrmInit form.
Imports System.Windows.Forms
Imports System.Math

Public Class SetPrm_TorqueResearch

    ''' <summary>
    ''' These localized captions also serve as state markers, since handlers and BtnOk_Click compare
    ''' button Text against them.
    ''' </summary>
    Friend bit0123_00 As String
    Friend bit0123_01 As String
    Friend bit0123_10 As String
    Friend bit4_OFF As String
    Friend bit4_ON As String
    Friend bit5_OFF As String
    Friend bit5_ON As String

    Private Sub SetPrm_TorqueResearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitStrings()
        InitPrmDisp()
    End Sub

    Private Sub InitStrings()
        Me.Text = grob_str.GetStr("TorqueResearch", 0 + grob_str.Lang_Offset)
        BtnOk.Text = grob_str.GetStr("BtnOK", 0 + grob_str.Lang_Offset)
        BtnCancel.Text = grob_str.GetStr("BtnCancel", 0 + grob_str.Lang_Offset)

        LblBIT01.Text = grob_str.GetStr("TorqueResearch", 1 + grob_str.Lang_Offset)
        LblBit23.Text = grob_str.GetStr("TorqueResearch", 2 + grob_str.Lang_Offset)
        LblBit4.Text = grob_str.GetStr("TorqueResearch", 3 + grob_str.Lang_Offset)
        LblBit5.Text = grob_str.GetStr("TorqueResearch", 4 + grob_str.Lang_Offset)

        bit0123_00 = grob_str.GetStr("TorqueResearch", 5 + grob_str.Lang_Offset)
        bit0123_01 = grob_str.GetStr("TorqueResearch", 6 + grob_str.Lang_Offset)
        bit0123_10 = grob_str.GetStr("TorqueResearch", 7 + grob_str.Lang_Offset)
        bit4_OFF = grob_str.GetStr("TorqueResearch", 8 + grob_str.Lang_Offset)
        bit4_ON = grob_str.GetStr("TorqueResearch", 9 + grob_str.Lang_Offset)
        bit5_OFF = grob_str.GetStr("TorqueResearch", 10 + grob_str.Lang_Offset)
        bit5_ON = grob_str.GetStr("TorqueResearch", 11 + grob_str.Lang_Offset)
    End Sub

    Private Sub InitPrmDisp()
        Dim uValue As UInt32
        Dim prmValues As String
        Dim keta As String
        Try
            prmValues = CStr(grob_status.ViewPrmUser(2, 14))
            keta = grob_str.GetStr("PrmMinMaxN", 214)
            uValue = grob_status.MaxMinDec(prmValues, keta)
        Catch ex As Exception
            ' Any failure while reading or converting the parameter shows every field in its
            ' 00/OFF state.
            uValue = 0
        End Try
        ' Each field is masked and shifted down. For example, 0x2B gives b1-0 = 3, which has no
        ' state of its own and falls to Case Else (00). It gives b3-2 = 8/4 = 2 and b4 = 0, and b5
        ' = 1. The / operator yields a Double that becomes the Int32 argument.
        UpdateBtnDisplay(BtnBit01, (uValue And 3)) 'b1-0
        UpdateBtnDisplay(BtnBit23, (uValue And 12) / 4) 'b3-2
        UpdateBtnDisplay(BtnBit4, (uValue And 16) / 16) 'b4
        UpdateBtnDisplay(BtnBit5, (uValue And 32) / 32) 'b5
    End Sub

    Private Sub UpdateBtnDisplay(ByRef BtnControl As System.Windows.Forms.Button, ByVal bit As Int32)
        ' Branches on which button instance was passed, so any other button is left unchanged.
        If (BtnControl Is BtnBit01) Or (BtnControl Is BtnBit23) Then

            Select Case bit
                Case 1
                    BtnControl.Text = bit0123_01
                    BtnControl.BackColor = Color.Pink
                Case 2
                    BtnControl.Text = bit0123_10
                    BtnControl.BackColor = Color.Orange
                Case Else
                    BtnControl.Text = bit0123_00
                    BtnControl.BackColor = Color.White
            End Select
        ElseIf (BtnControl Is BtnBit4) Then
            If (bit = 0) Then
                BtnControl.Text = bit4_OFF
                BtnControl.BackColor = Color.White
            Else
                BtnControl.Text = bit4_ON
                BtnControl.BackColor = Color.Pink
            End If
        ElseIf (BtnControl Is BtnBit5) Then
            If (bit = 0) Then
                BtnControl.Text = bit5_OFF
                BtnControl.BackColor = Color.White
            Else
                BtnControl.Text = bit5_ON
                BtnControl.BackColor = Color.Pink
            End If
        End If
    End Sub

    Private Sub BtnBit0123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBit01.Click, BtnBit23.Click
        Dim selectControl As System.Windows.Forms.Button
        selectControl = TryCast(sender, System.Windows.Forms.Button)
        ' Cycles 00 to 01, 01 to 10, and 10 back to 00. Any unrecognized text is treated as 00.
        Select Case selectControl.Text
            Case bit0123_01
                UpdateBtnDisplay(selectControl, 2)
            Case bit0123_10
                UpdateBtnDisplay(selectControl, 0)
            Case Else
                UpdateBtnDisplay(selectControl, 1)
        End Select
    End Sub

    Private Sub BtnBit4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBit4.Click
        ' Flips the toggle by reading its current caption. BtnBit5_Click works the same way.
        If (BtnBit4.Text = bit4_OFF) Then
            UpdateBtnDisplay(BtnBit4, 1)
        Else
            UpdateBtnDisplay(BtnBit4, 0)
        End If
    End Sub

    Private Sub BtnBit5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBit5.Click
        If (BtnBit5.Text = bit5_OFF) Then
            UpdateBtnDisplay(BtnBit5, 1)
        Else
            UpdateBtnDisplay(BtnBit5, 0)
        End If
    End Sub

    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click

        ' Starts from zero, so only bits 0-5 are set from the buttons, and any higher bits of the
        ' stored value come back as 0. For example, 01/10/ON/OFF gives 1 + 8 + 16 = 25.
        Dim PrmValue As UInt32 = 0
        Select Case BtnBit01.Text
            Case bit0123_01
                PrmValue += (1)
            Case bit0123_10
                PrmValue += (2)
        End Select
        Select Case BtnBit23.Text
            Case bit0123_01
                PrmValue += (4)
            Case bit0123_10
                PrmValue += (8)
        End Select
        If (BtnBit4.Text = bit4_ON) Then PrmValue += 16
        If (BtnBit5.Text = bit5_ON) Then PrmValue += 32

        grob_status.ViewPrmUser(2, 14) = PrmValue
        ' Hex renders the value without a prefix, so 25 appears as "19".
        PrmInit.TxtBoxPrm(2, 14).Text = Hex(PrmValue)
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Closes without writing, so the stored parameter keeps its previous value.
        Me.Close()
    End Sub

End Class
