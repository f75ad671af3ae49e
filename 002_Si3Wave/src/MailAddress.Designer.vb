<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MailAddress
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
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TxtCC2 = New System.Windows.Forms.TextBox()
        Me.TxtCC1 = New System.Windows.Forms.TextBox()
        Me.LblTo = New System.Windows.Forms.Label()
        Me.LblCC1 = New System.Windows.Forms.Label()
        Me.LblCC2 = New System.Windows.Forms.Label()
        Me.TxtTo = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(85, 104)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(89, 25)
        Me.BtnOK.TabIndex = 0
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(180, 104)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(89, 25)
        Me.BtnCancel.TabIndex = 1
        Me.BtnCancel.Text = "キャンセル"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TxtCC2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtCC1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LblTo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LblCC1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LblCC2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtTo, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(257, 86)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'TxtCC2
        '
        Me.TxtCC2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtCC2.Location = New System.Drawing.Point(54, 59)
        Me.TxtCC2.Name = "TxtCC2"
        Me.TxtCC2.Size = New System.Drawing.Size(200, 20)
        Me.TxtCC2.TabIndex = 5
        '
        'TxtCC1
        '
        Me.TxtCC1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtCC1.Location = New System.Drawing.Point(54, 31)
        Me.TxtCC1.Name = "TxtCC1"
        Me.TxtCC1.Size = New System.Drawing.Size(200, 20)
        Me.TxtCC1.TabIndex = 4
        '
        'LblTo
        '
        Me.LblTo.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblTo.AutoSize = True
        Me.LblTo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblTo.Location = New System.Drawing.Point(15, 7)
        Me.LblTo.Name = "LblTo"
        Me.LblTo.Size = New System.Drawing.Size(33, 13)
        Me.LblTo.TabIndex = 0
        Me.LblTo.Text = "宛先"
        Me.LblTo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCC1
        '
        Me.LblCC1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblCC1.AutoSize = True
        Me.LblCC1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblCC1.Location = New System.Drawing.Point(23, 35)
        Me.LblCC1.Name = "LblCC1"
        Me.LblCC1.Size = New System.Drawing.Size(25, 13)
        Me.LblCC1.TabIndex = 1
        Me.LblCC1.Text = "CC"
        Me.LblCC1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCC2
        '
        Me.LblCC2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblCC2.AutoSize = True
        Me.LblCC2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblCC2.Location = New System.Drawing.Point(23, 64)
        Me.LblCC2.Name = "LblCC2"
        Me.LblCC2.Size = New System.Drawing.Size(25, 13)
        Me.LblCC2.TabIndex = 2
        Me.LblCC2.Text = "CC"
        Me.LblCC2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtTo
        '
        Me.TxtTo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtTo.Location = New System.Drawing.Point(54, 3)
        Me.TxtTo.Name = "TxtTo"
        Me.TxtTo.Size = New System.Drawing.Size(200, 20)
        Me.TxtTo.TabIndex = 3
        Me.TxtTo.Text = "support@vendor.example"
        '
        'MailAddress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(281, 139)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MailAddress"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "メール送信先設定"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TxtCC2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCC1 As System.Windows.Forms.TextBox
    Friend WithEvents LblTo As System.Windows.Forms.Label
    Friend WithEvents LblCC1 As System.Windows.Forms.Label
    Friend WithEvents LblCC2 As System.Windows.Forms.Label
    Friend WithEvents TxtTo As System.Windows.Forms.TextBox
End Class
