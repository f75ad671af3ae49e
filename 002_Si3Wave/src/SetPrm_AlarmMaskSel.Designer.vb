<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetPrm_AlarmMaskSel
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
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetPrm_AlarmMaskSel))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.BtnAlarmMask_13 = New System.Windows.Forms.Button()
        Me.BtnAlarmMask_11 = New System.Windows.Forms.Button()
        Me.BtnAlarmMask_10 = New System.Windows.Forms.Button()
        Me.BtnAlarmMask_05 = New System.Windows.Forms.Button()
        Me.LblAlarmName_13 = New System.Windows.Forms.Label()
        Me.LblAlarmName_11 = New System.Windows.Forms.Label()
        Me.LblAlarmName_10 = New System.Windows.Forms.Label()
        Me.LblAlarmName_05 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BtnOk
        '
        Me.BtnOk.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnOk.Location = New System.Drawing.Point(91, 156)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOk.Size = New System.Drawing.Size(81, 25)
        Me.BtnOk.TabIndex = 11
        Me.BtnOk.Text = "OK"
        Me.BtnOk.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancel.Location = New System.Drawing.Point(178, 156)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancel.Size = New System.Drawing.Size(89, 25)
        Me.BtnCancel.TabIndex = 10
        Me.BtnCancel.Text = "キャンセル"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'BtnAlarmMask_13
        '
        Me.BtnAlarmMask_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAlarmMask_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAlarmMask_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnAlarmMask_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnAlarmMask_13.Location = New System.Drawing.Point(194, 109)
        Me.BtnAlarmMask_13.Name = "BtnAlarmMask_13"
        Me.BtnAlarmMask_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAlarmMask_13.Size = New System.Drawing.Size(73, 30)
        Me.BtnAlarmMask_13.TabIndex = 19
        Me.BtnAlarmMask_13.Text = "通常"
        Me.BtnAlarmMask_13.UseVisualStyleBackColor = False
        '
        'BtnAlarmMask_11
        '
        Me.BtnAlarmMask_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAlarmMask_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAlarmMask_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnAlarmMask_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnAlarmMask_11.Location = New System.Drawing.Point(194, 77)
        Me.BtnAlarmMask_11.Name = "BtnAlarmMask_11"
        Me.BtnAlarmMask_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAlarmMask_11.Size = New System.Drawing.Size(73, 30)
        Me.BtnAlarmMask_11.TabIndex = 18
        Me.BtnAlarmMask_11.Text = "通常"
        Me.BtnAlarmMask_11.UseVisualStyleBackColor = False
        '
        'BtnAlarmMask_10
        '
        Me.BtnAlarmMask_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAlarmMask_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAlarmMask_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnAlarmMask_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnAlarmMask_10.Location = New System.Drawing.Point(194, 45)
        Me.BtnAlarmMask_10.Name = "BtnAlarmMask_10"
        Me.BtnAlarmMask_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAlarmMask_10.Size = New System.Drawing.Size(73, 30)
        Me.BtnAlarmMask_10.TabIndex = 17
        Me.BtnAlarmMask_10.Text = "通常"
        Me.BtnAlarmMask_10.UseVisualStyleBackColor = False
        '
        'BtnAlarmMask_05
        '
        Me.BtnAlarmMask_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAlarmMask_05.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAlarmMask_05.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnAlarmMask_05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnAlarmMask_05.Location = New System.Drawing.Point(194, 13)
        Me.BtnAlarmMask_05.Name = "BtnAlarmMask_05"
        Me.BtnAlarmMask_05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAlarmMask_05.Size = New System.Drawing.Size(73, 30)
        Me.BtnAlarmMask_05.TabIndex = 16
        Me.BtnAlarmMask_05.Text = "通常"
        Me.BtnAlarmMask_05.UseVisualStyleBackColor = False
        '
        'LblAlarmName_13
        '
        Me.LblAlarmName_13.BackColor = System.Drawing.SystemColors.Control
        Me.LblAlarmName_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblAlarmName_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblAlarmName_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAlarmName_13.Location = New System.Drawing.Point(19, 116)
        Me.LblAlarmName_13.Name = "LblAlarmName_13"
        Me.LblAlarmName_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblAlarmName_13.Size = New System.Drawing.Size(160, 17)
        Me.LblAlarmName_13.TabIndex = 15
        Me.LblAlarmName_13.Text = "動力電源入力電圧不足"
        Me.LblAlarmName_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblAlarmName_11
        '
        Me.LblAlarmName_11.BackColor = System.Drawing.SystemColors.Control
        Me.LblAlarmName_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblAlarmName_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblAlarmName_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAlarmName_11.Location = New System.Drawing.Point(19, 83)
        Me.LblAlarmName_11.Name = "LblAlarmName_11"
        Me.LblAlarmName_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblAlarmName_11.Size = New System.Drawing.Size(160, 17)
        Me.LblAlarmName_11.TabIndex = 14
        Me.LblAlarmName_11.Text = "シリアル通信(11)"
        Me.LblAlarmName_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblAlarmName_10
        '
        Me.LblAlarmName_10.BackColor = System.Drawing.SystemColors.Control
        Me.LblAlarmName_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblAlarmName_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblAlarmName_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAlarmName_10.Location = New System.Drawing.Point(19, 51)
        Me.LblAlarmName_10.Name = "LblAlarmName_10"
        Me.LblAlarmName_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblAlarmName_10.Size = New System.Drawing.Size(160, 17)
        Me.LblAlarmName_10.TabIndex = 13
        Me.LblAlarmName_10.Text = "加減速領域不足"
        Me.LblAlarmName_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblAlarmName_05
        '
        Me.LblAlarmName_05.BackColor = System.Drawing.SystemColors.Control
        Me.LblAlarmName_05.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblAlarmName_05.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblAlarmName_05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAlarmName_05.Location = New System.Drawing.Point(19, 19)
        Me.LblAlarmName_05.Name = "LblAlarmName_05"
        Me.LblAlarmName_05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblAlarmName_05.Size = New System.Drawing.Size(160, 17)
        Me.LblAlarmName_05.TabIndex = 12
        Me.LblAlarmName_05.Text = "位置偏差過大(05)"
        Me.LblAlarmName_05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SetPrm_AlarmMaskSel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(283, 190)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnAlarmMask_13)
        Me.Controls.Add(Me.BtnAlarmMask_11)
        Me.Controls.Add(Me.BtnAlarmMask_10)
        Me.Controls.Add(Me.BtnAlarmMask_05)
        Me.Controls.Add(Me.LblAlarmName_13)
        Me.Controls.Add(Me.LblAlarmName_11)
        Me.Controls.Add(Me.LblAlarmName_10)
        Me.Controls.Add(Me.LblAlarmName_05)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 25)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetPrm_AlarmMaskSel"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "アラーム出力プロテクト設定"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents BtnOk As System.Windows.Forms.Button
    Public WithEvents BtnCancel As System.Windows.Forms.Button
    Public WithEvents BtnAlarmMask_13 As System.Windows.Forms.Button
    Public WithEvents BtnAlarmMask_11 As System.Windows.Forms.Button
    Public WithEvents BtnAlarmMask_10 As System.Windows.Forms.Button
    Public WithEvents BtnAlarmMask_05 As System.Windows.Forms.Button
    Public WithEvents LblAlarmName_13 As System.Windows.Forms.Label
    Public WithEvents LblAlarmName_11 As System.Windows.Forms.Label
    Public WithEvents LblAlarmName_10 As System.Windows.Forms.Label
    Public WithEvents LblAlarmName_05 As System.Windows.Forms.Label

End Class
