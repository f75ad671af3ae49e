''' <summary>
''' A form for viewing and editing a table of correction values. The table lives in the shared array
''' ViewHoseiTbl, where each entry is an unsigned 16-bit word, and the grid shows each entry as a
''' signed number. The values can be loaded from a binary file, saved to a binary or CSV file, or
''' read from and written to the servo. Servo transfers go in blocks of up to 32 entries. The
''' transfer state is held in NowRWaddress (the current offset into the table) and PrmHoseiRRRW
''' (which table the command builders target). The start routines set that state and issue the first
''' RR_mk or RW_mk. Each reply handler then advances the progress bar and either issues the next
''' block or finishes by refreshing the grids and closing the progress display.
''' </summary>
Public Class Prm_Hosei
    Public Const DEFAULT_HEIGHT As Integer = 322
    Public Const DEFAULT_WIDTH As Integer = 350

    Private PrmHoseiRRRW As RRRW_PrmHosei

    Friend BIN_FILE, CSV_FILE As String

    Private NowRWaddress As UInt16
    Private RW_SeqCnt As RWseq

    Private Sub Prm_Hosei_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Settings are loaded before the grid rows are created and the captions are set.
        LoadSetting_PrmHosei()
        InitGridHosei()
        InitStr_PrmHosi()
    End Sub

    '********************************************************************************************************
    '　機能：
    '　引数：なし
    '　戻値：なし
    '　備考：System GridView の初期化
    '********************************************************************************************************
    Private Sub InitGridHosei()
        With GridViewHosei
            .Rows.Clear()
            ' Each row header is "N" plus 1000 more than the row index, so row 0 is N1000 and row
            ' 265 is N1265, and every value cell starts at 0.
            .Rows.Add(266)

            For i As Integer = 0 To 265
                .Rows(i).HeaderCell.Value = "N" + (i + 1000).ToString
                .Rows(i).Cells(Me.ValueHosei1.Index).Value = 0
            Next
        End With
    End Sub

    Private Sub PrmHosei_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Enter
        ' Records this form in the shared CommForm when it becomes active.
        CommForm = ChildForm.FormPrmHosei
    End Sub

#Region "イベント呼び出し処理"
    '********************************************************************************************************
    '　機能：
    '　引数：なし
    '　戻値：なし
    '********************************************************************************************************
    Private Sub GridViewHosei_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridViewHosei.CellEndEdit
        Dim ix As Integer = e.RowIndex
        Dim ip As Integer = e.ColumnIndex

        GridViewHosei.EndEdit()
    End Sub

    '********************************************************************************************************
    '　機能：
    '　引数：なし
    '　戻値：なし
    '********************************************************************************************************
    Private Sub Tbl_Writ_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing is always cancelled, so the form is never disposed; an ordinary close only hides
        ' it, which keeps the grid and transfer state for the next time it is shown.
        e.Cancel = True
        If e.CloseReason = CloseReason.MdiFormClosing Then
            ' MDI のユーザーインターフェースを使ってユーザーがウィンドウを閉じようとした場合、
            ' このフォームは閉じない
        Else
            ' フォームを閉じずに隠すことができる
            Me.Hide()
        End If
    End Sub

    Private Sub BtnSaveLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnLoadFile.Click, BtnSaveFile.Click
        ' One handler serves both buttons and picks the action by comparing the sender.
        If sender Is BtnLoadFile Then
            LoadFile()
        ElseIf sender Is BtnSaveFile Then
            SaveFile()
        End If
    End Sub
