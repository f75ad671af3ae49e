<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Alarm
    Inherits System.Windows.Forms.Form

    'Form はコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Alarm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GridViewAlarm = New System.Windows.Forms.DataGridView()
        Me.NumALM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NowALM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridViewAlarmHist = New System.Windows.Forms.DataGridView()
        Me.HistNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameAlarm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextALM = New System.Windows.Forms.TextBox()
        Me.BtnClearALM = New System.Windows.Forms.Button()
        Me.BtnClearHist = New System.Windows.Forms.Button()
        Me.BtnManualRec = New System.Windows.Forms.Button()
        Me.BtnDiagChart = New System.Windows.Forms.Button()
        Me.BtnAlarmList = New System.Windows.Forms.Button()
        CType(Me.GridViewAlarm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAlarmHist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridViewAlarm
        '
        Me.GridViewAlarm.AllowUserToAddRows = False
        Me.GridViewAlarm.AllowUserToDeleteRows = False
        Me.GridViewAlarm.AllowUserToResizeColumns = False
        Me.GridViewAlarm.AllowUserToResizeRows = False
        Me.GridViewAlarm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridViewAlarm.BackgroundColor = System.Drawing.SystemColors.Control
        Me.GridViewAlarm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridViewAlarm.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridViewAlarm.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridViewAlarm.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.GridViewAlarm.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumALM, Me.NowALM})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridViewAlarm.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridViewAlarm.EnableHeadersVisualStyles = False
        Me.GridViewAlarm.Location = New System.Drawing.Point(3, 2)
        Me.GridViewAlarm.MultiSelect = False
        Me.GridViewAlarm.Name = "GridViewAlarm"
        Me.GridViewAlarm.ReadOnly = True
        Me.GridViewAlarm.RowHeadersVisible = False
        Me.GridViewAlarm.RowTemplate.Height = 21
        Me.GridViewAlarm.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridViewAlarm.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridViewAlarm.Size = New System.Drawing.Size(290, 227)
        Me.GridViewAlarm.TabIndex = 8
        '
        'NumALM
        '
        Me.NumALM.HeaderText = "番号"
        Me.NumALM.Name = "NumALM"
        Me.NumALM.ReadOnly = True
        Me.NumALM.Width = 40
        '
        'NowALM
        '
        Me.NowALM.HeaderText = "現在発生中のアラーム"
        Me.NowALM.Name = "NowALM"
        Me.NowALM.ReadOnly = True
        Me.NowALM.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NowALM.Width = 230
        '
        'GridViewAlarmHist
        '
        Me.GridViewAlarmHist.AllowUserToAddRows = False
        Me.GridViewAlarmHist.AllowUserToDeleteRows = False
        Me.GridViewAlarmHist.AllowUserToResizeColumns = False
        Me.GridViewAlarmHist.AllowUserToResizeRows = False
        Me.GridViewAlarmHist.BackgroundColor = System.Drawing.SystemColors.Control
        Me.GridViewAlarmHist.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GridViewAlarmHist.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridViewAlarmHist.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridViewAlarmHist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.GridViewAlarmHist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HistNum, Me.NameAlarm})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridViewAlarmHist.DefaultCellStyle = DataGridViewCellStyle4
        Me.GridViewAlarmHist.EnableHeadersVisualStyles = False
        Me.GridViewAlarmHist.Location = New System.Drawing.Point(299, 38)
        Me.GridViewAlarmHist.MultiSelect = False
        Me.GridViewAlarmHist.Name = "GridViewAlarmHist"
        Me.GridViewAlarmHist.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridViewAlarmHist.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.GridViewAlarmHist.RowHeadersVisible = False
        Me.GridViewAlarmHist.RowTemplate.Height = 21
        Me.GridViewAlarmHist.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridViewAlarmHist.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridViewAlarmHist.Size = New System.Drawing.Size(273, 287)
        Me.GridViewAlarmHist.TabIndex = 6
        '
        'HistNum
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Beige
        Me.HistNum.DefaultCellStyle = DataGridViewCellStyle6
        Me.HistNum.HeaderText = "履歴番号"
        Me.HistNum.Name = "HistNum"
        Me.HistNum.ReadOnly = True
        Me.HistNum.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HistNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.HistNum.Width = 60
        '
        'NameAlarm
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Beige
        Me.NameAlarm.DefaultCellStyle = DataGridViewCellStyle7
        Me.NameAlarm.HeaderText = "過去発生アラーム"
        Me.NameAlarm.Name = "NameAlarm"
        Me.NameAlarm.ReadOnly = True
        Me.NameAlarm.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NameAlarm.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NameAlarm.Width = 193
        '
        'TextALM
        '
        Me.TextALM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextALM.BackColor = System.Drawing.SystemColors.Control
        Me.TextALM.Location = New System.Drawing.Point(6, 235)
        Me.TextALM.Multiline = True
        Me.TextALM.Name = "TextALM"
        Me.TextALM.ReadOnly = True
        Me.TextALM.Size = New System.Drawing.Size(287, 92)
        Me.TextALM.TabIndex = 10
        '
        'BtnClearALM
        '
        Me.BtnClearALM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnClearALM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnClearALM.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnClearALM.Location = New System.Drawing.Point(9, 332)
        Me.BtnClearALM.Name = "BtnClearALM"
        Me.BtnClearALM.Size = New System.Drawing.Size(280, 35)
        Me.BtnClearALM.TabIndex = 11
        Me.BtnClearALM.Text = "アラームリセット"
        Me.BtnClearALM.UseVisualStyleBackColor = False
        '
        'BtnClearHist
        '
        Me.BtnClearHist.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnClearHist.Location = New System.Drawing.Point(437, 332)
        Me.BtnClearHist.Name = "BtnClearHist"
        Me.BtnClearHist.Size = New System.Drawing.Size(130, 35)
        Me.BtnClearHist.TabIndex = 12
        Me.BtnClearHist.Text = "履歴クリア"
        Me.BtnClearHist.UseVisualStyleBackColor = False
        '
        'BtnManualRec
        '
        Me.BtnManualRec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnManualRec.Location = New System.Drawing.Point(301, 332)
        Me.BtnManualRec.Name = "BtnManualRec"
        Me.BtnManualRec.Size = New System.Drawing.Size(130, 35)
        Me.BtnManualRec.TabIndex = 13
        Me.BtnManualRec.Text = "診断情報を記録"
        Me.BtnManualRec.UseVisualStyleBackColor = False
        '
        'BtnDiagChart
        '
        Me.BtnDiagChart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDiagChart.Location = New System.Drawing.Point(435, 3)
        Me.BtnDiagChart.Name = "BtnDiagChart"
        Me.BtnDiagChart.Size = New System.Drawing.Size(135, 32)
        Me.BtnDiagChart.TabIndex = 14
        Me.BtnDiagChart.Text = "診断情報詳細表示"
        Me.BtnDiagChart.UseVisualStyleBackColor = False
        '
        'BtnAlarmList
        '
        Me.BtnAlarmList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAlarmList.Location = New System.Drawing.Point(299, 3)
        Me.BtnAlarmList.Name = "BtnAlarmList"
        Me.BtnAlarmList.Size = New System.Drawing.Size(135, 32)
        Me.BtnAlarmList.TabIndex = 15
        Me.BtnAlarmList.Text = "アラームコード一覧"
        Me.BtnAlarmList.UseVisualStyleBackColor = False
        '
        'Alarm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(572, 374)
        Me.Controls.Add(Me.BtnAlarmList)
        Me.Controls.Add(Me.BtnDiagChart)
        Me.Controls.Add(Me.BtnManualRec)
        Me.Controls.Add(Me.BtnClearHist)
        Me.Controls.Add(Me.BtnClearALM)
        Me.Controls.Add(Me.GridViewAlarmHist)
        Me.Controls.Add(Me.TextALM)
        Me.Controls.Add(Me.GridViewAlarm)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Alarm"
        Me.Tag = "Alarm"
        Me.Text = "Alarm"
        CType(Me.GridViewAlarm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAlarmHist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GridViewAlarmHist As System.Windows.Forms.DataGridView
    Friend WithEvents GridViewAlarm As System.Windows.Forms.DataGridView
    Friend WithEvents TextALM As System.Windows.Forms.TextBox

    Friend WithEvents BtnClearALM As System.Windows.Forms.Button
    Friend WithEvents BtnClearHist As System.Windows.Forms.Button
    Friend WithEvents BtnManualRec As System.Windows.Forms.Button
    Friend WithEvents BtnDiagChart As System.Windows.Forms.Button
    Friend WithEvents BtnAlarmList As System.Windows.Forms.Button
    Friend WithEvents NumALM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NowALM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HistNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameAlarm As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
