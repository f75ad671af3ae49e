''' <summary>
''' Builds the parameter-editing grid on FrmUprm: five category panels, each holding a
''' TableLayoutPanel with one row per parameter. Each row has a number label, a name label, a value
''' text box and a unit label, and selected rows also get a button. InitPrmLayOut is the entry point
''' and runs the private steps in a fixed order: panels before tables, tables before their cell
''' controls, and text boxes before buttons, because each button copies a text box colour. Row
''' counts come from grob_status.GetCountPrm(category + 4), and every created control stays
''' reachable through the Friend arrays, indexed by category and row.
''' </summary>
Module PrmInit
    Private Const TABLE_HEIGHT As Integer = 23                 'TableLayoutPanelのセル高さ
    Private Const TABLEITEMS_HEIGHT As Integer = 23            'テーブルに配置するコントロールのサイズ
    Private Const TABLEITEMS_LBLNAME_FONTSIZE As Single = 11   'パラメータ名ラベルのフォントサイズ
    Private Const TABLEITEMS_LBLUNIT_FONTSIZE As Single = 9    '単位ラベルのフォントサイズ
    Private Const TABLEITEMS_TXTBOX_FONTSIZE As Single = 11    '入力テキストボックスのフォントサイズ
    Private Const TABLEITEMS_BTN_FONTSIZE As Single = 9        'ボタンのフォントサイズ

    Private Const LABEL_NUMPRM_WIDTH As Integer = 60           'パラメータ（Pxx）ラベルの幅 
    Private Const LABEL_NAMEPRM_WIDTH As Integer = 260   'パラメータ名ラベルの幅 
    Private Const LABEL_UNITPRM_WIDTH As Integer = 70          '単位ラベルの幅 
    Private Const TXT_PRMINPUT_WIDTH As Integer = 100          'パラメータ入力テキストボックスの幅
    Private Const TXT_PRMINPUT_HEIGHT As Integer = 23          'パラメータ入力テキストボックスの高さ
    Private Const BTN_PRMINPUT_HEIGHT As Integer = 23          'ボタンの高さ
    Private Const BTN_PRMINPUT_WIDTH As Integer = 70           'ボタンの幅

    Private Const STYLE_LABEL As BorderStyle = BorderStyle.Fixed3D      'Labelの枠線スタイル
    Private Const STYLE_TEXTBOX As BorderStyle = BorderStyle.Fixed3D    'TextBoxの枠線スタイル

    Private Const NUM_TABLE_COLUMN As Short = 5   'テーブルレイアウトの列数

    Private Const INDEX_COLUMN_NUM As Short = 0   'テーブルレイアウトのコントロール挿入Noに対応（列）
    Private Const INDEX_COLUMN_NAME As Short = 1  'テーブルレイアウトのコントロール挿入Noに対応（ 〃 ） 
    Private Const INDEX_COLUMN_TEXT As Short = 2  'テーブルレイアウトのコントロール挿入Noに対応（ 〃 ） 
    Private Const INDEX_COLUMN_UNIT As Short = 3  'テーブルレイアウトのコントロール挿入Noに対応（ 〃 ）
    Private Const INDEX_COLUMN_BTN As Short = 4   'テーブルレイアウトのコントロール挿入Noに対応（ 〃 ） 

    ''' <summary>
    ''' Declared with upper bound 5, so each array has six slots, but only indices 0 to 4 are filled
    ''' below.
    ''' </summary>
    Friend PnlPrm(5) As Panel                              'パラメータ表示用パネル
    Friend TableLayOutPrm(5) As TableLayoutPanel           'パネルに配置するTableLayOutPanel
    ''' <summary>
    ''' Indexed (category, row); the second bound of 40 allows at most 41 parameters per category,
    ''' so a GetCountPrm result above 41 would overrun these arrays.
    ''' </summary>
    Friend LblPrmNum(5, 40) As Label                       'パラメータ（Pxx) 表示用Label（TableLayOutに配置）
    Friend LblPrmName(5, 40) As Label                      'パラメータ名表示用Label（TableLayOutに配置）
    Friend LblPrmUnit(5, 40) As Label                      '単位表示用Label（TableLayOutに配置）
    Friend TxtBoxPrm(5, 40) As TextBox                     'パラメータ編集用TextBox（TableLayOutに配置）
    Friend BtnPrm(5, 40) As Button                         'ボタン                  （TableLayOutに配置）

    ''' <summary>
    ''' Layout is suspended while the controls are built and placed, then resumed. Strings and
    ''' column styles are applied only after that.
    ''' </summary>
    Friend Sub InitPrmLayOut()
        FrmUprm.SuspendLayout()


        '表示パネルの設定
        InitPanels()
        'TableLayoutPanelの初期設定
        InitTableLayOuts()
        'パラメータ番号（"Pxx") 表示ラベルの設定（TableLayOutに配置）
        InitLblPrmNum()
        'パラメータ名表示ラベルの設定（TableLayOutに配置）
        InitLblPrmName()
        '単位表示用Label（TableLayOutに配置）
        InitLblPrmUnit()
        'パラメータ編集用TextBox（TableLayOutに配置）
        InitTxtBoxPrm()

        '各テーブルレイアウトのコントロール初期設定
        InitTableControl()


        ' Passing False resumes layout without forcing an immediate layout pass.
        FrmUprm.ResumeLayout(False)

        '言語文字列初期化
        InitStr_PrmUser()

        'Table Layout設定の残処理
        InitTableLayouts2()

    End Sub
    ''' <summary>
    ''' Creates one panel per category, for categories 0 to 4, and stores them in PnlPrm.
    ''' </summary>
    Private Sub InitPanels()
        Dim Index As Integer
        For Index = 0 To 4
            PnlPrm(Index) = New Panel
            With PnlPrm(Index)
                .Name = "PnlPrm" & Index
                ' All five panels dock Fill into the same PnlCategory, so they occupy the same
                ' area on top of one another.
                .Parent = FrmUprm.PnlCategory   'タブコントロールにパネル設定
                .Dock = DockStyle.Fill
                .AutoScroll = True
                .Padding = New Padding(0, 0, 0, 0)
            End With
        Next
    End Sub
    ''' <summary>
    ''' Creates each category's TableLayoutPanel inside the matching panel. It sizes the rows from
    ''' GetCountPrm(Index + 4), so category 0 reads count 4 and category 4 reads count 8.
    ''' </summary>
    Private Sub InitTableLayOuts()
        Dim Index, PrmCount, NumColumn As Integer
        Dim PnlPrmTarget As Panel = Nothing

        For Index = 0 To 4

            '各テーブルに配置するコントロール数を計算（テーブルの行数）
            PrmCount = grob_status.GetCountPrm(Index + 4)
            'テーブルの列数は固定（カテゴリーによらず）
            NumColumn = NUM_TABLE_COLUMN


            ' Each branch picks PnlPrm(Index), so the Select only maps the loop index to the panel
            ' of the same number.
            Select Case Index
                Case 0
                    PnlPrmTarget = PnlPrm(0)
                Case 1
                    PnlPrmTarget = PnlPrm(1)
                Case 2
                    PnlPrmTarget = PnlPrm(2)
                Case 3
                    PnlPrmTarget = PnlPrm(3)
                Case 4
                    PnlPrmTarget = PnlPrm(4)

            End Select

            'TableLayoutPanelの初期設定
            TableLayOutPrm(Index) = New TableLayoutPanel
            With TableLayOutPrm(Index)
                .Name = "TableLayOut" & Index
                .CellBorderStyle = TableLayoutPanelCellBorderStyle.None
                .Font = New Font("ＭＳ Ｐゴシック", TABLEITEMS_LBLNAME_FONTSIZE, FontStyle.Regular)    'フォント
                .Dock = DockStyle.Fill
                'ここのサイズ設定はInitTableLayouts2()で行う
                .Location = New Point(0, 0)

                ' The table's Parent and the Controls.Add below both attach it to the same panel.
                .Parent = PnlPrmTarget          'テーブルの親はパネル
                ' One row per parameter plus one extra row; for example, 18 parameters give
                ' RowCount 19.
                .RowCount = PrmCount + 1        'テーブルに配置するコントロール数（設定する行数） = 行数
                .AutoScroll = True
                .Padding = New Padding(0, 0, 0, 0)

                '列の数は5（文字列, 値入力テキストボックス, 単位、色変更用ボタン）
                '行数はパラメータ設定数
                .ColumnCount = NumColumn + 1
            End With

            'テーブルレイアウトコントロールをパネルに配置
            PnlPrmTarget.Controls.Add(TableLayOutPrm(Index))
        Next
    End Sub

    ''' <summary>
    ''' Runs after ResumeLayout and the language strings. It adds five AutoSize column styles to
    ''' each table, one for each of the cell columns 0 to 4 used by the Init routines.
    ''' </summary>
    Private Sub InitTableLayouts2()
        Dim Index, Index2 As Integer

        For Index = 0 To 4
            '各テーブルレイアウトの列スタイル(幅）
            For Index2 = 0 To 4
                ' AutoSize lets each column take the width of its widest control, such as the
                ' 260-pixel name labels in column 1.
                TableLayOutPrm(Index).ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Fills column 0 of every table with a label showing an identifier built from category and
    ''' row; for example, category 1, row 5 gives "N0105". The same string is used for Text, Tag and
    ''' the Name suffix.
    ''' </summary>
    Private Sub InitLblPrmNum()
        Dim IndexCategory As Short
        Dim IndexPrm As Integer
        Dim NumCount As Integer
        Dim NumLbl As String

        For IndexCategory = 0 To 4
            'パラメータ数の表示
            For IndexPrm = 0 To grob_status.GetCountPrm(IndexCategory + 4) - 1
                ' The "D2" format pads both parts to two digits; rows above 99 cannot occur
                ' because the arrays stop at 40.
                NumLbl = "N" & IndexCategory.ToString("D2") & IndexPrm.ToString("D2")
                LblPrmNum(IndexCategory, IndexPrm) = New Label
                With LblPrmNum(IndexCategory, IndexPrm)
                    .Name = "LblPrmNum_" & NumLbl
                    .Font = New Font("ＭＳ Ｐゴシック", TABLEITEMS_LBLNAME_FONTSIZE, FontStyle.Regular)
                    .BorderStyle = STYLE_LABEL
                    .Width = LABEL_NUMPRM_WIDTH
                    .Height = TABLEITEMS_HEIGHT
                    .TextAlign = ContentAlignment.MiddleRight
                    .Text = NumLbl
                    .AutoSize = False
                    .Tag = NumLbl
                    .Margin = New Padding(0)
                    .Padding = New Padding(2, 2, 2, 2)
                End With
                'テーブルに追加
                TableLayOutPrm(IndexCategory).Controls.Add(LblPrmNum(IndexCategory, IndexPrm), 0, IndexPrm)
                ' Dock is set after the control is added to its cell. Dock and Anchor are mutually
                ' exclusive in WinForms, so the Fill docking replaces the Right anchor and the
                ' label fills its cell.
                With LblPrmNum(IndexCategory, IndexPrm)
                    .Anchor = AnchorStyles.Right
                    .Dock = DockStyle.Fill
                End With


            Next

        Next
    End Sub
    ''' <summary>
    ''' Fills column 1 with the name labels; their Text is not set here.
    ''' </summary>
    Private Sub InitLblPrmName()
        Dim IndexCategory, IndexPrm As Integer
        Dim NumCount As Integer
        Dim NameLbl As String

        For IndexCategory = 0 To 4
            'パラメータ名の表示
            For IndexPrm = 0 To grob_status.GetCountPrm(IndexCategory + 4) - 1
                ' The row key is 100 × category + row, because TXT_PRMINPUT_WIDTH is 100; for
                ' example, category 2, row 7 gives 207, formatted "D4" as "0207". Since rows stay
                ' below 100, keys never collide between categories.
                NumCount = TXT_PRMINPUT_WIDTH * IndexCategory + IndexPrm
                LblPrmName(IndexCategory, IndexPrm) = New Label
                With LblPrmName(IndexCategory, IndexPrm)
                    ' The unit labels in InitLblPrmUnit are given this same Name pattern, so a
                    ' name label and its unit label share one Name.
                    .Name = "LblPrmNum_N" & NumCount.ToString("D4")
                    .Font = New Font("ＭＳ Ｐゴシック", TABLEITEMS_LBLNAME_FONTSIZE, FontStyle.Regular)
                    .BorderStyle = STYLE_LABEL
                    .Width = LABEL_NAMEPRM_WIDTH
                    .Height = TABLEITEMS_HEIGHT
                    .TextAlign = ContentAlignment.MiddleRight
                    .Location = New Point(0, 0)
                    .AutoSize = False
                    .Tag = "N" & IndexCategory.ToString("D2") & IndexPrm.ToString("D2")
                    .Margin = New Padding(0)
                    .Padding = New Padding(2, 2, 2, 2)
                End With
                'テーブルに追加する時は1行ずつ
                '，位置をずらす
                TableLayOutPrm(IndexCategory).Controls.Add(LblPrmName(IndexCategory, IndexPrm), 1, IndexPrm)
                ' As in column 0, docking Fill after the Add makes the label fill its cell.
                With LblPrmName(IndexCategory, IndexPrm)
                    .Anchor = AnchorStyles.Right
                    .Dock = DockStyle.Fill
                End With

            Next
        Next
    End Sub
    ''' <summary>
    ''' Fills column 3 with unit labels using the smaller unit font and no border. Each starts with
    ''' the placeholder "[-]" and AutoSize on.
    ''' </summary>
    Private Sub InitLblPrmUnit()
        Dim IndexCategory, IndexPrm As Integer
        Dim NumCount As Integer
        Dim NameLbl As String

        For IndexCategory = 0 To 4
            '単位表示ラベルの設定
            For IndexPrm = 0 To grob_status.GetCountPrm(IndexCategory + 4) - 1
                NumCount = TXT_PRMINPUT_WIDTH * IndexCategory + IndexPrm
                LblPrmUnit(IndexCategory, IndexPrm) = New Label
                With LblPrmUnit(IndexCategory, IndexPrm)
                    .Name = "LblPrmNum_N" & NumCount.ToString("D4")
                    .Font = New Font("ＭＳ Ｐゴシック", TABLEITEMS_LBLUNIT_FONTSIZE, FontStyle.Regular)
                    .BorderStyle = BorderStyle.None
                    .Width = LABEL_UNITPRM_WIDTH
                    .Height = TABLEITEMS_HEIGHT
                    .TextAlign = ContentAlignment.MiddleLeft
                    .Location = New Point(0, 0)
                    ' Placeholder unit text shown until another routine replaces it.
                    .Text = "[-]"
                    .AutoSize = True
                    .Tag = "N" & IndexCategory.ToString("D2") & IndexPrm.ToString("D2")
                    .Margin = New Padding(0)
                    .Padding = New Padding(2, 2, 2, 2)
                End With
                'テーブルに配置
                TableLayOutPrm(IndexCategory).Controls.Add(LblPrmUnit(IndexCategory, IndexPrm), 3, IndexPrm)
                With LblPrmUnit(IndexCategory, IndexPrm)
                    .Anchor = AnchorStyles.Right
                    .Dock = DockStyle.Fill
                End With
            Next
        Next
    End Sub

    ''' <summary>
    ''' Fills column 2 with the value text boxes, each starting at "0". It colours hexadecimal
    ''' parameters and wires the editing events to FrmUprm.
    ''' </summary>
    Private Sub InitTxtBoxPrm()
        Dim IndexCategory, IndexPrm As Integer
        Dim NumCount As Integer
        Dim NameLbl As String

        For IndexCategory = 0 To 4

            '入りテキストボックスの設定
            For IndexPrm = 0 To grob_status.GetCountPrm(IndexCategory + 4) - 1
                ' Same 100 × category + row key as the labels. It becomes the Tag, the Name
                ' suffix, and the index into the "PrmUnitN" strings.
                NumCount = TXT_PRMINPUT_WIDTH * IndexCategory + IndexPrm
                TxtBoxPrm(IndexCategory, IndexPrm) = New TextBox
                With TxtBoxPrm(IndexCategory, IndexPrm)
                    .Name = "TxtBoxPrm_N" & NumCount.ToString("D4")
                    .Font = New Font("ＭＳ Ｐゴシック", TABLEITEMS_TXTBOX_FONTSIZE, FontStyle.Regular)
                    .BorderStyle = STYLE_TEXTBOX
                    .Width = TXT_PRMINPUT_WIDTH
                    .Height = TABLEITEMS_HEIGHT
                    .TextAlign = HorizontalAlignment.Right
                    .Location = New Point(0, 0)
                    .Text = "0"
                    .AutoSize = False
                    ' Tag holds the numeric key as an Integer, while the labels in columns 0, 1
                    ' and 3 hold an "Nccrr" string.
                    .Tag = NumCount
                    .Margin = New Padding(0)
                    .Padding = New Padding(2, 2, 2, 2)
                    .Multiline = False
                    .WordWrap = False


                End With

                '各パラメータのイベント設定
                TableLayOutPrm(IndexCategory).Controls.Add(TxtBoxPrm(IndexCategory, IndexPrm), 2, IndexPrm)
                ' The text box is only anchored Right, not docked, so it keeps its 100-pixel width
                ' and sits against the right edge of its cell.
                With TxtBoxPrm(IndexCategory, IndexPrm)
                    .Anchor = AnchorStyles.Right
                    ' The key plus Lang_Offset selects the unit string for the current language; a
                    ' unit of "HEX" gives the box a LightCyan background.
                    If (GetStr("PrmUnitN", NumCount + Lang_Offset)) = "HEX" Then
                        .BackColor = Color.LightCyan
                    End If
                    ' All text boxes share the same five FrmUprm handlers, so those handlers must
                    ' work out which parameter raised the event from the sender.
                    AddHandler .Enter, AddressOf FrmUprm.TxtBoxPrm_Enter
                    AddHandler .Leave, AddressOf FrmUprm.TxtBoxPrm_Leave
                    AddHandler .KeyDown, AddressOf FrmUprm.TxtBoxPrm_KeyDown
                    AddHandler .KeyUp, AddressOf FrmUprm.TxtBoxPrm_KeyUp
                    AddHandler .MouseEnter, AddressOf FrmUprm.TxtBoxPrm_MouseEnter
                End With
            Next
        Next
    End Sub

    ''' <summary>
    ''' Adds buttons in column 4 only at fixed rows. This assumes category 0 has at least 18
    ''' parameters and category 2 at least 15, because those rows are addressed directly.
    ''' </summary>
    Private Sub InitTableControl()
        '各種テーブルコントロールの設定
        '2色/3色などの色設定
        'ボタンの設定
        With TableLayOutPrm(0) 'カテゴリー(UP0:色・構図,PRMは0始まり）
            ' The height argument is a Single multiple of the 23-pixel row height, converted to
            ' the Integer parameter; for example, 5.0F × 23 becomes 115.
            InitBtnPrm(0, 6, 1.0F * TABLEITEMS_HEIGHT)               'WarpBase 雑にフルサイズだとビジュアルベーススタイル
            InitBtnPrm(0, 8, 5.0F * TABLEITEMS_HEIGHT)               'WarpBestSet  LSI-X2未実装の為( 5(?)段抜き)
            ' Spanning five rows matches the 115-pixel height, so the button covers rows 8 to 12
            ' in column 4.
            .SetRowSpan(BtnPrm(0, 8), 5)
            InitBtnPrm(0, 13, 4.0F * TABLEITEMS_HEIGHT)
            .SetRowSpan(BtnPrm(0, 13), 4)
            InitBtnPrm(0, 17, 2.0F * TABLEITEMS_HEIGHT)
            .SetRowSpan(BtnPrm(0, 17), 2)
        End With
        With TableLayOutPrm(2) 'カテゴリー(UP2:ベストショット,PRMは0始まり）
            InitBtnPrm(2, 13, 1.0F * TABLEITEMS_HEIGHT)               '　未実装の為
            InitBtnPrm(2, 14, 1.0F * TABLEITEMS_HEIGHT)               '　未実装の為
        End With
        With TableLayOutPrm(4) 'カテゴリー(UP4:手振,PRMは0始まり）
            ' Unlike categories 0 and 2, this loop checks the category's real count, so the
            ' buttons at rows 13 and 19 are created only if those rows exist.
            For Index As Integer = 0 To GetCountPrm(8) - 1
                Select Case Index
                    Case 13     'PRMNo.18  未使用のためサイズ変更　手振れ補正（設定方法）
                        InitBtnPrm(4, Index, 1 * TABLEITEMS_HEIGHT)  'ボタンの高さを計算して変更
                    Case 19     'PRMNo.26  設定未実装につき　手振れ補正（推定ぶれ補正量X)
                        InitBtnPrm(4, Index, 1 * TABLEITEMS_HEIGHT)  'ボタンの高さを計算して変更
                End Select
            Next
        End With


    End Sub

    ''' <summary>
    ''' Creates the button for one category and row, places it in column 4 of that row, and routes
    ''' its Click to FrmUprm.BtnPrm_Click. The caller sets any row span afterwards.
    ''' </summary>
    Private Sub InitBtnPrm(ByVal IndexCategory As Short, _
                  ByVal IndexPrmNum As Integer, ByVal BtnHeight As Integer)

        Dim CountOffset As Integer

        'Tag設定用のオフセット値
        CountOffset = TXT_PRMINPUT_WIDTH * IndexCategory + IndexPrmNum

        '各カテゴリーテーブルコントロールのボタンの設定
        BtnPrm(IndexCategory, IndexPrmNum) = New Button
        With BtnPrm(IndexCategory, IndexPrmNum)
            'ボタンの設定
            .Name = "BtnPrm_N" & CountOffset.ToString("D4")
            .Font = New Font("ＭＳ Ｐゴシック", TABLEITEMS_BTN_FONTSIZE, FontStyle.Regular)
            .FlatStyle = FlatStyle.Standard
            .UseVisualStyleBackColor = False
            ' Every button takes the background of category 0, row 6's text box, whatever its own
            ' category. That box must already exist, and it is LightCyan only if its unit is
            ' "HEX".
            .BackColor = TxtBoxPrm(0, 6).BackColor          'テキストボックスと同じ色に
            .Width = BTN_PRMINPUT_WIDTH
            '全部高さを揃える必要なし！
            .Height = BtnHeight
            .Location = New Point(0, 0)
            .AutoSize = False
            ' The caption is looked up with the same key-plus-language offset scheme used for the
            ' units, but from the "PrmBtn" strings.
            .Text = GetStr("PrmBtn", CountOffset + Lang_Offset)

            ' Tag carries the Integer key, matching the Tag of the text box in the same row.
            .Tag = CountOffset
            .Margin = New Padding(0)
            .Padding = New Padding(0, 0, 0, 0)
        End With
        ' Column 4 is the button column; rows without a button leave this cell empty.
        TableLayOutPrm(IndexCategory).Controls. _
            Add(BtnPrm(IndexCategory, IndexPrmNum), 4, IndexPrmNum)

        With BtnPrm(IndexCategory, IndexPrmNum)
            ' Buttons are anchored Left and not docked, so their width stays at 70 pixels and
            ' their height stays at the value passed in.
            .Anchor = AnchorStyles.Left
            AddHandler .Click, AddressOf FrmUprm.BtnPrm_Click

        End With

    End Sub
End Module
