<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MotorTypeSelect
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
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.LblMainCaption = New System.Windows.Forms.Label()
        Me.LblSubCaption1 = New System.Windows.Forms.Label()
        Me.LblSubCaption2 = New System.Windows.Forms.Label()
        Me.LblSubCaption3 = New System.Windows.Forms.Label()
        Me.CmbMotorType = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'BtnOk
        '
        Me.BtnOk.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnOk.Location = New System.Drawing.Point(190, 127)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOk.Size = New System.Drawing.Size(81, 25)
        Me.BtnOk.TabIndex = 23
        Me.BtnOk.Text = "OK"
        Me.BtnOk.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancel.Location = New System.Drawing.Point(277, 127)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancel.Size = New System.Drawing.Size(89, 25)
        Me.BtnCancel.TabIndex = 24
        Me.BtnCancel.Text = "キャンセル"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'LblMainCaption
        '
        Me.LblMainCaption.AutoSize = True
        Me.LblMainCaption.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblMainCaption.Location = New System.Drawing.Point(12, 9)
        Me.LblMainCaption.Name = "LblMainCaption"
        Me.LblMainCaption.Size = New System.Drawing.Size(262, 13)
        Me.LblMainCaption.TabIndex = 25
        Me.LblMainCaption.Text = "エンコーダ単位のパラメータ数値を変換します。"
        '
        'LblSubCaption1
        '
        Me.LblSubCaption1.AutoSize = True
        Me.LblSubCaption1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblSubCaption1.Location = New System.Drawing.Point(29, 52)
        Me.LblSubCaption1.Name = "LblSubCaption1"
        Me.LblSubCaption1.Size = New System.Drawing.Size(184, 13)
        Me.LblSubCaption1.TabIndex = 26
        Me.LblSubCaption1.Text = "現在接続されているモータ機種："
        Me.LblSubCaption1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblSubCaption2
        '
        Me.LblSubCaption2.AutoSize = True
        Me.LblSubCaption2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblSubCaption2.Location = New System.Drawing.Point(90, 80)
        Me.LblSubCaption2.Name = "LblSubCaption2"
        Me.LblSubCaption2.Size = New System.Drawing.Size(123, 13)
        Me.LblSubCaption2.TabIndex = 27
        Me.LblSubCaption2.Text = "運転するモータ機種："
        Me.LblSubCaption2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblSubCaption3
        '
        Me.LblSubCaption3.AutoSize = True
        Me.LblSubCaption3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblSubCaption3.Location = New System.Drawing.Point(12, 113)
        Me.LblSubCaption3.Name = "LblSubCaption3"
        Me.LblSubCaption3.Size = New System.Drawing.Size(398, 12)
        Me.LblSubCaption3.TabIndex = 28
        Me.LblSubCaption3.Text = "（「キャンセル」を選択した場合、データ変換せずそのままの数値を使用します）"
        '
        'CmbMotorType
        '
        Me.CmbMotorType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbMotorType.FormattingEnabled = True
        Me.CmbMotorType.Location = New System.Drawing.Point(216, 76)
        Me.CmbMotorType.Name = "CmbMotorType"
        Me.CmbMotorType.Size = New System.Drawing.Size(122, 20)
        Me.CmbMotorType.TabIndex = 29
        '
        'MotorTypeSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(377, 164)
        Me.Controls.Add(Me.CmbMotorType)
        Me.Controls.Add(Me.LblSubCaption3)
        Me.Controls.Add(Me.LblSubCaption2)
        Me.Controls.Add(Me.LblSubCaption1)
        Me.Controls.Add(Me.LblMainCaption)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOk)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MotorTypeSelect"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "MotorTypeSelect"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents BtnOk As System.Windows.Forms.Button
    Public WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents LblMainCaption As System.Windows.Forms.Label
    Friend WithEvents LblSubCaption1 As System.Windows.Forms.Label
    Friend WithEvents LblSubCaption2 As System.Windows.Forms.Label
    Friend WithEvents LblSubCaption3 As System.Windows.Forms.Label
    Friend WithEvents CmbMotorType As System.Windows.Forms.ComboBox
End Class
