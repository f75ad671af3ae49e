''' <summary>
''' Gathers program-wide state and helpers in one module: constants, one shared variable per form,
''' C-style numeric conversions, WinForms setup routines, CSV exchange for grids and mail launching.
''' The device address ranges are inclusive word ranges, and several are sized to match the table
''' counts declared beside them. The hex converters turn strings read from or written to the device
''' into fixed-width signed 16- or 32-bit values, and the Format functions go the other way for
''' display. SaveCSV writes the layout ReadCSV expects: a header record, then one record per row,
''' with the header cell in field 0.
''' </summary>
Module grob_tbl
    '*************************************************
    '定数宣言
    Public Const SOFTWARE_VERSION As Short = 103
    Friend Const STR_PASSWORD As String = "L6203"
    Friend Const MAIL_SICUTY As String = "support@vendor.example"
    Friend Const MAIL_TEST As String = "tester@vendor.example"
    ''' <summary>
    ''' Percent-encoded line break, meant for mailto bodies built by SendMail, where a raw newline
    ''' cannot appear in the URL.
    ''' </summary>
    Friend Const Lfstr As String = "%0D%0A"
    'メインフォーム宣言
    Public FrmParent As MDItbl
#Region "使用する全てのフォーム変数"
    ''' <summary>
    ''' One shared reference per form type, so any part of the program can reach an open form; each
    ''' starts as Nothing until something assigns it.
    ''' </summary>
    Public FrmSplash As SplashScreen
    Public FrmMainPanel As MainPanel
    Public FrmDevice As DeviceInfo
    Public FrmListTree As FormListTree
    Public FrmAlarm As Alarm
    Public FrmCommand As CommComm
    Public FrmHMon As HMon
    Public FrmUprm As Prm_User
    Public FrmPtbl As Tbl_Writ
    Public FrmMon2 As Mon2
    Public FrmGain As GainSearch
    Public FrmResonance As ResonanceSearch
    Public FrmTrqRsch As TorqueResearch
    Public FrmMonsin As MonSin
    Public FrmDiagChart As DiagChart
    Public FrmAlarmList As AlarmList
    Public FrmHosei As Prm_Hosei
    Public FrmSprm As Prm_System
    Public FrmMprm As Prm_Motor
    Public FrmCommSts As CommMonitor
    Public FrmHmonComm As HMon_ComMonitor
    Public FrmDataCollect As DataCollect
    Public FrmDrType As DrType
    Public FrmInspect As InspectForm
    Public FrmIspSet As InspectSettings
#End Region
    '子画面管理ID
    Friend CommForm As ChildForm

    'enumは定数定義なので現在は使用していない。
    Friend Enum ChildForm As Short
        ''' <summary>
        ''' Members take values 0, 1, 2 and so on in declaration order, so inserting one renumbers
        ''' every member after it.
        ''' </summary>
        FormAlam
        FormCommComm
        FormPrmUser
        FormTblWrit
        FormHMon
        FormIOMon
        FormMon2
        FormPrmSystem
        FormPrmHosei
        FormMonSin
        FormDrName
        FormPrmMotor
        FormTuning
        FormDataCollect
        FormDrType
        FormInspect
        FormTrqRsch
        FormDiagChart
    End Enum

    '******************************************
    'Ｃ言語互換表現
    Public Const MAX_U16 As UShort = &HFFFF
    ''' <summary>
    ''' The UI suffix matters, because plain &amp;HFFFFFFFF is the Integer -1 and cannot be used as
    ''' a UInteger constant; BIT31 needs the same suffix.
    ''' </summary>
    Public Const MAX_U32 As UInteger = &HFFFFFFFFUI
    Public Const MAX_INT16 As Short = &H7FFF
    Public Const MAX_INT32 As Integer = &H7FFFFFFF
    '
    Public Const BIT0 As UShort = &H1
    Public Const BIT1 As UShort = &H2
    Public Const BIT2 As UShort = &H4
    Public Const BIT3 As UShort = &H8
    Public Const BIT4 As UShort = &H10
    Public Const BIT5 As UShort = &H20
    Public Const BIT6 As UShort = &H40
    Public Const BIT7 As UShort = &H80
    Public Const BIT8 As UShort = &H100
    Public Const BIT9 As UShort = &H200
    Public Const BIT10 As UShort = &H400
    Public Const BIT11 As UShort = &H800
    Public Const BIT12 As UShort = &H1000
    Public Const BIT13 As UShort = &H2000
    Public Const BIT14 As UShort = &H4000
    Public Const BIT15 As UShort = &H8000
    Public Const BIT16 As UInteger = &H10000
    Public Const BIT17 As UInteger = &H20000
    Public Const BIT18 As UInteger = &H40000
    Public Const BIT19 As UInteger = &H80000
    Public Const BIT20 As UInteger = &H100000
    Public Const BIT21 As UInteger = &H200000
    Public Const BIT22 As UInteger = &H400000
    Public Const BIT23 As UInteger = &H800000
    Public Const BIT24 As UInteger = &H1000000
    Public Const BIT25 As UInteger = &H2000000
    Public Const BIT26 As UInteger = &H4000000
    Public Const BIT27 As UInteger = &H8000000
    Public Const BIT28 As UInteger = &H10000000
    Public Const BIT29 As UInteger = &H20000000
    Public Const BIT30 As UInteger = &H40000000
    Public Const BIT31 As UInteger = &H80000000UI
    '1（long）,1（UShort)
    Public Const short1 As Short = 1
    Public Const UShort1 As UShort = 1
    Public Const UShort2 As UShort = 2
    Public Const Lng1 As Long = 1
    Public Const ULng1 As ULong = 1
    Public Const Dbl1 As Double = 1
    '******************************************


    '******************************************
    'グラフ系テーブル
    '計測履歴データ
    Public Const NUM_MON_HIS As Integer = 32
    '計測値グラフデータ
    Public Const NUM_MON_ELE As Integer = 256

    '波形データ
    Public Const NUM_WAVE_DATA As Integer = 256
    ''' <summary>
    ''' 256 samples of 8 elements give 2048 words, which fills the wave monitor range 0x3400-0x3BFF
    ''' exactly.
    ''' </summary>
    Public Const NUM_WAVE_ELE As Integer = 8

    '******************************************
    'パラメータテーブル
    Public Const NUM_PNT_TBLS As Integer = 256
    ''' <summary>
    ''' 256 tables of 16 elements give 4096 words, which matches the parameter table range
    ''' 0x5000-0x5FFF.
    ''' </summary>
    Public Const NUM_PTBL_ELE As Integer = 16

    '******************************************
    '機能選択テーブル
    Public Const NUM_MTBL_TBLS As Integer = 20
    ''' <summary>
    ''' 20 tables of 128 elements give 2560 words, which matches the function select range
    ''' 0x7000-0x79FF.
    ''' </summary>
    Public Const NUM_MTBL_ELE As Integer = 128

    '******************************************
    'デバイスアドレスマップ
    Public Const DEVADR_DIAG_STR As UShort = &H0
    ''' <summary>
    ''' Each STR/END pair is inclusive, so a range holds END - STR + 1 words; the diagnostic range,
    ''' for example, holds 0x2000 words.
    ''' </summary>
    Public Const DEVADR_DIAG_END As UShort = &H1FFF
    'デバイス情報
    Public Const DEVADR_INFO_STR As UShort = &H2000
    Public Const DEVADR_INFO_END As UShort = &H203F
    '汎用表示データ
    Public Const DEVADR_CDEV_STR As UShort = &H3000
    Public Const DEVADR_CDEV_END As UShort = &H303F
    '波形モニタデータ
    Public Const DEVADR_WAVE_STR As UShort = &H3400
    Public Const DEVADR_WAVE_END As UShort = &H3BFF
    'パラメータ０
    Public Const DEVADR_PRM0_STR As UShort = &H4000
    Public Const DEVADR_PRM0_END As UShort = &H403F
    'パラメータ１
    Public Const DEVADR_PRM1_STR As UShort = &H4040
    Public Const DEVADR_PRM1_END As UShort = &H407F
    'パラメータ２
    Public Const DEVADR_PRM2_STR As UShort = &H4100
    Public Const DEVADR_PRM2_END As UShort = &H413F
    'パラメータ３
    Public Const DEVADR_PRM3_STR As UShort = &H4140
    Public Const DEVADR_PRM3_END As UShort = &H417F
    'リンクポインタ
    Public Const DEVADR_LNKP_STR As UShort = &H41C0
    Public Const DEVADR_LNKP_END As UShort = &H41FF
    '制御モードテーブル
    Public Const DEVADR_CTBL_STR As UShort = &H4300
    Public Const DEVADR_CTBL_END As UShort = &H43FF
    'レベル４パラメータ
    Public Const DEVADR_PRM4_STR As UShort = &H4800
    Public Const DEVADR_PRM4_END As UShort = &H485F
    'パラメータテーブル
    Public Const DEVADR_PTBL_STR As UShort = &H5000
    Public Const DEVADR_PTBL_END As UShort = &H5FFF
    '機能選択テーブル
    Public Const DEVADR_MTBL_STR As UShort = &H7000
    Public Const DEVADR_MTBL_END As UShort = &H79FF
    'システムパラメータ用
    Public Const DEVADR_SPRM_STR As UShort = &H7A00
    Public Const DEVADR_SPRM_END As UShort = &H7ADF
    'システムデバイス（CPU用）エンド
    Public Const DEVADR_END As UShort = &H7FFF
    '******************************************


#Region "外部関数"
    'Visual Basicには予約語 Not（notは論理否定である）が存在するので対策。WinAPI FindWindowExAなど呼べない。
    '=False:True　=True:False
    Public Function NegativeBool(OnOff As Boolean) As Boolean
        ' Gives the same result as Not OnOff, written as an explicit branch.
        Dim NegaBool As Boolean = False
        If Not OnOff Then NegaBool = True
        Return NegaBool
    End Function


    ''' <summary>
    ''' Linear search that returns the index of the first element equal to StrData; a miss also
    ''' returns 0, the same value as a match at the first element.
    ''' </summary>
    Public Function GetIndexArr(Arr() As String, StrData As String) As Integer
        Dim i As Integer
        For i = 0 To Arr.Count - 1
            If StrData = Arr(i) Then
                Return i
            End If
        Next
        '見つからなかった場合は０を返す
        Return 0
    End Function

#Region "Ｃ言語互換"
    '16進数に変換で、不足分を０埋めする
    Public Function FormatHex(NumberToHex As UInteger, Digits As Integer) As String
        ' Pads by prepending Digits+1 zeros and then keeping the rightmost Digits characters; &HAB
        ' with 4 digits becomes "00AB", and &H12345 with 4 digits keeps only "2345".
        Dim StrHex As String = Hex(NumberToHex)
        For i = 0 To Digits
            StrHex = "0" + StrHex ' 0を不足分先頭に追加
        Next
        StrHex = Right(StrHex, Digits) ' 桁数合わせ
        Return StrHex
    End Function

    ''' <summary>
    ''' Same padding as FormatHex, applied to text that is already hex, so a string longer than
    ''' digits loses its leftmost characters.
    ''' </summary>
    Public Function HexToFormatHex(StrHex As String, digits As Integer) As String
        For i = 0 To digits
            StrHex = "0" + StrHex ' 0を不足分先頭に追加
        Next
        StrHex = Right(StrHex, digits) ' 桁数合わせ
        Return StrHex
    End Function

    Public Function FormatBIN(NumberToBIN As Integer, digits As Integer) As String
        Dim StrBin As String = ""
        Dim NewTarget As Integer = NumberToBIN
        Dim i As Integer = 0
        ' Emits bits from least to most significant while 2^i is still not above the value; 5
        ' yields "1", "0", "1", giving "101". Zero or a negative value never enters the loop, so
        ' the result is all zeros.
        While NewTarget >= Math.Pow(2, i)
            Dim target As Integer = (NewTarget And CInt(Math.Pow(2, i)))
            If target <> 0 Then
                StrBin = "1" + StrBin
            Else
                StrBin = "0" + StrBin
            End If
            i += 1
        End While
        ' With 8 digits, "101" gains 9 leading zeros and is cut to "00000101".
        For i = 0 To digits
            StrBin = "0" + StrBin ' 0を不足分先頭に追加
        Next
        StrBin = Right(StrBin, digits) ' 桁数合わせ
        Return StrBin
    End Function


    '文字列からINT16に変換
    Public Function ValINT16(ValueHex As String) As Short
        Dim outvar As Integer      'Out変数
        Dim outword As Short        'INT16文字列に
        Try
            ''Int32に変換
            outvar = CInt("&H" + ValueHex)
            'Int16がオーバーフロー操作を行わなければ(vb.net非公式Int16の範囲超は最大最小値を返す）
            If outvar > 65535 Then
                outvar = 32767
            ElseIf outvar > 32767 Then
                outvar -= 32768
                outvar -= 32768
            End If
        Catch ex As System.InvalidCastException
            ' Text that is not valid hex becomes 0, and Finally still converts it, so the function
            ' returns 0.
            outvar = 0
        Finally
            outword = CShort(outvar)
        End Try
        Return outword
    End Function

    Public Function ValINT32(ValueHex As String) As Integer
        Dim outLvar As Long
        Dim outint As Integer
        Try
            ''long(Int64)に変換
            outLvar = CLng("&H" + ValueHex)
            'Int32がオーバーフロー操作を行わなければ(vb.net非公式Int32の範囲超は最大最小値を返す）
            If outLvar > 4294967295 Then
                outLvar = 2147483647
            ElseIf outLvar > 2147483647 Then
                outLvar -= 2147483648
                outLvar -= 2147483648
            End If
        Catch ex As System.InvalidCastException
            outLvar = 0
        Finally
            outint = CInt(outLvar)
        End Try
        Return outint
    End Function

    Public Function Lsval(ByRef st As String) As Integer
        Dim lval As Integer

        ' More than 8 characters returns 0; up to 4 characters is parsed directly as hex.
        If Len(st) > 8 Then
            lval = 0
        ElseIf Len(st) < 5 Then
            lval = CInt(Val("&h" + st))
        Else
            ' st is ByRef, so the caller's string is replaced by its 8-character padded form.
            st = Right("0000" + st, 8)
            If Left(st, 4) = "0000" Then
                ' Forcing a fifth digit before subtracting 65536 returns the low word as 0 to
                ' 65535: "0000FFFE" becomes &h0001FFFE = 131070, and 131070 - 65536 = 65534.
                lval = CInt(Val("&h0001" + Right(st, 4)) - 65536)
            Else
                lval = CInt(Val("&h" + st))
            End If
        End If

        Return lval
    End Function

    Public Function ULval(ByRef st As String) As Integer
        Dim lval As Integer
        Dim lchar As String

        lchar = Left(st, 1)
        ' A leading space or minus is dropped without being applied, so "-10" is read as hex 10;
        ' both st changes reach the caller through ByRef.
        If lchar = " " Or lchar = "-" Then
            st = Right(st, Len(st) - 1)
        End If
        st = Right("00000000" + st, 8)
        ' "10" pads to "00000010", and &h00010010 = 65552 minus 65536 gives 16.
        If Left(st, 4) = "0000" Then
            lval = CInt(Val("&h0001" + Right(st, 4)) - 65536)
        Else
            lval = CInt(Val("&h" + st))
        End If
        Return lval
    End Function
#End Region

#Region "GUI初期化共通"
    Public Sub InitFileDlog(OpenDialog As System.Windows.Forms.OpenFileDialog, SaveDialog As System.Windows.Forms.SaveFileDialog)
        'ダイヤログ作成
        OpenDialog.InitialDirectory = CurDir()
        OpenDialog.FileName = ("")
        ' ダイアログボックス上のファイル選択ボックスに表示するファイル
        OpenDialog.CheckFileExists = True
        ' ファイルが存在していない場合に警告を表示するか
        OpenDialog.RestoreDirectory = False
        ' ダイアログボックスを閉じる前に現在のディレクトリを復元するか
        OpenDialog.CheckFileExists = True                            'ファイルが存在しているかを調べる
        OpenDialog.CheckPathExists = True                            'パス指定がある場合はそれも含めてチェックする
        ' セーブ用のダイアログ設定
        SaveDialog.InitialDirectory = CurDir()
        ' 初期表示されるディレクトリ名
        SaveDialog.FileName = ("")
        ' ファイルダイアログボックスに表示されるファイル名 
        SaveDialog.RestoreDirectory = False
        ' ダイアログボックスを閉じる前に現在のディレクトリを復元するか
        SaveDialog.OverwritePrompt = True
    End Sub

    Public Sub InitProgress(ByRef ProgressBarControl As System.Windows.Forms.ProgressBar, _
                            SizeMaximum As Integer, SizeMinimum As Integer, SizeStep As Integer)
        With ProgressBarControl
            .Minimum = SizeMinimum
            .Maximum = SizeMaximum
            ' Value is reset to Minimum so each new run starts from empty.
            .Value = .Minimum
            .Step = SizeStep
        End With
    End Sub

    '設定されたステップの数だけ値を加算します(既定値は10) 
    Public Sub ProgressNext(ByRef ProgressBarControl As System.Windows.Forms.ProgressBar)
        With ProgressBarControl
            Try
                ' PerformStep itself stops at Maximum; any exception from the control also leaves
                ' the bar full.
                If .Value <= .Maximum Then
                    .PerformStep()
                Else
                    ''そのまま終端
                    .Value = .Maximum
                End If
            Catch ex As Exception
                .Value = .Maximum
            End Try
        End With
    End Sub

    Public Sub ProgressPls(ByRef ProgressBarControl As System.Windows.Forms.ProgressBar, PlusValue As Integer)
        With ProgressBarControl
            Try
                ' A step that would pass Maximum is clamped to it, so the bar ends exactly full
                ' instead of throwing.
                If (.Value + PlusValue) <= .Maximum Then
                    .Value = .Value + PlusValue
                Else
                    ''そのまま終端
                    .Value = .Maximum
                End If
            Catch ex As Exception
                .Value = .Maximum
            End Try
        End With
    End Sub

#End Region

    Friend Sub SaveCSV(ByVal SaveGridView As DataGridView, NameFile As String)
        '現在編集中のセルがあれば、値をコミットする
        SaveGridView.EndEdit()
        ' Only names ending in ".csv" are written; any other name does nothing and reports
        ' nothing.
        If System.IO.Path.GetExtension(NameFile) = ".csv" Then
            Using sw As New System.IO.StreamWriter(NameFile, False, System.Text.Encoding.GetEncoding("UTF-8"))
                With SaveGridView
                    Dim buf As String = ""
                    '列名を書き込む
                    buf = """" & CStr(.TopLeftHeaderCell.Value) & ""","
                    For j As Integer = 0 To .Columns.Count - 1
                        buf += """" & .Columns(j).HeaderText & """"
                        '列の数だけループ
                        If j < .Columns.Count - 1 Then buf += ","
                    Next
                    sw.WriteLine(buf)
                    '各行ごとのデータ
                    For i As Integer = 0 To .Rows.Count - 1
                        '出力先バッファ
                        buf = ""
                        '最初に行名を入れる
                        buf += """" & CStr(.Rows(i).HeaderCell.Value) & """"
                        ' The row header is field 0, and the comma after it appears only when the
                        ' grid has columns.
                        If .Columns.Count >= 1 Then buf += ","
                        'セットされた全てのセルを一行づつ書く
                        For j As Integer = 0 To .Columns.Count - 1
                            '列の数だけループ
                            buf += """" & Replace(CStr(.Rows(i).Cells(j).Value), """", """""") & """"
                            If j < .Columns.Count - 1 Then buf += ","
                        Next
                        '書式を書き込み
                        sw.WriteLine(buf)
                        '
                    Next
                    sw.Close()
                End With
            End Using
        End If
    End Sub

    Friend Sub ReadCSV(ByVal ReadGridView As DataGridView, NameFile As String)
        Try
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(NameFile, System.Text.Encoding.GetEncoding("Shift_JIS"))
                '            For read Each Cells from Grid
                With ReadGridView
                    ' Rows are cleared but columns are kept; the header record only renames
                    ' existing columns, so they must already exist.
                    .Rows.Clear()
                    MyReader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
                    '' 区切り文字はコンマ
                    MyReader.SetDelimiters(",")
                    'ヘッダー情報
                    Dim heder As Integer = 0
                    Dim rowcnt As Integer = 0
                    While (Not MyReader.EndOfData)  'データの終わりまで読み込む
                        Dim currentRow As String() = MyReader.ReadFields()      'CSVからデータを読み取る
                        If heder = 0 Then
                            Dim cellH As Integer = 0
                            For Each currentField As String In currentRow
                                ' cellH never reaches the field count, so the modulo equals the
                                ' field index: field 0 goes to the top-left cell and field k to
                                ' column k-1.
                                Dim cellX As Integer = (cellH Mod currentRow.Count)
                                If (cellX = 0) Then
                                    .TopLeftHeaderCell.Value = currentField
                                Else
                                    .Columns(cellX - 1).HeaderText = currentField
                                End If
                                cellH += 1
                            Next
                        Else
                            ' Adds one row per data record, and rowcnt tracks its index from 0,
                            ' matching the cleared grid.
                            .Rows.Add(1)
                            Dim cellY As Integer = 0
                            For Each currentField As String In currentRow
                                Dim cellX As Integer = cellY Mod currentRow.Count
                                If (cellX = 0) Then
                                    .Rows(rowcnt).HeaderCell.Value = currentField
                                Else
                                    .Rows(rowcnt).Cells(cellX - 1).Value = currentField
                                End If
                                cellY += 1
                            Next
                            rowcnt += 1
                        End If
                        heder += 1
                    End While
                End With
            End Using
        Catch ex As Exception
        End Try
    End Sub
#End Region

    Friend Sub SendMail(ByVal TitleSend As String, ByVal TextSend As String)
        Try
            'あて先
            Dim urlTo As String
            urlTo = "mailto:" & My.Settings.MailAddress_To & "?cc=" & My.Settings.MailAddress_CC1
            ' The comma between CC addresses is added only when both are non-empty, so a single CC
            ' does not leave a trailing separator.
            If My.Settings.MailAddress_CC1 <> "" And My.Settings.MailAddress_CC2 <> "" Then urlTo = urlTo & ","
            urlTo = urlTo & My.Settings.MailAddress_CC2
            'タイトル＆本文(改行はLfstr)
            urlTo = urlTo & "&subject=" & Replace(Replace(TitleSend, "&", "%26"), "#", "%23") & "&body=" & Replace(Replace(TextSend, "&", "%26"), "#", "%23")
            ' Hands the mailto URL to the shell, which opens the default mail handler.
            System.Diagnostics.Process.Start(urlTo)
        Catch ex As Exception
            ' If launching the mail handler fails, a web contact form is opened instead.
            System.Diagnostics.Process.Start("http://www.vendor.example/mailform/csform")
        End Try
    End Sub

End Module
