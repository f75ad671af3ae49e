' Reads 256 16-bit diagnostic words from a connected device over the serial link, shows them by
' name and type in a grid, and saves, reloads or mails them. StartDiagRead zeroes the shared
' counter ReadNumInfo and asks grob_serial for a read. Each reply goes to RR_recv_MonSin, which
' appends its words to ViewSin and asks again until 256 words are held; DecodeInfoAlarm then fills
' the grid. ReadServoMain builds each RR command from the same counter. Opening a binary file
' refills ViewSin directly and uses the same decoding.
Imports System.IO

Public Class MonSin

    '*************************************************
    'メモ　mk d700h 16 (D700 ～ D71f: 32データ x 16)
    '*************************************************

    Friend Const SIZE_MNT As UInt16 = 256
    Private Const NUM_READMNT As Int16 = 16

    ''' <summary>
    ''' Count of words stored in ViewSin so far; it is the next free slot and the offset of the next
    ''' read address.
    ''' </summary>
    Private ReadNumInfo As UInt16

    ''' <summary>
    ''' SaveMNT joins these with a pipe, so the binary entry is filter index 1 and the CSV entry is
    ''' index 2.
    ''' </summary>
    Friend BIN_FILE As String
    Friend CSV_FILE As String

    ''' <summary>
    ''' Raw words in device order; word 0 selects the alarm name, and index i is shown as address
    ''' Di.
    ''' </summary>
    Private ViewSin(SIZE_MNT - 1) As UInt16
    '-------------------------------------------------------------------
    Private Sub MonSin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '  フォーム生成時の処理	
        Call InitGridViewMNTList()
        Call InitStr_MonSin()   '文字列設定

    End Sub

    Friend Sub StartDiagRead()
        ' Both buttons stay disabled until DecodeInfoAlarm has shown a full set of 256 words.
        BtnSendMNT.Enabled = False
        BtnSaveMNT.Enabled = False
        ReadNumInfo = 0

        Call grob_serial.RR_mk(grob_serial.PurposeCmd.For_MonSin)
    End Sub


    Friend Sub RR_recv_MonSin()

        With GridViewMNTLIST
            ' Every reply word except the last is stored, so RcvDtSize - 1 words are taken.
            For i As Integer = 0 To RcvDtSize - 2
                ViewSin(ReadNumInfo) = RecvDt(i)
                ReadNumInfo += 1
            Next
            ' At 256 words the data is decoded; otherwise the next block is requested from the
            ' advanced counter.
            If (ReadNumInfo >= SIZE_MNT) Then
                Call DecodeInfoAlarm()		'履歴を表示する
            Else
                Call grob_serial.RR_mk(grob_serial.PurposeCmd.For_MonSin)
            End If
        End With

    End Sub

    Private Sub DecodeInfoAlarm()
        Dim n, m As Integer
        Dim strBuf As String

        n = 0           'ブランクの数 
        ' m is the next grid row, so rows stay packed with no gaps for skipped addresses.
        m = 0

        'アラーム名称を表示
        LblNameALM.Text = GetStrID("ALM" & CType(LANG_SEL, String) _
                                        & FormatHex(ViewSin(0), 4))

        ' An index whose name lookup is empty or equals the NameNonData placeholder gets no row.
        For i As Integer = 0 To ViewSin.Length - 1
            With GridViewMNTLIST
                strBuf = GetStrID("NameData" & CType(LANG_SEL, String) & FormatHex(i, 4))

                Select Case strBuf
                    Case ""
                        Continue For
                    Case GetStr("NameNonData", Lang_Offset)
                        n += 1
                        Continue For
                End Select
                ' The address is three decimal digits, e.g. i = 5 gives D005.
                .Rows(m).Cells(AddMNT.Index).Value = "D" + i.ToString("D3")
                .Rows(m).Cells(NameMNT.Index).Value = strBuf
                'タイプにより値へ代入
                Select Case GetStrID("DataSizeSin" & FormatHex(i, 2))
                    Case "U16"
                        .Rows(m).Cells(ValueMNT.Index).Value = ViewSin(i)
                    Case "U32"
                        ' The high word is at i + 1 and the low word at i: low 0001h and high
                        ' 0002h give 2 * 65536 + 1 = 131073.
                        Dim wk As UInt32 = ViewSin(i + 1) * 65536UI + ViewSin(i)
                        .Rows(m).Cells(ValueMNT.Index).Value = wk
                    Case "INT16"
                        Dim wk As Int16 = ValINT16(Hex(ViewSin(i)))
                        .Rows(m).Cells(ValueMNT.Index).Value = wk
                    Case "INT32"
                        ' Parsed from the high word's hex digits followed by the low word's.
                        Dim wk As Int32 = ValINT32(FormatHex(ViewSin(i + 1), 4) & FormatHex(ViewSin(i), 4))
                        .Rows(m).Cells(ValueMNT.Index).Value = wk
                    Case "HEX16"
                        .Rows(m).Cells(ValueMNT.Index).Value = FormatHex(ViewSin(i), 4) & "h"
                    Case "HEX32"
                        Dim wk As UInt32 = ViewSin(i + 1) * 65536UI + ViewSin(i)
                        .Rows(m).Cells(ValueMNT.Index).Value = FormatHex(wk, 8) & "h"
                End Select
                m += 1
                n += 1
            End With
        Next
        BtnSendMNT.Enabled = True
        BtnSaveMNT.Enabled = True

    End Sub

    Friend Function ReadServoMain() As String
        Dim MesBuf As String = ""
        Dim wk As UInt16 = 0        '番地を計算

        ' Once all 256 words are read, an empty string is returned.
        If (ReadNumInfo >= SIZE_MNT) Then Return MesBuf
        ' With ReadMNTHist 0 and 16 words read, 256 * 1 + 16 = 272, so Hex gives "110" and the
        ' command starts "RR;110;".
        wk += SIZE_MNT * (FrmAlarm.ReadMNTHist + 1) + ReadNumInfo
        '診断情報を読み出し: RR;d700h;16
        Dim DATA_NO_STR As String = Hex(wk)
        Dim DATA_SIZE_STR As String = FormatHex(NUM_READMNT, 4)

        MesBuf = "RR;" + DATA_NO_STR + ";" + DATA_SIZE_STR
        Return MesBuf
    End Function

    Private Sub InitGridViewMNTList()

        With GridViewMNTLIST
            .Rows.Clear()
            ' 257 rows, so every row index m, which is at most 256, exists.
            .Rows.Add(SIZE_MNT + 1)
        End With

    End Sub

    Private Sub BtnSaveMNT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveMNT.Click
        Call SaveMNT()
    End Sub
    Private Function SaveMNT() As DialogResult
        ' One more element than ViewSin, so the bin file holds 256 words widened to 4-byte
        ' Integers, plus a trailing zero.
        Dim Dt(0 To (SIZE_MNT)) As Integer

        With SaveFileDialog1
            .Filter = BIN_FILE + "|" + CSV_FILE 'ファイルの種類に表示する書式
            .InitialDirectory = My.Settings.InitialDirectory
            ' Returns Cancel on a cancelled dialog or a failed write; BtnSendMNT_Click sends mail
            ' only on OK.
            If .ShowDialog = DialogResult.Cancel Then Return DialogResult.Cancel
            Try
                If (.FilterIndex = 1) Then
                    '--- binファイル ---
                    For i As Integer = 0 To ViewSin.Count - 1
                        Dt(i) = ViewSin(i)
                    Next
                    FileOpen(2, .FileName, OpenMode.Binary, OpenAccess.Write)
                    FilePut(2, Dt)
                    FileClose(2)
                Else
                    '--- csvファイル ---
                    Call SaveCSV(GridViewMNTLIST, .FileName)
                End If

                FileClose(2)
                '-- フォルダの保存 --
                My.Settings.InitialDirectory = Path.GetDirectoryName(.FileName)
                .FileName = Path.GetFileName(.FileName)
                OpenFileDialog1.FileName = Path.GetFileName(.FileName)

            Catch ex As Exception
                FileClose(2)
                MessageBox.Show(ex.ToString(), ex.Message)
                Return DialogResult.Cancel
            End Try
        End With
        Return DialogResult.OK

    End Function

    Private Sub BtnOpenMNT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOpenMNT.Click
        Dim wk(SIZE_MNT - 1) As Integer
        Dim Dt As Array = wk

        With OpenFileDialog1
            .Filter = BIN_FILE 'ファイルの種類に表示する書式
            .InitialDirectory = My.Settings.InitialDirectory
            If .ShowDialog = DialogResult.Cancel Then Exit Sub

            Try
                FileOpen(2, .FileName, OpenMode.Binary, OpenAccess.Read)
                ' Reads 256 Integers from byte 1, matching SaveMNT's layout; the trailing element
                ' is not read.
                FileGet(2, Dt, 1)
                wk = Dt
                For i As Integer = 0 To ViewSin.Count - 1
                    ' Narrowing to UInt16 throws on an out-of-range value, which the Catch reports
                    ' instead of decoding.
                    ViewSin(i) = wk(i)
                Next
                Call DecodeInfoAlarm()   'データを表示する
            Catch ex As Exception
                MessageBox.Show(ex.ToString(), ex.Message)

            Finally
                FileClose(2)
            End Try
            '-- フォルダの保存 --
            My.Settings.InitialDirectory = Path.GetDirectoryName(.FileName)
            OpenFileDialog1.FileName = OpenFileDialog1.SafeFileName
            SaveFileDialog1.FileName = OpenFileDialog1.SafeFileName
        End With

    End Sub

    Private Sub BtnSendMNT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSendMNT.Click
        Dim sbjName, strMes As String
        MessageBox.Show(GetStr("MesStr", 23 + Lang_Offset), GetStr("MonSinStr", 0 + Lang_Offset))
        'メール送信----
        If SaveMNT() <> DialogResult.OK Then Exit Sub
        sbjName = GetStr("MonSinStr", 7 + Lang_Offset)
        strMes = GetStr("MonSinStr", 8 + Lang_Offset)
        Call SendMail(sbjName, strMes)      'メールに履歴を送信
    End Sub

    Private Sub MonSin_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Call Clear_Cmd()
        ' Closing is cancelled and the form hidden, so this instance and its data are kept for the
        ' next show.
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub Monsin_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        CommForm = ChildForm.FormMonSin
    End Sub

End Class
