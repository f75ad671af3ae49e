<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Prm_Hosei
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Prm_Hosei))
        Me.BtnSaveFile = New System.Windows.Forms.Button()
        Me.BtnLoadFile = New System.Windows.Forms.Button()
        Me.BtnReadHosei = New System.Windows.Forms.Button()
        Me.BtnWriteHosei = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GridViewHosei = New Si3Wave.DataGridViewEx()
        Me.ValueHosei1 = CType(New System.Windows.Forms.DataGridViewTextBoxColumn(), System.Windows.Forms.DataGridViewTextBoxColumn)
        Me.ValueHosei = CType(New System.Windows.Forms.DataGridViewTextBoxColumn(), System.Windows.Forms.DataGridViewTextBoxColumn)
        CType(Me.GridViewHosei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnSaveFile
        '
        Me.BtnSaveFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSaveFile.Location = New System.Drawing.Point(203, 132)
        Me.BtnSaveFile.Name = "BtnSaveFile"
        Me.BtnSaveFile.Size = New System.Drawing.Size(124, 37)
        Me.BtnSaveFile.TabIndex = 4
        Me.BtnSaveFile.Text = "ファイルに保存"
        Me.BtnSaveFile.UseVisualStyleBackColor = False
        '
        'BtnLoadFile
        '
        Me.BtnLoadFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnLoadFile.Location = New System.Drawing.Point(203, 89)
        Me.BtnLoadFile.Name = "BtnLoadFile"
        Me.BtnLoadFile.Size = New System.Drawing.Size(124, 37)
        Me.BtnLoadFile.TabIndex = 5
        Me.BtnLoadFile.Text = "ファイルを開く"
        Me.BtnLoadFile.UseVisualStyleBackColor = False
        '
        'BtnReadHosei
        '
        Me.BtnReadHosei.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnReadHosei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnReadHosei.Enabled = False
        Me.BtnReadHosei.Location = New System.Drawing.Point(203, 192)
        Me.BtnReadHosei.Name = "BtnReadHosei"
        Me.BtnReadHosei.Size = New System.Drawing.Size(124, 37)
        Me.BtnReadHosei.TabIndex = 363
        Me.BtnReadHosei.Text = "サーボから読出"
        Me.BtnReadHosei.UseVisualStyleBackColor = False
        '
        'BtnWriteHosei
        '
        Me.BtnWriteHosei.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnWriteHosei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnWriteHosei.Enabled = False
        Me.BtnWriteHosei.Location = New System.Drawing.Point(203, 235)
        Me.BtnWriteHosei.Name = "BtnWriteHosei"
        Me.BtnWriteHosei.Size = New System.Drawing.Size(124, 37)
        Me.BtnWriteHosei.TabIndex = 362
        Me.BtnWriteHosei.Text = "サーボへ書込"
        Me.BtnWriteHosei.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        '
        'SaveFileDialog1
        '
        '
        'GridViewHosei
        '
        Me.GridViewHosei.AllowDrop = True
        Me.GridViewHosei.AllowUserToAddRows = False
        Me.GridViewHosei.AllowUserToDeleteRows = False
        Me.GridViewHosei.AllowUserToResizeColumns = False
        Me.GridViewHosei.AllowUserToResizeRows = False
        Me.GridViewHosei.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridViewHosei.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ValueHosei1})
        Me.GridViewHosei.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridViewHosei.Location = New System.Drawing.Point(0, 0)
        Me.GridViewHosei.Name = "GridViewHosei"
        Me.GridViewHosei.RowHeadersWidth = 70
        Me.GridViewHosei.RowTemplate.Height = 21
        Me.GridViewHosei.Size = New System.Drawing.Size(194, 284)
        Me.GridViewHosei.TabIndex = 1
        '
        'ValueHosei1
        '
        Me.ValueHosei1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ValueHosei1.HeaderText = "Value"
        Me.ValueHosei1.Name = "ValueHosei1"
        Me.ValueHosei1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ValueHosei1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ValueHosei
        '
        Me.ValueHosei.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ValueHosei.HeaderText = "補正値"
        Me.ValueHosei.Name = "ValueHosei"
        Me.ValueHosei.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ValueHosei.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Prm_Hosei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(334, 284)
        Me.Controls.Add(Me.BtnReadHosei)
        Me.Controls.Add(Me.BtnWriteHosei)
        Me.Controls.Add(Me.BtnLoadFile)
        Me.Controls.Add(Me.BtnSaveFile)
        Me.Controls.Add(Me.GridViewHosei)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(Prm_Hosei.DEFAULT_WIDTH, 800)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(Prm_Hosei.DEFAULT_WIDTH, 240)
        Me.Name = "Prm_Hosei"
        Me.Text = "Prm_Hosei"
        CType(Me.GridViewHosei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridViewHosei As Si3Wave.DataGridViewEx
    Friend WithEvents BtnSaveFile As System.Windows.Forms.Button
    Friend WithEvents BtnLoadFile As System.Windows.Forms.Button
    Friend WithEvents BtnReadHosei As System.Windows.Forms.Button
    Friend WithEvents BtnWriteHosei As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As Windows.Forms.SaveFileDialog
    Friend WithEvents ValueHosei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueHosei1 As Windows.Forms.DataGridViewTextBoxColumn
End Class
