Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetPrm_TorqueResearch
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

        Me.BtnBit23 = New System.Windows.Forms.Button
        Me.LblBit23 = New System.Windows.Forms.Label
        Me.BtnBit01 = New System.Windows.Forms.Button
        Me.LblBIT01 = New System.Windows.Forms.Label
        Me.BtnOk = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.BtnBit5 = New System.Windows.Forms.Button
        Me.LblBit5 = New System.Windows.Forms.Label
        Me.BtnBit4 = New System.Windows.Forms.Button
        Me.LblBit4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'BtnBit23
        '
        Me.BtnBit23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnBit23.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnBit23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnBit23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnBit23.Location = New System.Drawing.Point(157, 56)
        Me.BtnBit23.Name = "BtnBit23"
        Me.BtnBit23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnBit23.Size = New System.Drawing.Size(127, 38)
        Me.BtnBit23.TabIndex = 26
        Me.BtnBit23.Text = "補正あり（領域外繰返し）"
        Me.BtnBit23.UseVisualStyleBackColor = False
        '
        'LblBit23
        '
        Me.LblBit23.BackColor = System.Drawing.SystemColors.Control
        Me.LblBit23.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblBit23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblBit23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblBit23.Location = New System.Drawing.Point(11, 56)
        Me.LblBit23.Name = "LblBit23"
        Me.LblBit23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblBit23.Size = New System.Drawing.Size(140, 38)
        Me.LblBit23.TabIndex = 25
        Me.LblBit23.Text = "補正領域2"
        Me.LblBit23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnBit01
        '
        Me.BtnBit01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnBit01.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnBit01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnBit01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnBit01.Location = New System.Drawing.Point(157, 12)
        Me.BtnBit01.Name = "BtnBit01"
        Me.BtnBit01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnBit01.Size = New System.Drawing.Size(127, 38)
        Me.BtnBit01.TabIndex = 24
        Me.BtnBit01.Text = "補正あり（領域外繰返し）"
        Me.BtnBit01.UseVisualStyleBackColor = False
        '
        'LblBIT01
        '
        Me.LblBIT01.BackColor = System.Drawing.SystemColors.Control
        Me.LblBIT01.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblBIT01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblBIT01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblBIT01.Location = New System.Drawing.Point(11, 12)
        Me.LblBIT01.Name = "LblBIT01"
        Me.LblBIT01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblBIT01.Size = New System.Drawing.Size(140, 38)
        Me.LblBIT01.TabIndex = 23
        Me.LblBIT01.Text = "補正領域1"
        Me.LblBIT01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnOk
        '
        Me.BtnOk.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnOk.Location = New System.Drawing.Point(107, 199)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOk.Size = New System.Drawing.Size(81, 25)
        Me.BtnOk.TabIndex = 22
        Me.BtnOk.Text = "OK"
        Me.BtnOk.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancel.Location = New System.Drawing.Point(194, 199)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancel.Size = New System.Drawing.Size(89, 25)
        Me.BtnCancel.TabIndex = 21
        Me.BtnCancel.Text = "キャンセル"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'BtnBit5
        '
        Me.BtnBit5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnBit5.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnBit5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnBit5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnBit5.Location = New System.Drawing.Point(157, 144)
        Me.BtnBit5.Name = "BtnBit5"
        Me.BtnBit5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnBit5.Size = New System.Drawing.Size(127, 38)
        Me.BtnBit5.TabIndex = 30
        Me.BtnBit5.Text = "上乗せ継続"
        Me.BtnBit5.UseVisualStyleBackColor = False
        '
        'LblBit5
        '
        Me.LblBit5.BackColor = System.Drawing.SystemColors.Control
        Me.LblBit5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblBit5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblBit5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblBit5.Location = New System.Drawing.Point(11, 144)
        Me.LblBit5.Name = "LblBit5"
        Me.LblBit5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblBit5.Size = New System.Drawing.Size(140, 38)
        Me.LblBit5.TabIndex = 29
        Me.LblBit5.Text = "押し当て状態での負荷トルク上乗せ"
        Me.LblBit5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnBit4
        '
        Me.BtnBit4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnBit4.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnBit4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnBit4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnBit4.Location = New System.Drawing.Point(157, 100)
        Me.BtnBit4.Name = "BtnBit4"
        Me.BtnBit4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnBit4.Size = New System.Drawing.Size(127, 38)
        Me.BtnBit4.TabIndex = 28
        Me.BtnBit4.Text = "実行しない"
        Me.BtnBit4.UseVisualStyleBackColor = False
        '
        'LblBit4
        '
        Me.LblBit4.BackColor = System.Drawing.SystemColors.Control
        Me.LblBit4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblBit4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblBit4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblBit4.Location = New System.Drawing.Point(11, 100)
        Me.LblBit4.Name = "LblBit4"
        Me.LblBit4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblBit4.Size = New System.Drawing.Size(140, 38)
        Me.LblBit4.TabIndex = 27
        Me.LblBit4.Text = "押し当て検出での自動位置偏差クリア"
        Me.LblBit4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SetPrm_TorqueResearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(296, 236)
        Me.Controls.Add(Me.BtnBit5)
        Me.Controls.Add(Me.LblBit5)
        Me.Controls.Add(Me.BtnBit4)
        Me.Controls.Add(Me.LblBit4)
        Me.Controls.Add(Me.BtnBit23)
        Me.Controls.Add(Me.LblBit23)
        Me.Controls.Add(Me.BtnBit01)
        Me.Controls.Add(Me.LblBIT01)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.BtnCancel)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetPrm_TorqueResearch"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "トルクリサーチ制御機能選択"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents BtnBit23 As System.Windows.Forms.Button
    Public WithEvents LblBit23 As System.Windows.Forms.Label
    Public WithEvents BtnBit01 As System.Windows.Forms.Button
    Public WithEvents LblBIT01 As System.Windows.Forms.Label
    Public WithEvents BtnOk As System.Windows.Forms.Button
    Public WithEvents BtnCancel As System.Windows.Forms.Button
    Public WithEvents BtnBit5 As System.Windows.Forms.Button
    Public WithEvents LblBit5 As System.Windows.Forms.Label
    Public WithEvents BtnBit4 As System.Windows.Forms.Button
    Public WithEvents LblBit4 As System.Windows.Forms.Label

End Class
