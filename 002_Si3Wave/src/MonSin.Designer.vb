<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MonSin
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
        Me.GridViewMNTLIST = New System.Windows.Forms.DataGridView()
        Me.AddMNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameMNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueMNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSaveMNT = New System.Windows.Forms.Button()
        Me.BtnSendMNT = New System.Windows.Forms.Button()
        Me.LblNumHist = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.LblNameALM = New System.Windows.Forms.Label()
        Me.BtnOpenMNT = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.GridViewMNTLIST, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridViewMNTLIST
        '
        Me.GridViewMNTLIST.AllowUserToAddRows = False
        Me.GridViewMNTLIST.AllowUserToDeleteRows = False
        Me.GridViewMNTLIST.AllowUserToResizeColumns = False
        Me.GridViewMNTLIST.AllowUserToResizeRows = False
        Me.GridViewMNTLIST.BackgroundColor = System.Drawing.SystemColors.Window
        Me.GridViewMNTLIST.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GridViewMNTLIST.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.GridViewMNTLIST.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridViewMNTLIST.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AddMNT, Me.NameMNT, Me.ValueMNT})
        Me.GridViewMNTLIST.EnableHeadersVisualStyles = False
        Me.GridViewMNTLIST.Location = New System.Drawing.Point(6, 34)
        Me.GridViewMNTLIST.MultiSelect = False
        Me.GridViewMNTLIST.Name = "GridViewMNTLIST"
        Me.GridViewMNTLIST.ReadOnly = True
        Me.GridViewMNTLIST.RowHeadersVisible = False
        Me.GridViewMNTLIST.RowTemplate.Height = 20
        Me.GridViewMNTLIST.RowTemplate.ReadOnly = True
        Me.GridViewMNTLIST.Size = New System.Drawing.Size(387, 269)
        Me.GridViewMNTLIST.TabIndex = 12
        '
        'AddMNT
        '
        Me.AddMNT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.AddMNT.HeaderText = "番号"
        Me.AddMNT.Name = "AddMNT"
        Me.AddMNT.ReadOnly = True
        Me.AddMNT.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AddMNT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AddMNT.Width = 60
        '
        'NameMNT
        '
        Me.NameMNT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.NameMNT.HeaderText = "診断情報"
        Me.NameMNT.Name = "NameMNT"
        Me.NameMNT.ReadOnly = True
        Me.NameMNT.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NameMNT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NameMNT.Width = 230
        '
        'ValueMNT
        '
        Me.ValueMNT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ValueMNT.HeaderText = "値"
        Me.ValueMNT.Name = "ValueMNT"
        Me.ValueMNT.ReadOnly = True
        Me.ValueMNT.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ValueMNT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ValueMNT.Width = 75
        '
        'BtnSaveMNT
        '
        Me.BtnSaveMNT.Location = New System.Drawing.Point(135, 309)
        Me.BtnSaveMNT.Name = "BtnSaveMNT"
        Me.BtnSaveMNT.Size = New System.Drawing.Size(113, 38)
        Me.BtnSaveMNT.TabIndex = 15
        Me.BtnSaveMNT.Text = "診断情報の保存"
        Me.BtnSaveMNT.UseVisualStyleBackColor = False
        '
        'BtnSendMNT
        '
        Me.BtnSendMNT.Location = New System.Drawing.Point(263, 309)
        Me.BtnSendMNT.Name = "BtnSendMNT"
        Me.BtnSendMNT.Size = New System.Drawing.Size(113, 38)
        Me.BtnSendMNT.TabIndex = 14
        Me.BtnSendMNT.Text = "診断情報の送信"
        Me.BtnSendMNT.UseVisualStyleBackColor = False
        '
        'LblNumHist
        '
        Me.LblNumHist.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNumHist.Location = New System.Drawing.Point(3, 5)
        Me.LblNumHist.Name = "LblNumHist"
        Me.LblNumHist.Size = New System.Drawing.Size(38, 22)
        Me.LblNumHist.TabIndex = 16
        Me.LblNumHist.Text = "00"
        Me.LblNumHist.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNameALM
        '
        Me.LblNameALM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNameALM.Location = New System.Drawing.Point(47, 5)
        Me.LblNameALM.Name = "LblNameALM"
        Me.LblNameALM.Size = New System.Drawing.Size(314, 22)
        Me.LblNameALM.TabIndex = 17
        Me.LblNameALM.Text = "-"
        Me.LblNameALM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnOpenMNT
        '
        Me.BtnOpenMNT.Location = New System.Drawing.Point(6, 309)
        Me.BtnOpenMNT.Name = "BtnOpenMNT"
        Me.BtnOpenMNT.Size = New System.Drawing.Size(113, 38)
        Me.BtnOpenMNT.TabIndex = 18
        Me.BtnOpenMNT.Text = "診断情報を開く"
        Me.BtnOpenMNT.UseVisualStyleBackColor = False
        '
        'MonSin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(401, 354)
        Me.Controls.Add(Me.BtnOpenMNT)
        Me.Controls.Add(Me.LblNameALM)
        Me.Controls.Add(Me.LblNumHist)
        Me.Controls.Add(Me.BtnSaveMNT)
        Me.Controls.Add(Me.BtnSendMNT)
        Me.Controls.Add(Me.GridViewMNTLIST)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MonSin"
        Me.Text = "MonSin"
        CType(Me.GridViewMNTLIST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridViewMNTLIST As System.Windows.Forms.DataGridView
    Friend WithEvents BtnSaveMNT As System.Windows.Forms.Button
    Friend WithEvents BtnSendMNT As System.Windows.Forms.Button
    Friend WithEvents LblNumHist As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LblNameALM As System.Windows.Forms.Label
    Friend WithEvents BtnOpenMNT As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AddMNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameMNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueMNT As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
