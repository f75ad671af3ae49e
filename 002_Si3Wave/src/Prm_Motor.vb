' Edits a table of 128 motor parameters for each of 20 motor slots, held in the shared
' ViewMotorPrm array indexed by slot and parameter number, and moves that table between the grid,
' the device and files. The grid only ever shows the slot picked in CmbMotor: edits are pushed
' into the array, and slot changes swap the grid contents. Device transfers walk NowRWaddress from
' &H7000 in blocks of 32 words; each reply handler stores or sends the next block until the whole
' 20×128 range is done. Binary files hold the array as Long values, and CSV files hold a readable
' dump. Copy and paste buttons use a private 128-word buffer.
Imports System.IO
Imports System.Management.Instrumentation

Public Class Prm_Motor
    Inherits System.Windows.Forms.Form

    Public Const DEFAULT_HEIGHT As Integer = 430
    Public Const DEFAULT_WIDTH As Integer = 596
    ''' <summary>
    ''' Read or write phase of the current transfer; CommEnd sets it back to seq_NON.
    ''' </summary>
    Dim RW_SeqCnt As RWseq
    ''' <summary>
    ''' Slot whose values the grid currently shows, kept so the grid can be saved into the array
    ''' before switching to another slot.
    ''' </summary>
    Dim MotorTypeSel As Integer
    ''' <summary>
    ''' Next device address to transfer. Offset from &amp;H7000 maps to slot = offset \ 128 and
    ''' parameter = offset Mod 128.
    ''' </summary>
    Dim NowRWaddress As UShort
    ''' <summary>
    ''' Buffer for one slot's 128 parameters, filled by Copy and read by Paste and Paste All.
    ''' </summary>
    Dim ClipBoard(127) As UShort
    Friend BIN_FILE As String
    Friend CSV_FILE As String

    Private Enum RWseq As Short
        seq_NON = 0
        seq_READ = 1
        seq_Write = 2
    End Enum

    ''' <summary>
    ''' Settings load first, before any grid rows exist. Each row's name comes from GetDataNameAdd
    ''' using the hex text of address &amp;H7000 plus the row number.
    ''' </summary>
    Private Sub Prm_Motor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call LoadSetting_PrmMotor()
        Const AvailAddr As Integer = &H7000

        Dim rowcnt As Integer
        With GridViewMotor
            For rowcnt = 0 To 127
                Dim tmp As String = FormatHex(AvailAddr + rowcnt, 4)
                GridViewMotor.Rows.Add()
                .Rows(rowcnt).HeaderCell.Value = "M" + rowcnt.ToString("D3")
                .Rows(rowcnt).Cells(NameMotorPrm.Index).Value = GetDataNameAdd(tmp)
            Next
        End With

        For dcmb As Integer = 0 To 19
            Me.CmbMotor.Items.Add(dcmb)
        Next
        ' Setting the index raises CmbMotor_SelectedIndexChanged, which fills the new grid rows
        ' from slot 0.
        Me.CmbMotor.SelectedIndex = 0

        InitStr_PrmMotor()
    End Sub

    Private Sub Prm_Motor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        CommForm = ChildForm.FormPrmMotor
    End Sub

    ''' <summary>
    ''' Each finished cell edit is copied into the array for the selected slot at once, so Copy,
    ''' Save and Write see it without a slot change.
    ''' </summary>
    Private Sub GridViewMotor_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridViewMotor.CellEndEdit
        Dim rowidx As Integer = e.RowIndex
        Dim colidx As Integer = e.ColumnIndex
        Me.GridViewMotor.EndEdit()
        UpdateInternalArray(Me.CmbMotor.SelectedItem)
    End Sub

    Private Sub Prm_Motor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The close is always cancelled, so the form and its grid survive. It is hidden unless the
        ' MDI parent is closing.
        e.Cancel = True

        If e.CloseReason <> CloseReason.MdiFormClosing Then
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Order matters: the grid still holds the old slot's values, so it is saved under MotorTypeSel
    ''' before that field changes and the grid reloads.
    ''' </summary>
    Private Sub CmbMotor_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbMotor.SelectedIndexChanged
        UpdateInternalArray(MotorTypeSel)
        MotorTypeSel = Me.CmbMotor.SelectedItem
        UpdateGridViewData()
    End Sub

    Private Sub BtnRWMotor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReadMotor.Click, BtnWriteMotor.Click
        ' Both buttons start at the first address. A read asks for the first block, then shows the
        ' modal progress dialog, whose 80 steps match 80 blocks of 32 words.
        NowRWaddress = &H7000US
        If sender Is BtnReadMotor Then
            Me.RW_SeqCnt = RWseq.seq_READ

            Call RR_mk(PurposeCmd.For_PrmMotor)
            FrmCommSts.LblWaitStr.Text = GetStr("MesStr", 24 + Lang_Offset)
            InitProgress(FrmCommSts.ProgressBar1, 80, 0, 1)
            FrmCommSts.ShowDialog()
        Else
            Call StartWriteServo()
        End If
    End Sub

    ''' <summary>
    ''' Grid values are committed first so the write sends what the user sees. Each block is then
    ''' built by MakeMtblDataWrite and acknowledged in RW_recv_PrmMotor.
    ''' </summary>
    Friend Sub StartWriteServo()
        NowRWaddress = &H7000US
        Call UpdateInternalArray(Me.CmbMotor.SelectedItem)
        RW_SeqCnt = RWseq.seq_Write

        Call RW_mk(PurposeCmd.For_PrmMotor)

        FrmCommSts.LblWaitStr.Text = GetStr("MesStr", 25 + Lang_Offset)
        InitProgress(FrmCommSts.ProgressBar1, 80, 0, 1)
        FrmCommSts.ShowDialog()
    End Sub

    Friend Sub CancelComm()
        ' Sets the same ProgClose_timer value that CommEnd sets.
        ProgClose_timer = 2
    End Sub

    ''' <summary>
    ''' Builds the read request "RR;address;count" for the block at NowRWaddress with a count of 32.
    ''' It does not advance the address, because the reply handler does that.
    ''' </summary>
    Friend Function MakeMtblDataRead() As String
        Dim AdrS, DataS As String
        AdrS = FormatHex(NowRWaddress, 4)
        DataS = FormatHex(32, 4)
        MakeMtblDataRead = "RR" + ";" + AdrS + ";" + DataS
    End Function

    ''' <summary>
    ''' Builds "RW;address;count" followed by 32 values in hex without padding, so a value of 10 is
    ''' sent as "A". NowRWaddress moves past the block, so calling this again builds the next block.
    ''' </summary>
    Friend Function MakeMtblDataWrite() As String
        Dim AdrS As String = FormatHex(NowRWaddress, 4)
        Dim DataS As String = FormatHex(32, 4)
        Dim wkstr As String = "RW" + ";" + AdrS + ";" + DataS
        Dim cnt As Integer

        For cnt = 0 To 31
            Dim ySel As UShort '(ViewMotorPrm)第一要素の値(=機種)
            Dim xSel As UShort '(ViewMotorPrm)第二要素の値(=パラメタ番号)
            ' Example: address &H7085 gives offset 133, so xSel = 5 and ySel = (133 - 5) / 128 =
            ' 1, which is slot 1, parameter 5.
            xSel = (NowRWaddress - &H7000US) Mod 128UI
            ySel = ((NowRWaddress - &H7000US) - xSel) / 128
            wkstr = wkstr + ";" + Hex(ViewMotorPrm(ySel, xSel))

            NowRWaddress = NowRWaddress + 1US
        Next
        Return (wkstr)
    End Function

    ''' <summary>
    ''' Stores RecvDt(0) through RecvDt(RcvDtSize - 2) at consecutive addresses, then either
    ''' finishes or requests the next block.
    ''' </summary>
    Friend Sub RR_recv_PrmMotor()
        Dim Data16 As UShort
        Dim num As Integer
        Dim ySel As UShort '(ViewMotorPrm)第一要素の値(=機種)
        Dim xSel As UShort '(ViewMotorPrm)第二要素の値(=パラメタ番号)
        Try
            ProgressNext(FrmCommSts.ProgressBar1)

            For num = 0 To RcvDtSize - 2
                xSel = (NowRWaddress - &H7000US) Mod 128UI
                ySel = ((NowRWaddress - &H7000US) - xSel) / 128
                ViewMotorPrm(ySel, xSel) = RecvDt(num)
                NowRWaddress = NowRWaddress + 1US
            Next
            ' 31231 is one below &H7000 + 2560 = 31232. After the 80th block of 32 words the
            ' address reaches 31232 and the read ends.
            If NowRWaddress >= 31231 Then
                CommEnd(True)
                PrmMotor_Read_Already = True
            Else
                Call RR_mk(PurposeCmd.For_PrmMotor)
            End If
        Catch ex As Exception
            RequestCancel = True
            CommEnd(False)
        End Try
    End Sub

    Friend Sub RW_recv_PrmMotor()
        ProgressNext(FrmCommSts.ProgressBar1)

        ' Uses the same end address as the read. The final acknowledge closes the transfer and
        ' then sends "FLSCT;2"; otherwise the next block goes out.
        If NowRWaddress >= 31231 Then
            CommEnd(True)
            Call Send_Cmd("FLSCT;2")
        Else
            Call RW_mk(PurposeCmd.For_PrmMotor)
        End If
    End Sub

    ''' <summary>
    ''' Resets the sequence, triggers the dialog close and reloads the grid from the array, whether
    ''' the transfer succeeded or not.
    ''' </summary>
    Friend Sub CommEnd(ByVal normal As Boolean)
        RW_SeqCnt = RWseq.seq_NON
        ProgClose_timer = 2
        Call UpdateGridViewData()
    End Sub

    Private Sub UpdateGridViewData()
        For index As Integer = 0 To &H7FUS
            GridViewMotor.Rows(index).Cells(ValueMotorPrm.Index).Value = ViewMotorPrm(Me.CmbMotor.SelectedItem, index)
        Next
    End Sub

    ''' <summary>
    ''' A cell value that cannot be converted to UShort, for example text or a value above 65535, is
    ''' stored as 0 instead of raising an error.
    ''' </summary>
    Private Sub UpdateInternalArray(ByVal msel As Integer)
        For index As Integer = 0 To &H7FUS
            Dim val As UShort
            Try
                val = Me.GridViewMotor.Rows(index).Cells(ValueMotorPrm.Index).Value
            Catch ex As Exception
                val = 0
            End Try
            ViewMotorPrm(msel, index) = val
        Next
    End Sub

    'ファイルを開くボタン押下イベントプロシージャ
    Private Sub BtnOpenMotor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOpenMotor.Click
        Me.OpenFileDialog1.Filter = BIN_FILE 'タイプ指定
        Me.OpenFileDialog1.InitialDirectory = My.Settings.InitialDirectory 'InitialDirectory指定
        'OKボタンがクリックされたとき、選択されたファイル名を表示する
        If Me.OpenFileDialog1.ShowDialog() <> DialogResult.Cancel Then
            LoadMotorPrmFile(Me.OpenFileDialog1.FileName, 2)
            ' 作業フォルダー情報を保存
            My.Settings.InitialDirectory = System.IO.Path.GetDirectoryName(Me.OpenFileDialog1.FileName)
            'フォルダーと拡張子を除いたデフォルトファイル名に現在選択されているファイル名を維持する。
            Me.OpenFileDialog1.FileName = Me.OpenFileDialog1.SafeFileName
            Me.SaveFileDialog1.FileName = Me.OpenFileDialog1.SafeFileName
        End If
    End Sub

    ''' <summary>
    ''' Returns False when the file is missing or cannot be read. The open file uses the VB file
    ''' number passed in.
    ''' </summary>
    Public Function LoadMotorPrmFile(ByVal FullPath As String, ByVal FileNumber As Integer) As Boolean
        Dim result As Boolean = False
        ' Holds 2561 Longs, which is one more than the 20 × 128 values copied out. This matches
        ' the array written by the binary save.
        Dim FileData(2560) As Long
        Dim SrcArray As Array

        If Not System.IO.File.Exists(FullPath) Then
            Return False
        End If
        SrcArray = FileData
        Try
            FileOpen(FileNumber, FullPath, OpenMode.Binary, OpenAccess.Read)   ' ファイルを開く
            FileGet(FileNumber, SrcArray, 1)
            FileClose(FileNumber)
            FileData = SrcArray
        Catch ex As System.Exception
            MessageBox.Show(ex.ToString(), ex.Message)
            Return False
        Finally
            FileClose(FileNumber)
        End Try

        ' Converting a Long outside the UShort range throws. The empty Catch then leaves the
        ' earlier slots loaded and returns False.
        Try
            For indexM As Integer = 0 To 19
                For indexP As Integer = 0 To 127
                    ViewMotorPrm(indexM, indexP) = FileData(indexM * 128 + indexP)
                Next
            Next
            FrmMprm.UpdateGridViewData()
            PrmMotor_Read_Already = True
            result = True
        Catch ex As System.Exception
        End Try
        Return result
    End Function


    'ファイルに保存ボタン押下イベントプロシージャ
    Private Sub BtnSaveMotor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveMotor.Click
        Me.SaveFileDialog1.Filter = BIN_FILE + "|" + CSV_FILE 'タイプ指定
        Me.SaveFileDialog1.InitialDirectory = My.Settings.InitialDirectory 'InitialDirectory指定
        'OKボタンがクリックされたとき、選択されたファイル名を表示する
        If Me.SaveFileDialog1.ShowDialog() <> DialogResult.Cancel Then
            ' 作業フォルダー情報を保存
            My.Settings.InitialDirectory = System.IO.Path.GetDirectoryName(Me.SaveFileDialog1.FileName)

            Try
                ' FilterIndex 1 is the BIN_FILE entry, the first part of the filter string.
                If Me.SaveFileDialog1.FilterIndex() = 1 Then
                    'Bin
                    Dim Filedata(2560) As Long

                    Dim indexdata As Integer = 0
                    For indexM As Integer = 0 To 19
                        For indexP As Integer = 0 To 127
                            Filedata(indexdata) = ViewMotorPrm(indexM, indexP)
                            indexdata += 1
                        Next
                    Next
                    FileOpen(2, SaveFileDialog1.FileName, OpenMode.Binary, OpenAccess.Write)
                    FilePut(2, Filedata)
                Else
                    'Csv
                    Dim wkStr As String = ""
                    FileOpen(2, SaveFileDialog1.FileName, OpenMode.Output)
                    ' For each slot the CSV holds a title line with the slot index, a column
                    ' header line, 128 lines of "M0000,name,value" and a blank line. Names come
                    ' from the grid rows, so they are the same for every slot.
                    For indexM As Integer = 0 To 19
                        wkStr = GetStr("MprmStr", 6 + Lang_Offset) + "," + CStr(indexM)
                        'CSV形式で書き込み
                        PrintLine(2, wkStr)
                        wkStr = GetStr("MprmStr", 3 + Lang_Offset)
                        wkStr = wkStr + "," + GetStr("MprmStr", 4 + Lang_Offset)
                        wkStr = wkStr + "," + GetStr("MprmStr", 5 + Lang_Offset)
                        'CSV形式で書き込み
                        PrintLine(2, wkStr)
                        Dim cDat As Long
                        For indexP As Integer = 0 To 127
                            cDat = ViewMotorPrm(indexM, indexP)
                            wkStr = "M" + indexP.ToString("D4")
                            wkStr = wkStr + "," + CStr(GridViewMotor.Rows(indexP).Cells(NameMotorPrm.Index).Value) 'パラメータ名
                            wkStr = wkStr + "," + CStr(cDat) 'データ
                            'CSV形式で書き込み
                            PrintLine(2, wkStr)
                        Next
                        wkStr = ""
                        PrintLine(2, wkStr)
                    Next
                End If
                FileClose(2)
                Me.SaveFileDialog1.FileName = System.IO.Path.GetFileName(Me.SaveFileDialog1.FileName)
                Me.OpenFileDialog1.FileName = System.IO.Path.GetFileName(Me.SaveFileDialog1.FileName)
            Catch ex As System.Exception
                FileClose(2)
                MessageBox.Show(ex.ToString(), ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies from the array, not the grid. Edits are already there because CellEndEdit commits
    ''' them.
    ''' </summary>
    Private Sub BtnPrmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrmCopy.Click
        For index As Integer = 0 To &H7FUS
            Me.ClipBoard(index) = ViewMotorPrm(Me.CmbMotor.SelectedItem, index)
        Next
    End Sub

    Private Sub BtnPrmPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrmPaste.Click
        For index As Integer = 0 To &H7FUS
            ViewMotorPrm(Me.CmbMotor.SelectedItem, index) = ClipBoard(index)
        Next
        UpdateGridViewData()
    End Sub

    ''' <summary>
    ''' Copies the buffer into all 20 slots, overwriting every parameter of each.
    ''' </summary>
    Private Sub BtnPrmPasteAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrmPasteAll.Click
        For inx1 As Integer = 0 To 19
            For inx2 As Integer = 0 To &H7FUS
                ViewMotorPrm(inx1, inx2) = ClipBoard(inx2)
            Next
        Next
        UpdateGridViewData()
    End Sub

    ''' <summary>
    ''' Spreads a text across parameter &amp;H40 of consecutive slots, one character code per slot,
    ''' after first clearing that parameter in every slot. For example, "AB" gives slot 0 = 65 and
    ''' slot 1 = 66. Characters after the 19th are dropped.
    ''' </summary>
    Friend Sub EncodeMotorModelString(ByVal str As String)
        Dim index As Integer
        Dim StringLength As Integer = str.Length
        If StringLength > 19 Then
            StringLength = 19
        End If
        For index = 0 To UBound(ViewMotorPrm, 1)
            ViewMotorPrm(index, &H40US) = 0
        Next
        For index = 0 To StringLength - 1
            ViewMotorPrm(index, &H40US) = Asc(str.Substring(index, 1))
        Next
        UpdateGridViewData()
    End Sub
End Class
