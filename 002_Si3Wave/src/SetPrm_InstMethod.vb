''' <summary>
''' A dialog that shows and edits seven two-bit fields packed into the parameter word at
''' grob_status.ViewPrmUser(0, 6). On load it fills captions from grob_str at the current language
''' offset, then decodes the stored word into one button per field. Each button toggles between the
''' captions held in cptPIN and cptSIN, and the button's own caption is the only record of its
''' state. OK rebuilds the word from those captions, writes it back to ViewPrmUser and to the
''' matching text box on PrmInit in hex, then closes; Cancel closes without writing anything.
''' </summary>
Public Class SetPrm_InstMethod

    Private Sub InstMethodSel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captions must be loaded first, because decoding copies cptPIN and cptSIN into the button
        ' texts, and later clicks and OK compare against those same strings.
        Call InitStr_InstMethod()

        Call InitPrmDisp()

    End Sub

    Private Sub InitStr_InstMethod()
        Me.Text = grob_str.GetStr("InstMethod", 0 + grob_str.Lang_Offset)
        Me.cmdOk.Text = grob_str.GetStr("BtnOK", 0 + grob_str.Lang_Offset)
        Me.cmdCancel.Text = grob_str.GetStr("BtnCancel", 0 + grob_str.Lang_Offset)
        Me.LblInstName_SVON.Text = grob_str.GetStr("InstMethod", 1 + grob_str.Lang_Offset)
        Me.LblInstName_JOG.Text = grob_str.GetStr("InstMethod", 2 + grob_str.Lang_Offset)
        Me.LblInstName_STR.Text = grob_str.GetStr("InstMethod", 3 + grob_str.Lang_Offset)
        Me.LblInstName_ZSTR.Text = grob_str.GetStr("InstMethod", 4 + grob_str.Lang_Offset)
        Me.LblInstName_POINT.Text = grob_str.GetStr("InstMethod", 5 + grob_str.Lang_Offset)
        Me.LBLInstName_RSEL.Text = grob_str.GetStr("InstMethod", 6 + grob_str.Lang_Offset)
        Me.LblInstName_TSEL.Text = grob_str.GetStr("InstMethod", 7 + grob_str.Lang_Offset)
        ' These two strings also serve as the state markers that the click handler and OK compare
        ' button captions against.
        cptPIN = grob_str.GetStr("InstMethod", 8 + grob_str.Lang_Offset)
        cptSIN = grob_str.GetStr("InstMethod", 9 + grob_str.Lang_Offset)
    End Sub

    Private Sub InitPrmDisp()
        Dim InstMethodSel_1Byte As UInteger

        Try
            ' The stored value is passed through MaxMinDec along with entry 6 of "PrmMinMaxN". Any
            ' exception falls back to 0, which shows every field as PIN.
            InstMethodSel_1Byte = grob_status.MaxMinDec( _
                                  CStr(grob_status.ViewPrmUser(0, 6)), _
                                  grob_str.GetStr("PrmMinMaxN", 6) _
                                                        )
        Catch exp As Exception
            InstMethodSel_1Byte = 0
        End Try

        ' Each field is masked, then divided by its lowest bit to shift it down to 0–3. For
        ' example, 0x1234 gives SVON 0 (PIN), JOG 0x4/4 = 1 (SIN) and STR 0x30/0x10 = 3, which is
        ' shown as "-".
        Call UpdateBtnInstMethod(Me.BtnInstMethod_SVON, CType((InstMethodSel_1Byte And &H3UI), CmdSel))
        Call UpdateBtnInstMethod(Me.BtnInstMethod_JOG, CType((InstMethodSel_1Byte And &HCUI) / &H4UI, CmdSel))
        Call UpdateBtnInstMethod(Me.BtnInstMethod_STR, CType((InstMethodSel_1Byte And &H30UI) / &H10UI, CmdSel))
        Call UpdateBtnInstMethod(Me.BtnInstMethod_ZSTR, CType((InstMethodSel_1Byte And &HC0UI) / &H40UI, CmdSel))
        Call UpdateBtnInstMethod(Me.BtnInstMethod_POINT, CType((InstMethodSel_1Byte And &H300UI) / &H100UI, CmdSel))
        Call UpdateBtnInstMethod(Me.BtnInstMethod_RSEL, CType((InstMethodSel_1Byte And &HC00UI) / &H400UI, CmdSel))
        Call UpdateBtnInstMethod(Me.BtnInstMethod_TSEL, CType((InstMethodSel_1Byte And &H3000UI) / &H1000UI, CmdSel))

    End Sub

    ''' <summary>
    ''' Members 0 to 3 match the four values a two-bit field can hold, but only 0 and 1 have
    ''' captions of their own.
    ''' </summary>
    Private Enum CmdSel As Integer
        PIN
        SIN
        Invalid_2
        Invalid_3
    End Enum
    Dim cptPIN As String
    Dim cptSIN As String
    ''' <summary>
    ''' This caption is shown for field values 2 and 3.
    ''' </summary>
    Dim cptInvalid As String = "-"

    Private Sub BtnInputLogic_Click( _
                               ByVal sender As System.Object, _
                               ByVal eventArgs As System.EventArgs _
                               ) Handles BtnInstMethod_TSEL.Click, _
                                         BtnInstMethod_RSEL.Click, _
                                         BtnInstMethod_POINT.Click, _
                                         BtnInstMethod_ZSTR.Click, _
                                         BtnInstMethod_STR.Click, _
                                         BtnInstMethod_JOG.Click, _
                                         BtnInstMethod_SVON.Click

        Dim TargetButton As Windows.Forms.Button

        TargetButton = TryCast(sender, Windows.Forms.Button)

        ' The button's state is read from its caption. PIN turns into SIN, while SIN or "-" turns
        ' into PIN, so an invalid field is cleared on its first click. A caption that matches none
        ' of these is left as it is.
        Select Case TargetButton.Text
            Case cptPIN
                Call UpdateBtnInstMethod(TargetButton, CmdSel.SIN)
            Case cptSIN, _
                  cptInvalid
                Call UpdateBtnInstMethod(TargetButton, CmdSel.PIN)
        End Select
    End Sub

    Private Sub UpdateBtnInstMethod( _
                                ByRef BtnControl As Windows.Forms.Button, _
                                ByVal selValue As CmdSel _
                                    )
        ' Pink marks SIN so it stands out. PIN and the invalid state both show white.
        Select Case selValue
            Case CmdSel.PIN
                BtnControl.Text = cptPIN
                BtnControl.BackColor = System.Drawing.Color.White
            Case CmdSel.SIN
                BtnControl.Text = cptSIN
                BtnControl.BackColor = System.Drawing.Color.Pink
            Case Else
                BtnControl.Text = cptInvalid
                BtnControl.BackColor = System.Drawing.Color.White
        End Select
    End Sub

#Region " Close処理 "
    Private Sub BtnCancel_Click( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs _
                    ) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub BtnOK_Click( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs _
                    ) Handles cmdOk.Click

        ' Only the low bit of each field is ever set, so a field shown as "-" is saved as 0. For
        ' example, SIN on JOG and POINT gives 0x4 + 0x100 = 0x104.
        Dim InstMethodSel_1Byte As UInteger = 0

        If BtnInstMethod_SVON.Text = cptSIN Then
            InstMethodSel_1Byte = InstMethodSel_1Byte + &H1UI
        End If

        If BtnInstMethod_JOG.Text = cptSIN Then
            InstMethodSel_1Byte = InstMethodSel_1Byte + &H4UI
        End If

        If BtnInstMethod_STR.Text = cptSIN Then
            InstMethodSel_1Byte = InstMethodSel_1Byte + &H10UI
        End If

        If BtnInstMethod_ZSTR.Text = cptSIN Then
            InstMethodSel_1Byte = InstMethodSel_1Byte + &H40UI
        End If

        If BtnInstMethod_POINT.Text = cptSIN Then
            InstMethodSel_1Byte = InstMethodSel_1Byte + &H100UI
        End If

        If BtnInstMethod_RSEL.Text = cptSIN Then
            InstMethodSel_1Byte = InstMethodSel_1Byte + &H400UI
        End If

        If BtnInstMethod_TSEL.Text = cptSIN Then
            InstMethodSel_1Byte = InstMethodSel_1Byte + &H1000UI
        End If

        ' ユーザーアクセス可能なパラメータ（GUI表示形式）の格納用メモリに書き込む。
        grob_status.ViewPrmUser(0, 6) = InstMethodSel_1Byte
        ' Hex writes the value in uppercase with no prefix, so 0x104 appears as "104".
        PrmInit.TxtBoxPrm(0, 6).Text = Hex(InstMethodSel_1Byte)

        Me.Close()

    End Sub
#End Region

End Class
