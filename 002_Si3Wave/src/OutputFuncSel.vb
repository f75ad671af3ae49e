''' <summary>
''' Lets the user choose a function code for each of four outputs and writes the choices back to the
''' parameter screen. Load builds the code labels from the shared string table and fills the four
''' combo boxes. The first Shown or Activated event then preselects each box from the hex text in
''' PrmInit. OK copies each chosen code back to PrmInit and ViewPrmUser, and Cancel closes without
''' writing anything.
''' </summary>
Public Class OutputFuncSel

    Const OUTFNC_NUM As Short = 80

    ''' <summary>
    ''' Holds one label per function code, indexed by the code itself, from 0 to OUTFNC_NUM (81
    ''' slots).
    ''' </summary>
    Dim OutputFunc(OUTFNC_NUM) As String

    Const OUT_NUM As Short = 4
    ''' <summary>
    ''' The four outputs map to the consecutive parameter boxes 13 to 16 on PrmInit.
    ''' </summary>
    Const OUT_PNO As Short = 13
   
    Friend cmbOutputFunc() As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Both Activated and Shown are handled, so this flag keeps the preselection from running more
    ''' than once.
    ''' </summary>
    Private prmShown As Boolean

    Private Sub OutputFuncSel_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim i As Short
        Dim j As Short
        Dim msg As String
        Dim cntr As Short

        '統合パラメータテーブルを参照して機能コードを読み込み
        cntr = 0
        For i = 0 To OUTFNC_NUM
            msg = grob_str.GetStr("FuncOUT", i + Lang_Offset)
            If Not msg Is Nothing Then
                ' Codes below 16 are padded to two hex digits (code 10 becomes "0A"), so every
                ' label starts with exactly the two characters that OK reads back.
                If i < 16 Then
                    msg = "0" & Hex(i) & " " & msg
                Else
                    msg = Hex(i) & " " & msg
                End If
                OutputFunc(i) = msg
                cntr = cntr + 1
            End If
        Next i

        Me.Text = grob_str.GetStr("OutputFuncSel", 0 + Lang_Offset)
        cmdOk.Text = grob_str.GetStr("OutputFuncSel", 1 + Lang_Offset)
        cmdCancel.Text = grob_str.GetStr("OutputFuncSel", 2 + Lang_Offset)


        ReDim cmbOutputFunc(OUT_NUM - 1)
        cmbOutputFunc(0) = _cmbOutputFunc_0
        cmbOutputFunc(1) = _cmbOutputFunc_1
        cmbOutputFunc(2) = _cmbOutputFunc_2
        cmbOutputFunc(3) = _cmbOutputFunc_3

        For i = 0 To OUT_NUM - 1 Step 1
            cmbOutputFunc(i).Tag = i
            ' Items are added only to an empty combo box, so loading the form again does not
            ' duplicate the entries.
            If cmbOutputFunc(i).Items.Count = 0 Then
                For j = 0 To cntr - 1
                    cmbOutputFunc(i).Items.Add(OutputFunc(j))
                Next j
            End If
        Next i

    End Sub

    Private Sub OutputFuncSel_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated, MyBase.Shown
        Dim i As Short
        Dim str As String
        Dim ioutn As Short

        If prmShown Then Exit Sub
        prmShown = True

        For i = 0 To OUT_NUM - 1
            str = PrmInit.TxtBoxPrm(0, OUT_PNO + i).Text
            ' The box text is read as hex and used as an index into OutputFunc, so "1F" selects
            ' the label for code 31.
            ioutn = CShort("&H" & str)
            cmbOutputFunc(i).Text = OutputFunc(ioutn)
        Next
    End Sub

    '-------------------------------------------------------------------------------
    '   Purpose     : パラメータ設定画面[OutputFuncSel]「Ｃａｎｃｅｌ」処理
    '
    '                 【機能】
    '                   　パラメータの内容は変更せず直前のパラメータ画面に戻る
    '                 【入力】
    '                   　なし
    '                 【出力】
    '                   　[OutputFuncSel]非表示
    '-------------------------------------------------------------------------------
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    '-------------------------------------------------------------------------------
    '   Purpose     : パラメータ設定画面[OutputFuncSel]「ＯＫ」処理
    '
    '                 【機能】
    '                   　パラメータ値の画面編集処理
    '                     直前のパラメータ画面に戻る
    '                 【入力】
    '                   　なし
    '                 【出力】
    '                   　[OutputFuncSel]非表示
    '-------------------------------------------------------------------------------
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        Dim i As Short
        Dim str As String

        For i = 0 To OUT_NUM - 1
            ' Takes the two-digit code prefix from the label. A combo box with no text gives "",
            ' and that parameter is left unchanged.
            str = Microsoft.VisualBasic.Left(cmbOutputFunc(i).Text, 2)
            If str <> "" Then
                PrmInit.TxtBoxPrm(0, OUT_PNO + i).Text = str
                ' Stores the numeric value of the code, so "0A" is stored as 10.
                ViewPrmUser(0, OUT_PNO + i) = CUInt("&H" & str)
            End If
        Next
        Me.Close()
    End Sub
End Class
