<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Prm_Motor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Prm_Motor))
        Me.BtnPrmPasteAll = New System.Windows.Forms.Button()
        Me.BtnPrmCopy = New System.Windows.Forms.Button()
        Me.BtnPrmPaste = New System.Windows.Forms.Button()
        Me.CmbMotor = New System.Windows.Forms.ComboBox()
        Me.BtnOpenMotor = New System.Windows.Forms.Button()
        Me.BtnWriteMotor = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnReadMotor = New System.Windows.Forms.Button()
        Me.BtnSaveMotor = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GridViewMotor = New Si3Wave.DataGridViewEx()
        Me.NameMotorPrm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueMotorPrm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GridViewMotor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnPrmPasteAll
        '
        Me.BtnPrmPasteAll.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnPrmPasteAll.Location = New System.Drawing.Point(454, 131)
        Me.BtnPrmPasteAll.Name = "BtnPrmPasteAll"
        Me.BtnPrmPasteAll.Size = New System.Drawing.Size(121, 28)
        Me.BtnPrmPasteAll.TabIndex = 397
        Me.BtnPrmPasteAll.Text = "全機種にペースト"
        Me.BtnPrmPasteAll.UseVisualStyleBackColor = False
        '
        'BtnPrmCopy
        '
        Me.BtnPrmCopy.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnPrmCopy.Location = New System.Drawing.Point(454, 63)
        Me.BtnPrmCopy.Name = "BtnPrmCopy"
        Me.BtnPrmCopy.Size = New System.Drawing.Size(121, 28)
        Me.BtnPrmCopy.TabIndex = 390
        Me.BtnPrmCopy.Text = "コピー"
        Me.BtnPrmCopy.UseVisualStyleBackColor = False
        '
        'BtnPrmPaste
        '
        Me.BtnPrmPaste.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnPrmPaste.Location = New System.Drawing.Point(454, 97)
        Me.BtnPrmPaste.Name = "BtnPrmPaste"
        Me.BtnPrmPaste.Size = New System.Drawing.Size(121, 28)
        Me.BtnPrmPaste.TabIndex = 391
        Me.BtnPrmPaste.Text = "ペースト"
        Me.BtnPrmPaste.UseVisualStyleBackColor = False
        '
        'CmbMotor
        '
        Me.CmbMotor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbMotor.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmbMotor.FormattingEnabled = True
        Me.CmbMotor.Location = New System.Drawing.Point(453, 25)
        Me.CmbMotor.Name = "CmbMotor"
        Me.CmbMotor.Size = New System.Drawing.Size(121, 23)
        Me.CmbMotor.TabIndex = 396
        '
        'BtnOpenMotor
        '
        Me.BtnOpenMotor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnOpenMotor.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnOpenMotor.Location = New System.Drawing.Point(454, 213)
        Me.BtnOpenMotor.Name = "BtnOpenMotor"
        Me.BtnOpenMotor.Size = New System.Drawing.Size(121, 35)
        Me.BtnOpenMotor.TabIndex = 395
        Me.BtnOpenMotor.Text = "ファイルを開く"
        Me.BtnOpenMotor.UseVisualStyleBackColor = False
        '
        'BtnWriteMotor
        '
        Me.BtnWriteMotor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnWriteMotor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnWriteMotor.Enabled = False
        Me.BtnWriteMotor.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnWriteMotor.Location = New System.Drawing.Point(454, 345)
        Me.BtnWriteMotor.Name = "BtnWriteMotor"
        Me.BtnWriteMotor.Size = New System.Drawing.Size(121, 35)
        Me.BtnWriteMotor.TabIndex = 394
        Me.BtnWriteMotor.Text = "サーボへ書込"
        Me.BtnWriteMotor.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(453, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 389
        Me.Label1.Text = "モータ機種"
        '
        'BtnReadMotor
        '
        Me.BtnReadMotor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnReadMotor.BackColor = System.Drawing.Color.PaleGreen
        Me.BtnReadMotor.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnReadMotor.Location = New System.Drawing.Point(454, 304)
        Me.BtnReadMotor.Name = "BtnReadMotor"
        Me.BtnReadMotor.Size = New System.Drawing.Size(121, 35)
        Me.BtnReadMotor.TabIndex = 393
        Me.BtnReadMotor.Text = "サーボから読出"
        Me.BtnReadMotor.UseVisualStyleBackColor = False
        '
        'BtnSaveMotor
        '
        Me.BtnSaveMotor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSaveMotor.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnSaveMotor.Location = New System.Drawing.Point(454, 254)
        Me.BtnSaveMotor.Name = "BtnSaveMotor"
        Me.BtnSaveMotor.Size = New System.Drawing.Size(121, 35)
        Me.BtnSaveMotor.TabIndex = 392
        Me.BtnSaveMotor.Text = "ファイルに保存"
        Me.BtnSaveMotor.UseVisualStyleBackColor = False
        '
        'GridViewMotor
        '
        Me.GridViewMotor.AllowDrop = True
        Me.GridViewMotor.AllowUserToAddRows = False
        Me.GridViewMotor.AllowUserToDeleteRows = False
        Me.GridViewMotor.AllowUserToResizeColumns = False
        Me.GridViewMotor.AllowUserToResizeRows = False
        Me.GridViewMotor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GridViewMotor.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.GridViewMotor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridViewMotor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameMotorPrm, Me.ValueMotorPrm})
        Me.GridViewMotor.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridViewMotor.EnableHeadersVisualStyles = False
        Me.GridViewMotor.Location = New System.Drawing.Point(0, 0)
        Me.GridViewMotor.Name = "GridViewMotor"
        Me.GridViewMotor.RowHeadersWidth = 80
        Me.GridViewMotor.RowTemplate.Height = 21
        Me.GridViewMotor.Size = New System.Drawing.Size(447, 400)
        Me.GridViewMotor.TabIndex = 359
        '
        'NameMotorPrm
        '
        Me.NameMotorPrm.HeaderText = "Parameter name"
        Me.NameMotorPrm.Name = "NameMotorPrm"
        Me.NameMotorPrm.ReadOnly = True
        Me.NameMotorPrm.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NameMotorPrm.Width = 250
        '
        'ValueMotorPrm
        '
        Me.ValueMotorPrm.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ValueMotorPrm.HeaderText = "Value"
        Me.ValueMotorPrm.Name = "ValueMotorPrm"
        Me.ValueMotorPrm.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Prm_Motor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 400)
        Me.Controls.Add(Me.BtnPrmPasteAll)
        Me.Controls.Add(Me.BtnPrmCopy)
        Me.Controls.Add(Me.BtnPrmPaste)
        Me.Controls.Add(Me.CmbMotor)
        Me.Controls.Add(Me.BtnOpenMotor)
        Me.Controls.Add(Me.BtnWriteMotor)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnReadMotor)
        Me.Controls.Add(Me.BtnSaveMotor)
        Me.Controls.Add(Me.GridViewMotor)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(Prm_Motor.DEFAULT_WIDTH, 800)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(Prm_Motor.DEFAULT_WIDTH, Prm_Motor.DEFAULT_HEIGHT)
        Me.Name = "Prm_Motor"
        Me.Text = "Prm_Motor"
        CType(Me.GridViewMotor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridViewMotor As Si3Wave.DataGridViewEx
    Friend WithEvents BtnPrmPasteAll As System.Windows.Forms.Button
    Friend WithEvents BtnPrmCopy As System.Windows.Forms.Button
    Friend WithEvents BtnPrmPaste As System.Windows.Forms.Button
    Friend WithEvents CmbMotor As System.Windows.Forms.ComboBox
    Friend WithEvents BtnOpenMotor As System.Windows.Forms.Button
    Friend WithEvents BtnWriteMotor As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnReadMotor As System.Windows.Forms.Button
    Friend WithEvents BtnSaveMotor As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents NameMotorPrm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueMotorPrm As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
