' Keeps a servo driver's user parameters in five categories, transfers them to and from the
' device, shows them in text boxes, and saves or loads them as files. A read starts in
' StartReadServo, which sets ReadCategory to 4, NowRWaddress to 0 and PrmUserRR. Each RR string
' then comes from RRRW_mk_PrmUser, and each reply goes through RR_recv_PrmUser into
' ReceivePrmUser, which steps through device categories 4 to 8. A write mirrors this with
' WriteCategory, WritePrmUser and RW_recv_PrmUser. Both directions share NowRWaddress, and
' ViewPrmUser is the in-memory store: text edits enter it through ConvText2Prm, RefreshPrmDisp
' shows it through ConvPrm2Text, and file loads overwrite it.
Imports Si3Wave.grob_serial
Imports Si3Wave.grob_tbl
Imports Si3Wave.grob_status
Imports Si3Wave.grob_debug
Imports Si3Wave.grob_str
Public Class Prm_User
    Public Const DEFAULT_HEIGHT As Integer = 500
    Public Const DEFAULT_WIDTH As Integer = 780

    ''' <summary>
    ''' Upper bound 100 gives 101 UInt32 slots; ReceivePrmUser fills slot NowRWaddress/2 as register
    ''' pairs arrive, holding one category at a time before it is copied into ViewPrmUser.
    ''' </summary>
    Dim BufReadPrmUser As UInt32() = New UInt32(100) {}
    ''' <summary>
    ''' Conversion kinds stored in column 0 of Convert23_tbl and chosen in ConvertSi2ParameterFile;
    ''' a row of kind Non drops its source word.
    ''' </summary>
    Private Enum ConvSi2 As Short
        Non = 0
        Asit = 1
        Bit3 = 2
        Bit4 = 3
        Trq = 4
    End Enum
    ''' <summary>
    ''' Category indices used for ViewPrmUser, PnlPrm and TxtBoxPrm; the device category passed to
    ''' GetStartReg, GetCountReg and GetCountPrm is this index plus 4, and text box tags are
    ''' category * 100 + parameter index, e.g. tag 310 is DECJOG parameter 10.
    ''' </summary>
    Private Enum INDEX_USR As Short
        KIHON = 0
        SERVO = 1
        TRQ = 2
        DECJOG = 3
        OTHER = 4
    End Enum
    ''' <summary>
    ''' Records the category last shown by UpdatePanel.
    ''' </summary>
    Dim ViewCategory As Short

    Friend NameFilePRM As String
    Friend NameFileCSV As String

    '読出,書込時のポインタ
    Dim ReadCategory As Short
    ''' <summary>
    ''' Device category (4 to 8) currently being written, set to -1 once the last category is
    ''' acknowledged.
    ''' </summary>
    Dim WriteCategory As Short
    ''' <summary>
    ''' Offset in 16-bit registers from the current category's start register, shared by read and
    ''' write; it advances by 2 per 32-bit parameter, so the parameter index is NowRWaddress / 2.
    ''' </summary>
    Dim NowRWaddress As UInt16
    ''' <summary>
    ''' Purpose of a transfer in progress; in this class only For_Nothing and For_PrmUser are
    ''' assigned.
    ''' </summary>
    Private Enum RRRW_PrmUser As Short
        For_Nothing
        For_PrmUser
        For_PrmSystem
        For_PrmHosei
    End Enum
    'RR中，RW中であることを示す
    Dim PrmUserRR As RRRW_PrmUser
    ''' <summary>
    ''' RRRW_mk_PrmUser tests PrmUserRW first, so while a write is active the RR flag is not
    ''' consulted when building the next command.
    ''' </summary>
    Dim PrmUserRW As RRRW_PrmUser

    Friend BIN_FILE As String
    Friend BIN_FILE_SI2 As String
    Friend CSV_FILE As String
    ''' <summary>
    ''' Guards the one-time layout in Prm_User_Load, and keeps Prm_User_Resize from moving panels
    ''' before they are laid out.
    ''' </summary>
    Friend FlgInit As Boolean = False

    ''' <summary>
    ''' Parameter counts of seven blocks in the fixed-length file layout (384 values in total);
    ''' ReadProtTypeParameterFile places block k at index k * 100 of the parameter image.
    ''' </summary>
    Dim PrmSizeTbl() As Integer = {21, 27, 20, 16 _
                               , 36, 40, 224}
    ''' <summary>
    ''' (384 + 1) * 8 = 3080 bytes, the size of 385 Longs, which matches the array of upper bound
    ''' 384 read by ReadProtTypeParameterFile; LoadPrmFile uses this exact length to recognise that
    ''' layout.
    ''' </summary>
    Dim PROTTYPE_PRMFILE_LENGTH As Integer = (PrmSizeTbl(0) + PrmSizeTbl(1) + PrmSizeTbl(2) + PrmSizeTbl(3) + PrmSizeTbl(4) + PrmSizeTbl(5) + PrmSizeTbl(6) + 1) * 8
    ''' <summary>
    ''' 77 rows, one for each of the first 77 Integer words of a .prm file (srci 0 to 76); column 0
    ''' is a ConvSi2 kind and column 1 is the destination index in the 857-slot parameter image,
    ''' with {0, -1} rows ignored.
    ''' </summary>
    Dim Convert23_tbl(,) As Integer = {{1, 20}, {0, -1}, {1, 3}, {1, 2}, {1, 401}, {0, -1}, {1, 4}, {1, 5}, {1, 125}, {1, 126}, _
                                       {0, -1}, {1, 101}, {1, 105}, {1, 104}, {0, -1}, {0, -1}, {0, -1}, {1, 412}, {1, 0}, {1, 207}, _
                                       {1, 7}, {1, 310}, {1, 311}, {1, 312}, {1, 313}, {1, 314}, {1, 315}, {1, 300}, {1, 301}, {1, 302}, _
                                       {1, 303}, {1, 304}, {1, 305}, {4, 306}, {1, 210}, {1, 211}, {1, 212}, {1, 208}, {1, 19}, {1, 406}, _
                                       {1, 407}, {1, 408}, {1, 402}, {1, 419}, {1, 420}, {1, 6}, {0, -1}, {1, 411}, {1, 1}, {0, -1}, _
                                       {0, -1}, {0, -1}, {1, 405}, {1, 421}, {1, 416}, {1, 414}, {0, -1}, {1, 418}, {1, 422}, {1, 307}, _
                                       {3, 8}, {1, 12}, {0, -1}, {2, 13}, {0, -1}, {1, 17}, {1, 18}, {0, -1}, {1, 413}, {0, -1}, _
                                       {4, 202}, {4, 203}, {4, 204}, {4, 205}, {4, 206}, {4, 200}, {4, 201}}
    ''' <summary>
    ''' Category and parameter pairs whose CSV value SavePrmFile writes in hexadecimal; every other
    ''' user parameter is written in decimal.
    ''' </summary>
    Dim HexDsp_tbl(,) As Integer = {{0, 6}, {0, 8}, {0, 9}, {0, 10}, {0, 11}, {0, 12}, {0, 13}, {0, 14}, {0, 15}, {0, 16}, _
                                    {0, 17}, {0, 18}, {2, 13}, {2, 14}, {4, 13}, {4, 19}}
    ''' <summary>
    ''' Runs the setup only on the first load, because the form is hidden rather than closed;
    ''' settings load first, then InitPrmLayOut builds the panels that UpdatePanel needs.
    ''' </summary>
    Private Sub Prm_User_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If FlgInit = False Then
			  LoadSeeting_PrmUser()
            :
            ' PrmUser GUI画面構築
            InitPrmLayOut()
            :
            ' カテゴリ選択のパネルを表示（基本機能をデフォルトとする）
            UpdatePanel(INDEX_USR.KIHON)
            ' Must be set before the Resize call, since Prm_User_Resize skips the panel layout
            ' while FlgInit is False.
            FlgInit = True
            Prm_User_Resize(sender, e)
            :
        End If
    End Sub

    ' フォームを閉じる → フォームを隠す
    Private Sub Prm_User_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' フォームを閉じる
        e.Cancel = True : If e.CloseReason = CloseReason.MdiFormClosing Then
        Else
            ' The close is cancelled in every case and, unless the MDI parent is closing, the form
            ' is hidden, so ViewPrmUser and the built layout remain for the next show.
            Me.Hide()
        End If
    End Sub
    ' Superユーザー切り替え
    Friend Sub SuperUser(ByVal OffOn As Boolean)
        If FlgInit = False Then
        Else
        End If
    End Sub
    ''' <summary>
    ''' StartReadServo sends the first request before the modal progress dialog opens; ShowDialog
    ''' blocks this handler while the rest of the exchange runs through RRRW_mk_PrmUser and
    ''' RR_recv_PrmUser.
    ''' </summary>
    Private Sub BtnReadServo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReadServo.Click
        :
        ' サーボ→本体 読込 開始
        StartReadServo()
        :
        ' 読込中のダイアログ
        FrmCommSts.LblWaitStr.Text = GetStr("MesStr", 24 + Lang_Offset)
        :
        ' ダイアログ表示開始
        FrmCommSts.ShowDialog()
    End Sub

    ' サーボ→本体 読込 開始
    Friend Sub StartReadServo()
        '読出カテゴリの初期化
        ReadCategory = 4
        :
        '開始アドレス設定
        NowRWaddress = 0
        :
        '受信中に設定
        PrmUserRR = RRRW_PrmUser.For_PrmUser
        ' ReadCategory, NowRWaddress and PrmUserRR must already be set here, because
        ' RRRW_mk_PrmUser reads them to build the RR string for this request.
        RR_mk(PurposeCmd.For_Prmuser)
        ' The progress maximum adds Roundup(count, 32) for the register counts of categories 4 to
        ' 9 and 14; 32 matches the per-command register limit used in WritePrmUser.
        Call InitProgress(FrmCommSts.ProgressBar1, (Roundup(GetCountReg(4), 32) + Roundup(GetCountReg(5), 32) + Roundup(GetCountReg(6), 32) + Roundup(GetCountReg(7), 32) + Roundup(GetCountReg(8), 32) + Roundup(GetCountReg(9), 32) + Roundup(GetCountReg(14), 32)), 0, 1) 'プログレスバー初期化
    End Sub
    ''' <summary>
    ''' Returns the next command string: WritePrmUser's RW block while a write is active, otherwise
    ''' an RR for the current category from NowRWaddress while a read is active, otherwise an empty
    ''' string.
    ''' </summary>
    Friend Function RRRW_mk_PrmUser() As String
        RRRW_mk_PrmUser = ""
        If PrmUserRW = RRRW_PrmUser.For_Nothing Then
            If PrmUserRR = RRRW_PrmUser.For_PrmUser Then ' (ポイント１)
                RRRW_mk_PrmUser = RRComMake(GetStartReg(ReadCategory), GetCountReg(ReadCategory), NowRWaddress)
            End If
        Else
            If PrmUserRW = RRRW_PrmUser.For_PrmUser Then
                RRRW_mk_PrmUser = WritePrmUser()
            End If
        End If
    End Function
    ''' <summary>
    ''' Replies are handled only while the read flag is set, so after CancelComm or the end of the
    ''' read they are ignored here.
    ''' </summary>
    Friend Sub RR_recv_PrmUser()
        If PrmUserRR = RRRW_PrmUser.For_PrmUser Then      ' (ポイント２)
            ReceivePrmUser()
        End If
    End Sub
    ''' <summary>
    ''' Copies the jog and pulse values (DECJOG parameters 10 to 15, tags 310 to 315) from PrmInit's
    ''' text boxes into FrmCommand, so it must run after RefreshPrmDisp has updated those boxes.
    ''' </summary>
    Private Sub CommComm_Copy()
        'JOG，外部位置決め用レジスタのコピー
        Dim Category As Short = INDEX_USR.DECJOG
        'ジョグ
        FrmCommand.txtJogPrm_V.Text = PrmInit.TxtBoxPrm(Category, 10).Text
        FrmCommand.txtJogPrm_A.Text = PrmInit.TxtBoxPrm(Category, 11).Text
        'コマンド
        FrmCommand.TxtPulse0.Text = PrmInit.TxtBoxPrm(Category, 12).Text
        FrmCommand.TxtPulse1.Text = PrmInit.TxtBoxPrm(Category, 13).Text
        FrmCommand.TxtPulse2.Text = PrmInit.TxtBoxPrm(Category, 14).Text
        FrmCommand.TxtPulse3.Text = PrmInit.TxtBoxPrm(Category, 15).Text
    End Sub
    ''' <summary>
    ''' Category is the 0-based view index for the device category being read, e.g. ReadCategory 6
    ''' gives TRQ.
    ''' </summary>
    Private Sub ReceivePrmUser()
        Dim Category As Short = ReadCategory - 4

        Call ProgressNext(FrmCommSts.ProgressBar1)

        Try
            '転送数分UInt16データ列をUInt32へ格納する
            For i As Integer = 0 To RcvDtSize - 2 Step 2
                ' Each pair of received 16-bit words becomes one 32-bit value with the first word
                ' low, e.g. 0x1234 then 0x0001 gives 0x00011234 = 70196; NowRWaddress is always
                ' even here, so NowRWaddress / 2 is an exact slot index.
                BufReadPrmUser(NowRWaddress / 2) = RecvDt(i) + RecvDt(i + 1) * 65536UI        ' (ポイント４～６)
                NowRWaddress += 2
            Next

            ' When the offset reaches the category's register count the category is complete: its
            ' GetCountPrm values go to ViewPrmUser and are displayed; otherwise the next RR
            ' continues in the same category.
            If NowRWaddress >= GetCountReg(ReadCategory) Then
                For i As Integer = 0 To GetCountPrm(ReadCategory) - 1           ' (ポイント７)
                    ViewPrmUser(Category, i) = BufReadPrmUser(i)
                Next

                RefreshPrmDisp(Category)

                ' Categories 4 to 8 are read in turn with the offset reset each time; after 8 both
                ' flags and ReadCategory are cleared, the jog values are copied, and FrmSprm
                ' continues with the system parameters.
                If ReadCategory < 8 Then
                    ReadCategory += 1
                    NowRWaddress = 0
                    RR_mk(PurposeCmd.For_Prmuser)
                Else
                    'RR中，RW中でないことを示す
                    PrmUserRR = RRRW_PrmUser.For_Nothing
                    PrmUserRW = RRRW_PrmUser.For_Nothing
                    ReadCategory = -1

                    CommComm_Copy()
                    '
                    ' システムプロセスをRRコマンドでレジスタ単位で読み出す
                    FrmSprm.ReadSv_Start()
                    :
                End If
            Else
                '連続して読み込み
                RR_mk(PurposeCmd.For_Prmuser)
            End If
        Catch s As Exception
            ' Any exception while storing or displaying ends the whole read: RequestCancel is
            ' raised and CancelComm clears both flags so later replies are ignored.
            RequestCancel = True
            CancelComm()
        End Try

    End Sub
    ''' <summary>
    ''' Clearing both flags stops RRRW_mk_PrmUser from producing further commands and makes both
    ''' receive handlers ignore replies; ProgClose_timer is set to 2 as well.
    ''' </summary>
    Friend Sub CancelComm() ' (ポイント８)
        PrmUserRR = RRRW_PrmUser.For_Nothing : PrmUserRW = RRRW_PrmUser.For_Nothing
        ProgClose_timer = 2
    End Sub
    ' サーボへ書込ボタンが押された時
    Private Sub BtnWriteServo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWriteServo.Click
        ' サーボへ書込開始
        StartWriteServo()
    End Sub

    ' RW転送開始
    Friend Sub StartWriteServo()
        ''書込開始
        WriteCategory = 4 ' 基本機能
        ' The offset must be reset before RW_mk, because WritePrmUser builds the first block from
        ' NowRWaddress and WriteCategory.
        NowRWaddress = 0
        PrmUserRW = RRRW_PrmUser.For_PrmUser    ' (ポイント１１)
        RW_mk(PurposeCmd.For_Prmuser)
        ' Categories 4 to 8 are always counted; the blocks of categories 9 and 14 are added only
        ' when FlgSuperUser is set.
        Dim max_base As Integer = ((Roundup(GetCountReg(4), 32) + Roundup(GetCountReg(5), 32) + Roundup(GetCountReg(6), 32) + Roundup(GetCountReg(7), 32) + _
                          Roundup(GetCountReg(8), 32)))
        If (FlgSuperUser) Then
            max_base = max_base + Roundup(GetCountReg(9), 32) + Roundup(GetCountReg(14), 32)
        End If
        ' プログレスバー初期化   
        Call InitProgress(FrmCommSts.ProgressBar1, max_base, 0, 1)
        ''書込中のダイアログ
        FrmCommSts.LblWaitStr.Text = GetStr("MesStr", 25 + Lang_Offset)

        ''ダイアログ表示開始
        FrmCommSts.ShowDialog()

    End Sub
    ''' <summary>
    ''' Builds "RW;&lt;start&gt;;&lt;count&gt;;&lt;low&gt;;&lt;high&gt;..." for up to 32 registers
    ''' (16 parameters) from NowRWaddress onward and advances the offset, so each call yields the
    ''' next block; e.g. with 40 registers the first call sends 32 and the second sends the
    ''' remaining 8 as 4 parameters.
    ''' </summary>
    Friend Function WritePrmUser() As String
        Dim WriteStr As String = ""
        Dim WroteData_uInt16 As String = ""
        Dim TranValue As String = ""
        Dim Category As Short = WriteCategory - 4
        '書込中のデータ
        WroteData_uInt16 = FormatHex(CUShort(GetStartReg(WriteCategory) + NowRWaddress), 4)
        ' Registers still to send in this category, capped at 32; TranValue is this count in hex,
        ' e.g. "20" for 32.
        Dim BufNum As UInt16 = GetCountReg(WriteCategory) - NowRWaddress
        If BufNum > 32 Then BufNum = 32
        TranValue = Hex(BufNum)
        Dim i As Integer
        For i = 0 To CUShort(BufNum / 2) - 1
            Dim DataUint16(1) As UInt16
            ' Each stored value is split into low and high words and sent low first, the same
            ' order in which ReceivePrmUser joins them.
            ConvertRegDataFrom32_1(ViewPrmUser(Category, NowRWaddress / 2), DataUint16(0), DataUint16(1))
            '書込データ
            WriteStr += (";" + Hex(DataUint16(0)) + ";" + Hex(DataUint16(1)))
            NowRWaddress += 2
        Next
        WriteStr = "RW;" + WroteData_uInt16 + ";" + TranValue + WriteStr
        Return WriteStr
    End Function
    ''' <summary>
    ''' Splits a 32-bit value into its low and high 16-bit words, e.g. 70196 gives 4660 (0x1234) and
    ''' 1.
    ''' </summary>
    Private Sub ConvertRegDataFrom32_1(ByVal Data32 As UInt32, ByRef RegData1 As UInt16, ByRef RegData2 As UInt16)
        RegData1 = Data32 Mod 65536
        RegData2 = (Data32) \ 65536 '命令ではHex表記
    End Sub
    ''' <summary>
    ''' Runs after each acknowledged RW: it sends the next block of the category, moves on to the
    ''' next category up to 8, or, after 8, clears the flags, copies the jog values, and then either
    ''' starts FrmSprm's write when the password menu item is checked or sends "FLSCT;0" and sets
    ''' ProgClose_timer.
    ''' </summary>
    Friend Sub RW_recv_PrmUser()
        If PrmUserRW = RRRW_PrmUser.For_PrmUser Then      ' (ポイント１２)
            Call ProgressNext(FrmCommSts.ProgressBar1)      ' (ポイント１３,１４,１５)
            Try
                If NowRWaddress < GetCountReg(WriteCategory) Then            ' (ポイント１６)
                    RW_mk(PurposeCmd.For_Prmuser)
                Else
                    If WriteCategory < 8 Then
                        WriteCategory += 1
                        'アドレスクリア
                        NowRWaddress = 0
                        'RW中に設定
                        PrmUserRW = RRRW_PrmUser.For_PrmUser    ' (ポイント１７)
                        RW_mk(PurposeCmd.For_Prmuser)
                    Else
                        WriteCategory = -1
                        'RR中，RW中でないことを示す
                        PrmUserRR = RRRW_PrmUser.For_Nothing
                        PrmUserRW = RRRW_PrmUser.For_Nothing
                        CommComm_Copy()
                        If (FrmParent.MenuSystem_Password.Checked = True) Then
                            FrmSprm.WriteSv_Start()
                        Else
                            Send_Cmd("FLSCT;0")
                            ProgClose_timer = 2
                        End If
                    End If
                End If
            Catch s As Exception
                ' On an exception a message is shown and RequestCancel is raised; the RW flag
                ' itself is not cleared here.
                RequestCancel = True
                MessageBox.Show(s.Message, "ERROR !!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Redisplays a whole category: ConvPrm2Text gives decimal text, MaxMinDec applies the
    ''' "PrmMinMaxN" entry for the tag (category * 100 + i), and the parameters in the hex lists are
    ''' then shown in hex, the same set ConvText2Prm parses as hex.
    ''' </summary>
    Private Sub RefreshPrmDisp(ByVal IndexCategory As Short)
        Dim StrPrmData As String
        Dim LngData As Long
        Dim StrData As String
        For i As Integer = 0 To GetCountPrm(IndexCategory + 4) - 1
            StrPrmData = ConvPrm2Text(ViewPrmUser(IndexCategory, i), IndexCategory, i)
            LngData = MaxMinDec(StrPrmData, GetStr("PrmMinMaxN", IndexCategory * 100 + i))
            TxtBoxPrm(IndexCategory, i).Text = LngData
            'Text表示前に加工する場合
            Select Case IndexCategory
                Case INDEX_USR.KIHON
                    Select Case i
                        Case 6, 17, 18
                            TxtBoxPrm(IndexCategory, i).Text = Hex(CUInt(LngData))
                        Case 8, 9, 10, 11, 12, 13, 14, 15, 16
                            ' These fields are padded to at least two hex digits, e.g. 10 is shown
                            ' as "0A".
                            StrData = Hex(CUInt(LngData))
                            If StrData.Length < 2 Then StrData = "0" + StrData
                            TxtBoxPrm(IndexCategory, i).Text = StrData
                    End Select
                Case INDEX_USR.TRQ
                    Select Case i
                        Case 13, 14
                            TxtBoxPrm(IndexCategory, i).Text = Hex(CUInt(LngData))
                    End Select
                Case INDEX_USR.OTHER
                    Select Case i
                        Case 13, 19
                            TxtBoxPrm(IndexCategory, i).Text = Hex(CUInt(LngData))
                    End Select

            End Select
        Next
    End Sub
    ''' <summary>
    ''' Converts a stored UInt32 into decimal text: the parameters listed per category are read
    ''' through ValINT32, all others as unsigned, e.g. 0xFFFFFFFF gives "4294967295"; the INT32
    ''' lists match those in ConvText2Prm.
    ''' </summary>
    Private Function ConvPrm2Text(ByVal DataPrm As UInt32, ByVal IndexCategory As Short, ByVal IndexPrm As Integer) As String
        'ConvPrm2Text:ホストメモリ上の数値をテキストPRM表記に変換する
        Dim StrDataPrm As String = Hex(DataPrm)
        Dim StrData As String = "0" '変換後の文字列
        Select Case IndexCategory
            Case INDEX_USR.KIHON
                Select Case IndexPrm
                    Case 4, 5 '時定数INT32
                        StrData = ValINT32(StrDataPrm)
                    Case Else
                        StrData = CUInt("&H" + StrDataPrm) 'Hex表記
                End Select
            Case INDEX_USR.SERVO
                StrData = CUInt("&H" + StrDataPrm) 'Hex表記
            Case INDEX_USR.TRQ
                Select Case IndexPrm
                    Case 15, 16, 17, 18, 19, 20
                        StrData = ValINT32(StrDataPrm)
                    Case Else
                        StrData = CUInt("&H" + StrDataPrm) 'Hex表記
                End Select
            Case INDEX_USR.DECJOG
                Select Case IndexPrm
                    Case 5, 8, 12, 13, 14, 15
                        StrData = ValINT32(StrDataPrm)
                    Case Else
                        StrData = CUInt("&H" + StrDataPrm) 'Hex表記
                End Select
            Case INDEX_USR.OTHER
                Select Case IndexPrm
                    Case 9, 15, 17, 18, 30, 31 _
                                     , 32, 33, 34, 35
                        StrData = ValINT32(StrDataPrm)
                    Case Else
                        StrData = CUInt("&H" + StrDataPrm) 'Hex表記
                End Select
        End Select
        Return StrData
    End Function
    ''' <summary>
    ''' Converts display text into the stored UInt32: INT32 fields take signed decimal and keep its
    ''' two's-complement bits ("-1" becomes Hex "FFFFFFFF", i.e. 4294967295), hex fields parse as
    ''' hex ("1A" becomes 26), and the rest parse as unsigned decimal; TxtBoxPrm_Leave calls
    ''' CheckTxtBoxPrms first, so the text is already normalised.
    ''' </summary>
    Private Function ConvText2Prm(ByVal DataPrmStr As String, ByVal IndexCategory As Short, ByVal IndexPrm As Integer) As UInt32
        'ConvText2Prm:テキストPRM表記をホストメモリ上の数値(UInt32)に変換
        Dim LngData As UInt32 = 0 '変換後の数値（Hex表記がある為、UInt型）
        Select Case IndexCategory
            Case INDEX_USR.KIHON
                Select Case IndexPrm
                    Case 4, 5 '時定数INT32
                        LngData = CUInt("&H" + Hex(CInt(DataPrmStr))) 'INT32表記
                    Case 6, 8, 9, 10, 11 _
                                     , 12, 13, 14, 15, 16, 17, 18
                        LngData = CUInt("&H" + DataPrmStr) 'Hex表記
                    Case Else
                        LngData = CUInt(DataPrmStr) 'Int表記
                End Select
            Case INDEX_USR.SERVO
                LngData = CUInt(DataPrmStr) 'Int表記
            Case INDEX_USR.TRQ
                Select Case IndexPrm
                    Case 13, 14
                        LngData = CUInt("&H" + DataPrmStr) 'Hex表記
                    Case 15, 16, 17, 18, 19, 20
                        LngData = CUInt("&H" + Hex(CInt(DataPrmStr))) 'INT32表記
                    Case Else
                        LngData = CUInt(DataPrmStr) 'Int表記
                End Select
            Case INDEX_USR.DECJOG
                Select Case IndexPrm
                    Case 5, 8, 12, 13, 14, 15
                        LngData = CUInt("&H" + Hex(CInt(DataPrmStr))) 'INT32表記
                    Case Else
                        LngData = CUInt(DataPrmStr) 'Int表記
                End Select
            Case INDEX_USR.OTHER
                Select Case IndexPrm
                    Case 9, 15, 17, 18, 30, 31 _
                                     , 32, 33, 34, 35
                        LngData = CUInt("&H" + Hex(CInt(DataPrmStr))) 'INT32表記
                    Case 13, 19
                        LngData = CUInt("&H" + DataPrmStr) 'Hex表記
                    Case Else
                        LngData = CUInt(DataPrmStr) 'Int表記
                End Select
        End Select
        Return LngData
    End Function
    ''' <summary>
    ''' The button Tag uses the same category * 100 + parameter scheme as the text boxes and picks
    ''' the modal dialog for that parameter; any other tag does nothing.
    ''' </summary>
    Friend Sub BtnPrm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim selectedTag As Short = CShort(TryCast(sender, Button).Tag)
        Select Case selectedTag
            Case 6
                Dim Dialog As New SetPrm_InstMethod
                Call Dialog.ShowDialog()
            Case 8
                Dim Dialog As New InputFuncSel
                Call Dialog.ShowDialog()
            Case 13
                Dim Dialog As New OutputFuncSel
                Call Dialog.ShowDialog()
            Case 17
                Dim Dialog As New SetPrm_IOLogic
                Call Dialog.ShowDialog()
            Case 213
                Dim Dialog As New SetPrm_TorqueLimit
                Call Dialog.ShowDialog()
            Case 214
                Dim Dialog As New SetPrm_TorqueResearch
                Call Dialog.ShowDialog()
            Case 413   ' アラームマスク選択
                Dim AlarmMskSel As New SetPrm_AlarmMaskSel
                Call AlarmMskSel.ShowDialog()
            Case 419
                Dim AlarmMskSel As New SetPrm_ComFormat
                Call AlarmMskSel.ShowDialog()
            Case Else
                '無し
        End Select
    End Sub

#Region "～パラメータライトプロテクト～"
    Friend Sub ResetPrmUser()
    End Sub
#End Region

    ''' <summary>
    ''' Marks this form as the current child form in CommForm whenever it becomes active.
    ''' </summary>
    Private Sub PrmUser_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        CommForm = ChildForm.FormPrmUser
    End Sub
    ''' <summary>
    ''' Each radio button's Tag holds its INDEX_USR value; the detail text is cleared because no
    ''' parameter is selected after switching.
    ''' </summary>
    Private Sub RB_Kihon_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Kihon.Click, _
        RB_Servo.Click, RB_Trq.Click, RB_DecJog.Click, RB_Other.Click
        Dim SelectCategory As Short = CShort(TryCast(sender, RadioButton).Tag)
        UpdatePanel(SelectCategory)
        TxtDetail.Text = ""
    End Sub
    ''' <summary>
    ''' Shows only the selected category's panel and checks its radio button; the radio handler
    ''' listens to Click, so setting Checked here does not call UpdatePanel again.
    ''' </summary>
    Private Sub UpdatePanel(ByVal SelectCategory As Short)
        Dim RadioButtonTbl As RadioButton() = New RadioButton() {RB_Kihon, RB_Servo, RB_Trq, RB_DecJog, RB_Other}
        For i As Short = INDEX_USR.KIHON To INDEX_USR.OTHER
            If i = SelectCategory Then
                PnlPrm(SelectCategory).Visible = True
                RadioButtonTbl(SelectCategory).Checked = True
            Else
                PnlPrm(i).Visible = False
            End If
        Next
        ViewCategory = SelectCategory
    End Sub
#Region "～PRMテキストボックス操作～" 'TxtBoxPrm
    ''' <summary>
    ''' Up moves to the previous parameter and Down or Enter to the next, wrapping across categories
    ''' 0 to 4 and around the ends, e.g. Up from tag 0 goes to the last parameter of OTHER, and Down
    ''' from the last KIHON parameter goes to tag 100.
    ''' </summary>
    Friend Sub TxtBoxPrm_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim SelTxtBox As TextBox
        Dim SelTag As Short
        Dim IndexCat As Short
        Dim IndexPrm As Short
        Dim IndexPrmNext As Short
        SelTxtBox = TryCast(sender, TextBox)
        '
        SelTag = CShort(SelTxtBox.Tag)
        IndexCat = SelTag \ 100 : IndexPrm = SelTag Mod 100
        'カーソルキーによる上下移動
        IndexPrmNext = IndexPrm
        Select Case e.KeyCode
            Case Keys.Up
                IndexPrmNext = IndexPrm - 1
                If IndexPrm = 0 Then
                    IndexCat = IndexCat - 1
                    If IndexCat = -1 Then
                        IndexCat = 4
                    End If
                    IndexPrmNext = GetCountPrm(IndexCat + 4) - 1
                End If
            Case Keys.Down, Keys.Enter
                IndexPrmNext = IndexPrm + 1
                If IndexPrm = GetCountPrm(IndexCat + 4) - 1 Then
                    IndexCat = IndexCat + 1
                    If IndexCat = 5 Then
                        IndexCat = 0
                    End If
                    IndexPrmNext = 0
                End If
        End Select
        If IndexPrmNext <> IndexPrm Then
            'カテゴリ変更への対応
            UpdatePanel(IndexCat)
            TxtBoxPrm(IndexCat, IndexPrmNext).Focus()
            'オートセレクト処理
            TxtBoxPrm_Enter(SelTxtBox, e)
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the detail text for the tag and selects the whole entry so that typing replaces
    ''' the value.
    ''' </summary>
    Friend Sub TxtBoxPrm_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim SelTxtBox As TextBox
        Dim SelTag As Short
        Dim IndexCat As Short
        Dim IndexPrm As Short
        SelTxtBox = TryCast(sender, TextBox)
        '
        SelTag = CShort(SelTxtBox.Tag)
        IndexCat = SelTag \ 100 : IndexPrm = SelTag Mod 100
        'Detailコメント更新
        UpdateTxtDetail(CShort(SelTxtBox.Tag))
        '
        'パラメータを選択状態にする
        TxtBoxPrm(IndexCat, IndexPrm).SelectAll()
    End Sub
    Friend Sub TxtBoxPrm_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Refreshes the detail text after each key, only for a text box that has a non-empty Name.
    ''' </summary>
    Friend Sub TxtBoxPrm_KeyUp(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim SelTxtBox As TextBox
        SelTxtBox = TryCast(sender, TextBox)
        If Not SelTxtBox Is Nothing AndAlso SelTxtBox.Name <> "" Then
            'Detailコメント更新
            UpdateTxtDetail(CShort(SelTxtBox.Tag))
        End If
    End Sub
    ''' <summary>
    ''' The order matters: the text is clamped and normalised, converted into ViewPrmUser, and the
    ''' whole category is redrawn from the stored value, so the box ends up showing the formatted
    ''' value actually kept.
    ''' </summary>
    Friend Sub TxtBoxPrm_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim SelTxtBox As TextBox
        Dim SelTag As Short
        Dim IndexCat As Short
        Dim IndexPrm As Short
        SelTxtBox = TryCast(sender, TextBox)
        '
        SelTag = CShort(SelTxtBox.Tag)
        IndexCat = SelTag \ 100 : IndexPrm = SelTag Mod 100
        'Data範囲チェック
        CheckTxtBoxPrms(SelTxtBox)
        '画面上の値を反映
        ViewPrmUser(IndexCat, IndexPrm) = ConvText2Prm(SelTxtBox.Text, IndexCat, IndexPrm)
        'ホストメモリ上の値を画面上へ表示
        RefreshPrmDisp(IndexCat)

        ' The jog and pulse tags are mirrored into FrmCommand right away, matching what
        ' CommComm_Copy does after a transfer.
        Select Case SelTag
            Case 310
                FrmCommand.txtJogPrm_V.Text = SelTxtBox.Text
            Case 311
                FrmCommand.txtJogPrm_A.Text = SelTxtBox.Text
            Case 312
                FrmCommand.TxtPulse0.Text = SelTxtBox.Text
            Case 313
                FrmCommand.TxtPulse1.Text = SelTxtBox.Text
            Case 314
                FrmCommand.TxtPulse2.Text = SelTxtBox.Text
            Case 315
                FrmCommand.TxtPulse3.Text = SelTxtBox.Text
        End Select
    End Sub
    ''' <summary>
    ''' Normalises a text box in place: depending on the driver version some tags are forced to "0",
    ''' hex-tag text is parsed as hex and written back in hex, and all other text goes through
    ''' MaxMinDec and is written back in decimal.
    ''' </summary>
    Friend Sub CheckTxtBoxPrms(ByRef TxtBox As TextBox)
        Dim Tag As Short = CShort(TxtBox.Tag)
        Dim IndexCate As Short = Tag \ 100
        Dim IndexPrm As Short = Tag Mod 100
        Dim Wk As String = TxtBox.Text
        Dim WkLng As Long = 0
        Dim ver As UInt16
        ver = grob_serial.GetDriverVersion(StsSerial.VersionDriver)

        ' For driver versions below 110 and below 112 the listed tags are set to "0"; none of them
        ' is a hex tag, so the forced value reaches the decimal branch.
        If ver < 110 Then
            If Tag = 221 OrElse Tag = 436 OrElse Tag = 437 OrElse Tag = 438 Then
                Wk = "0"
            End If
        End If
        If ver < 112 Then
            If Tag = 127 OrElse Tag = 439 Then
                Wk = "0"
            End If
        End If

        Select Case Tag
            Case 6, 8, 9, 10, 11, 12 _
               , 13, 14, 15, 16, 17, 18 _
               , 213, 214 _
               , 413, 419
                'Hex表記
                Try
                    ' A valid hex entry becomes its decimal string, e.g. "1A" gives "26"; too
                    ' large a value becomes UInt32.MaxValue before MaxMinDec, and any other parse
                    ' error gives "0".
                    Wk = CUInt("&H" + TxtBox.Text)
                Catch ex As OverflowException
                    Wk = UInt32.MaxValue
                Catch ex As Exception
                    Wk = "0"
                End Try

                WkLng = grob_status.MaxMinDec(Wk, GetStr("PrmMinMaxN", Tag))
                TxtBox.Text = Hex(WkLng)
            Case Else
                'Int表記
                WkLng = grob_status.MaxMinDec(Wk, GetStr("PrmMinMaxN", Tag))
                TxtBox.Text = WkLng
        End Select
    End Sub
    ''' <summary>
    ''' Detail strings are keyed by the parameter tag plus Lang_Offset, so every text box has its
    ''' own description per language.
    ''' </summary>
    Private Sub UpdateTxtDetail(ByVal IndexPrm As Short)
        TxtDetail.Text = grob_str.GetStr("PrmDetailN", CShort(IndexPrm + Lang_Offset))
    End Sub
#End Region

    ''' <summary>
    ''' Keeps the detail panel in a strip at the bottom and the category panel filling the space
    ''' above it, e.g. a height of 500 puts the detail panel at top 340 and gives the category panel
    ''' a height of 330.
    ''' </summary>
    Private Sub Prm_User_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        With Me
            If FlgInit Then
                With PnlDetail
                    .Left = 5 : .Top = (Me.Height) - 160
                    .Width = (Me.Width) - 160 : .Height = (Me.ClientSize.Height) - .Top - 5
                End With
                With PnlCategory
                    .Left = 5 : .Top = 5
                    .Width = (Me.Width) - 160 : .Height = (PnlDetail.Top) - 10
                End With
            End If
		  End With
    End Sub

    Private Sub SaveFile_Click(sender As Object, e As EventArgs) Handles BtnSaveFile.Click
        SavePrmFile()
    End Sub
    ''' <summary>
    ''' Filter index 1 (BIN_FILE) writes the binary image and any other index writes CSV; it returns
    ''' OK only after a successful write, which BtnSendFile_Click relies on.
    ''' </summary>
    Public Function SavePrmFile() As DialogResult
        SaveFileDialog1.Filter = BIN_FILE + "|" + CSV_FILE

        SaveFileDialog1.InitialDirectory = My.Settings.InitialDirectory
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            My.Settings.InitialDirectory = IO.Path.GetDirectoryName(SaveFileDialog1.FileName)
            Try
                If SaveFileDialog1.FilterIndex = 1 Then
                    '***Hex
                    Dim dest(856) As Long
                    For CatIDX As Integer = 0 To 4
                        For i As Integer = 0 To 99
                            dest(CatIDX * 100 + i) = ViewPrmUser(CatIDX, i)
                        Next
                    Next
                    For i As Integer = 0 To 99
                        dest(500 + i) = ViewLinkUnit(i)
                    Next
                    For i As Integer = 0 To 255
                        dest(600 + i) = ViewPrmSys(i)
                    Next
                    FileOpen(2, SaveFileDialog1.FileName, OpenMode.Binary, OpenAccess.Write)
                    FilePut(2, dest, , False, False)
                Else
                    Dim OneLine As String = ""
                    ' CSV layout: a header line, then one "N" + four-digit tag, name and value
                    ' line per user parameter, with a blank line after each category, followed by
                    ' the link unit and system rows.
                    FileOpen(2, SaveFileDialog1.FileName, OpenMode.Output, OpenAccess.Default)
                    OneLine = GetStr("PrmFile", 2 + Lang_Offset)
                    OneLine += "," + GetStr("PrmFile", 3 + Lang_Offset)
                    OneLine += "," + GetStr("PrmFile", 4 + Lang_Offset)
                    PrintLine(2, OneLine)
                    For CatIDX As Integer = 0 To 4
                        For i As Integer = 0 To (GetCountPrm(CatIDX + 4) - 1)
                            Dim data As Long = ViewPrmUser(CatIDX, i)
                            ' Values with bit 31 set are sign-extended to a negative Long, e.g.
                            ' 0xFFFFFFFF is written as -1 in decimal.
                            If (data And &H80000000) <> 0 Then
                                data = (&HFFFFFFFF00000000 Or data)
                            End If
                            ' Tag format example: category 2, parameter 5 gives "N0205".
                            OneLine = "N" & ((CatIDX * 100) + i).ToString("D4")
                            OneLine += "," + PrmInit.LblPrmName(CatIDX, i).Text
                            Dim ii As Integer
                            ' When no row matches, the loop ends with ii equal to the table
                            ' length, which selects decimal output below.
                            For ii = 0 To HexDsp_tbl.GetLength(0) - 1
                                If CatIDX = HexDsp_tbl(ii, 0) And i = HexDsp_tbl(ii, 1) Then
                                    Exit For
                                End If
                            Next ii
                            If (ii <> HexDsp_tbl.GetLength(0)) Then                                'HEX
                                ' Masking back to 32 bits undoes the sign extension, so -1 is
                                ' written as "FFFFFFFF".
                                OneLine += "," + Hex(CUInt(data And &HFFFFFFFFL))
                            Else
                                OneLine += "," + CStr(data)
                            End If
                            PrintLine(2, OneLine)
                        Next
                        OneLine = ""
                        PrintLine(2, OneLine)
                    Next
                    '
                    For i As Integer = 0 To 39
                        OneLine = "N" & (500 + i).ToString("D4")
                        OneLine += "," + CStr(FrmSprm.GridViewLinkUnit.Rows(i).Cells(FrmSprm.NameLinkUnit1.Index).Value)
                        OneLine += "," + CStr(FrmSprm.GridViewLinkUnit.Rows(i).Cells(FrmSprm.ValueLinkUnit1.Index).Value)
                        PrintLine(2, OneLine)
                    Next
                    OneLine = ""
                    PrintLine(2, OneLine)
                    For i As Integer = 0 To 223
                        Dim data As Long
                        data = FrmSprm.GridViewSystem.Rows(i).Cells(FrmSprm.ValueSystemPrm1.Index).Value
                        OneLine = "S" + i.ToString("D4")
                        OneLine += "," + CStr(FrmSprm.GridViewSystem.Rows(i).Cells(FrmSprm.NameSystemPrm1.Index).Value)
                        OneLine += "," + CStr(data) 'dataを１０進数の文字列に変換する
                        PrintLine(2, OneLine)
                    Next

                End If
                FileClose(2)

                ' Both dialogs keep only the file name, so the next open or save proposes the same
                ' name.
                SaveFileDialog1.FileName = IO.Path.GetFileName(SaveFileDialog1.FileName)
                OpenFileDialog1.FileName = IO.Path.GetFileName(SaveFileDialog1.FileName)
                Return Windows.Forms.DialogResult.OK
            Catch ex As Exception
                ' On any error file number 2 is closed and the exception is shown, and Cancel is
                ' returned.
                FileClose(2)
                MessageBox.Show(ex.ToString(), ex.Message)
                Return Windows.Forms.DialogResult.Cancel
            End Try
        Else
            Return Windows.Forms.DialogResult.Cancel
        End If
    End Function
    '
    Private Sub OpenFile_Click(sender As Object, e As EventArgs) Handles BtnOpenFile.Click
        ' Holding Shift, Ctrl and Alt together opens FrmMprm instead of the file dialog.
        If (Control.ModifierKeys And (Keys.Shift Or Keys.Control Or Keys.Alt)) = (Keys.Shift Or Keys.Control Or Keys.Alt) Then
            FrmMprm.Show()
            FrmMprm.Activate()
            FrmMprm.WindowState = FormWindowState.Normal
        Else
            ' The three filter entries only narrow what the user sees; LoadPrmFile chooses the
            ' format from the file's extension and length.
            OpenFileDialog1.Filter = BIN_FILE + "|" + BIN_FILE_SI2
            OpenFileDialog1.Filter += "|" + FrmMprm.BIN_FILE

            OpenFileDialog1.InitialDirectory = My.Settings.InitialDirectory
            If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                LoadPrmFile(OpenFileDialog1.FileName, 2)
                My.Settings.InitialDirectory = IO.Path.GetDirectoryName(OpenFileDialog1.FileName)
                OpenFileDialog1.FileName = OpenFileDialog1.SafeFileName
                SaveFileDialog1.FileName = OpenFileDialog1.SafeFileName
            End If
        End If
    End Sub
    ''' <summary>
    ''' Picks the format by extension: ".s3mt" goes to FrmMprm, ".prm" converts onto a default
    ''' image, and anything else is read as a binary image, in the fixed-length layout when the file
    ''' is exactly PROTTYPE_PRMFILE_LENGTH bytes. The image then fills ViewPrmUser, ViewLinkUnit and
    ''' ViewPrmSys; False is returned for a missing file, a cancelled driver choice or a read error.
    ''' </summary>
    Public Function LoadPrmFile(FullPath As String, FileNumber As Integer) As Boolean
        Dim RetVal As Boolean = False
        Dim src(856) As Long
        Dim src_ As Array = src
        Try
            If IO.File.Exists(FullPath) = False Then
                Return False
            End If
            If (System.IO.Path.GetExtension(FullPath)) = ".s3mt" Then
                FrmMprm.Show()
                FrmMprm.Activate()
                FrmMprm.WindowState = FormWindowState.Normal
                FrmMprm.LoadMotorPrmFile(FullPath, FileNumber)
                FileClose(FileNumber)
                Return True
            ElseIf (System.IO.Path.GetExtension(FullPath)) = ".prm" Then
                Dim DTSelDialog As DriverTypeSelect
                Dim AppPath As String
                Dim drvType As Integer
                ' When FlgINF is 1 the connected driver's code is used; otherwise the user picks a
                ' type, and cancelling aborts the load.
                If (grob_serial.StsSerial.FlgINF = 1) Then
                    drvType = grob_serial.StsSerial.CodeDriver
                Else
                    DTSelDialog = New DriverTypeSelect
                    If DTSelDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        Return False
                    Else
                        drvType = DTSelDialog.DriverType
                    End If
                End If

                ' drvType 1 selects one default image, and any other value the other; both are
                ' read from the application's own directory.
                If drvType = 1 Then
                    AppPath = "\Si-05DT_default.s3pm"
                Else
                    AppPath = "\Si-02DT_default.s3pm"
                End If

                FileOpen(FileNumber, My.Application.Info.DirectoryPath + AppPath, OpenMode.Binary, OpenAccess.Read)
                FileGet(FileNumber, src_, 1)
                src = src_
                '
                ConvertSi2ParameterFile(src, FullPath, FileNumber + 1)
                '
            Else
                FileOpen(FileNumber, FullPath, OpenMode.Binary, OpenAccess.Read)
                ' Only an exact length match selects the block layout; any other length is read as
                ' the 857-Long image.
                If CInt(FileLen(FullPath)) = PROTTYPE_PRMFILE_LENGTH Then
                    ReadProtTypeParameterFile(src, FileNumber)
                Else
                    FileGet(FileNumber, src_, 1)
                    src = src_
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), ex.Message)
            Return False
        Finally
            FileClose(FileNumber)
        End Try
        ' Every one of the 100 slots per category is copied, not just GetCountPrm of them; an
        ' exception part way shows the load-error message and returns False, leaving the slots
        ' copied before it already overwritten.
        Try
            For CatIDX As Integer = 0 To 4

                For i As Integer = 0 To 99
                    ViewPrmUser(CatIDX, i) = src(CatIDX * 100 + i)
                Next
                RefreshPrmDisp(CatIDX)
            Next
            '
            For i As Integer = 0 To 99
                ViewLinkUnit(i) = src(500 + i)
            Next
            For i As Integer = 0 To 255
                ViewPrmSys(i) = src(600 + i)
            Next
            FrmSprm.UpdateGridViewSystem()
            '書込ボタンをON
            BtnWriteServo.Enabled = True
            'パラメータファイル読込済み
            PrmUserSys_Read_Already = True
            RetVal = True
        Catch ex As Exception
			MessageBox.Show(GetStr("PrmFile", 5 + Lang_Offset), GetStr("FileMsg", 1 + Lang_Offset), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        Return RetVal
    End Function
    ''' <summary>
    ''' Reads 110 Integers from the .prm file and overlays the first 77 onto dest, which already
    ''' holds the default image, following Convert23_tbl; then dest(2) and dest(3) are reduced, and
    ''' four slots are rescaled when a motor type is confirmed.
    ''' </summary>
    Private Sub ConvertSi2ParameterFile(ByRef dest As Long(), FullPath As String, FileNumber As Integer)
        'ReadSi2ParameterFile
        Dim buf(109) As Integer
        Dim src_ As Array = buf
        Try
            FileOpen(FileNumber, FullPath, OpenMode.Binary, OpenAccess.Read)
            FileGet(FileNumber, src_, 1)
            buf = src_
        Catch ex As Exception
            Throw
        Finally
            FileClose(FileNumber)
        End Try
        '***
        '***DataConvert
        For srci As Integer = 0 To 76
            Dim dsti As Integer = Convert23_tbl(srci, 1)
            ' The mask turns a negative Integer into its unsigned Long value, e.g. -1 becomes
            ' 4294967295.
            Dim data As Long = buf(srci) And &HFFFFFFFFL '符号無しへ変換
            Select Case Convert23_tbl(srci, 0)
                Case ConvSi2.Asit
                    dest(dsti) = data
                    ' Some source words get extra handling by source index: word 3 is multiplied
                    ' by 10000, word 4 also sets the slot just before its target to 1, words 11
                    ' and 18 are also copied to dest(111) and dest(309), and word 57 sets the slot
                    ' just before its target to 0.
                    If srci = 3 Then    '加減速時間
                        dest(dsti) = data * 10000L
                    ElseIf srci = 4 Then    'センサ回転極数
                        dest(dsti - 1) = 1
                    ElseIf srci = 11 Then   '外部動作モード
                        dest(111) = data
                    ElseIf srci = 18 Then   'スムージング選択
                        dest(309) = data
                    ElseIf srci = 57 Then   '速度前向き伝達関数切替係数
                        dest(dsti - 1) = 0
                    End If
                ' Splits the low three bytes into consecutive slots, e.g. 0x030201 gives 1, 2 and
                ' 3; Bit4 also stores the top byte in a fourth slot.
                Case ConvSi2.Bit3
                    dest(dsti) = data And &HFFL
                    dest(dsti + 1) = (data And &HFF00L) \ &H100L
                    dest(dsti + 2) = (data And &HFF0000L) \ &H10000L
                Case ConvSi2.Bit4
                    dest(dsti) = data And &HFFL
                    dest(dsti + 1) = (data And &HFF00L) \ &H100L
                    dest(dsti + 2) = (data And &HFF0000L) \ &H10000L
                    dest(dsti + 3) = (data And &HFF000000L) \ &H1000000L
                ' 0 maps to 2000, and any other value is multiplied by 10 and capped at 2000, e.g.
                ' 150 gives 1500 and 250 gives 2000.
                Case ConvSi2.Trq
                    If data = 0 Then 'ゼロは
                        dest(dsti) = 2000L
                    Else
                        dest(dsti) = data * 10
                        If dest(dsti) > 2000L Then
                            dest(dsti) = 2000L
                        End If
                    End If
                Case Else '無し
            End Select
        Next
        ' dest(2) and dest(3) are divided by their greatest common divisor, e.g. 10000 and 4000
        ' become 5 and 2; if dest(2) still exceeds 65535, both are divided by the smallest whole
        ' offset that brings it within 65535 (100000 gives offset 2) and a warning is shown.
        Dim maxdev As Int32 = GetMaxDev(dest(2), dest(3))
        dest(2) = CInt(dest(2) / maxdev)
        dest(3) = CInt(dest(3) / maxdev)
        If dest(2) > UInt16.MaxValue Then
            Dim offset As Integer = 1
            Dim wkcoil As Long = dest(2)
            While wkcoil > UInt16.MaxValue
                offset += 1
                wkcoil = dest(2) / offset
            End While
            dest(2) = CInt(dest(2) / offset)
            dest(3) = CInt(dest(3) / offset)
            MessageBox.Show(GetStr("PrmStr", 100 + Lang_Offset), GetStr("PrmStr", 101 + Lang_Offset), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        '
        Dim MotType = New MotorTypeSelect
        ' Only a confirmed motor type rescales dest 0, 404, 410 and 412 by EncReso / Reso, where
        ' Reso is 800 when buf(80) is 5 or 6 and 1600 otherwise; e.g. an EncReso of 3200 with Reso
        ' 1600 doubles them.
        If MotType.ShowDialog = Windows.Forms.DialogResult.OK Then
            '指令分分子(センサー分解能) 
            Dim Reso As Integer
            If (buf(80) = 5 Or buf(80) = 6) Then
                Reso = 800
            Else
                Reso = 1600
            End If
            dest(0) = dest(0) * MotType.EncReso / Reso
            dest(404) = dest(404) * MotType.EncReso / Reso
            dest(410) = dest(410) * MotType.EncReso / Reso
            dest(412) = dest(412) * MotType.EncReso / Reso
        End If
    End Sub
    ''' <summary>
    ''' Recursive Euclid's algorithm with the larger argument first, e.g. (12, 18) swaps to (18,
    ''' 12), gives remainder 6, then (12, 6) has remainder 0 and returns 6.
    ''' </summary>
    Private Function GetMaxDev(a As Int32, b As Int32) As Int32
        If a < b Then
            Dim c As Int32 = a
            a = b
            b = c
        End If
        Dim r As Int32 = a Mod b
        Dim maxdev As Int32
        If r = 0 Then
            maxdev = b
        Else
            maxdev = GetMaxDev(b, r)
        End If
        Return maxdev
    End Function
    ''' <summary>
    ''' Reads 385 Longs from the file just opened and places the seven PrmSizeTbl blocks at indices
    ''' 0, 100 and so on up to 600, so the 224-entry last block fills slots 600 to 823; the final
    ''' value read is not placed.
    ''' </summary>
    Private Sub ReadProtTypeParameterFile(ByRef dest As Long(), FileNumber As Integer)
        Dim data(PrmSizeTbl(0) + PrmSizeTbl(1) + PrmSizeTbl(2) + PrmSizeTbl(3) + PrmSizeTbl(4) + PrmSizeTbl(5) + PrmSizeTbl(6)) As Long
        Dim data_ As Array = data
        FileGet(FileNumber, data_)
        data = data_
        Dim IdxPrm As Integer
        Dim IdxCateg As Integer
        Dim indexp As Integer = 0
        For IdxCateg = 0 To 6
            For IdxPrm = 0 To PrmSizeTbl(IdxCateg) - 1
                dest(IdxCateg * 100 + IdxPrm) = data(indexp)
                indexp += 1
            Next
        Next
    End Sub

    ''' <summary>
    ''' Shows a notice, lets the user save the parameters, and sends the mail only when the save
    ''' returns OK.
    ''' </summary>
    Private Sub BtnSendFile_Click(sender As Object, e As EventArgs) Handles BtnSendFile.Click
        MessageBox.Show(grob_str.GetStr("MesStr", 17 + Lang_Offset), grob_str.GetStr("PrmStr", 0 + Lang_Offset))
        If (SavePrmFile() = Windows.Forms.DialogResult.OK) Then
            Dim subject As String = grob_str.GetStr("PrmStr", 6 + Lang_Offset)
            Dim body As String = grob_str.GetStr("PrmStr", 7 + Lang_Offset)
            SendMail(subject, body)
        End If
    End Sub
End Class
