<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OutputFuncSel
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._cmbOutputFunc_2 = New System.Windows.Forms.ComboBox
        Me._cmbOutputFunc_1 = New System.Windows.Forms.ComboBox
        Me._cmbOutputFunc_0 = New System.Windows.Forms.ComboBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOk = New System.Windows.Forms.Button
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._cmbOutputFunc_3 = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        '_cmbOutputFunc_2
        '
        Me._cmbOutputFunc_2.BackColor = System.Drawing.SystemColors.Window
        Me._cmbOutputFunc_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbOutputFunc_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbOutputFunc_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmbOutputFunc_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cmbOutputFunc_2.Location = New System.Drawing.Point(70, 61)
        Me._cmbOutputFunc_2.Name = "_cmbOutputFunc_2"
        Me._cmbOutputFunc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbOutputFunc_2.Size = New System.Drawing.Size(200, 20)
        Me._cmbOutputFunc_2.TabIndex = 24
        '
        '_cmbOutputFunc_1
        '
        Me._cmbOutputFunc_1.BackColor = System.Drawing.SystemColors.Window
        Me._cmbOutputFunc_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbOutputFunc_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbOutputFunc_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmbOutputFunc_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cmbOutputFunc_1.Location = New System.Drawing.Point(70, 37)
        Me._cmbOutputFunc_1.Name = "_cmbOutputFunc_1"
        Me._cmbOutputFunc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbOutputFunc_1.Size = New System.Drawing.Size(200, 20)
        Me._cmbOutputFunc_1.TabIndex = 23
        '
        '_cmbOutputFunc_0
        '
        Me._cmbOutputFunc_0.BackColor = System.Drawing.SystemColors.Window
        Me._cmbOutputFunc_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbOutputFunc_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbOutputFunc_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmbOutputFunc_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cmbOutputFunc_0.Location = New System.Drawing.Point(70, 13)
        Me._cmbOutputFunc_0.Name = "_cmbOutputFunc_0"
        Me._cmbOutputFunc_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbOutputFunc_0.Size = New System.Drawing.Size(200, 20)
        Me._cmbOutputFunc_0.TabIndex = 22
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(181, 120)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(89, 25)
        Me.cmdCancel.TabIndex = 21
        Me.cmdCancel.Text = "キャンセル"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(94, 120)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(81, 25)
        Me.cmdOk.TabIndex = 20
        Me.cmdOk.Text = "OK"
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(13, 61)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(45, 17)
        Me._Label1_2.TabIndex = 16
        Me._Label1_2.Text = "OUT2"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(13, 37)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(45, 17)
        Me._Label1_1.TabIndex = 15
        Me._Label1_1.Text = "OUT1"
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(13, 13)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(45, 17)
        Me._Label1_0.TabIndex = 14
        Me._Label1_0.Text = "OUT0"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(13, 85)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(45, 17)
        Me._Label1_3.TabIndex = 25
        Me._Label1_3.Text = "BK"
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_cmbOutputFunc_3
        '
        Me._cmbOutputFunc_3.BackColor = System.Drawing.SystemColors.Window
        Me._cmbOutputFunc_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbOutputFunc_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbOutputFunc_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._cmbOutputFunc_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cmbOutputFunc_3.Location = New System.Drawing.Point(70, 85)
        Me._cmbOutputFunc_3.Name = "_cmbOutputFunc_3"
        Me._cmbOutputFunc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbOutputFunc_3.Size = New System.Drawing.Size(200, 20)
        Me._cmbOutputFunc_3.TabIndex = 26
        '
        'OutputFuncSel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(284, 157)
        Me.Controls.Add(Me._cmbOutputFunc_3)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._cmbOutputFunc_2)
        Me.Controls.Add(Me._cmbOutputFunc_1)
        Me.Controls.Add(Me._cmbOutputFunc_0)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_0)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OutputFuncSel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "制御出力機能設定"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents _cmbOutputFunc_2 As System.Windows.Forms.ComboBox
    Public WithEvents _cmbOutputFunc_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cmbOutputFunc_0 As System.Windows.Forms.ComboBox
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _cmbOutputFunc_3 As System.Windows.Forms.ComboBox

End Class
