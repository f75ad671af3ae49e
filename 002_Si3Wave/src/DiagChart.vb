''' <summary>
''' Form that reads a block of diagnostic history words from the device, shows them in a grid, and
''' saves or loads that block as a binary or CSV file. Reading starts at word &amp;H100 and repeats
''' read requests, each built from NowAddress, until the reply handler has filled DeviceDataArray up
''' to &amp;H1FFF; UpdateGridView then turns the array into grid text. Each of the 31 history
''' columns reads its own block of 256 words, so column n takes word n*&amp;H100 + monitor address.
''' The rows come from language tables: every named monitor address in superuser mode, otherwise a
''' fixed list of 24. LoadFile fills the same array from disk and redraws through the same display
''' path.
''' </summary>
Public Class DiagChart

    Public Const DEFAULT_HEIGHT As Integer = 388
    Public Const DEFAULT_WIDTH As Integer = 500

    ''' <summary>
    ''' Count of history slots plus one: the grid shows slots 1 to 31, and each read request asks
    ''' for this many words.
    ''' </summary>
    Private Const NUM_MON_HIS As Integer = 32  'モニタ履歴数
    Private Const NUM_MON_DATA As Integer = 24
    Friend BIN_FILE As String
    Friend CSV_FILE As String

    ''' <summary>
    ''' Next device word to request and store; it moves forward as each reply is copied in.
    ''' </summary>
    Private NowAddress As UShort

    ''' <summary>
    ''' Device image of 8192 words, indexed by device address; only &amp;H100 and above is filled by
    ''' a read.
    ''' </summary>
    Private DeviceDataArray(8191) As UShort

    Private Sub DiagChart_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        InitStr_DiagChart()
        InitGridViewColumn()
    End Sub

    Private Sub DiagChart_Enter(sender As Object, e As EventArgs) Handles Me.Enter
        CommForm = ChildForm.FormDiagChart
    End Sub

    Private Sub DiagChart_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing only hides the form, so the instance and the data it has read stay in place for
        ' the next time it is shown.
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub BtnReadServo_Click(sender As Object, e As System.EventArgs) Handles BtnReadServo.Click
        InitGridViewData()
    End Sub

    Private Sub BtnLoadFile_Click(sender As Object, e As System.EventArgs) Handles BtnLoadFile.Click
        LoadFile()
    End Sub

    Private Sub BtnSaveFile_Click(sender As Object, e As System.EventArgs) Handles BtnSaveFile.Click
        SaveFile()
    End Sub

    Private Sub BtnSendFile_Click(sender As Object, e As System.EventArgs) Handles BtnSendFile.Click
        '言語ドメイン対応(メール送付時の資料添付確認メッセージをMesStrで設定)
        MessageBox.Show(GetStr("MesStr", (23 + LANG_OFFSET)), GetStr("MonSinStr", (0 + LANG_OFFSET)))
        ' Mail is sent only when the file was actually written; a cancelled dialog or a failed
        ' binary write returns Cancel.
        If SaveFile() = DialogResult.OK Then
            '電子メールの件名と本文をMonSinStrで設定
            Dim stSbj As String = GetStr("MonSinStr", (7 + LANG_OFFSET))
            Dim stTxt As String = GetStr("MonSinStr", (8 + LANG_OFFSET))
            SendMail(stSbj, stTxt)
        End If
    End Sub

    ' デフォルトスタイルに一致する列をつくる
    Private Sub InitGridViewColumn()
        Dim Index As Integer
        With DataGridView1
            ' Adds history columns Diag1 to Diag31. Later code addresses history column n as
            ' Unit.Index + n, so these columns must sit right after the Unit column.
            For Index = 1 To 31
                Dim colnew As DataGridViewColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
                colnew.Name = "Diag" & Index
                colnew.HeaderText = GetStr("DtCorrectStr", (7 + LANG_OFFSET)) & Index.ToString
                colnew.ReadOnly = True
                colnew.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                colnew.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
                colnew.DefaultCellStyle.BackColor = System.Drawing.Color.Beige
                colnew.Width = 75
                .Columns.Add(colnew)
            Next
        End With
    End Sub

    ' 初期グリッドに変更する
    Friend Sub InitGridViewData()
        ''''''''''''''''''''''''''''''''''''''''''''''
        '-行数設定

        With DataGridView1
            ' Rebuilds the rows only when the grid is empty or its row count does not fit the
            ' current mode. More than 24 rows means superuser rows are showing to a normal user,
            ' and 24 or fewer means the reverse, so a mode change forces a rebuild.
            If (.Rows.Count = 0) Or ((FlgSuperUser = False) And (.Rows.Count > (NUM_MON_DATA))) Or ((FlgSuperUser = True) And (.Rows.Count <= (NUM_MON_DATA))) Then
                .Rows.Clear()

                If FlgSuperUser = True Then
                    Dim address As Integer
                    Dim rowidx As Integer = 0
                    For address = &H0 To &HFF
                        '言語ドメイン対応(アドレスに対してIDForDataDomainを見に行く)
                        Dim strNameData As String = GetStrID("NameData" & LANG_SEL & FormatHex(address, 4))

                        ' Addresses with no name, or with the table's 'no data' name, get no row.
                        ' WriteRowValue applies the same test, which keeps the row numbers in
                        ' step.
                        If (strNameData <> "") And (strNameData <> GetStr("NameNonData", (0 + LANG_OFFSET))) Then
                            .Rows.Add(1)
                            ' The address is shown in decimal with three digits, e.g. address 5
                            ' becomes "D005: " before the name.
                            strNameData = "D" & address.ToString("D3") & ": " & strNameData 'モニタアドレス付加
                            .Rows(rowidx).Cells(DiagName.Index).Value = strNameData

                            .Rows(rowidx).Cells(Unit.Index).Value = "-"

                            Dim spnIdx As Integer
                            For spnIdx = 1 To (Num_Mon_His - 1)
                                .Rows(rowidx).Cells(Unit.Index + spnIdx).Value = "0"
                            Next
                            rowidx += 1
                        End If
                    Next
                Else
                    .Rows.Add(NUM_MON_DATA)

                    Dim rowIdx As Integer
                    For rowIdx = 0 To NUM_MON_DATA - 1
                        .Rows(rowIdx).Cells(DiagName.Index).Value = GetStr("DiagMonName", (((rowIdx) + LANG_OFFSET)))
                        .Rows(rowIdx).Cells(Unit.Index).Value = GetStr("DiagMonUnit", (((rowIdx) + LANG_OFFSET)))
                        Dim spnIdx As Integer
                        For spnIdx = 1 To (NUM_MON_HIS - 1)
                            .Rows(rowIdx).Cells(Unit.Index + spnIdx).Value = "0"
                        Next
                    Next
                End If
            End If
        End With
        ''''''''''''''''''''''''''''''''''''''''''''''

        If StsSerial.FlgINF = 1 Then
            ' The grid is only reset here; reading starts only when the serial interface flag is
            ' 1.
            ReadSv_Start()
        End If
    End Sub

    Private Sub ReadSv_Start()
        ' Reading begins at the block for history slot 1; words below &H100 are never requested.
        NowAddress = &H100
        RR_mk(PurposeCmd.For_DiagChart)
        FrmCommSts.LblWaitStr.Text = GetStr("MesStr", (NUM_MON_DATA + LANG_OFFSET))
        InitProgress(FrmCommSts.ProgressBar1, &H1E00, 0, 1)
        FrmCommSts.ShowDialog()
    End Sub

    Friend Sub CancelComm()
        ' Sets the same close signal used when reading ends normally, so no further request
        ' follows.
        ProgClose_timer = 2
    End Sub

    Friend Function RR_make_DiagChart() As String
        Dim stAdr As String = FormatHex(NowAddress, 4)
        Dim stNum As String = FormatHex(Num_Mon_His, 4)
        ' Request text, e.g. "RR;0100;0020" for the first block of 32 words when FormatHex gives
        ' four uppercase hex digits.
        Return "RR;" & stAdr & ";" & stNum
    End Function

    Friend Sub RR_recv_DiagChart()
        Try
            With FrmCommSts
                ProgressPls(.ProgressBar1, RcvDtSize - 2)
            End With

            Dim i As Integer
            ' Copies reply words 0 to RcvDtSize-2 in order, advancing NowAddress once per word.
            For i = 0 To RcvDtSize - 2
                DeviceDataArray(NowAddress) = RecvDt(i)
                NowAddress += 1
            Next
            '''''''''''''''''''''''''''''''''''''''''''''''
            If NowAddress < &H1FFF Then
                RR_mk(PurposeCmd.For_DiagChart)
            Else
                '画面更新処理
                UpdateGridView()
                ProgClose_timer = 2
            End If

        Catch ex As Exception
            ' Any error, such as an index past the end of the array, sets RequestCancel and sends
            ' no further request, so reading stops.
            RequestCancel = True
            Exit Sub
        End Try
    End Sub

    Private Sub UpdateGridView()
        With DataGridView1
            '''' 取得データ表示処理 ''''
            Dim rowIdx As Integer
            If FlgSuperUser = True Then
                Dim i As Integer
                rowIdx = 0
                For i = 0 To 255
                    ' Rows only exist for named addresses, so the row index moves forward only
                    ' when WriteRowValue finds a name for the address.
                    If WriteRowValue(rowIdx, i) Then
                        '行の更新
                        rowIdx += 1
                    End If
                Next
            Else
                Dim rowIdx2 As Integer
                For rowIdx2 = 0 To NUM_MON_DATA - 1
                    ' In normal mode each fixed row takes its device address from the DiagMonAdr
                    ' table; this lookup uses no language offset.
                    rowIdx = CInt(GetStr("DiagMonAdr", rowIdx2))
                    WriteRowValue(rowIdx2, rowIdx)

                    '回転速度の場合は実速度を算出して表示
                    If (GetStr("DiagMonUnit", (rowIdx2 + LANG_OFFSET)) = "min-1") Then
                        Dim rowIdx1 As Integer
                        For rowIdx1 = 1 To NUM_MON_HIS - 1
                            Try
                                Dim vali As Integer
                                vali = CInt(.Rows(rowIdx2).Cells(Unit.Index + rowIdx1).Value) * 60 / 10000
                                .Rows(rowIdx2).Cells(Unit.Index + rowIdx1).Value = vali.ToString
                            Catch ex As Exception
                                .Rows(rowIdx2).Cells(Unit.Index + rowIdx1).Value = "error"
                            End Try
                        Next rowIdx1
                    End If
                Next rowIdx2
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills one row from DeviceDataArray for address adr and returns False, writing nothing, when
    ''' the address has no name. The data type comes from a table keyed by two hex digits of the
    ''' address; a type not listed below leaves the cells unchanged.
    ''' </summary>
    Private Function WriteRowValue(row As Integer, adr As Integer) As Boolean
        ' 値を抽出して設定するだけの処理
        '言語ドメイン対応(アドレスに対してIDForDataDomainを見に行く)
        Dim strNameData As String = GetStrID("NameData" & LANG_SEL & FormatHex(adr, 4))
        If (strNameData <> "") And (strNameData <> GetStr("NameNonData", (0 + LANG_OFFSET))) Then
            With DataGridView1
                '言語ドメイン対応(アドレスに対してIDForDataDomainを見に行き、データサイズを確定する)
                Dim strFormat As String = GetStrID("DataSizeSin" & FormatHex(adr, 2))
                Dim ColIdx As Integer
                For ColIdx = 1 To Num_Mon_His - 1
                    Dim MultiAddress As Integer
                    ' Slot n of address adr lives at n*&H100 + adr, e.g. slot 2 of address &H10 is
                    ' word &H210.
                    MultiAddress = (&H100 * ColIdx) + adr
                    Select Case strFormat
                        Case "U16"
                            .Rows(row).Cells(Unit.Index + ColIdx).Value = DeviceDataArray(MultiAddress)
                        Case "U32"
                            Dim wkValue As UInt32
                            ' 32-bit values take the next word as the high half: high*65536 + low.
                            wkValue = (DeviceDataArray(MultiAddress + 1) * &H10000UI) + DeviceDataArray(MultiAddress)
                            .Rows(row).Cells(Unit.Index + ColIdx).Value = wkValue
                        Case "INT16"
                            Dim wkValue As Int16
                            wkValue = ValINT16(Hex(DeviceDataArray(MultiAddress)))

                            .Rows(row).Cells(Unit.Index + ColIdx).Value = wkValue
                        Case "INT32"
                            Dim wkValue As Int32
                            ' The signed 32-bit value is built from eight hex digits, high word
                            ' first, and handed to ValINT32.
                            wkValue = ValINT32(FormatHex(DeviceDataArray(MultiAddress + 1), 4) & FormatHex(DeviceDataArray(MultiAddress), 4))
                            .Rows(row).Cells(Unit.Index + ColIdx).Value = wkValue
                        Case "HEX16"
                            .Rows(row).Cells(Unit.Index + ColIdx).Value = FormatHex(DeviceDataArray(MultiAddress), 4) & "h"
                        Case "HEX32"
                            Dim wkValue As UInt32
                            wkValue = (DeviceDataArray(MultiAddress + 1) * &H10000UI) + DeviceDataArray(MultiAddress)
                            .Rows(row).Cells(Unit.Index + ColIdx).Value = FormatHex(wkValue, 8) & "h"
                    End Select
                    ' Only the first row gets tooltips, found in the alarm table by the first four
                    ' characters of the shown value.
                    If (row = 0) Then
                        .Rows(row).Cells(Unit.Index + ColIdx).ToolTipText = GetStrID("ALM" & LANG_SEL & (.Rows(row).Cells(Unit.Index + ColIdx).Value.ToString).Substring(0, 4))
                    End If
                Next
            End With
            Return True
        Else
            Return False
        End If
    End Function

    Friend Function LoadFile() As DialogResult

        OpenFileDialog1.Filter = BIN_FILE

        OpenFileDialog1.InitialDirectory = My.Settings.InitialDirectory
        LoadFile = OpenFileDialog1.ShowDialog()

        ' キャンセルされた場合  
        If LoadFile = DialogResult.Cancel Then
            Exit Function
        End If
        My.Settings.InitialDirectory = System.IO.Path.GetDirectoryName(OpenFileDialog1.FileName)

        ' The file holds 8192 Long values, eight bytes each, the same layout SaveFile writes.
        Dim tempData(8191) As Long

        'ここから処理  
        Try
            FileOpen(2, OpenFileDialog1.FileName, OpenMode.Binary, OpenAccess.Read)
            FileGet(2, tempData, 1)
            FileClose(2)
        Catch exp As Exception
            MessageBox.Show(exp.ToString, exp.Message)
            LoadFile = DialogResult.Cancel
            Exit Function
        Finally
            FileClose(2)
        End Try

        ' Only the bare file name is kept in both dialogs, so the next dialog opens in the
        ' remembered folder and proposes this name.
        OpenFileDialog1.FileName = OpenFileDialog1.SafeFileName
        SaveFileDialog1.FileName = OpenFileDialog1.SafeFileName

        Dim adr As Integer
        ' Element 8191 is not copied. Each Long is narrowed to a UShort, so a stored value outside
        ' 0 to 65535 raises an overflow here, outside the Try.
        For adr = 0 To 8190
            DeviceDataArray(adr) = tempData(adr)
        Next
        UpdateGridView()
    End Function

    Friend Function SaveFile() As DialogResult

        ' Each of BIN_FILE and CSV_FILE must be a complete "description|pattern" pair for this
        ' joined filter to parse. Filter 1 is then binary, and any other index is CSV.
        SaveFileDialog1.Filter = BIN_FILE & "|" & CSV_FILE

        SaveFileDialog1.InitialDirectory = My.Settings.InitialDirectory

        ' キャンセルされた場合  
        SaveFile = SaveFileDialog1.ShowDialog()
        If SaveFile = DialogResult.Cancel Then
            Exit Function
        End If
        My.Settings.InitialDirectory = System.IO.Path.GetDirectoryName(SaveFileDialog1.FileName)

        If SaveFileDialog1.FilterIndex = 1 Then
            Try
                ' Widens each word to a Long so the file matches the 8192-Long layout LoadFile
                ' reads back.
                Dim tempData(8191) As Long
                Dim adr As Integer
                For adr = 0 To 8190
                    tempData(adr) = DeviceDataArray(adr)
                Next
                FileOpen(2, SaveFileDialog1.FileName, OpenMode.Binary, OpenAccess.Write)
                FilePut(2, tempData)
            Catch exp As Exception
                MessageBox.Show(exp.ToString, exp.Message)
                SaveFile = DialogResult.Cancel
            Finally
                FileClose(2)
            End Try
        Else
            ' The CSV choice writes what the grid shows, not the raw array.
            SaveCSV(DataGridView1, SaveFileDialog1.FileName)
        End If

        ' Keeps only the bare file name in both dialogs, as LoadFile does.
        SaveFileDialog1.FileName = System.IO.Path.GetFileName(SaveFileDialog1.FileName)
        OpenFileDialog1.FileName = System.IO.Path.GetFileName(SaveFileDialog1.FileName)

    End Function

End Class
