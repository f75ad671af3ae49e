<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Prm_System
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Prm_System))
        Me.TabLinkUnit = New System.Windows.Forms.TabPage()
        Me.GridViewLinkUnit = New Si3Wave.DataGridViewEx()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabSystem = New System.Windows.Forms.TabPage()
        Me.GridViewSystem = New Si3Wave.DataGridViewEx()
        Me.NameSystemPrm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueSystemPrm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameLinkUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueLinkUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameSystemPrm1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueSystemPrm1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameLinkUnit1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueLinkUnit1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabLinkUnit.SuspendLayout()
        CType(Me.GridViewLinkUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabSystem.SuspendLayout()
        CType(Me.GridViewSystem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabLinkUnit
        '
        Me.TabLinkUnit.Controls.Add(Me.GridViewLinkUnit)
        Me.TabLinkUnit.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabLinkUnit.Location = New System.Drawing.Point(4, 34)
        Me.TabLinkUnit.Name = "TabLinkUnit"
        Me.TabLinkUnit.Padding = New System.Windows.Forms.Padding(3)
        Me.TabLinkUnit.Size = New System.Drawing.Size(446, 332)
        Me.TabLinkUnit.TabIndex = 2
        Me.TabLinkUnit.Text = "Link unit parameter"
        Me.TabLinkUnit.UseVisualStyleBackColor = True
        '
        'GridViewLinkUnit
        '
        Me.GridViewLinkUnit.AllowDrop = True
        Me.GridViewLinkUnit.AllowUserToAddRows = False
        Me.GridViewLinkUnit.AllowUserToDeleteRows = False
        Me.GridViewLinkUnit.AllowUserToResizeColumns = False
        Me.GridViewLinkUnit.AllowUserToResizeRows = False
        Me.GridViewLinkUnit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GridViewLinkUnit.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.GridViewLinkUnit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridViewLinkUnit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameLinkUnit1, Me.ValueLinkUnit1})
        Me.GridViewLinkUnit.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridViewLinkUnit.EnableHeadersVisualStyles = False
        Me.GridViewLinkUnit.Location = New System.Drawing.Point(3, 3)
        Me.GridViewLinkUnit.Name = "GridViewLinkUnit"
        Me.GridViewLinkUnit.RowHeadersWidth = 80
        Me.GridViewLinkUnit.RowTemplate.Height = 21
        Me.GridViewLinkUnit.Size = New System.Drawing.Size(447, 326)
        Me.GridViewLinkUnit.TabIndex = 360
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabSystem)
        Me.TabControl1.Controls.Add(Me.TabLinkUnit)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TabControl1.ItemSize = New System.Drawing.Size(160, 30)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(454, 370)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 359
        '
        'TabSystem
        '
        Me.TabSystem.Controls.Add(Me.GridViewSystem)
        Me.TabSystem.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabSystem.Location = New System.Drawing.Point(4, 34)
        Me.TabSystem.Name = "TabSystem"
        Me.TabSystem.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSystem.Size = New System.Drawing.Size(446, 332)
        Me.TabSystem.TabIndex = 1
        Me.TabSystem.Text = "System parameter"
        Me.TabSystem.UseVisualStyleBackColor = True
        '
        'GridViewSystem
        '
        Me.GridViewSystem.AllowDrop = True
        Me.GridViewSystem.AllowUserToAddRows = False
        Me.GridViewSystem.AllowUserToDeleteRows = False
        Me.GridViewSystem.AllowUserToResizeColumns = False
        Me.GridViewSystem.AllowUserToResizeRows = False
        Me.GridViewSystem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GridViewSystem.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.GridViewSystem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridViewSystem.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameSystemPrm1, Me.ValueSystemPrm1})
        Me.GridViewSystem.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridViewSystem.EnableHeadersVisualStyles = False
        Me.GridViewSystem.Location = New System.Drawing.Point(3, 3)
        Me.GridViewSystem.Name = "GridViewSystem"
        Me.GridViewSystem.RowHeadersWidth = 80
        Me.GridViewSystem.RowTemplate.Height = 21
        Me.GridViewSystem.Size = New System.Drawing.Size(440, 326)
        Me.GridViewSystem.TabIndex = 359
        '
        'NameSystemPrm
        '
        Me.NameSystemPrm.HeaderText = "パラメータ名称 (システムパラメータ)"
        Me.NameSystemPrm.Name = "NameSystemPrm"
        Me.NameSystemPrm.ReadOnly = True
        Me.NameSystemPrm.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NameSystemPrm.Width = 250
        '
        'ValueSystemPrm
        '
        Me.ValueSystemPrm.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ValueSystemPrm.HeaderText = "値"
        Me.ValueSystemPrm.Name = "ValueSystemPrm"
        Me.ValueSystemPrm.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'NameLinkUnit
        '
        Me.NameLinkUnit.HeaderText = "パラメータ名称 (リンクユニット通信)"
        Me.NameLinkUnit.Name = "NameLinkUnit"
        Me.NameLinkUnit.ReadOnly = True
        Me.NameLinkUnit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NameLinkUnit.Width = 250
        '
        'ValueLinkUnit
        '
        Me.ValueLinkUnit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ValueLinkUnit.HeaderText = "値"
        Me.ValueLinkUnit.Name = "ValueLinkUnit"
        Me.ValueLinkUnit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'NameSystemPrm1
        '
        Me.NameSystemPrm1.HeaderText = "Parameter name"
        Me.NameSystemPrm1.Name = "NameSystemPrm1"
        Me.NameSystemPrm1.ReadOnly = True
        Me.NameSystemPrm1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NameSystemPrm1.Width = 250
        '
        'ValueSystemPrm1
        '
        Me.ValueSystemPrm1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ValueSystemPrm1.HeaderText = "Value"
        Me.ValueSystemPrm1.Name = "ValueSystemPrm1"
        Me.ValueSystemPrm1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'NameLinkUnit1
        '
        Me.NameLinkUnit1.HeaderText = "Parameter name"
        Me.NameLinkUnit1.Name = "NameLinkUnit1"
        Me.NameLinkUnit1.ReadOnly = True
        Me.NameLinkUnit1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NameLinkUnit1.Width = 250
        '
        'ValueLinkUnit1
        '
        Me.ValueLinkUnit1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ValueLinkUnit1.HeaderText = "Value"
        Me.ValueLinkUnit1.Name = "ValueLinkUnit1"
        Me.ValueLinkUnit1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Prm_System
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(463, 370)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(471, 800)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(471, 400)
        Me.Name = "Prm_System"
        Me.Text = "システムパラメータ"
        Me.TabLinkUnit.ResumeLayout(False)
        CType(Me.GridViewLinkUnit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabSystem.ResumeLayout(False)
        CType(Me.GridViewSystem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NameSystemPrm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueSystemPrm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabLinkUnit As System.Windows.Forms.TabPage
    Friend WithEvents GridViewLinkUnit As Si3Wave.DataGridViewEx
    Friend WithEvents NameLinkUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueLinkUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabSystem As System.Windows.Forms.TabPage
    Friend WithEvents GridViewSystem As Si3Wave.DataGridViewEx
    Friend WithEvents NameSystemPrm1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueSystemPrm1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameLinkUnit1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueLinkUnit1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
