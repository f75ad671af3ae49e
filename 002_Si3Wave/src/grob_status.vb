' Keeps shared device state and the register map of a set of data categories (start and end
' addresses, register counts, parameter counts), with lookup functions keyed by the DATA_*
' numbers. The three Get functions are parallel Select Case tables over the same category numbers
' and return 0 for a category they do not list. GetAddFromPrmN turns a four-digit decimal
' parameter number into a hex address string, and GetDataNameAdd turns a hex address back into a
' display name through GetStrID keyed by LANG_SEL. MaxMinDec clamps a decimal string to a
' "min/max" range text, and Roundup does ceiling division. All fields are module-level, so any
' code in the project shares and can change them.
Imports System.Math

Module grob_status
    Friend Servo_Status As UInt32
    Friend StatusBit1 As UInt32
    Friend TimeReply As Integer

    'ユーザーパラメータ構造体インデックス
    Friend Const INDEX_PRM_KIHON As Short = 0 '
    Friend Const INDEX_PRM_SERVO As Short = 1 '
    Friend Const INDEX_PRM_TRQ As Short = 2 '
    Friend Const INDEX_PRM_DECJOG As Short = 3 '
    Friend Const INDEX_PRM_OTHER As Short = 4 '

    'アドレス 開始アドレス＆終了アドレス&0xFFFC
    Friend Const STARTADD_MONSIN As UInt32 = &H0 '
    Friend Const STARTADD_MON As UInt32 = &H2000 '
    Friend Const STARTADD_HAKEI As UInt32 = &H2400 '
    Friend Const STARTADD_SIREIDEVICE As UInt32 = &H3000 '
    Friend Const STARTADD_KIHON As UInt32 = &H4000 '
    Friend Const STARTADD_SERVO As UInt32 = &H4040 '
    Friend Const STARTADD_TRQ As UInt32 = &H4100 '
    Friend Const STARTADD_DECJOG As UInt32 = &H4140 '
    Friend Const STARTADD_OTHER As UInt32 = &H4800 '
    Friend Const STARTADD_LINKUNIT As UInt32 = &H41C0 '
    Friend Const STARTADD_HOSEI As UInt32 = &H4200 '
    Friend Const STARTADD_HOSEITBL As UInt32 = &H4300 '
    Friend Const STARTADD_POINTTBL As UInt32 = &H5000 '//変更前(ver<1.1)
    Friend Const STARTADD_MOTORPRM As UInt32 = &H7000 '
    Friend Const STARTADD_SYSTEM As UInt32 = &H7A00 '

    'アドレス 開始アドレス＆終了アドレス
    Public Const ENDADD_MONSIN As Integer = &H1FFF '//              
    Public Const ENDADD_MON As Integer = &H203D '//LED表示完成前   
    Public Const ENDADD_HAKEI As Integer = &H2BFF '
    Public Const ENDADD_SIREIDEVICE As Integer = &H3025
    Public Const ENDADD_KIHON As Integer = &H4029 '
    Public Const ENDADD_SERVO As Integer = &H4077 '
    Public Const ENDADD_TRQ As Integer = &H412B '
    Public Const ENDADD_DECJOG As Integer = &H415F '
    Public Const ENDADD_OTHER As Integer = &H484F '
    Public Const ENDADD_LINKUNIT As Integer = &H41E7 '
    Public Const ENDADD_HOSEI As Integer = &H420D '
    Public Const ENDADD_HOSEITBL As Integer = &H43FF '
    Public Const ENDADD_POINTTBL As Integer = &H5FFF '
    Public Const ENDADD_MOTORPRM As Integer = &H79FF '
    Public Const ENDADD_SYSTEM As Integer = &H7ADF '//新規追加　LED-Readbackの定義に使用するSYSTEM範囲の終了アドレス

    'データカテゴリ
    Friend Const DATA_NOTHING As Short = -1 '
    Friend Const DATA_MONSIN As Short = 0 '
    Friend Const DATA_MON As Short = 1 '
    Friend Const DATA_HAKEI As Short = 2 '
    Friend Const DATA_SIREIDEVICE As Short = 3 '
    Friend Const DATA_KIHON As Short = 4 '
    Friend Const DATA_SERVO As Short = 5 '
    Friend Const DATA_TRQ As Short = 6 '
    Friend Const DATA_DECJOG As Short = 7 '
    Friend Const DATA_OTHER As Short = 8 '
    Friend Const DATA_LINKUNIT As Short = 9 '
    Friend Const DATA_HOSEI As Short = 10 '
    Friend Const DATA_HOSEITBL As Short = 11 '
    Friend Const DATA_POINTTBL As Short = 12
    Friend Const DATA_MOTORPRM As Short = 13 '
    Friend Const DATA_SYSTEM As Short = 14 '

    ''' <summary>
    ''' For KIHON, SERVO, TRQ, DECJOG and OTHER, GetCountReg doubles these counts to get register
    ''' counts, e.g. SERVO 28 parameters gives 56 registers.
    ''' </summary>
    Friend Const SIZE_PRM_MONSIN As UShort = 208
    Friend Const SIZE_PRM_MON As UShort = 59
    Friend Const SIZE_PRM_HAKEI As UShort = 7
    Friend Const SIZE_PRM_SIREIDEVICE As UShort = 23
    Friend Const SIZE_PRM_KIHON As UShort = 21 'バージョン1.5.0 43->21
    Friend Const SIZE_PRM_SERVO As UShort = 28 'バージョン1.5.0 29->28
    Friend Const SIZE_PRM_TRQ As UShort = 22 '
    Friend Const SIZE_PRM_DECJOG As UShort = 16 '
    Friend Const SIZE_PRM_OTHER As UShort = 40 '

    Friend Const SIZE_PRM_LINKUNIT As UShort = 40
    Friend Const SIZE_PRM_HOSEITBL As UShort = 266
    Friend Const SIZE_PRM_POINTTBL As UShort = 14 'バージョン1.2.p16 
    Friend Const SIZE_PRM_MTBL As UShort = 128 '//V1.5 ADD
    Friend Const SIZE_PRM_SYSTEM As UShort = 224 '

    ''' <summary>
    ''' 20 tables of SIZE_PRM_MTBL 128 give 2560 = &amp;HA00, the MOTORPRM register count in
    ''' GetCountReg, and &amp;H7000 + &amp;HA00 lands exactly on STARTADD_SYSTEM.
    ''' </summary>
    Friend Const NUM_MTBLS As UShort = 20

    ''' <summary>
    ''' VB upper bounds are inclusive, so this holds 5 × 101 entries.
    ''' </summary>
    Friend ViewPrmUser(4, 100) As UInt32 'ユーザーパラメータ構造体

    Friend ViewPrmSys(256) As UInt16 'システムパラメータ
    Friend ViewLinkUnit(100) As UInt16
    Friend ViewHoseiTbl(512) As UInt16

    ''' <summary>
    ''' Inclusive bounds give 21 × 129 entries, enough for indices up to NUM_MTBLS and
    ''' SIZE_PRM_MTBL.
    ''' </summary>
    Friend ViewMotorPrm(20, 128) As UInt16 '//V1.5 ADD

    Friend ErrBit As Byte

    Friend Const ERR_0 As Byte = 0
    Friend Const ERR_1 As Byte = 1
    Friend Const ERR_2 As Byte = 2
    Friend Const ERR_3 As Byte = 3
    Friend Const ERR_4 As Byte = 4
    Friend Const ERR_5 As Byte = 5
    Friend Const ERR_6 As Byte = 6
    Friend Const ERR_7 As Byte = 7
    Friend Const ERR_8 As Byte = 8
    Friend Const ERR_9 As Byte = 9
    Friend Const ERR_A As Byte = 10
    Friend Const ERR_B As Byte = 11
    Friend Const ERR_C As Byte = 12

    Friend ProgClose_timer As Integer

    ''' <summary>
    ''' These flags start False and, being module-level, are shared by every caller in the project.
    ''' </summary>
    Friend PrmUserSys_Read_Already As Boolean = False
    Friend PrmMotor_Read_Already As Boolean = False
    Friend PrmHosei_Read_Already As Boolean = False
    Friend TblWritAll_Read_Already As Boolean = False

    'Get　reg数
    Friend Function GetCountReg(ByVal DataCategory As Integer) As UShort
        Dim rt As UShort = 0
        Select Case DataCategory
            Case DATA_MONSIN
                rt = &H2000
            Case DATA_MON
                rt = 62
            Case DATA_HAKEI
                rt = &H800
            Case DATA_SIREIDEVICE
                rt = 38
            Case DATA_KIHON
                rt = SIZE_PRM_KIHON * 2
            Case DATA_SERVO
                rt = SIZE_PRM_SERVO * 2
            Case DATA_TRQ
                rt = SIZE_PRM_TRQ * 2
            Case DATA_DECJOG
                rt = SIZE_PRM_DECJOG * 2 'バージョン1.5.0 
            Case DATA_OTHER
                rt = SIZE_PRM_OTHER * 2
            Case DATA_LINKUNIT
                ' Unlike the other parameter blocks, LINKUNIT is not doubled: 40 parameters give
                ' 40 registers.
                rt = SIZE_PRM_LINKUNIT
            Case DATA_HOSEI
                rt = &HE
            Case DATA_HOSEITBL
                rt = &H100 '=256
            Case DATA_POINTTBL
                rt = &H1000 '=4096
            Case DATA_MOTORPRM
                rt = &HA00
            Case DATA_SYSTEM
                rt = &HE0
        End Select
        Return rt
    End Function

    'Get　param数
    Friend Function GetCountPrm(ByVal DataCategory As Integer) As UShort
        Dim rt As UShort = 0
        Select Case DataCategory
            Case DATA_MONSIN
                rt = SIZE_PRM_MONSIN
            Case DATA_MON
                rt = SIZE_PRM_MON
            Case DATA_HAKEI
                rt = SIZE_PRM_HAKEI
            Case DATA_SIREIDEVICE
                rt = SIZE_PRM_SIREIDEVICE
            Case DATA_KIHON
                rt = SIZE_PRM_KIHON
            Case DATA_SERVO
                rt = SIZE_PRM_SERVO
            Case DATA_TRQ
                rt = SIZE_PRM_TRQ
            Case DATA_DECJOG
                rt = SIZE_PRM_DECJOG
            Case DATA_OTHER
                rt = SIZE_PRM_OTHER
            Case DATA_LINKUNIT
                rt = SIZE_PRM_LINKUNIT
            Case DATA_HOSEITBL
                rt = SIZE_PRM_HOSEITBL
            Case DATA_POINTTBL
                rt = SIZE_PRM_POINTTBL
            Case DATA_MOTORPRM
                rt = SIZE_PRM_MTBL
            Case DATA_SYSTEM
                rt = SIZE_PRM_SYSTEM
        End Select
        Return rt
    End Function

    'Get　開始address
    Friend Function GetStartReg(ByVal DataCategory As Integer) As UShort
        Dim rt As UShort = 0
        Select Case DataCategory
            Case DATA_MONSIN
                rt = STARTADD_MONSIN
            Case DATA_MON
                rt = STARTADD_MON
            Case DATA_HAKEI
                rt = STARTADD_HAKEI
            Case DATA_SIREIDEVICE
                rt = STARTADD_SIREIDEVICE
            Case DATA_KIHON
                rt = STARTADD_KIHON
            Case DATA_SERVO
                rt = STARTADD_SERVO
            Case DATA_TRQ
                rt = STARTADD_TRQ
            Case DATA_DECJOG
                rt = STARTADD_DECJOG
            Case DATA_OTHER
                rt = STARTADD_OTHER
            Case DATA_LINKUNIT
                rt = STARTADD_LINKUNIT
            Case DATA_HOSEI
                rt = STARTADD_HOSEI
            Case DATA_HOSEITBL
                rt = STARTADD_HOSEITBL
            Case DATA_POINTTBL
                rt = STARTADD_POINTTBL
            Case DATA_MOTORPRM
                rt = STARTADD_MOTORPRM
            Case DATA_SYSTEM
                rt = STARTADD_SYSTEM
        End Select
        Return rt
    End Function

    'パラメータNo.（10進数4桁）→アドレスHEX変換関数
    Friend Function GetAddFromPrmN(ByVal NumPrmDec As Integer) As String

        Dim num_i16, subnum_i16 As UShort
        Dim rtstr As String

        ' ToString("D4") zero-pads, so 105 becomes "0105": group 1 from the left pair and
        ' sub-number 5 from the right pair.
        num_i16 = CUShort(Left(NumPrmDec.ToString("D4"), 2)) '0～99
        subnum_i16 = CUShort(Microsoft.VisualBasic.Right(NumPrmDec.ToString("D4"), 2))

        Select Case num_i16
            Case 0 'ユーザーパラメータ0～99
                ' Group 0 adds no start constant. Sub-number 7 passes 7 × 2 = 14 (&HE) to
                ' FormatHex.
                rtstr = "4" + FormatHex(subnum_i16 * 2, 3)
            Case 1 'ユーザーパラメータ100～199
                rtstr = "4" + FormatHex(STARTADD_SERVO + subnum_i16 * 2, 3)
            Case 2 'ユーザーパラメータ200～205
                rtstr = "4" + FormatHex(STARTADD_TRQ + subnum_i16 * 2, 3)
            Case 3 'ユーザーパラメータ300～304
                rtstr = "4" + FormatHex(STARTADD_DECJOG + subnum_i16 * 2, 3)
            Case 4 'ユーザーパラメータ400～439
                rtstr = "4" + FormatHex(STARTADD_OTHER + subnum_i16 * 2, 3)
            Case 5 'リンクユニットパラメータ500～539
                ' Groups 5 and 10 add the sub-number undoubled, e.g. 503 passes &H41C0 + 3 =
                ' &H41C3.
                rtstr = "4" + FormatHex(STARTADD_LINKUNIT + subnum_i16, 3)
            Case 6 'ホセイテーブル0～99
                rtstr = "4" + FormatHex(STARTADD_HOSEI + subnum_i16 * 2, 3)
            Case 10
                rtstr = "4" + FormatHex(STARTADD_HOSEITBL + subnum_i16, 3)
            Case Else
                ' Groups 7–9 and 11 and above fall here and return the fixed text "0000".
                rtstr = "0000" '//該当なし
        End Select

        Return rtstr
    End Function

    'アドレス→データ名
    Friend Function GetDataNameAdd(ByVal AddressHEX As String) As String

        Dim num_ui32 As UInteger
        Dim rtstr As String
        ' A string that is not valid hex makes CUInt throw, and nothing here catches it.
        num_ui32 = CUInt("&H" + AddressHEX)

        ' The first matching range wins. Addresses outside the listed blocks, including the MON
        ' block from &H2000, fall through to the final Else.
        If num_ui32 <= ENDADD_MONSIN Then        'MONSIN～MON
            rtstr = GetStrID("NameData" + LANG_SEL.ToString + "00" + HexToFormatHex(AddressHEX, 2))
        ElseIf STARTADD_HAKEI <= num_ui32 And num_ui32 <= ENDADD_HAKEI Then        '軸構成情報(0x2,xxxx)
            Dim AxisNo As UInteger
            ' Names repeat every 8 registers: &H2409 gives offset 9, then 9 Mod 8 = 1, so the key
            ' ends in "240" plus FormatHex(1, 1).
            AxisNo = num_ui32 - STARTADD_HAKEI
            AxisNo = AxisNo Mod 8
            rtstr = GetStrID("NameData" + LANG_SEL.ToString + "240" + FormatHex(AxisNo, 1))
        ElseIf STARTADD_HOSEITBL <= num_ui32 And num_ui32 <= ENDADD_HOSEITBL Then        '倍率補正テーブル
            ' The shared table name has the decimal offset appended, e.g. &H4305 gives that name
            ' followed by "5".
            rtstr = GetStrID("NameData" + LANG_SEL.ToString + "4300") & (num_ui32 - STARTADD_HOSEITBL).ToString
        ElseIf STARTADD_POINTTBL <= num_ui32 And num_ui32 <= ENDADD_POINTTBL Then  'ポイントテーブル 回転 PT00000 ～
            Dim PT_No As String
            ' This takes characters 2–3 of the text, so it relies on a four-character address:
            ' "5A13" gives "A1", shown as POINT161.
            PT_No = Mid(AddressHEX, 2, 2) '00~ff
            If GetStrID("NameData" + LANG_SEL.ToString + "500" + HexToFormatHex(AddressHEX, 1)) <> "" Then
                rtstr = (GetStrID("NameData" + LANG_SEL.ToString + "500" + HexToFormatHex(AddressHEX, 1)) + " (POINT" & CInt("&H" + PT_No) & ")")
            Else
                rtstr = ""
            End If
        ElseIf STARTADD_MOTORPRM <= num_ui32 And num_ui32 <= ENDADD_MOTORPRM Then  'モーター情報テーブル //V1.5 ADD
            Dim MotNo As UInteger
            ' Each 128-register motor block shares names: &H7085 gives offset 133, then 133 Mod
            ' 128 = 5, so the key ends in "70" plus FormatHex(5, 2).
            MotNo = num_ui32 - STARTADD_MOTORPRM
            MotNo = MotNo Mod 128            ' //V1.5 ADD
            If Not GetStrID("NameData" + LANG_SEL.ToString + "70" + FormatHex(MotNo, 2)) = "" Then
                rtstr = GetStrID("NameData" + LANG_SEL.ToString + "70" + FormatHex(MotNo, 2))
            Else
                rtstr = ""
            End If
        Else
            ' The whole address, reformatted by HexToFormatHex to four digits, becomes the key
            ' suffix.
            rtstr = GetStrID("NameData" + LANG_SEL.ToString + HexToFormatHex(AddressHEX, 4))
        End If


        Return rtstr

    End Function

    'Dimだと文字列に数値が入る、VB6ではできた、エラートラップ必要（VB.NET）
    '上下限値カット機能
    Friend Function MaxMinDec(ByRef SrcDec As String, ByRef mm As String) As Long

        Dim retDec As Long
        Dim RangeMax As Long
        Dim RangeMin As Long

        Try
            ' The Hex result is discarded; the call only tests whether CLng accepts SrcDec, and
            ' any exception routes to the reset.
            Hex(CLng(SrcDec))
        Catch ex As Exception
            SrcDec = "0"
        End Try

        ' With "0/0" both bounds are 0, so every input clamps to 0.
        If mm = "" Then
            mm = "0/0"
        End If

        ' Text before the slash is the minimum and text after it the maximum; Val reads leading
        ' digits. "-10/100" gives -10 and 100, so "250" returns 100.
        RangeMin = CLng(Val(Left(mm, InStr(mm, "/") - 1)))
        RangeMax = CLng(Val(Right(mm, Len(mm) - InStr(mm, "/"))))

        retDec = CLng(SrcDec)

        MaxMinDec = retDec

        ' Both tests compare the unclamped value, so when the minimum exceeds the maximum the
        ' minimum wins: "5/3" with 4 sets 3, then returns 5.
        If retDec > RangeMax Then
            MaxMinDec = RangeMax
        End If
        If retDec < RangeMin Then
            MaxMinDec = RangeMin
        End If

    End Function

    ''' <summary>
    ''' Ceiling division for positive inputs: 10 and 4 give 10 \ 4 = 2, a remainder of 2, and a
    ''' result of 3. A b of 0 raises DivideByZeroException.
    ''' </summary>
    Friend Function Roundup(ByVal a As Integer, ByVal b As Integer) As Integer

        Roundup = a \ b
        If a Mod b <> 0 Then Roundup += 1        '//割り切れない時は+1すべき

    End Function

End Module
