<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblAppName1 = New System.Windows.Forms.Label()
        Me.LblAppName2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(125, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(219, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "please wait a moment..."
        '
        'LblAppName1
        '
        Me.LblAppName1.AutoSize = True
        Me.LblAppName1.BackColor = System.Drawing.Color.Transparent
        Me.LblAppName1.Font = New System.Drawing.Font("Lucida Calligraphy", 39.75!)
        Me.LblAppName1.ForeColor = System.Drawing.Color.Gold
        Me.LblAppName1.Location = New System.Drawing.Point(21, 21)
        Me.LblAppName1.Name = "LblAppName1"
        Me.LblAppName1.Size = New System.Drawing.Size(255, 77)
        Me.LblAppName1.TabIndex = 1
        Me.LblAppName1.Text = "Si-Wave"
        Me.LblAppName1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblAppName1.UseCompatibleTextRendering = True
        '
        'LblAppName2
        '
        Me.LblAppName2.AutoSize = True
        Me.LblAppName2.BackColor = System.Drawing.Color.Transparent
        Me.LblAppName2.Font = New System.Drawing.Font("Pepita MT", 56.25!)
        Me.LblAppName2.ForeColor = System.Drawing.Color.Gold
        Me.LblAppName2.Location = New System.Drawing.Point(266, 9)
        Me.LblAppName2.Name = "LblAppName2"
        Me.LblAppName2.Size = New System.Drawing.Size(60, 93)
        Me.LblAppName2.TabIndex = 2
        Me.LblAppName2.Text = "3"
        Me.LblAppName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblAppName2.UseCompatibleTextRendering = True
        '
        'SplashScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(359, 132)
        Me.Controls.Add(Me.LblAppName1)
        Me.Controls.Add(Me.LblAppName2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SplashScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SplashScreen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblAppName1 As System.Windows.Forms.Label
    Friend WithEvents LblAppName2 As System.Windows.Forms.Label
End Class
