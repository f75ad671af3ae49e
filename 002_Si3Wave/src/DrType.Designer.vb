<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DrType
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
        Me.BtnOK = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.RadioBtn02DT = New System.Windows.Forms.RadioButton
        Me.RadioBtn05DT = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'BtnOK
        '
        Me.BtnOK.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnOK.Location = New System.Drawing.Point(54, 66)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOK.Size = New System.Drawing.Size(70, 25)
        Me.BtnOK.TabIndex = 11
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancel.Location = New System.Drawing.Point(134, 66)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancel.Size = New System.Drawing.Size(70, 25)
        Me.BtnCancel.TabIndex = 10
        Me.BtnCancel.Text = "キャンセル"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'RadioBtn02DT
        '
        Me.RadioBtn02DT.AutoSize = True
        Me.RadioBtn02DT.Location = New System.Drawing.Point(18, 10)
        Me.RadioBtn02DT.Name = "RadioBtn02DT"
        Me.RadioBtn02DT.Size = New System.Drawing.Size(154, 16)
        Me.RadioBtn02DT.TabIndex = 12
        Me.RadioBtn02DT.TabStop = True
        Me.RadioBtn02DT.Text = "小容量ドライバ（Si-02DT）"
        Me.RadioBtn02DT.UseVisualStyleBackColor = True
        '
        'RadioBtn05DT
        '
        Me.RadioBtn05DT.AutoSize = True
        Me.RadioBtn05DT.Location = New System.Drawing.Point(18, 32)
        Me.RadioBtn05DT.Name = "RadioBtn05DT"
        Me.RadioBtn05DT.Size = New System.Drawing.Size(154, 16)
        Me.RadioBtn05DT.TabIndex = 13
        Me.RadioBtn05DT.TabStop = True
        Me.RadioBtn05DT.Text = "大容量ドライバ（Si-05DT）"
        Me.RadioBtn05DT.UseVisualStyleBackColor = True
        '
        'DrType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(216, 103)
        Me.Controls.Add(Me.RadioBtn05DT)
        Me.Controls.Add(Me.RadioBtn02DT)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.BtnCancel)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DrType"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ドライバ機種の書き替え"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents BtnOK As System.Windows.Forms.Button
    Public WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents RadioBtn02DT As System.Windows.Forms.RadioButton
    Friend WithEvents RadioBtn05DT As System.Windows.Forms.RadioButton
End Class
