' Edits a 256-point table on a 32-row grid that shows one page of 32 points, and moves the table
' between the grid, the servo link and files. ViewPoint, with 16 Integer fields per point, is the
' store every path shares: UpdateViewPoint copies the shown page from the grid into it, and
' UpdateGridPoint copies it back. Servo reads and writes run as request/reply chains. A button
' sets CommPoint and FlgCommAll, sends the first request and opens a modal status window, and each
' reply handler advances CommPoint by two points until the page or table is done. Reads collect in
' BufPoint and reach ViewPoint only at the end.
Imports System
Imports System.Drawing.Color
Imports System.IO
Imports System.Windows.Forms
Public Class Tbl_Writ

    Public Const DEFAULT_HEIGHT = 450
    Public Const DEFAULT_WIDTH = 675

    ''' <summary>
    ''' Number of points sent in one write request. WriteServoMain packs this many points of 16
    ''' registers each, which gives the 32 registers it announces.
    ''' </summary>
    Private Const SIZEPOINTS = 2
    ''' <summary>
    ''' Total points in the table: eight pages of 32. The full read and write chains stop when
    ''' CommPoint reaches this value.
    ''' </summary>
    Private Const SIZE_POINTS = 256
    ''' <summary>
    ''' These two constants serve only as indexes here. SIZE_MEMB_SI2 is field 12 of ViewPoint and
    ''' BufPoint and the argument to GetStartReg, and SIZE_MEMB picks PntMinMax entry 15 for the
    ''' Renzoku toggle.
    ''' </summary>
    Private Const SIZE_MEMB = 15
    Private Const SIZE_MEMB_SI2 = 12

    ''' <summary>
    ''' Page shown on the grid, 0 to 7. Grid row n shows table point ViewSector * 32 + n.
    ''' </summary>
    Friend ViewSector As UShort
    Friend FlgCommAll As Boolean '処理が256点に対してならON
    ''' <summary>
    ''' Table index of the next point to request or parse. The request builders and reply handlers
    ''' both read and advance it, so it must be set before the first request of a chain.
    ''' </summary>
    Friend CommPoint As UShort  '通信中ポイント
    ''' <summary>
    ''' Set once the grid has its 32 rows. UpdateGridPoint, UpdateViewPoint and RW_recv_TblWrit do
    ''' nothing until then.
    ''' </summary>
    Private FlgInit As Boolean

    ''' <summary>
    ''' One flag per page, set when that page came from a finished read or a file load, and cleared
    ''' by ResetTblWrit. Entries 0 to 7 are used.
    ''' </summary>
    Friend SuccessReadFlg(8) As Boolean
    ''' <summary>
    ''' Staging area for a read in progress. Replies are parsed into it point by point, and Endcomm
    ''' copies the read range into ViewPoint only after the last reply. Bounds 256 and 15 give 257
    ''' rows of 16 fields.
    ''' </summary>
    Private BufPoint(256, 15) As Integer '読み込み処理中
    ''' <summary>
    ''' Field layout per point: 0 is the 32-bit move amount, 1 to 4 are plain values, and 5 is a bit
    ''' field of flags and selectors. Fields 6 to 8, 10 and 12 are signed 16-bit values where -1
    ''' shows as "--", and 9, 11 and 13 are plain values.
    ''' </summary>
    Private ViewPoint(256, 15) As Integer '表示用

    ''' <summary>
    ''' Number of points the current chain covers. It sets the range of the progress bar.
    ''' </summary>
    Private RequestSizePt As UShort

    ''' <summary>
    ''' OLE colour values that ColorTranslator.FromOle turns into the ON and OFF background of the
    ''' toggle cells.
    ''' </summary>
    Private Const ONbcl = &HC0C0FF
    Private Const OFFbcl = &H80000005

    ''' <summary>
    ''' Display texts for the two-bit selector in bits 3-4 of field 5 (four entries) and the
    ''' three-bit selector in bits 8-10 (entries 0 to 7). The field value is the array index.
    ''' </summary>
    Friend StrCmbSense(3) As String
    Friend StrCmbMcode(8) As String

    ''' <summary>
    ''' Indexes into each StrBtn_ array: entry 0 is the OFF caption and entry 1 the ON caption.
    ''' </summary>
    Private Const INDEX_OFF = 0
    Private Const INDEX_ON = 1

    Friend StrBtn_abs(2) As String
    Friend StrBtn_Renzoku(2) As String
    Friend StrBtn_SLine(2) As String
    Friend StrBtn_LevelJump(2) As String
    Friend StrBtn_McodeInOut(2) As String

    ''' <summary>
    ''' Combo texts that mean no selection. When a cell holds one of them, UpdateViewPoint leaves
    ''' the matching bits at zero.
    ''' </summary>
    Friend StrCmb_SensInvalid As String
    Friend StrCmb_McodeInvalid As String

    Private Const FLT_LOAD = "PointTable File (*.ptc;*.tbl)|*.ptc;*.tbl"
    Friend FLT_SAVE As String
    Friend FLT_SAVE_SI2 As String
    Friend CSV_SAVE As String

    Friend StrReadServo As String
    Friend StrWriteServo As String

    Private Sub Tbl_Writ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LoadSetting_TblWrit()

        ' InitGridViewPoints also resets the whole table, so page 0 shows with default values once
        ' the form has loaded.
        InitGridViewPoints()

        InitFileDlog(Me.OpenFileDialog1, Me.SaveFileDialog1)

    End Sub

    ''' <summary>
    ''' Creates 32 grid rows, one per point of a page, gives each cell a localized tooltip, and then
    ''' resets the table.
    ''' </summary>
    Private Sub InitGridViewPoints()

        With Me.GridViewPoints

            .Rows.Clear()
            For i As Int32 = 0 To 31
                .Rows.Add()
                With .Rows(i)
                    ' Tooltip texts are "pntstr" entries 2001 to 2020, shifted by Lang_Offset to
                    ' pick the language.
                    .Cells(absInc.Index).ToolTipText = GetStr("pntstr", 2001 + Lang_Offset)
                    .Cells(Locate.Index).ToolTipText = GetStr("pntstr", 2002 + Lang_Offset)
                    .Cells(Spd.Index).ToolTipText = GetStr("pntstr", 2003 + Lang_Offset)
                    .Cells(KGJit.Index).ToolTipText = GetStr("pntstr", 2004 + Lang_Offset)
                    .Cells(Duel.Index).ToolTipText = GetStr("pntstr", 2005 + Lang_Offset)
                    .Cells(Renzoku.Index).ToolTipText = GetStr("pntstr", 2006 + Lang_Offset)
                    .Cells(Jump.Index).ToolTipText = GetStr("pntstr", 2007 + Lang_Offset)
                    .Cells(SLine.Index).ToolTipText = GetStr("pntstr", 2008 + Lang_Offset)
                    .Cells(JumpEx1.Index).ToolTipText = GetStr("pntstr", 2009 + Lang_Offset)
                    .Cells(JumpEx2.Index).ToolTipText = GetStr("pntstr", 2010 + Lang_Offset)
                    .Cells(JumpEx3.Index).ToolTipText = GetStr("pntstr", 2011 + Lang_Offset)
                    .Cells(setLoop.Index).ToolTipText = GetStr("pntstr", 2012 + Lang_Offset)
                    .Cells(JumpLoop.Index).ToolTipText = GetStr("pntstr", 2013 + Lang_Offset)
                    .Cells(Trq.Index).ToolTipText = GetStr("pntstr", 2014 + Lang_Offset)
                    .Cells(Sense.Index).ToolTipText = GetStr("pntstr", 2015 + Lang_Offset)
                    .Cells(McodeInOut.Index).ToolTipText = GetStr("pntstr", 2016 + Lang_Offset)
                    .Cells(Mcode.Index).ToolTipText = GetStr("pntstr", 2017 + Lang_Offset)
                    .Cells(LPCLR.Index).ToolTipText = GetStr("pntstr", 2018 + Lang_Offset)
                    .Cells(LevelJump.Index).ToolTipText = GetStr("pntstr", 2019 + Lang_Offset)
                    .Cells(Gjit.Index).ToolTipText = GetStr("pntstr", 2020 + Lang_Offset) ' 減速時定数
                End With
            Next i
        End With

        For i1 As Int32 = 0 To 7
            For i2 As Int32 = 0 To 14
                ViewPoint(i1, i2) = 0
            Next
        Next

        ' Must be set before ResetTblWrit, because PntClear redraws through UpdateGridPoint, which
        ' skips all work while FlgInit is False.
        FlgInit = True

        ResetTblWrit()

    End Sub

    ''' <summary>
    ''' Restores default values on all eight pages and marks every page as not read. Pages are
    ''' cleared from 7 down to 0 so that ViewSector ends at 0 and the last redraw shows page 0.
    ''' </summary>
    Friend Sub ResetTblWrit()
        For i1 As Int32 = 7 To 0 Step -1
            ViewSector = i1
            PntClear()
        Next
        For i3 As Int32 = 0 To 7
            SuccessReadFlg(i3) = False
        Next
    End Sub

    Private Sub TblWrit_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        ' Records this form in grob_tbl.CommForm each time the form is entered.
        grob_tbl.CommForm = ChildForm.FormTblWrit
    End Sub

    Private Sub Tbl_Writ_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Closing is always cancelled, so the form object survives and can be shown again; a close
        ' by the user only hides it.
        e.Cancel = True
        '最大化表示中しか表示されない。
        If (e.CloseReason <> CloseReason.MdiFormClosing) Then
            Me.Hide()
        End If
    End Sub

    Private Sub BtnFlash_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnFlash.Click
        grob_serial.Send_Cmd("FLASH")
    End Sub

    ''' <summary>
    ''' Writes default values into the 32 points of the current page only, then redraws the grid.
    ''' Fields 14 and 15 keep their values.
    ''' </summary>
    Private Sub PntClear()

        ' Defaults: the three via-point fields and field 12 start at -1 so they show "--", field 4
        ' starts at 256, and every other field starts at 0.
        For i2 As Int32 = ViewSector * 32 To (ViewSector * 32) + 31
            ViewPoint(i2, 0) = 0 '移動量
            ViewPoint(i2, 1) = 0 '速度
            ViewPoint(i2, 2) = 0 '加速度
            ViewPoint(i2, 3) = 0 '遅時間
            ViewPoint(i2, 4) = 256 '分岐
            ViewPoint(i2, 5) = 0 'フラグ
            ViewPoint(i2, 6) = -1 '経由地点1
            ViewPoint(i2, 7) = -1 '経由地点2
            ViewPoint(i2, 8) = -1 '経由地点3
            ViewPoint(i2, 9) = 0 'ループ回数
            ViewPoint(i2, 10) = 0 '分岐{10)
            ViewPoint(i2, 11) = 0 'トルク{11)
            ViewPoint(i2, SIZE_MEMB_SI2) = -1 'Ｌ・Ｃ・ＬＲ{12)
            ViewPoint(i2, 13) = 0 '減速時定数{SIZE_MEMB-1)
        Next
        UpdateGridPoint()

    End Sub

    ' 全クリアボタンそれぞれのボタンがクリックされたときの処理
    Private Sub BtnClearAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnClearAll.Click

        ' Clears only the page on screen, and only after the user confirms. Other pages and
        ' SuccessReadFlg are left untouched.
        If (grob_str.ShowDialog_ClearPntTbl() = DialogResult.OK) Then
            PntClear()
        End If


    End Sub

    ' 表示する番号　0～7　上部ラジオボタンそれぞれのボタンがクリックされたときの処理
    Private Sub PntSelButton_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PntSelButton_0.CheckedChanged, PntSelButton_1.CheckedChanged, PntSelButton_2.CheckedChanged, PntSelButton_3.CheckedChanged, PntSelButton_4.CheckedChanged, PntSelButton_5.CheckedChanged, PntSelButton_6.CheckedChanged, PntSelButton_7.CheckedChanged

        ' The event fires for the button being unchecked as well as for the one being checked. On
        ' the first call ViewSector still names the old page, so EndEdit commits a pending cell
        ' edit and UpdateViewPoint saves the grid into that page before ViewSector moves to the
        ' new button's Tag.
        GridViewPoints.EndEdit()
        UpdateViewPoint()

        Dim PntSelButton As Windows.Forms.RadioButton = TryCast(sender, Windows.Forms.RadioButton)
        ' Tag must hold a page number from 0 to 7. It is converted to UShort on assignment.
        ViewSector = PntSelButton.Tag

        UpdateGridPoint()

    End Sub
    '  ポイントテーブル画像更新
    Private Sub ViewWaitMonitor(ByVal OnOff As Boolean) '通信中のモニタ

        ' With True, FrmCommSts opens through ShowDialog, which blocks the caller until the window
        ' closes. Callers therefore send their first request before calling this. With False, only
        ' ProgClose_timer is set.
        Call NegativeBool(OnOff)
        If OnOff = True Then
            FrmCommSts.ShowDialog()
        Else
            ProgClose_timer = 2 '単純にクローズする
        End If
    End Sub

    ''' <summary>
    ''' Builds the read request for two points starting at CommPoint as "RR;address;count" with hex
    ''' fields. Each point takes 16 registers, so the address is GetStartReg(12) plus 16 *
    ''' CommPoint, and the count of 32 spans two points. Example: CommPoint 64 gives the start
    ''' register plus &amp;H400 and count "20".
    ''' </summary>
    Friend Function ReadServoMain() As String
        Const SizePoint = 32
        Dim StrAdrs As String = ""
        Dim StrNumPoint As String = ""

        StrAdrs = FormatHex(GetStartReg(SIZE_MEMB_SI2) + CUInt(16 * CommPoint), 4)
        StrNumPoint = Hex(SizePoint)

        Return "RR" & ";" & StrAdrs & ";" & StrNumPoint

    End Function
    Private Sub BtnReadServo_Now_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReadServo_Now.Click
        Const SizePoint = 32

        GridViewPoints.EndEdit()

        ' Reads the shown page, points ViewSector * 32 to ViewSector * 32 + 31, as 16 requests of
        ' two points. The progress bar runs from CommPoint to CommPoint + 32.
        CommPoint = ViewSector * 32 'ドロワーの中の1Stadion目
        FlgCommAll = False
        RequestSizePt = SizePoint


        InitProgress(FrmCommSts.ProgressBar1, CommPoint + RequestSizePt, CommPoint, 1)
        FrmCommSts.LblWaitStr.Text = StrReadServo

        ' RR_mk must come before ViewWaitMonitor(True), because the modal window blocks this
        ' handler until the chain ends.
        RR_mk(PurposeCmd.For_Pointtable)
        ViewWaitMonitor(True) 'モーダル

    End Sub
    Private Sub BtnReadServo_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReadServo_All.Click

        GridViewPoints.EndEdit()

        CommPoint = 0 'ドロワーの中の1Stadion目
        ' Reads all 256 points from point 0 in 128 requests of two points. RR_recv_TblWrit checks
        ' FlgCommAll to decide where to stop.
        FlgCommAll = True
        RequestSizePt = 256

        InitProgress(FrmCommSts.ProgressBar1, RequestSizePt, 0, 1)
        FrmCommSts.LblWaitStr.Text = StrReadServo
        RR_mk(PurposeCmd.For_Pointtable)
        ViewWaitMonitor(True)

    End Sub
    ''' <summary>
    ''' Joins two 16-bit register values, low word at Index and high word at Index + 1, into a
    ''' signed 32-bit value with the same bit pattern. Example: low &amp;HFFFB and high &amp;HFFFF
    ''' form &amp;HFFFFFFFB. Bit 31 is set, so the lower 31 bits (2147483643) are ORed with
    ''' &amp;H80000000, giving -5.
    ''' </summary>
    Friend Function MakeSign32(ByVal Tbl() As UInt32, ByVal Index As Int32) As Int32

        Dim ret As UInt32 = Tbl(Index) Or (Tbl(Index + 1) << 16)

        If ret And 2147483648 Then
            MakeSign32 = ret And &H7FFFFFFF
            MakeSign32 = MakeSign32 Or &H80000000
        Else
            MakeSign32 = ret
        End If

    End Function

    ''' <summary>
    ''' Reads the register at Index as a signed 16-bit value. Example: &amp;HFFFF has bit 15 set,
    ''' its lower bits give 32767, and ORing with &amp;H8000S gives -1, while &amp;H0005 stays 5.
    ''' The register value must fit in 16 bits, because the assignment to UInt16 is a checked
    ''' conversion.
    ''' </summary>
    Friend Function MakeSign16(ByVal Tbl() As UInt32, ByVal Index As Int32) As Int32

        Dim ret As UInt16 = Tbl(Index)
        Dim Sign16 As Int16

        If ret And 32768 Then
            Sign16 = ret And &H7FFF
            Sign16 = Sign16 Or &H8000S
        Else
            Sign16 = ret
        End If

        MakeSign16 = Sign16

    End Function
    ''' <summary>
    ''' Parses one read reply in RecvDt into BufPoint, then either asks for the next two points or
    ''' ends the chain. Each point is 16 consecutive registers, so idx Mod 16 picks the field. Slot
    ''' 0 together with slot 1 is the 32-bit move amount. Slots 7 to 9, 11 and 13 are read as
    ''' signed, so &amp;HFFFF becomes -1. Slot 15 is skipped. Every value is clamped by MaxMinDec to
    ''' its PntMinMax limits.
    ''' </summary>
    Friend Sub RR_recv_TblWrit()

        Dim TgtCH As Short = CShort("&H" & RcvDtSize)
        For idx As Int32 = 0 To RcvDtSize - 2
            Dim buf As Int32 = idx Mod 16

            Select Case buf
                Case 0
                    BufPoint(CommPoint, 0) = MaxMinDec(MakeSign32(RecvDt, idx), GetStr("PntMinMax", 0)) '移動量
                Case 2
                    BufPoint(CommPoint, 1) = MaxMinDec(CStr(RecvDt(idx)), GetStr("PntMinMax", 1)) '速度
                Case 3
                    BufPoint(CommPoint, 2) = MaxMinDec(CStr(RecvDt(idx)), GetStr("PntMinMax", 2)) '加速度
                Case 4
                    BufPoint(CommPoint, 3) = MaxMinDec(CStr(RecvDt(idx)), GetStr("PntMinMax", 3)) '遅時間
                Case 5
                    BufPoint(CommPoint, 4) = MaxMinDec(CStr(RecvDt(idx)), GetStr("PntMinMax", 4)) '分岐
                Case 6
                    BufPoint(CommPoint, 5) = MaxMinDec(CStr(RecvDt(idx)), GetStr("PntMinMax", 5)) 'フラグ

                Case 7
                    BufPoint(CommPoint, 6) = MaxMinDec(MakeSign16(RecvDt, idx), GetStr("PntMinMax", 6))
                Case 8
                    BufPoint(CommPoint, 7) = MaxMinDec(MakeSign16(RecvDt, idx), GetStr("PntMinMax", 7))
                Case 9
                    BufPoint(CommPoint, 8) = MaxMinDec(MakeSign16(RecvDt, idx), GetStr("PntMinMax", 8))

                Case 10
                    BufPoint(CommPoint, 9) = MaxMinDec(CStr(RecvDt(idx)), GetStr("PntMinMax", 9)) 'ループ回数
                Case 11
                    BufPoint(CommPoint, 10) = MaxMinDec(MakeSign16(RecvDt, idx), GetStr("PntMinMax", 10))
                Case 12
                    BufPoint(CommPoint, 11) = MaxMinDec(CStr(RecvDt(idx)), GetStr("PntMinMax", 11)) 'トルク設定

                Case 13
                    BufPoint(CommPoint, SIZE_MEMB_SI2) = MaxMinDec(MakeSign16(RecvDt, idx), GetStr("PntMinMax", SIZE_MEMB_SI2)) ' Ｌ・Ｃ・Ｌ・Ｒ設定
                Case 14
                    BufPoint(CommPoint, 13) = MaxMinDec(CStr(RecvDt(idx)), GetStr("PntMinMax", 13)) '減速時定数

                    ' Slot 14 closes a point, so CommPoint and the progress bar advance once per
                    ' point. A reply of 32 registers therefore moves CommPoint by 2.
                    CommPoint += 1 'ここで1項目読み込み毎に1追加しておく

                    ProgressNext(FrmCommSts.ProgressBar1)

            End Select

        Next

        ' The chain continues while CommPoint is short of its end: 256 for a full read, or the end
        ' of the shown page for a page read. On completion the pages read are flagged in
        ' SuccessReadFlg, and only a full read sets TblWritAll_Read_Already.
        If FlgCommAll = True Then
            If CommPoint < SIZE_POINTS Then
                RR_mk(PurposeCmd.For_Pointtable)
            Else
                '全読込

                For i3 As Int32 = 0 To 7
                    SuccessReadFlg(i3) = True
                Next
                TblWritAll_Read_Already = True
                Endcomm()
            End If
        Else
            If CommPoint < (ViewSector + 1) * 32 Then
                RR_mk(PurposeCmd.For_Pointtable)
            Else
                SuccessReadFlg(ViewSector) = True
                Endcomm()
            End If
        End If
        Return
    End Sub

    ''' <summary>
    ''' Ends a read chain by copying the read range from BufPoint to ViewPoint, closing the status
    ''' window and redrawing the grid. Example: a read of page 2 copies points 64 to 95, which is
    ''' 512 Integers starting at element 1024.
    ''' </summary>
    Private Sub Endcomm()
        ' Only the points just read (all 256, or the shown page) are copied from BufPoint, so the
        ' other pages keep what ViewPoint holds. Each point is 16 Integers of the flattened array.
        Dim FirstPoint As Int32 = If(FlgCommAll, 0, ViewSector * 32)
        Array.Copy(BufPoint, FirstPoint * 16, ViewPoint, FirstPoint * 16, (CommPoint - FirstPoint) * 16)
        ViewWaitMonitor(False)
        UpdateGridPoint()
    End Sub


    ''' <summary>
    ''' Builds the write request for SIZEPOINTS points starting at CommPoint: "RW;address;20"
    ''' followed by 16 hex values per point. The values follow the register order that
    ''' RR_recv_TblWrit parses, with 0 in the 16th slot. CommPoint advances by two here, so
    ''' RW_recv_TblWrit already sees the position after this request.
    ''' </summary>
    Friend Function WriteServoMain() As String
        Dim StrSum As String = ""
        Dim StrAdrs As String = ""
        Dim StrNumPoint As String = ""

        StrAdrs = FormatHex(GetStartReg(SIZE_MEMB_SI2) + CUInt(16 * CommPoint), 4)
        StrNumPoint = Hex(32)

        StrSum = "RW;" & StrAdrs & ";" & StrNumPoint
        For i As Int32 = CommPoint To CommPoint + SIZEPOINTS - 1

            ' 移動量は32bitデータのため上位下位に分割して送信
            Dim Tmp As String
            ' With Tmp eight hex digits wide, the right four digits are the low word and are sent
            ' first. Example: 100000 becomes 000186A0 and is sent as 86A0, then 0001.
            Tmp = HexToFormatHex(Hex(ViewPoint(i, 0)), 8)
            StrSum &= ";" & Strings.Right(Tmp, 4)
            StrSum &= ";" & Strings.Left(Tmp, 4)
            StrSum &= ";" & Hex(ViewPoint(i, 1))
            StrSum &= ";" & Hex(ViewPoint(i, 2))
            StrSum &= ";" & Hex(ViewPoint(i, 3))
            StrSum &= ";" & Hex(ViewPoint(i, 4))

            StrSum &= ";" & Hex(ViewPoint(i, 5))
            ' CShort makes Hex produce four digits for the signed fields, so -1 goes out as FFFF,
            ' which MakeSign16 reads back as -1.
            StrSum &= ";" & Hex(CShort(ViewPoint(i, 6)))

            StrSum &= ";" & Hex(CShort(ViewPoint(i, 7)))
            StrSum &= ";" & Hex(CShort(ViewPoint(i, 8)))

            StrSum &= ";" & Hex(ViewPoint(i, 9))
            StrSum &= ";" & Hex(CShort(ViewPoint(i, 10)))
            StrSum &= ";" & Hex(ViewPoint(i, 11))
            StrSum &= ";" & Hex(CShort(ViewPoint(i, SIZE_MEMB_SI2)))
            StrSum &= ";" & Hex(ViewPoint(i, 13))
            StrSum &= ";" & Hex(0)

            CommPoint += 1
        Next

        Return StrSum

    End Function

    Private Sub BtnWriteServo_Now_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWriteServo_Now.Click
        Const SizePoint = 32

        GridViewPoints.EndEdit()

        ' The grid is saved into ViewPoint first, because WriteServoMain sends from ViewPoint, not
        ' from the grid cells.
        UpdateViewPoint()

        CommPoint = ViewSector * 32 'ドロワーの中の1Stadion目
        FlgCommAll = False
        RequestSizePt = SizePoint


        InitProgress(FrmCommSts.ProgressBar1, CommPoint + RequestSizePt, CommPoint, 1)
        FrmCommSts.LblWaitStr.Text = StrWriteServo

        RW_mk(PurposeCmd.For_Pointtable)
        ViewWaitMonitor(True) 'モーダル

    End Sub

    Private Sub BtnWriteServo_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWriteServo_All.Click
        StartWriteServoAll()
    End Sub

    ''' <summary>
    ''' Friend, so other classes can call it too. It saves the shown page, then writes all 256
    ''' points from ViewPoint in 128 requests.
    ''' </summary>
    Friend Sub StartWriteServoAll()

        GridViewPoints.EndEdit()

        UpdateViewPoint()

        CommPoint = 0 'ドロワーの中の1Stadion目
        FlgCommAll = True
        RequestSizePt = 256

        InitProgress(FrmCommSts.ProgressBar1, RequestSizePt, CommPoint, 1)
        FrmCommSts.LblWaitStr.Text = StrWriteServo

        RW_mk(PurposeCmd.For_Pointtable)
        ViewWaitMonitor(True) 'モーダル

    End Sub

    ''' <summary>
    ''' Handles the acknowledgement of one write request. It advances the progress bar by two points
    ''' and sends the next request until CommPoint reaches the end of the page or table, then closes
    ''' the status window. Writes set no SuccessReadFlg entry.
    ''' </summary>
    Friend Sub RW_recv_TblWrit()

        If FlgInit = True Then

            ProgressPls(FrmCommSts.ProgressBar1, SIZEPOINTS)

            If FlgCommAll = True Then
                If CommPoint < SIZE_POINTS Then
                    RW_mk(PurposeCmd.For_Pointtable)
                Else
                    ViewWaitMonitor(False)
                End If

            Else
                If CommPoint < (ViewSector + 1) * 32 Then
                    RW_mk(PurposeCmd.For_Pointtable)
                Else
                    ViewWaitMonitor(False)
                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Sets RequestCancel and closes the status window. Endcomm is not called, so an unfinished
    ''' read leaves ViewPoint as it was, while CommPoint and BufPoint keep their partial state.
    ''' </summary>
    Friend Sub CancelComm()
        RequestCancel = True
        ViewWaitMonitor(False)
    End Sub
    ' ---------------------------------------------------------------
    '        表示用
    ' ---------------------------------------------------------------
    Private Function Invalid_dsp(ByVal IndexPoint As Int32, ByVal IndexColumn As Int32) As String
        ' A -1 in a signed field is shown as "--". Any other value is clamped by MaxMinDec to the
        ' column's PntMinMax limits before display.
        Const CharError = "--"
        If ViewPoint(IndexPoint, IndexColumn) = -1 Then
            Invalid_dsp = CharError
        Else
            Invalid_dsp = MaxMinDec(CStr(ViewPoint(IndexPoint, IndexColumn)), GetStr("PntMinMax", IndexColumn)).ToString
        End If
    End Function

    ''' <summary>
    ''' Redraws the 32 rows from the points of page ViewSector; col is the table point and idx the
    ''' grid row. ViewPoint itself is not changed, even when a value is clamped for display.
    ''' </summary>
    Private Sub UpdateGridPoint()

        If FlgInit Then

            With GridViewPoints
                Dim StartPoint As UShort = ViewSector * 32
                Dim idx As Int32 = 0
                For col As UShort = StartPoint To StartPoint + 31

                    With .Rows(idx)

                        .Cells(NumPoint.Index).Value = "POINT" & col.ToString

                        .Cells(Locate.Index).Value = MaxMinDec(CStr(ViewPoint(col, 0)), GetStr("PntMinMax", 0))
                        .Cells(Spd.Index).Value = MaxMinDec(CStr(ViewPoint(col, 1)), GetStr("PntMinMax", 1))
                        .Cells(KGJit.Index).Value = MaxMinDec(CStr(ViewPoint(col, 2)), GetStr("PntMinMax", 2))
                        .Cells(Duel.Index).Value = MaxMinDec(CStr(ViewPoint(col, 3)), GetStr("PntMinMax", 3))
                        .Cells(Jump.Index).Value = MaxMinDec(CStr(ViewPoint(col, 4)), GetStr("PntMinMax", 4))
                        .Cells(JumpEx1.Index).Value = Invalid_dsp(col, 6)
                        .Cells(JumpEx2.Index).Value = Invalid_dsp(col, 7)
                        .Cells(JumpEx3.Index).Value = Invalid_dsp(col, 8)

                        .Cells(setLoop.Index).Value = MaxMinDec(CStr(ViewPoint(col, 9)), GetStr("PntMinMax", 9))
                        .Cells(JumpLoop.Index).Value = MaxMinDec(CStr(ViewPoint(col, 10)), GetStr("PntMinMax", 10))
                        .Cells(Trq.Index).Value = MaxMinDec(CStr(ViewPoint(col, 11)), GetStr("PntMinMax", 11))
                        .Cells(LPCLR.Index).Value = Invalid_dsp(col, 12)
                        .Cells(Gjit.Index).Value = MaxMinDec(CStr(ViewPoint(col, 13)), GetStr("PntMinMax", 13))

                        Dim DecWk As Integer
                        ' Field 5 bits: bit 0 abs/inc, bit 1 Renzoku, bit 2 SLine, bits 3-4 the
                        ' Sense index, bit 5 LevelJump, bits 8-10 the Mcode index and bit 11
                        ' McodeInOut. Example: &H52D turns on abs/inc, SLine and LevelJump,
                        ' selects Sense entry 1 and Mcode entry 5, and leaves Renzoku and
                        ' McodeInOut off.
                        DecWk = MaxMinDec(CStr(ViewPoint(col, 5)), GetStr("PntMinMax", 5))
                        UpdateBtn_AbsInc(idx, (DecWk And &H1) = &H1)
                        UpdateBtn_Renzoku(idx, (DecWk And &H2) = &H2)
                        UpdateBtn_SLine(idx, (DecWk And &H4) = &H4)
                        UpdateBtn_LevelJump(idx, (DecWk And &H20) = &H20)
                        UpdateBtn_McodeInOut(idx, (DecWk And &H800) = &H800)

                        'ラジオボタン選択項目 
                        Dim DltIdx As Integer
                        ' Masking first makes the division exact, so / yields a whole index into
                        ' StrCmbSense (0 to 3) or StrCmbMcode (0 to 7).
                        DltIdx = (DecWk And &H18) / 8
                        .Cells(Sense.Index).Value = StrCmbSense(DltIdx)

                        'ラジオボタン選択項目 
                        DltIdx = (DecWk And &H700) / 256
                        .Cells(Mcode.Index).Value = StrCmbMcode(DltIdx)

                    End With
                    idx += 1

                Next
                ' RefreshEdit redraws a cell that is being edited so it shows the new value.
                .RefreshEdit()
                .Show()
            End With

        End If
    End Sub

    'セルの値が変わったらビットも反映
    Private Sub GridViewPoint_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridViewPoints.CellContentClick
        ' Toggles a flag cell. Clicking a cell that shows its OFF caption turns it on, and any
        ' other caption turns it off. Only the grid changes; ViewPoint takes the flag when
        ' UpdateViewPoint runs. Clicks on the header row (index -1) are ignored.
        Dim ClickedRow As Int32 = e.RowIndex
        Dim ClickedColumn As Int32 = e.ColumnIndex

        If ClickedRow < 0 Then
            Exit Sub
        End If

        With GridViewPoints.Rows(ClickedRow)
            Select Case ClickedColumn
                ' Is compares string identity, so a cell counts as OFF only when it holds the very
                ' string object from the matching StrBtn_ array at INDEX_OFF, which is what the
                ' UpdateBtn methods store.
                Case absInc.Index : UpdateBtn_AbsInc(ClickedRow, .Cells(absInc.Index).Value Is StrBtn_abs(INDEX_OFF))
                Case Renzoku.Index : UpdateBtn_Renzoku(ClickedRow, .Cells(ClickedColumn).Value Is StrBtn_Renzoku(INDEX_OFF))
                Case SLine.Index : UpdateBtn_SLine(ClickedRow, .Cells(ClickedColumn).Value Is StrBtn_SLine(INDEX_OFF))

                Case LevelJump.Index : UpdateBtn_LevelJump(ClickedRow, .Cells(ClickedColumn).Value Is StrBtn_LevelJump(INDEX_OFF))
                Case McodeInOut.Index : UpdateBtn_McodeInOut(ClickedRow, .Cells(ClickedColumn).Value Is StrBtn_McodeInOut(INDEX_OFF))

            End Select
        End With

    End Sub

    ''' <summary>
    ''' Shows the abs/inc flag (bit 0 of field 5) in its cell. ON gives the ONbcl colour and the
    ''' INDEX_ON caption, and OFF gives the OFFbcl colour and the INDEX_OFF caption.
    ''' </summary>
    Private Sub UpdateBtn_AbsInc(ByVal Row As Int32, ByVal OnOff As Boolean)
        Dim LngTrue As Boolean = True
        With GridViewPoints.Rows(Row).Cells(absInc.Index)
            Select Case OnOff
                Case True
                    Select Case True
                        Case LngTrue
                            .Style.BackColor = ColorTranslator.FromOle(ONbcl)
                            .Value = StrBtn_abs(INDEX_ON)
                    End Select
                Case Else
                    .Style.BackColor = ColorTranslator.FromOle(OFFbcl)
                    .Value = StrBtn_abs(INDEX_OFF)
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same display rule for the Renzoku cell, bit 1 of field 5.
    ''' </summary>
    Private Sub UpdateBtn_Renzoku(ByVal Row As Int32, ByVal OnOff As Boolean)
        Dim LngTrue As Boolean = True
        With GridViewPoints.Rows(Row).Cells(Renzoku.Index)
            Select Case OnOff
                Case True
                    Select Case True
                        Case LngTrue
                            .Style.BackColor = ColorTranslator.FromOle(ONbcl)
                            .Value = StrBtn_Renzoku(INDEX_ON)
                    End Select
                Case Else
                    .Style.BackColor = ColorTranslator.FromOle(OFFbcl)
                    .Value = StrBtn_Renzoku(INDEX_OFF)
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Same display rule for the SLine cell, bit 2 of field 5.
    ''' </summary>
    Private Sub UpdateBtn_SLine(ByVal Row As Int32, ByVal OnOff As Boolean)
        Dim LngTrue As Boolean = True
        With GridViewPoints.Rows(Row).Cells(SLine.Index)
            Select Case OnOff
                Case True
                    Select Case True
                        Case LngTrue
                            .Style.BackColor = ColorTranslator.FromOle(ONbcl)
                            .Value = StrBtn_SLine(INDEX_ON)
                    End Select
                Case Else
                    .Style.BackColor = ColorTranslator.FromOle(OFFbcl)
                    .Value = StrBtn_SLine(INDEX_OFF)
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same display rule for the LevelJump cell, bit 5 of field 5.
    ''' </summary>
    Private Sub UpdateBtn_LevelJump(ByVal Row As Int32, ByVal OnOff As Boolean)
        Dim LngTrue As Boolean = True
        With GridViewPoints.Rows(Row).Cells(LevelJump.Index)
            Select Case OnOff
                Case True
                    Select Case True
                        Case LngTrue
                            .Style.BackColor = ColorTranslator.FromOle(ONbcl)
                            .Value = StrBtn_LevelJump(INDEX_ON)
                    End Select
                Case Else
                    .Style.BackColor = ColorTranslator.FromOle(OFFbcl)
                    .Value = StrBtn_LevelJump(INDEX_OFF)
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same display rule for the McodeInOut cell, bit 11 of field 5.
    ''' </summary>
    Private Sub UpdateBtn_McodeInOut(ByVal Row As Int32, ByVal OnOff As Boolean)
        Dim LngTrue As Boolean = True
        With GridViewPoints.Rows(Row).Cells(McodeInOut.Index)
            Select Case OnOff
                Case True
                    Select Case True
                        Case LngTrue
                            .Style.BackColor = ColorTranslator.FromOle(ONbcl)
                            .Value = StrBtn_McodeInOut(INDEX_ON)
                    End Select
                Case Else
                    .Style.BackColor = ColorTranslator.FromOle(OFFbcl)
                    .Value = StrBtn_McodeInOut(INDEX_OFF)
            End Select
        End With
    End Sub

    ' ---------------------------------------------------------------
    '        更新用
    ' ---------------------------------------------------------------

    Private Function Invalid_View(ByVal Value As String) As Integer
        ' "--" maps back to -1, the value Invalid_dsp shows as "--". Any other text is converted
        ' to Integer on return, so it must be numeric.
        Const CharError = "--"
        If Value = CharError Then
            Invalid_View = -1
        Else
            Invalid_View = Value
        End If
    End Function
    ''' <summary>
    ''' Copies the 32 grid rows into the points of page ViewSector and rebuilds field 5 from the
    ''' cells. Field 5 starts from zero, so any bits outside the shown flags and selectors are
    ''' cleared. Example: abs/inc ON, a Sense cell that converts to 1, an Mcode cell that converts
    ''' to 5 and everything else OFF gives 1 Or 8 Or &amp;H500, which is &amp;H509.
    ''' </summary>
    Private Sub UpdateViewPoint()

        '必ず先にボタンの値を反映
        If FlgInit Then

            For row As Int32 = 0 To GridViewPoints.Rows.Count - 1
                Dim PointDltIdx As Int32 = ViewSector * 32 + row

                With GridViewPoints.Rows(row)
                    ' Plain cells are converted to Integer by assignment, so they must hold
                    ' numbers. ClampValueCell keeps them numeric each time a cell is left.
                    ViewPoint(PointDltIdx, 0) = .Cells(Locate.Index).Value
                    ViewPoint(PointDltIdx, 1) = .Cells(Spd.Index).Value
                    ViewPoint(PointDltIdx, 2) = .Cells(KGJit.Index).Value
                    ViewPoint(PointDltIdx, 3) = .Cells(Duel.Index).Value
                    ViewPoint(PointDltIdx, 4) = .Cells(Jump.Index).Value
                    ViewPoint(PointDltIdx, 6) = Invalid_View(.Cells(JumpEx1.Index).Value.ToString)
                    ViewPoint(PointDltIdx, 7) = Invalid_View(.Cells(JumpEx2.Index).Value.ToString)
                    ViewPoint(PointDltIdx, 8) = Invalid_View(.Cells(JumpEx3.Index).Value.ToString)
                    ViewPoint(PointDltIdx, 9) = .Cells(setLoop.Index).Value
                    ViewPoint(PointDltIdx, 10) = .Cells(JumpLoop.Index).Value
                    ViewPoint(PointDltIdx, 11) = .Cells(Trq.Index).Value
                    ViewPoint(PointDltIdx, 12) = Invalid_View(.Cells(LPCLR.Index).Value.ToString)
                    ViewPoint(PointDltIdx, 13) = .Cells(Gjit.Index).Value

                    Dim ValRet As Int32 = 0
                    If .Cells(absInc.Index).Value Is StrBtn_abs(INDEX_ON) Then
                        ValRet += &H1
                    End If
                    If .Cells(Renzoku.Index).Value Is StrBtn_Renzoku(INDEX_ON) Then
                        ValRet += &H2
                    End If
                    If .Cells(SLine.Index).Value Is StrBtn_SLine(INDEX_ON) Then
                        ValRet += &H4
                    End If

                    If CStr(.Cells(Sense.Index).Value) <> StrCmb_SensInvalid Then
                        ' The selector text is converted with CInt and shifted into place. The
                        ' Sense text must convert to 0 to 3 and the Mcode text to 0 to 7 to stay
                        ' within their bits.
                        ValRet = ValRet Or (CInt(.Cells(Sense.Index).Value) << 3)
                    End If

                    If .Cells(LevelJump.Index).Value Is StrBtn_LevelJump(INDEX_ON) Then
                        ValRet += &H20
                    End If

                    If CStr(.Cells(Mcode.Index).Value) <> StrCmb_McodeInvalid Then
                        ValRet = ValRet Or (CInt(.Cells(Mcode.Index).Value) << 8)
                    End If


                    If .Cells(McodeInOut.Index).Value Is StrBtn_McodeInOut(INDEX_ON) Then
                        ValRet += &H800
                    End If

                    ViewPoint(PointDltIdx, 5) = ValRet
                End With
            Next
        End If
    End Sub

    Private Sub SaveFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSaveFile.Click
        SavePntDt()
    End Sub

    ''' <summary>
    ''' Saves the whole table to a file the user picks. It returns OK on success and Cancel on a
    ''' cancelled dialog or any exception, which BtnSendFile_Click relies on. Filter index 1 writes
    ''' ViewPoint as binary, and the other index writes CSV. The chosen folder is kept in
    ''' My.Settings.InitialDirectory.
    ''' </summary>
    Private Function SavePntDt() As DialogResult

        SaveFileDialog1.Filter = FLT_SAVE + "|" + CSV_SAVE
        SaveFileDialog1.InitialDirectory = My.Settings.InitialDirectory

        Dim RowIdx As Int16

        If (SaveFileDialog1.ShowDialog() <> DialogResult.Cancel) Then

            My.Settings.InitialDirectory = System.IO.Path.GetDirectoryName(SaveFileDialog1.FileName)

            Try
                ' The shown page is saved into ViewPoint first, because both formats write all 256
                ' points from ViewPoint.
                UpdateViewPoint()
                If SaveFileDialog1.FilterIndex = 1 Then

                    FileOpen(2, SaveFileDialog1.FileName, OpenMode.Binary, OpenAccess.Write)
                    ' Writes the whole ViewPoint array, the same 257 by 16 shape that LoadPtblFile
                    ' reads back for files not ending in .ptc.
                    FilePut(2, ViewPoint)

                Else

                    ' wave11と同じcsv
                    Dim StrLine As String = ""
                    OpenFileDialog1.FileName = SaveFileDialog1.FileName

                    FileOpen(2, SaveFileDialog1.FileName, OpenMode.Output)
                    ' The header holds 21 quoted "PntHead" texts, each followed by a comma. Each
                    ' data line then has 21 fields: the point name and 20 values.
                    For i1 As Int32 = 0 To 20
                        StrLine = StrLine + """" & GetStr("PntHead", i1 + Lang_Offset) & ""","
                    Next
                    PrintLine(2, StrLine)

                    For i As Int32 = 0 To SIZE_POINTS - 1
                        With GridViewPoints.Rows(RowIdx)

                            Dim DecWk As Integer = ViewPoint(i, 5)
                            StrLine = "POINT" & i.ToString
                            ' Flag bits are written masked, not shifted: abs/inc writes 0 or 1,
                            ' Renzoku 0 or 2, SLine 0 or 4, LevelJump 0 or 32 and McodeInOut 0 or
                            ' 2048.
                            StrLine = StrLine + "," & (DecWk And &H1) 'a
                            StrLine = StrLine + "," & ViewPoint(i, 0) 'b
                            StrLine = StrLine + "," & ViewPoint(i, 1) 'c
                            StrLine = StrLine + "," & ViewPoint(i, 2) 'd
                            StrLine = StrLine + "," & ViewPoint(i, 3) 'e
                            StrLine = StrLine + "," & (DecWk And &H2) 'f
                            StrLine = StrLine + "," & ViewPoint(i, 4) 'g
                            StrLine = StrLine + "," & (DecWk And &H4) 'h
                            StrLine = StrLine + "," & ViewPoint(i, 6)  'i
                            StrLine = StrLine + "," & ViewPoint(i, 7)  'j
                            StrLine = StrLine + "," & ViewPoint(i, 8)  'k
                            StrLine = StrLine + "," & ViewPoint(i, 9) 'r
                            StrLine = StrLine + "," & ViewPoint(i, 10) 's
                            StrLine = StrLine + "," & ViewPoint(i, 11) 't
                            ' The Sense and Mcode fields are shifted down, to 0 to 3 and 0 to 7.
                            StrLine = StrLine + "," & (DecWk And &H18) / 8 'u
                            StrLine = StrLine + "," & (DecWk And &H800) 'L
                            StrLine = StrLine + "," & (DecWk And &H700) / 256 'v
                            StrLine = StrLine + "," & ViewPoint(i, 12) 'w
                            StrLine = StrLine + "," & (DecWk And &H20) 'x
                            StrLine = StrLine + "," & ViewPoint(i, 13) 'y

                        End With
                        PrintLine(2, StrLine)

                    Next
                End If

                ' FileClose runs here on success or in the Catch on failure, so file number 2 is
                ' released on both paths. Afterwards both dialogs keep only the file name.
                FileClose(2)
                SaveFileDialog1.FileName = Path.GetFileName(SaveFileDialog1.FileName)

                OpenFileDialog1.FileName = Path.GetFileName(SaveFileDialog1.FileName)

                Return DialogResult.OK

            Catch Ex As Exception

                FileClose(2)
                MessageBox.Show(Ex.ToString, Ex.Message)

                Return DialogResult.Cancel

            End Try

        Else
            Return DialogResult.Cancel
        End If

    End Function

    Private Sub OpenFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnOpenFile.Click
        OpenFileDialog1.Filter = FLT_SAVE + "|" + FLT_SAVE_SI2
        OpenFileDialog1.InitialDirectory = My.Settings.InitialDirectory

        If OpenFileDialog1.ShowDialog <> DialogResult.Cancel Then

            Call LoadPtblFile(Me.OpenFileDialog1.FileName, 2)
            My.Settings.InitialDirectory = System.IO.Path.GetDirectoryName(Me.OpenFileDialog1.FileName)

            OpenFileDialog1.FileName = OpenFileDialog1.SafeFileName
            SaveFileDialog1.FileName = OpenFileDialog1.SafeFileName

        End If

    End Sub

    ''' <summary>
    ''' Reads a saved table into a new array, hands it to FrmPtbl and marks all pages as read. It
    ''' returns False if the file is missing or reading fails, and in those cases nothing is handed
    ''' over.
    ''' </summary>
    Public Function LoadPtblFile(ByVal FullPath As String, ByVal FileNumber As Int32) As Boolean

        Dim flgLoadFile = False
        Dim ReadPoint(256, 15) As Integer

        ' This local ViewPoint hides the class field, so the field is not written here. It has the
        ' .ptc shape: 13 fields by 256 points.
        Dim ViewPoint(12, 255) As Integer

        Try

            If File.Exists(FullPath) = False Then
                Return False
            End If

            FileOpen(FileNumber, FullPath, OpenMode.Binary, OpenAccess.Read)

            ' The format is chosen from the file's extension. The comparison is case-sensitive, so
            ' ".PTC" reads as the other format.
            If IO.Path.GetExtension(FullPath) <> ".ptc" Then
                ' Other files are read straight into the 257 by 16 shape that SavePntDt writes.
                FileGet(FileNumber, ReadPoint, 1)
                flgLoadFile = True
            Else
                FileGet(FileNumber, ViewPoint, 1)

                ' .ptc data is stored field by field, so it is transposed into point-by-field
                ' order. Field 11 is scaled by 10 (a stored 5 becomes 50), field 13 is set to 0,
                ' and fields 14 and 15 stay 0.
                For i1 As Int32 = 0 To 255
                    For i2 As Int32 = 0 To 12
                        If i2 = 11 Then '1位の01
                            ReadPoint(i1, i2) = ViewPoint(i2, i1) * 10
                        Else
                            ReadPoint(i1, i2) = ViewPoint(i2, i1)
                        End If
                    Next
                    ReadPoint(i1, 13) = 0 'ver0では共通0とする。
                Next
                flgLoadFile = True

            End If


        Catch Ex As Exception
            MessageBox.Show(Ex.ToString, Ex.Message)
            Return False

        Finally
            FileClose(FileNumber)

        End Try

        ' The array itself is handed over, not a copy.
        FrmPtbl.ViewPoint = ReadPoint
        FrmPtbl.UpdateGridPoint()

        ' A file load marks every page as read, the same as a full servo read.
        For i3 As Int32 = 0 To 7
            SuccessReadFlg(i3) = True
        Next
        TblWritAll_Read_Already = True

        Return flgLoadFile

    End Function

    ''' <summary>
    ''' Leaving a cell commits the pending edit and clamps or normalizes the value at once, so the
    ''' grid holds valid text before UpdateViewPoint converts it.
    ''' </summary>
    Private Sub GridViewPoints_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridViewPoints.CellLeave

        ' セルの座標
        Dim Row As Int32 = e.RowIndex
        Dim Col As Int32 = e.ColumnIndex

        GridViewPoints.EndEdit()
        ClampValueCell(Row, Col)
        Exit Sub

    End Sub

    ''' <summary>
    ''' Used for the fields that accept "--". Text that is not numeric becomes "--", numeric text is
    ''' clamped, and a clamped result of -1 also becomes "--". Example: both "abc" and "-1" show as
    ''' "--", which Invalid_View stores as -1.
    ''' </summary>
    Private Function Invalid_Clamp(ByVal ValueCell As String, ByVal IndexColumn As Int32) As String
        Const CharError = "--"
        If IsNumeric(ValueCell) Then
            Dim InvalidValue18 As Long
            InvalidValue18 = MaxMinDec(ValueCell, GetStr("PntMinMax", IndexColumn))
            If InvalidValue18 = -1 Then
                Invalid_Clamp = CharError
            Else
                Invalid_Clamp = InvalidValue18.ToString
            End If
        Else
            Invalid_Clamp = CharError
        End If
    End Function

    ''' <summary>
    ''' Clamps the cell just left to its column's PntMinMax limits, skipping column 0 and the header
    ''' row. Number columns use limits 0 to 13, matching their ViewPoint field. Toggle and selector
    ''' cells are looked up in their caption arrays with grob_tbl.GetIndexArr, and the index is
    ''' clamped with limits 14 to 20. A non-zero index turns a toggle on, and a selector shows the
    ''' caption at that index.
    ''' </summary>
    Private Sub ClampValueCell(ByVal IndexRow As Int32, ByVal IndexColumn As Int32)

        Dim ValueCell As String = GridViewPoints.Rows(IndexRow).Cells(IndexColumn).Value

        If IndexRow >= 0 Then
            If IndexColumn >= 1 Then

                With GridViewPoints.Rows(IndexRow).Cells(IndexColumn)
                    Select Case IndexColumn
                        Case Locate.Index : .Value = CStr(MaxMinDec(ValueCell, GetStr("PntMinMax", 0)))
                        Case Spd.Index : .Value = CStr(MaxMinDec(ValueCell, GetStr("PntMinMax", 1)))
                        Case KGJit.Index : .Value = CStr(MaxMinDec(ValueCell, GetStr("PntMinMax", 2)))
                        Case Duel.Index : .Value = CStr(MaxMinDec(ValueCell, GetStr("PntMinMax", 3)))
                        Case Jump.Index : .Value = CStr(MaxMinDec(ValueCell, GetStr("PntMinMax", 4)))
                        Case JumpEx1.Index : .Value = Invalid_Clamp(ValueCell, 6)
                        Case JumpEx2.Index : .Value = Invalid_Clamp(ValueCell, 7)
                        Case JumpEx3.Index : .Value = Invalid_Clamp(ValueCell, 8)
                        Case setLoop.Index : .Value = CStr(MaxMinDec(ValueCell, GetStr("PntMinMax", 9)))
                        Case JumpLoop.Index : .Value = CStr(MaxMinDec(ValueCell, GetStr("PntMinMax", 10)))
                        Case Trq.Index : .Value = CStr(MaxMinDec(ValueCell, GetStr("PntMinMax", 11)))
                        Case LPCLR.Index : .Value = Invalid_Clamp(ValueCell, 12)
                        Case Gjit.Index : .Value = CStr(MaxMinDec(ValueCell, GetStr("PntMinMax", 13)))

                        Case absInc.Index
                            Dim Dlt As Integer = grob_tbl.GetIndexArr(StrBtn_abs, ValueCell)
                            Dlt = MaxMinDec(CStr(Dlt), GetStr("PntMinMax", 14))
                            UpdateBtn_AbsInc(IndexRow, Dlt <> 0)

                        Case Renzoku.Index
                            Dim Dlt As Integer = grob_tbl.GetIndexArr(StrBtn_Renzoku, ValueCell)
                            Dlt = MaxMinDec(CStr(Dlt), GetStr("PntMinMax", SIZE_MEMB))
                            UpdateBtn_Renzoku(IndexRow, Dlt <> 0)

                        Case SLine.Index
                            Dim Dlt As Integer = grob_tbl.GetIndexArr(StrBtn_SLine, ValueCell)
                            Dlt = MaxMinDec(CStr(Dlt), GetStr("PntMinMax", 16))
                            UpdateBtn_SLine(IndexRow, Dlt <> 0)

                        Case Sense.Index
                            Dim Dlt As Integer = grob_tbl.GetIndexArr(StrCmbSense, ValueCell)
                            Dlt = MaxMinDec(CStr(Dlt), GetStr("PntMinMax", 17))
                            .Value = StrCmbSense(Dlt)

                        Case LevelJump.Index
                            Dim Dlt As Integer = grob_tbl.GetIndexArr(StrBtn_LevelJump, ValueCell)
                            Dlt = MaxMinDec(CStr(Dlt), GetStr("PntMinMax", 18))
                            UpdateBtn_LevelJump(IndexRow, Dlt <> 0)

                        Case Mcode.Index
                            Dim Dlt As Integer = grob_tbl.GetIndexArr(StrCmbMcode, ValueCell)
                            Dlt = MaxMinDec(CStr(Dlt), GetStr("PntMinMax", 19))
                            .Value = StrCmbMcode(Dlt)

                        Case McodeInOut.Index
                            Dim Dlt As Integer = grob_tbl.GetIndexArr(StrBtn_McodeInOut, ValueCell)
                            Dlt = MaxMinDec(CStr(Dlt), GetStr("PntMinMax", 20))
                            UpdateBtn_McodeInOut(IndexRow, Dlt <> 0)

                    End Select
                End With

            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows a message, saves through SavePntDt, and only when the save returns OK passes a
    ''' localized body and subject to grob_tbl.SendMail.
    ''' </summary>
    Private Sub BtnSendFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSendFile.Click
        MessageBox.Show(GetStr("MesStr", 22 + Lang_Offset), GetStr("PntStr", 0 + Lang_Offset))

        If SavePntDt() = Windows.Forms.DialogResult.OK Then
            Dim StrBody As String
            Dim StrSubject As String
            StrBody = GetStr("PntStr", 10 + Lang_Offset)
            StrSubject = GetStr("PntStr", 11 + Lang_Offset)
            grob_tbl.SendMail(StrBody, StrSubject)
        End If

    End Sub

End Class
