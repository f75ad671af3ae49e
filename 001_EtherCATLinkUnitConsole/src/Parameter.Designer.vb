<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Parameter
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GridViewLinkUnit = New System.Windows.Forms.DataGridView
        Me.ColumnPrmName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPrmValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.BtnLoadFile = New System.Windows.Forms.Button
        Me.BtnSaveFile = New System.Windows.Forms.Button
        Me.BtnReadUnit = New System.Windows.Forms.Button
        Me.BtnWriteUnit = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.GridViewLinkUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TabControl1.ItemSize = New System.Drawing.Size(160, 25)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(445, 362)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GridViewLinkUnit)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(437, 329)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Link Unit Parameter"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GridViewLinkUnit
        '
        Me.GridViewLinkUnit.AllowUserToAddRows = False
        Me.GridViewLinkUnit.AllowUserToDeleteRows = False
        Me.GridViewLinkUnit.AllowUserToResizeColumns = False
        Me.GridViewLinkUnit.AllowUserToResizeRows = False
        Me.GridViewLinkUnit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GridViewLinkUnit.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.GridViewLinkUnit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridViewLinkUnit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnPrmName, Me.ColumnPrmValue})
        Me.GridViewLinkUnit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridViewLinkUnit.EnableHeadersVisualStyles = False
        Me.GridViewLinkUnit.Location = New System.Drawing.Point(3, 3)
        Me.GridViewLinkUnit.Name = "GridViewLinkUnit"
        Me.GridViewLinkUnit.RowHeadersWidth = 60
        Me.GridViewLinkUnit.RowTemplate.Height = 21
        Me.GridViewLinkUnit.Size = New System.Drawing.Size(431, 323)
        Me.GridViewLinkUnit.TabIndex = 0
        '
        'ColumnPrmName
        '
        Me.ColumnPrmName.HeaderText = "Parameter Name"
        Me.ColumnPrmName.Name = "ColumnPrmName"
        Me.ColumnPrmName.ReadOnly = True
        Me.ColumnPrmName.Width = 250
        '
        'ColumnPrmValue
        '
        Me.ColumnPrmValue.HeaderText = "Value"
        Me.ColumnPrmValue.Name = "ColumnPrmValue"
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(437, 329)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "System Parameter"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'BtnLoadFile
        '
        Me.BtnLoadFile.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnLoadFile.Location = New System.Drawing.Point(449, 199)
        Me.BtnLoadFile.Name = "BtnLoadFile"
        Me.BtnLoadFile.Size = New System.Drawing.Size(108, 29)
        Me.BtnLoadFile.TabIndex = 1
        Me.BtnLoadFile.Text = "Load File"
        Me.BtnLoadFile.UseVisualStyleBackColor = False
        Me.BtnLoadFile.Visible = False
        '
        'BtnSaveFile
        '
        Me.BtnSaveFile.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnSaveFile.Location = New System.Drawing.Point(449, 234)
        Me.BtnSaveFile.Name = "BtnSaveFile"
        Me.BtnSaveFile.Size = New System.Drawing.Size(108, 29)
        Me.BtnSaveFile.TabIndex = 2
        Me.BtnSaveFile.Text = "Save File"
        Me.BtnSaveFile.UseVisualStyleBackColor = False
        Me.BtnSaveFile.Visible = False
        '
        'BtnReadUnit
        '
        Me.BtnReadUnit.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnReadUnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnReadUnit.Location = New System.Drawing.Point(449, 286)
        Me.BtnReadUnit.Name = "BtnReadUnit"
        Me.BtnReadUnit.Size = New System.Drawing.Size(108, 29)
        Me.BtnReadUnit.TabIndex = 3
        Me.BtnReadUnit.Text = "Upload to PC"
        Me.BtnReadUnit.UseVisualStyleBackColor = False
        '
        'BtnWriteUnit
        '
        Me.BtnWriteUnit.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnWriteUnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnWriteUnit.Location = New System.Drawing.Point(449, 321)
        Me.BtnWriteUnit.Name = "BtnWriteUnit"
        Me.BtnWriteUnit.Size = New System.Drawing.Size(108, 29)
        Me.BtnWriteUnit.TabIndex = 4
        Me.BtnWriteUnit.Text = "Download to Unit"
        Me.BtnWriteUnit.UseVisualStyleBackColor = False
        '
        'Parameter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 362)
        Me.Controls.Add(Me.BtnWriteUnit)
        Me.Controls.Add(Me.BtnReadUnit)
        Me.Controls.Add(Me.BtnSaveFile)
        Me.Controls.Add(Me.BtnLoadFile)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(580, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(580, 250)
        Me.Name = "Parameter"
        Me.Text = "Parameter"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.GridViewLinkUnit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GridViewLinkUnit As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ColumnPrmName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPrmValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnLoadFile As System.Windows.Forms.Button
    Friend WithEvents BtnSaveFile As System.Windows.Forms.Button
    Friend WithEvents BtnReadUnit As System.Windows.Forms.Button
    Friend WithEvents BtnWriteUnit As System.Windows.Forms.Button
End Class
