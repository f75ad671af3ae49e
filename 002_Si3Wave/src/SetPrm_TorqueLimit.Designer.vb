<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetPrm_TorqueLimit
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
        Me.BtnOk = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.BtnBit0 = New System.Windows.Forms.Button
        Me.LblBIT0 = New System.Windows.Forms.Label
        Me.LblBit1 = New System.Windows.Forms.Label
        Me.BtnBit1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'BtnOk
        '
        Me.BtnOk.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnOk.Location = New System.Drawing.Point(158, 116)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOk.Size = New System.Drawing.Size(81, 25)
        Me.BtnOk.TabIndex = 13
        Me.BtnOk.Text = "OK"
        Me.BtnOk.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancel.Location = New System.Drawing.Point(245, 116)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancel.Size = New System.Drawing.Size(89, 25)
        Me.BtnCancel.TabIndex = 12
        Me.BtnCancel.Text = "キャンセル"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'BtnBit0
        '
        Me.BtnBit0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnBit0.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnBit0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnBit0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnBit0.Location = New System.Drawing.Point(158, 15)
        Me.BtnBit0.Name = "BtnBit0"
        Me.BtnBit0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnBit0.Size = New System.Drawing.Size(176, 38)
        Me.BtnBit0.TabIndex = 18
        Me.BtnBit0.Text = "旧機種互換（単純トルク指令値制限）"
        Me.BtnBit0.UseVisualStyleBackColor = False
        '
        'LblBIT0
        '
        Me.LblBIT0.BackColor = System.Drawing.SystemColors.Control
        Me.LblBIT0.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblBIT0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblBIT0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblBIT0.Location = New System.Drawing.Point(12, 15)
        Me.LblBIT0.Name = "LblBIT0"
        Me.LblBIT0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblBIT0.Size = New System.Drawing.Size(140, 38)
        Me.LblBIT0.TabIndex = 17
        Me.LblBIT0.Text = "トルク制限値制御"
        Me.LblBIT0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblBit1
        '
        Me.LblBit1.BackColor = System.Drawing.SystemColors.Control
        Me.LblBit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblBit1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblBit1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblBit1.Location = New System.Drawing.Point(12, 59)
        Me.LblBit1.Name = "LblBit1"
        Me.LblBit1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblBit1.Size = New System.Drawing.Size(140, 38)
        Me.LblBit1.TabIndex = 19
        Me.LblBit1.Text = "ポイントテーブルトルク完了条件"
        Me.LblBit1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnBit1
        '
        Me.BtnBit1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnBit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnBit1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnBit1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnBit1.Location = New System.Drawing.Point(158, 59)
        Me.BtnBit1.Name = "BtnBit1"
        Me.BtnBit1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnBit1.Size = New System.Drawing.Size(176, 38)
        Me.BtnBit1.TabIndex = 20
        Me.BtnBit1.Text = "旧機種互換（指令完了連動）"
        Me.BtnBit1.UseVisualStyleBackColor = False
        '
        'SetPrm_TorqueLimit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(346, 153)
        Me.Controls.Add(Me.BtnBit1)
        Me.Controls.Add(Me.LblBit1)
        Me.Controls.Add(Me.BtnBit0)
        Me.Controls.Add(Me.LblBIT0)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.BtnCancel)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetPrm_TorqueLimit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "トルク制限オプション機能"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents BtnOk As System.Windows.Forms.Button
    Public WithEvents BtnCancel As System.Windows.Forms.Button
    Public WithEvents BtnBit0 As System.Windows.Forms.Button
    Public WithEvents LblBIT0 As System.Windows.Forms.Label
    Public WithEvents LblBit1 As System.Windows.Forms.Label
    Public WithEvents BtnBit1 As System.Windows.Forms.Button
End Class