#End Region

    Friend Sub LoadFile()
        OpenFileDialog1.Filter = BIN_FILE
        OpenFileDialog1.InitialDirectory = My.Settings.InitialDirectory
        If OpenFileDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            My.Settings.InitialDirectory = System.IO.Path.GetDirectoryName(OpenFileDialog1.FileName)
            ' FileGet fills this Int64 array from the start of the file as 8-byte values, the same
            ' layout SaveFile writes; only the first SIZE_PRM_HOSEITBL elements are copied into
            ' the table.
            Dim buf(SIZE_PRM_HOSEITBL) As Int64
            Dim ary As Array = buf
            Try
                FileOpen(2, OpenFileDialog1.FileName, OpenMode.Binary, OpenAccess.Read)
                FileGet(2, ary, 1)
                FileClose(2)
                buf = ary
            Catch ex As Exception
                MessageBox.Show(ex.ToString, ex.Message)
                ' The file is closed in the Catch too, so a failed read does not leave file number
                ' 2 open for the next load or save.
                FileClose(2)
                Exit Sub
            End Try


            ' Both dialogs keep only the bare file name, so the next load or save opens with it
            ' prefilled.
            OpenFileDialog1.FileName = OpenFileDialog1.SafeFileName
            SaveFileDialog1.FileName = OpenFileDialog1.SafeFileName
            Try
                ' After the copy, both this grid and FrmTrqRsch are refreshed from the table, and
                ' PrmHosei_Read_Already marks the table as holding real data; any exception in
                ' this block is ignored.
                For ix = 0 To SIZE_PRM_HOSEITBL - 1
                    ViewHoseiTbl(ix) = buf(ix)
                Next ix
                UpdateGridViewSystem()
                FrmTrqRsch.UpdateGridView()
                Me.BtnSaveFile.Enabled = True
                PrmHosei_Read_Already = True
            Catch ex As Exception
            End Try
        End If
    End Sub


    Friend Sub SaveFile()
        ' FilterIndex 1 selects the binary format and any other index selects CSV; LoadFile offers
        ' only the binary filter.
        SaveFileDialog1.Filter = BIN_FILE & "|" & CSV_FILE
        SaveFileDialog1.InitialDirectory = My.Settings.InitialDirectory
        If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            My.Settings.InitialDirectory = System.IO.Path.GetDirectoryName(SaveFileDialog1.FileName)
            Try
                ' The grid's edits are copied into ViewHoseiTbl first, so both formats save what
                ' is shown.
                UpdateInternalArray()
                ' Entries are widened to Long, so each takes 8 bytes in the file, matching the
                ' Int64 reads in LoadFile.
                Dim Longhosei(SIZE_PRM_HOSEITBL) As Long

                If SaveFileDialog1.FilterIndex = 1 Then
                    'データセットのフッダー情報をファイルに書き込む
                    For i As Integer = 0 To SIZE_PRM_HOSEITBL - 1
                        Longhosei(i) = ViewHoseiTbl(i)
                    Next i
                    FileOpen(2, SaveFileDialog1.FileName, OpenMode.Binary, OpenAccess.Write)
                    FilePut(2, Longhosei)
                    FileClose(2)

                Else
                    Dim buf As String = ""
                    ' The CSV file has a header line from the string table, then one line per
                    ' entry holding the row name and the stored unsigned value; a grid value of -1
                    ' is saved as "N1000,65535".
                    FileOpen(2, SaveFileDialog1.FileName, OpenMode.Output)
                    buf = GetStr("CprmStr", 3 + Lang_Offset)
                    buf += "," & GetStr("CprmStr", 5 + Lang_Offset)
                    PrintLine(2, buf)

                    For i As Integer = 0 To SIZE_PRM_HOSEITBL - 1
                        Dim hoseiifo As Long = ViewHoseiTbl(i)
                        ' D4 pads the number to four digits; 1000+i already has four digits for
                        ' each index here.
                        buf = "N" & (1000 + i).ToString("D4")
                        buf += "," & hoseiifo

                        PrintLine(2, buf)
                    Next
                    FileClose(2)
                End If
                SaveFileDialog1.FileName = IO.Path.GetFileName(SaveFileDialog1.FileName)
                OpenFileDialog1.FileName = IO.Path.GetFileName(SaveFileDialog1.FileName)
            Catch ex As Exception
                FileClose(2)
                MessageBox.Show(ex.ToString(), ex.Message)
            End Try
        End If
    End Sub

    Private Sub BtnRWHosei_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnReadHosei.Click, BtnWriteHosei.Click
        NowRWaddress = &H7000
        NowRWaddress = 0
        If sender Is BtnReadHosei Then
            ' The wait caption shown in FrmCommSts depends on whether a read or a write was
            ' started.
            ReadSv_Start()
            FrmCommSts.LblWaitStr.Text = GetStr("MesStr", 24 + Lang_Offset)
        Else
            WriteSv_Start()
            FrmCommSts.LblWaitStr.Text = GetStr("MesStr", 25 + Lang_Offset)
        End If

        ' プログレスバー初期化とデータセット
        InitProgress(FrmCommSts.ProgressBar1, Roundup(SIZE_PRM_HOSEITBL, 32), 0, 1)

        FrmCommSts.ShowDialog()
        ' 通信処理を定周期タイマーへ任せる
    End Sub

    ''' <summary>
    ''' The selector that RR_mk_PrmHosei, RW_mk_PrmHosei and RR_recv_PrmHosei switch on; For_Nothing
    ''' makes the builders return empty text and the handlers do nothing.
    ''' </summary>
    Private Enum RRRW_PrmHosei As Short
        For_Nothing
        For_HoseiTbl
    End Enum
    Private Enum RWseq As Short
        seq_NON
        seq_READ
        seq_Write
    End Enum

    '********************************************************************************************************
    '　機能：サーボからパラメータ補正値を読み込む処理の呼び出し
    '　引数：なし
    '　戻値：なし
    '********************************************************************************************************
    Friend Sub ReadSv_Start()

        ' The offset must be reset before RR_mk, because the command builder and
        ' ReceivePrmHoseiTable both read and advance it.
        NowRWaddress = 0
        RW_SeqCnt = RWseq.seq_READ
        PrmHoseiRRRW = RRRW_PrmHosei.For_HoseiTbl
        RR_mk(PurposeCmd.For_PrmHosei)
    End Sub
    '********************************************************************************************************
    '　機能：パラメータ補正値をサーバに書き込む処理の呼び出し
    '　引数：なし
    '　戻値：なし
    '********************************************************************************************************
    Friend Sub WriteSv_Start()
        NowRWaddress = 0
        ' Grid edits are copied into ViewHoseiTbl before the first block is built, so the servo
        ' receives what is shown.
        UpdateInternalArray()

        RW_SeqCnt = RWseq.seq_Write
        PrmHoseiRRRW = RRRW_PrmHosei.For_HoseiTbl
        RW_mk(PurposeCmd.For_PrmHosei)
    End Sub
    '********************************************************************************************************
    '　機能：GridViewからReadTable(補正値 実値)を更新する
    '　引数：なし
    '　戻値：なし
    '　備考：
    '********************************************************************************************************
    Private Sub UpdateInternalArray()
        Dim intVal As Integer
        Dim valU As UInt16
        ' A negative grid value is stored as its 16-bit two's complement by adding 65536, so -1
        ' becomes 65535 and -32768 becomes 32768. Empty or non-numeric cells become 0, and so do
        ' out-of-range values, because the UInt16 assignment throws: 70000 fails directly, and
        ' -70000 + 65536 = -4464 fails too.
        For i As Integer = 0 To SIZE_PRM_HOSEITBL - 1
            Try
                intVal = GridViewHosei.Rows(i).Cells(Me.ValueHosei1.Index).Value
                If intVal < 0 Then
                    valU = intVal + &H10000
                Else
                    valU = intVal
                End If
            Catch ex As Exception
                valU = 0
            End Try
            ViewHoseiTbl(i) = valU
        Next
    End Sub
    Friend Sub UpdateGridViewSystem()
        Dim val As Integer
        For i As Integer = 0 To SIZE_PRM_HOSEITBL - 1
            ' This is the inverse of UpdateInternalArray: stored values above 32767 are shown
            ' negative, so 65535 appears as -1 and 32768 as -32768.
            If ViewHoseiTbl(i) > &H7FFF Then
                val = ViewHoseiTbl(i) - &H10000
            Else
                val = ViewHoseiTbl(i)
            End If
            GridViewHosei.Rows(i).Cells(Me.ValueHosei1.Index).Value = val
        Next i
    End Sub

    '********************************************************************************************************
    '　機能：サーボからデータを読み込み中にキャンセルしたとき
    '　引数：なし
    '　戻値：なし
    '********************************************************************************************************
    Friend Sub CancelComm()
        ' Only schedules the progress display to close; NowRWaddress is reset when the next
        ' transfer starts.
        ProgClose_timer = 2             ' 2秒後にプログレスバーを消去する
    End Sub

    '*********************************************************************************************************
    '　機能：サーボパラメータのRRコマンドを作成するサブルーチン
    '　引数：なし
    '　戻値：cmdTxt                   RRコマンド
    '　備考：
    '*********************************************************************************************************
    Friend Function RR_mk_PrmHosei() As String
        Dim cmdTxt As String = ""

        Select Case PrmHoseiRRRW
            Case RRRW_PrmHosei.For_HoseiTbl
                ' The table start address, its total size and the current offset are passed on,
                ' and RRComMake builds the read request for the current block from them.
                cmdTxt = RRComMake(STARTADD_HOSEITBL, SIZE_PRM_HOSEITBL, NowRWaddress)

            Case Else

        End Select
        Return cmdTxt
    End Function

    Friend Function RW_mk_PrmHosei() As String
        Dim TxBuf As String = ""

        Select Case PrmHoseiRRRW
            Case RRRW_PrmHosei.For_HoseiTbl
                TxBuf = WritePrmHoseiTbl()

            Case Else
        End Select
        Return TxBuf
    End Function
    Private Function WritePrmHoseiTbl() As String
        Dim TxBuf As String = ""
        Dim addstr As String = ""
        Dim cntStr As String = ""

        ' The address is the table start plus the current offset in four hex digits, and the count
        ' is the number of remaining entries capped at 32. For example, 40 remaining entries give
        ' one block of 32 (count "20") and then one of 8.
        addstr = FormatHex(STARTADD_HOSEITBL + NowRWaddress, 4)
        Dim cnt As UInt16 = SIZE_PRM_HOSEITBL - NowRWaddress

        If cnt > 32 Then cnt = 32

        cntStr = Hex(cnt)

        For i As Integer = 0 To cnt - 1
            Dim hosei As UInt16 = ViewHoseiTbl(NowRWaddress)
            ' Each value is appended in unpadded hex, so 65535 becomes "FFFF" and 5 becomes "5".
            TxBuf += ";" & Hex(hosei)
            ' The offset advances while the block is built rather than when the reply arrives, so
            ' RW_recv_PrmHosei can test it to decide whether another block follows.
            NowRWaddress += 1
        Next
        TxBuf = "RW;" & addstr & ";" & cntStr & TxBuf
        Return TxBuf
    End Function


    Friend Sub RR_recv_PrmHosei()
        Select Case PrmHoseiRRRW
            Case RRRW_PrmHosei.For_HoseiTbl
                ReceivePrmHoseiTable()
            Case Else

        End Select
    End Sub
    Private Sub ReceivePrmHoseiTable()
        ProgressNext(FrmCommSts.ProgressBar1)
        Try
            ' The first RcvDtSize-1 received words are stored at the current offset; an offset
            ' that runs past the table throws, and that is turned into RequestCancel below.
            For i As Integer = 0 To RcvDtSize - 2

                ViewHoseiTbl(NowRWaddress) = RecvDt(i)
                NowRWaddress += 1
            Next i

            ' While entries remain, the next read request is issued. Otherwise the offset is
            ' reset, the builders are idled, the table is marked as read, and both grids are
            ' refreshed.
            If NowRWaddress < SIZE_PRM_HOSEITBL Then
                PrmHoseiRRRW = RRRW_PrmHosei.For_HoseiTbl
                RR_mk(PurposeCmd.For_PrmHosei)                  ' 次のブロックを読み込むコマンド作成
            Else
                NowRWaddress = 0
                PrmHoseiRRRW = RRRW_PrmHosei.For_Nothing
                PrmHosei_Read_Already = True

                UpdateGridViewSystem()
                FrmTrqRsch.UpdateGridView()
                ' インジケータをフェードアウトさせる
                ProgClose_timer = 2
            End If
        Catch ex As Exception
            RequestCancel = True
        End Try
    End Sub
    Friend Sub RW_recv_PrmHosei()
        ' The bar advances once per acknowledged write block, matching the step count set in
        ' BtnRWHosei_Click.
        ProgressNext(FrmCommSts.ProgressBar1)

        Select Case PrmHoseiRRRW
            Case RRRW_PrmHosei.For_HoseiTbl
                Try
                    ' The offset already points past the last block sent, so equal to the table
                    ' size means every entry has been written.
                    If NowRWaddress < SIZE_PRM_HOSEITBL Then
                        RW_mk(PurposeCmd.For_PrmHosei)

                    Else
                        PrmHoseiRRRW = RRRW_PrmHosei.For_Nothing

                        ' サーボに書き込みが完了したことを知らせる
                        Send_Cmd("FLSCT;0")

                        ' インジケータをフェードアウトさせる
                        ProgClose_timer = 2
                    End If
                Catch ex As Exception
                    ' A failure while building the next block stops the transfer through
                    ' RequestCancel, and the message is shown to the user.
                    RequestCancel = True
                    MessageBox.Show(ex.Message, "ERROR !!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

            Case Else
        End Select
    End Sub
End Class
