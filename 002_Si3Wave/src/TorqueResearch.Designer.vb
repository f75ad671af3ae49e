<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TorqueResearch
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TorqueResearch))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New Si3Wave.DataGridViewEx()
        Me.DataGridView2 = New Si3Wave.DataGridViewEx()
        Me.LblValid2 = New System.Windows.Forms.Label()
        Me.LblValid1 = New System.Windows.Forms.Label()
        Me.LblDataAve2 = New System.Windows.Forms.Label()
        Me.LblAve2 = New System.Windows.Forms.Label()
        Me.LblDataAve1 = New System.Windows.Forms.Label()
        Me.LblAve1 = New System.Windows.Forms.Label()
        Me.LblArea2 = New System.Windows.Forms.Label()
        Me.LblArea1 = New System.Windows.Forms.Label()
        Me.BtnReadHosei = New System.Windows.Forms.Button()
        Me.BtnStart = New System.Windows.Forms.Button()
        Me.BtnWriteHosei = New System.Windows.Forms.Button()
        Me.BtnLoadFile = New System.Windows.Forms.Button()
        Me.BtnSaveFile = New System.Windows.Forms.Button()
        Me.Position_a1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Value_a1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Position_a2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Value_a2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.DataGridView2)
        Me.GroupBox1.Controls.Add(Me.LblValid2)
        Me.GroupBox1.Controls.Add(Me.LblValid1)
        Me.GroupBox1.Controls.Add(Me.LblDataAve2)
        Me.GroupBox1.Controls.Add(Me.LblAve2)
        Me.GroupBox1.Controls.Add(Me.LblDataAve1)
        Me.GroupBox1.Controls.Add(Me.LblAve1)
        Me.GroupBox1.Controls.Add(Me.LblArea2)
        Me.GroupBox1.Controls.Add(Me.LblArea1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(459, 242)
        Me.GroupBox1.TabIndex = 369
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "負荷トルク測定結果"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.CausesValidation = False
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Position_a1, Me.Value_a1})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DataGridView1.Location = New System.Drawing.Point(11, 51)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersWidth = 50
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.RowTemplate.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.Size = New System.Drawing.Size(212, 156)
        Me.DataGridView1.TabIndex = 378
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView2.CausesValidation = False
        Me.DataGridView2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Position_a2, Me.Value_a2})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView2.EnableHeadersVisualStyles = False
        Me.DataGridView2.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DataGridView2.Location = New System.Drawing.Point(234, 51)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView2.RowHeadersWidth = 50
        Me.DataGridView2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.RowTemplate.ReadOnly = True
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.ShowCellErrors = False
        Me.DataGridView2.Size = New System.Drawing.Size(212, 156)
        Me.DataGridView2.TabIndex = 377
        '
        'LblValid2
        '
        Me.LblValid2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LblValid2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblValid2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblValid2.Location = New System.Drawing.Point(316, 24)
        Me.LblValid2.Name = "LblValid2"
        Me.LblValid2.Size = New System.Drawing.Size(121, 22)
        Me.LblValid2.TabIndex = 376
        Me.LblValid2.Text = "補正無効"
        Me.LblValid2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblValid1
        '
        Me.LblValid1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LblValid1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblValid1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblValid1.Location = New System.Drawing.Point(92, 24)
        Me.LblValid1.Name = "LblValid1"
        Me.LblValid1.Size = New System.Drawing.Size(121, 22)
        Me.LblValid1.TabIndex = 375
        Me.LblValid1.Text = "補正無効"
        Me.LblValid1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDataAve2
        '
        Me.LblDataAve2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblDataAve2.BackColor = System.Drawing.SystemColors.Control
        Me.LblDataAve2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDataAve2.Location = New System.Drawing.Point(355, 208)
        Me.LblDataAve2.Name = "LblDataAve2"
        Me.LblDataAve2.Size = New System.Drawing.Size(70, 20)
        Me.LblDataAve2.TabIndex = 374
        Me.LblDataAve2.Text = "0"
        Me.LblDataAve2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblAve2
        '
        Me.LblAve2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblAve2.BackColor = System.Drawing.SystemColors.Control
        Me.LblAve2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAve2.Location = New System.Drawing.Point(234, 208)
        Me.LblAve2.Name = "LblAve2"
        Me.LblAve2.Size = New System.Drawing.Size(121, 20)
        Me.LblAve2.TabIndex = 373
        Me.LblAve2.Text = "負荷トルク平均値"
        Me.LblAve2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblDataAve1
        '
        Me.LblDataAve1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblDataAve1.BackColor = System.Drawing.SystemColors.Control
        Me.LblDataAve1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDataAve1.Location = New System.Drawing.Point(132, 208)
        Me.LblDataAve1.Name = "LblDataAve1"
        Me.LblDataAve1.Size = New System.Drawing.Size(70, 20)
        Me.LblDataAve1.TabIndex = 372
        Me.LblDataAve1.Text = "0"
        Me.LblDataAve1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblAve1
        '
        Me.LblAve1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblAve1.BackColor = System.Drawing.SystemColors.Control
        Me.LblAve1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAve1.Location = New System.Drawing.Point(11, 208)
        Me.LblAve1.Name = "LblAve1"
        Me.LblAve1.Size = New System.Drawing.Size(121, 20)
        Me.LblAve1.TabIndex = 371
        Me.LblAve1.Text = "負荷トルク平均値"
        Me.LblAve1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblArea2
        '
        Me.LblArea2.AutoSize = True
        Me.LblArea2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblArea2.Location = New System.Drawing.Point(234, 31)
        Me.LblArea2.Name = "LblArea2"
        Me.LblArea2.Size = New System.Drawing.Size(45, 15)
        Me.LblArea2.TabIndex = 370
        Me.LblArea2.Text = "領域2"
        '
        'LblArea1
        '
        Me.LblArea1.AutoSize = True
        Me.LblArea1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblArea1.Location = New System.Drawing.Point(11, 31)
        Me.LblArea1.Name = "LblArea1"
        Me.LblArea1.Size = New System.Drawing.Size(45, 15)
        Me.LblArea1.TabIndex = 369
        Me.LblArea1.Text = "領域1"
        '
        'BtnReadHosei
        '
        Me.BtnReadHosei.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnReadHosei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnReadHosei.Enabled = False
        Me.BtnReadHosei.Location = New System.Drawing.Point(148, 270)
        Me.BtnReadHosei.Name = "BtnReadHosei"
        Me.BtnReadHosei.Size = New System.Drawing.Size(115, 35)
        Me.BtnReadHosei.TabIndex = 370
        Me.BtnReadHosei.Text = "サーボから読出"
        Me.BtnReadHosei.UseVisualStyleBackColor = False
        '
        'BtnStart
        '
        Me.BtnStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnStart.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnStart.Location = New System.Drawing.Point(277, 270)
        Me.BtnStart.Name = "BtnStart"
        Me.BtnStart.Size = New System.Drawing.Size(194, 76)
        Me.BtnStart.TabIndex = 371
        Me.BtnStart.Text = "負荷トルク測定動作開始"
        Me.BtnStart.UseVisualStyleBackColor = False
        '
        'BtnWriteHosei
        '
        Me.BtnWriteHosei.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnWriteHosei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnWriteHosei.Enabled = False
        Me.BtnWriteHosei.Location = New System.Drawing.Point(148, 311)
        Me.BtnWriteHosei.Name = "BtnWriteHosei"
        Me.BtnWriteHosei.Size = New System.Drawing.Size(115, 35)
        Me.BtnWriteHosei.TabIndex = 372
        Me.BtnWriteHosei.Text = "サーボへ書込"
        Me.BtnWriteHosei.UseVisualStyleBackColor = False
        '
        'BtnLoadFile
        '
        Me.BtnLoadFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnLoadFile.Location = New System.Drawing.Point(21, 270)
        Me.BtnLoadFile.Name = "BtnLoadFile"
        Me.BtnLoadFile.Size = New System.Drawing.Size(115, 35)
        Me.BtnLoadFile.TabIndex = 374
        Me.BtnLoadFile.Text = "ファイルを開く"
        Me.BtnLoadFile.UseVisualStyleBackColor = False
        '
        'BtnSaveFile
        '
        Me.BtnSaveFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSaveFile.Location = New System.Drawing.Point(21, 311)
        Me.BtnSaveFile.Name = "BtnSaveFile"
        Me.BtnSaveFile.Size = New System.Drawing.Size(115, 35)
        Me.BtnSaveFile.TabIndex = 373
        Me.BtnSaveFile.Text = "ファイルに保存"
        Me.BtnSaveFile.UseVisualStyleBackColor = False
        '
        'Position_a1
        '
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Beige
        Me.Position_a1.DefaultCellStyle = DataGridViewCellStyle9
        Me.Position_a1.HeaderText = "Position"
        Me.Position_a1.Name = "Position_a1"
        Me.Position_a1.ReadOnly = True
        Me.Position_a1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Position_a1.Width = 70
        '
        'Value_a1
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Beige
        Me.Value_a1.DefaultCellStyle = DataGridViewCellStyle10
        Me.Value_a1.HeaderText = "Value"
        Me.Value_a1.Name = "Value_a1"
        Me.Value_a1.ReadOnly = True
        Me.Value_a1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Value_a1.Width = 70
        '
        'Position_a2
        '
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Beige
        Me.Position_a2.DefaultCellStyle = DataGridViewCellStyle11
        Me.Position_a2.HeaderText = "Position"
        Me.Position_a2.Name = "Position_a2"
        Me.Position_a2.ReadOnly = True
        Me.Position_a2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Position_a2.Width = 70
        '
        'Value_a2
        '
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Beige
        Me.Value_a2.DefaultCellStyle = DataGridViewCellStyle12
        Me.Value_a2.HeaderText = "Value"
        Me.Value_a2.Name = "Value_a2"
        Me.Value_a2.ReadOnly = True
        Me.Value_a2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Value_a2.Width = 70
        '
        'TorqueResearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(484, 357)
        Me.Controls.Add(Me.BtnLoadFile)
        Me.Controls.Add(Me.BtnSaveFile)
        Me.Controls.Add(Me.BtnWriteHosei)
        Me.Controls.Add(Me.BtnStart)
        Me.Controls.Add(Me.BtnReadHosei)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(DEFAULT_WIDTH, 800)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(DEFAULT_WIDTH, DEFAULT_HEIGHT)
        Me.Name = "TorqueResearch"
        Me.Text = "TorqueResearch"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblArea1 As System.Windows.Forms.Label
    Friend WithEvents LblDataAve1 As System.Windows.Forms.Label
    Friend WithEvents LblAve1 As System.Windows.Forms.Label
    Friend WithEvents LblArea2 As System.Windows.Forms.Label
    Friend WithEvents LblDataAve2 As System.Windows.Forms.Label
    Friend WithEvents LblAve2 As System.Windows.Forms.Label
    Friend WithEvents LblValid1 As System.Windows.Forms.Label
    Friend WithEvents LblValid2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As Si3Wave.DataGridViewEx
    Friend WithEvents DataGridView1 As Si3Wave.DataGridViewEx
    Friend WithEvents BtnReadHosei As System.Windows.Forms.Button
    Friend WithEvents BtnStart As System.Windows.Forms.Button
    Friend WithEvents BtnWriteHosei As System.Windows.Forms.Button
    Friend WithEvents BtnLoadFile As System.Windows.Forms.Button
    Friend WithEvents BtnSaveFile As System.Windows.Forms.Button
    Friend WithEvents Position_a1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Value_a1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Position_a2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Value_a2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
