<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DriverTypeSelect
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
        Me.LblCaption = New System.Windows.Forms.Label()
        Me.Btn02DT = New System.Windows.Forms.Button()
        Me.Btn05DT = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblCaption
        '
        Me.LblCaption.AutoSize = True
        Me.LblCaption.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblCaption.Location = New System.Drawing.Point(12, 9)
        Me.LblCaption.Name = "LblCaption"
        Me.LblCaption.Size = New System.Drawing.Size(237, 13)
        Me.LblCaption.TabIndex = 0
        Me.LblCaption.Text = "Si servo3ドライバ機種を選択してください。"
        '
        'Btn02DT
        '
        Me.Btn02DT.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn02DT.Location = New System.Drawing.Point(9, 42)
        Me.Btn02DT.Name = "Btn02DT"
        Me.Btn02DT.Size = New System.Drawing.Size(117, 36)
        Me.Btn02DT.TabIndex = 1
        Me.Btn02DT.Text = "Si-02DT"
        Me.Btn02DT.UseVisualStyleBackColor = False
        '
        'Btn05DT
        '
        Me.Btn05DT.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn05DT.Location = New System.Drawing.Point(132, 42)
        Me.Btn05DT.Name = "Btn05DT"
        Me.Btn05DT.Size = New System.Drawing.Size(117, 36)
        Me.Btn05DT.TabIndex = 2
        Me.Btn05DT.Text = "Si-05DT"
        Me.Btn05DT.UseVisualStyleBackColor = False
        '
        'DriverTypeSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(259, 90)
        Me.Controls.Add(Me.Btn05DT)
        Me.Controls.Add(Me.Btn02DT)
        Me.Controls.Add(Me.LblCaption)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DriverTypeSelect"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DriverTypeSelect"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblCaption As System.Windows.Forms.Label
    Friend WithEvents Btn02DT As System.Windows.Forms.Button
    Friend WithEvents Btn05DT As System.Windows.Forms.Button
End Class
