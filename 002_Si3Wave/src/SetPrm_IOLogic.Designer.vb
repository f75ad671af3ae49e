<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetPrm_IOLogic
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
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.BtnOutputLogic_BK = New System.Windows.Forms.Button()
        Me.BtnOutputLogic_2 = New System.Windows.Forms.Button()
        Me.BtnOutputLogic_1 = New System.Windows.Forms.Button()
        Me.BtnOutputLogic_0 = New System.Windows.Forms.Button()
        Me.BtnInputLogic_4 = New System.Windows.Forms.Button()
        Me.BtnInputLogic_3 = New System.Windows.Forms.Button()
        Me.BtnInputLogic_2 = New System.Windows.Forms.Button()
        Me.BtnInputLogic_1 = New System.Windows.Forms.Button()
        Me.BtnInputLogic_0 = New System.Windows.Forms.Button()
        Me.Lbl_OUTBK = New System.Windows.Forms.Label()
        Me.Lbl_OUT2 = New System.Windows.Forms.Label()
        Me.Lbl_OUT0 = New System.Windows.Forms.Label()
        Me.Lbl_IN0 = New System.Windows.Forms.Label()
        Me.Lbl_IN1 = New System.Windows.Forms.Label()
        Me.Lbl_IN2 = New System.Windows.Forms.Label()
        Me.Lbl_IN3 = New System.Windows.Forms.Label()
        Me.Lbl_IN4 = New System.Windows.Forms.Label()
        Me.Lbl_OUT1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BtnOk
        '
        Me.BtnOk.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnOk.Location = New System.Drawing.Point(108, 182)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOk.Size = New System.Drawing.Size(81, 25)
        Me.BtnOk.TabIndex = 41
        Me.BtnOk.Text = "OK"
        Me.BtnOk.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancel.Location = New System.Drawing.Point(195, 182)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancel.Size = New System.Drawing.Size(89, 25)
        Me.BtnCancel.TabIndex = 40
        Me.BtnCancel.Text = "キャンセル"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'BtnOutputLogic_BK
        '
        Me.BtnOutputLogic_BK.BackColor = System.Drawing.SystemColors.Window
        Me.BtnOutputLogic_BK.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOutputLogic_BK.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnOutputLogic_BK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnOutputLogic_BK.Location = New System.Drawing.Point(209, 105)
        Me.BtnOutputLogic_BK.Name = "BtnOutputLogic_BK"
        Me.BtnOutputLogic_BK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOutputLogic_BK.Size = New System.Drawing.Size(75, 30)
        Me.BtnOutputLogic_BK.TabIndex = 59
        Me.BtnOutputLogic_BK.Text = "Normal"
        Me.BtnOutputLogic_BK.UseVisualStyleBackColor = False
        '
        'BtnOutputLogic_2
        '
        Me.BtnOutputLogic_2.BackColor = System.Drawing.SystemColors.Window
        Me.BtnOutputLogic_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOutputLogic_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnOutputLogic_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnOutputLogic_2.Location = New System.Drawing.Point(209, 73)
        Me.BtnOutputLogic_2.Name = "BtnOutputLogic_2"
        Me.BtnOutputLogic_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOutputLogic_2.Size = New System.Drawing.Size(75, 30)
        Me.BtnOutputLogic_2.TabIndex = 58
        Me.BtnOutputLogic_2.Text = "Normal"
        Me.BtnOutputLogic_2.UseVisualStyleBackColor = False
        '
        'BtnOutputLogic_1
        '
        Me.BtnOutputLogic_1.BackColor = System.Drawing.SystemColors.Window
        Me.BtnOutputLogic_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOutputLogic_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnOutputLogic_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnOutputLogic_1.Location = New System.Drawing.Point(209, 41)
        Me.BtnOutputLogic_1.Name = "BtnOutputLogic_1"
        Me.BtnOutputLogic_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOutputLogic_1.Size = New System.Drawing.Size(75, 30)
        Me.BtnOutputLogic_1.TabIndex = 57
        Me.BtnOutputLogic_1.Text = "Normal"
        Me.BtnOutputLogic_1.UseVisualStyleBackColor = False
        '
        'BtnOutputLogic_0
        '
        Me.BtnOutputLogic_0.BackColor = System.Drawing.SystemColors.Window
        Me.BtnOutputLogic_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOutputLogic_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnOutputLogic_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnOutputLogic_0.Location = New System.Drawing.Point(209, 9)
        Me.BtnOutputLogic_0.Name = "BtnOutputLogic_0"
        Me.BtnOutputLogic_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOutputLogic_0.Size = New System.Drawing.Size(75, 30)
        Me.BtnOutputLogic_0.TabIndex = 56
        Me.BtnOutputLogic_0.Text = "Normal"
        Me.BtnOutputLogic_0.UseVisualStyleBackColor = False
        '
        'BtnInputLogic_4
        '
        Me.BtnInputLogic_4.BackColor = System.Drawing.SystemColors.Window
        Me.BtnInputLogic_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInputLogic_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnInputLogic_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnInputLogic_4.Location = New System.Drawing.Point(61, 137)
        Me.BtnInputLogic_4.Name = "BtnInputLogic_4"
        Me.BtnInputLogic_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInputLogic_4.Size = New System.Drawing.Size(75, 30)
        Me.BtnInputLogic_4.TabIndex = 55
        Me.BtnInputLogic_4.Text = "Normal"
        Me.BtnInputLogic_4.UseVisualStyleBackColor = False
        '
        'BtnInputLogic_3
        '
        Me.BtnInputLogic_3.BackColor = System.Drawing.SystemColors.Window
        Me.BtnInputLogic_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInputLogic_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnInputLogic_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnInputLogic_3.Location = New System.Drawing.Point(61, 105)
        Me.BtnInputLogic_3.Name = "BtnInputLogic_3"
        Me.BtnInputLogic_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInputLogic_3.Size = New System.Drawing.Size(75, 30)
        Me.BtnInputLogic_3.TabIndex = 54
        Me.BtnInputLogic_3.Text = "Normal"
        Me.BtnInputLogic_3.UseVisualStyleBackColor = False
        '
        'BtnInputLogic_2
        '
        Me.BtnInputLogic_2.BackColor = System.Drawing.SystemColors.Window
        Me.BtnInputLogic_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInputLogic_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnInputLogic_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnInputLogic_2.Location = New System.Drawing.Point(61, 73)
        Me.BtnInputLogic_2.Name = "BtnInputLogic_2"
        Me.BtnInputLogic_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInputLogic_2.Size = New System.Drawing.Size(75, 30)
        Me.BtnInputLogic_2.TabIndex = 53
        Me.BtnInputLogic_2.Text = "Normal"
        Me.BtnInputLogic_2.UseVisualStyleBackColor = False
        '
        'BtnInputLogic_1
        '
        Me.BtnInputLogic_1.BackColor = System.Drawing.SystemColors.Window
        Me.BtnInputLogic_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInputLogic_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnInputLogic_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnInputLogic_1.Location = New System.Drawing.Point(61, 41)
        Me.BtnInputLogic_1.Name = "BtnInputLogic_1"
        Me.BtnInputLogic_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInputLogic_1.Size = New System.Drawing.Size(75, 30)
        Me.BtnInputLogic_1.TabIndex = 52
        Me.BtnInputLogic_1.Text = "Normal"
        Me.BtnInputLogic_1.UseVisualStyleBackColor = False
        '
        'BtnInputLogic_0
        '
        Me.BtnInputLogic_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnInputLogic_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInputLogic_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnInputLogic_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnInputLogic_0.Location = New System.Drawing.Point(61, 9)
        Me.BtnInputLogic_0.Name = "BtnInputLogic_0"
        Me.BtnInputLogic_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInputLogic_0.Size = New System.Drawing.Size(75, 30)
        Me.BtnInputLogic_0.TabIndex = 51
        Me.BtnInputLogic_0.Text = "通常"
        Me.BtnInputLogic_0.UseVisualStyleBackColor = False
        '
        'Lbl_OUTBK
        '
        Me.Lbl_OUTBK.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_OUTBK.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_OUTBK.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_OUTBK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_OUTBK.Location = New System.Drawing.Point(156, 112)
        Me.Lbl_OUTBK.Name = "Lbl_OUTBK"
        Me.Lbl_OUTBK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_OUTBK.Size = New System.Drawing.Size(49, 17)
        Me.Lbl_OUTBK.TabIndex = 50
        Me.Lbl_OUTBK.Text = "BK"
        Me.Lbl_OUTBK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_OUT2
        '
        Me.Lbl_OUT2.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_OUT2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_OUT2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_OUT2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_OUT2.Location = New System.Drawing.Point(156, 81)
        Me.Lbl_OUT2.Name = "Lbl_OUT2"
        Me.Lbl_OUT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_OUT2.Size = New System.Drawing.Size(49, 17)
        Me.Lbl_OUT2.TabIndex = 49
        Me.Lbl_OUT2.Text = "OUT2"
        Me.Lbl_OUT2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_OUT0
        '
        Me.Lbl_OUT0.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_OUT0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_OUT0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_OUT0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_OUT0.Location = New System.Drawing.Point(156, 15)
        Me.Lbl_OUT0.Name = "Lbl_OUT0"
        Me.Lbl_OUT0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_OUT0.Size = New System.Drawing.Size(49, 17)
        Me.Lbl_OUT0.TabIndex = 47
        Me.Lbl_OUT0.Text = "OUT0"
        Me.Lbl_OUT0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_IN0
        '
        Me.Lbl_IN0.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_IN0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_IN0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_IN0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_IN0.Location = New System.Drawing.Point(19, 16)
        Me.Lbl_IN0.Name = "Lbl_IN0"
        Me.Lbl_IN0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_IN0.Size = New System.Drawing.Size(33, 17)
        Me.Lbl_IN0.TabIndex = 46
        Me.Lbl_IN0.Text = "IN0"
        Me.Lbl_IN0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_IN1
        '
        Me.Lbl_IN1.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_IN1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_IN1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_IN1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_IN1.Location = New System.Drawing.Point(19, 48)
        Me.Lbl_IN1.Name = "Lbl_IN1"
        Me.Lbl_IN1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_IN1.Size = New System.Drawing.Size(33, 17)
        Me.Lbl_IN1.TabIndex = 45
        Me.Lbl_IN1.Text = "IN1"
        Me.Lbl_IN1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_IN2
        '
        Me.Lbl_IN2.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_IN2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_IN2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_IN2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_IN2.Location = New System.Drawing.Point(19, 80)
        Me.Lbl_IN2.Name = "Lbl_IN2"
        Me.Lbl_IN2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_IN2.Size = New System.Drawing.Size(33, 17)
        Me.Lbl_IN2.TabIndex = 44
        Me.Lbl_IN2.Text = "IN2"
        Me.Lbl_IN2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_IN3
        '
        Me.Lbl_IN3.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_IN3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_IN3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_IN3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_IN3.Location = New System.Drawing.Point(19, 112)
        Me.Lbl_IN3.Name = "Lbl_IN3"
        Me.Lbl_IN3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_IN3.Size = New System.Drawing.Size(33, 17)
        Me.Lbl_IN3.TabIndex = 43
        Me.Lbl_IN3.Text = "IN3"
        Me.Lbl_IN3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_IN4
        '
        Me.Lbl_IN4.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_IN4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_IN4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_IN4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_IN4.Location = New System.Drawing.Point(19, 143)
        Me.Lbl_IN4.Name = "Lbl_IN4"
        Me.Lbl_IN4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_IN4.Size = New System.Drawing.Size(33, 17)
        Me.Lbl_IN4.TabIndex = 42
        Me.Lbl_IN4.Text = "IN4"
        Me.Lbl_IN4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_OUT1
        '
        Me.Lbl_OUT1.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_OUT1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_OUT1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_OUT1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_OUT1.Location = New System.Drawing.Point(156, 48)
        Me.Lbl_OUT1.Name = "Lbl_OUT1"
        Me.Lbl_OUT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_OUT1.Size = New System.Drawing.Size(49, 17)
        Me.Lbl_OUT1.TabIndex = 48
        Me.Lbl_OUT1.Text = "OUT1"
        Me.Lbl_OUT1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SetPrm_IOLogic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(303, 214)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOutputLogic_BK)
        Me.Controls.Add(Me.BtnOutputLogic_2)
        Me.Controls.Add(Me.BtnOutputLogic_1)
        Me.Controls.Add(Me.BtnOutputLogic_0)
        Me.Controls.Add(Me.BtnInputLogic_4)
        Me.Controls.Add(Me.BtnInputLogic_3)
        Me.Controls.Add(Me.BtnInputLogic_2)
        Me.Controls.Add(Me.BtnInputLogic_1)
        Me.Controls.Add(Me.BtnInputLogic_0)
        Me.Controls.Add(Me.Lbl_OUTBK)
        Me.Controls.Add(Me.Lbl_OUT2)
        Me.Controls.Add(Me.Lbl_OUT0)
        Me.Controls.Add(Me.Lbl_IN0)
        Me.Controls.Add(Me.Lbl_IN1)
        Me.Controls.Add(Me.Lbl_IN2)
        Me.Controls.Add(Me.Lbl_IN3)
        Me.Controls.Add(Me.Lbl_IN4)
        Me.Controls.Add(Me.Lbl_OUT1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetPrm_IOLogic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "制御入出力論理選択"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents BtnOk As System.Windows.Forms.Button
    Public WithEvents BtnCancel As System.Windows.Forms.Button
    Public WithEvents BtnOutputLogic_BK As System.Windows.Forms.Button
    Public WithEvents BtnOutputLogic_2 As System.Windows.Forms.Button
    Public WithEvents BtnOutputLogic_1 As System.Windows.Forms.Button
    Public WithEvents BtnOutputLogic_0 As System.Windows.Forms.Button
    Public WithEvents BtnInputLogic_4 As System.Windows.Forms.Button
    Public WithEvents BtnInputLogic_3 As System.Windows.Forms.Button
    Public WithEvents BtnInputLogic_2 As System.Windows.Forms.Button
    Public WithEvents BtnInputLogic_1 As System.Windows.Forms.Button
    Public WithEvents BtnInputLogic_0 As System.Windows.Forms.Button
    Public WithEvents Lbl_OUTBK As System.Windows.Forms.Label
    Public WithEvents Lbl_OUT2 As System.Windows.Forms.Label
    Public WithEvents Lbl_OUT0 As System.Windows.Forms.Label
    Public WithEvents Lbl_IN0 As System.Windows.Forms.Label
    Public WithEvents Lbl_IN1 As System.Windows.Forms.Label
    Public WithEvents Lbl_IN2 As System.Windows.Forms.Label
    Public WithEvents Lbl_IN3 As System.Windows.Forms.Label
    Public WithEvents Lbl_IN4 As System.Windows.Forms.Label
    Public WithEvents Lbl_OUT1 As System.Windows.Forms.Label
End Class
