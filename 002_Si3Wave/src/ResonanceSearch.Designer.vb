<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResonanceSearch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResonanceSearch))
        Me.WaveDisp = New System.Windows.Forms.PictureBox()
        Me.BtnResonance = New System.Windows.Forms.Button()
        Me.BtnGain = New System.Windows.Forms.Button()
        Me.BtnStart = New System.Windows.Forms.Button()
        Me.BtnWrite = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblFreq_4 = New System.Windows.Forms.Label()
        Me.LblFreq_3 = New System.Windows.Forms.Label()
        Me.LblFreq_2 = New System.Windows.Forms.Label()
        Me.LblFreq_1 = New System.Windows.Forms.Label()
        Me.BtnFreqUp_1 = New System.Windows.Forms.Button()
        Me.BtnFreqUp_2 = New System.Windows.Forms.Button()
        Me.BtnFreqUp_3 = New System.Windows.Forms.Button()
        Me.BtnFreqUp_4 = New System.Windows.Forms.Button()
        Me.BtnFreqDown_4 = New System.Windows.Forms.Button()
        Me.BtnFreqDown_3 = New System.Windows.Forms.Button()
        Me.BtnFreqDown_2 = New System.Windows.Forms.Button()
        Me.BtnFreqDown_1 = New System.Windows.Forms.Button()
        Me.LblGainName_Impulse = New System.Windows.Forms.Label()
        Me.UpDownImpLv = New System.Windows.Forms.NumericUpDown()
        CType(Me.WaveDisp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.UpDownImpLv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WaveDisp
        '
        Me.WaveDisp.BackColor = System.Drawing.Color.Black
        Me.WaveDisp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WaveDisp.Location = New System.Drawing.Point(12, 61)
        Me.WaveDisp.Name = "WaveDisp"
        Me.WaveDisp.Size = New System.Drawing.Size(450, 295)
        Me.WaveDisp.TabIndex = 72
        Me.WaveDisp.TabStop = False
        Me.WaveDisp.Tag = "0"
        '
        'BtnResonance
        '
        Me.BtnResonance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnResonance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnResonance.Location = New System.Drawing.Point(128, 12)
        Me.BtnResonance.Name = "BtnResonance"
        Me.BtnResonance.Size = New System.Drawing.Size(110, 39)
        Me.BtnResonance.TabIndex = 1
        Me.BtnResonance.Text = "共振周波数検出"
        Me.BtnResonance.UseVisualStyleBackColor = False
        '
        'BtnGain
        '
        Me.BtnGain.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGain.Location = New System.Drawing.Point(12, 12)
        Me.BtnGain.Name = "BtnGain"
        Me.BtnGain.Size = New System.Drawing.Size(110, 39)
        Me.BtnGain.TabIndex = 0
        Me.BtnGain.Text = "ゲイン自動検出"
        Me.BtnGain.UseVisualStyleBackColor = False
        '
        'BtnStart
        '
        Me.BtnStart.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnStart.Location = New System.Drawing.Point(479, 267)
        Me.BtnStart.Name = "BtnStart"
        Me.BtnStart.Size = New System.Drawing.Size(119, 41)
        Me.BtnStart.TabIndex = 5
        Me.BtnStart.Text = "共振のみ検出"
        Me.BtnStart.UseVisualStyleBackColor = False
        '
        'BtnWrite
        '
        Me.BtnWrite.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnWrite.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnWrite.Location = New System.Drawing.Point(479, 314)
        Me.BtnWrite.Name = "BtnWrite"
        Me.BtnWrite.Size = New System.Drawing.Size(119, 36)
        Me.BtnWrite.TabIndex = 6
        Me.BtnWrite.Text = "サーボへ書込"
        Me.BtnWrite.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblFreq_4)
        Me.GroupBox1.Controls.Add(Me.LblFreq_3)
        Me.GroupBox1.Controls.Add(Me.LblFreq_2)
        Me.GroupBox1.Controls.Add(Me.LblFreq_1)
        Me.GroupBox1.Controls.Add(Me.BtnFreqUp_1)
        Me.GroupBox1.Controls.Add(Me.BtnFreqUp_2)
        Me.GroupBox1.Controls.Add(Me.BtnFreqUp_3)
        Me.GroupBox1.Controls.Add(Me.BtnFreqUp_4)
        Me.GroupBox1.Controls.Add(Me.BtnFreqDown_4)
        Me.GroupBox1.Controls.Add(Me.BtnFreqDown_3)
        Me.GroupBox1.Controls.Add(Me.BtnFreqDown_2)
        Me.GroupBox1.Controls.Add(Me.BtnFreqDown_1)
        Me.GroupBox1.Location = New System.Drawing.Point(476, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(122, 139)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "共振周波数"
        '
        'LblFreq_4
        '
        Me.LblFreq_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblFreq_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblFreq_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblFreq_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblFreq_4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblFreq_4.Location = New System.Drawing.Point(38, 109)
        Me.LblFreq_4.Name = "LblFreq_4"
        Me.LblFreq_4.Size = New System.Drawing.Size(50, 20)
        Me.LblFreq_4.TabIndex = 11
        Me.LblFreq_4.Text = "0"
        Me.LblFreq_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblFreq_3
        '
        Me.LblFreq_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblFreq_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblFreq_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblFreq_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblFreq_3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblFreq_3.Location = New System.Drawing.Point(38, 80)
        Me.LblFreq_3.Name = "LblFreq_3"
        Me.LblFreq_3.Size = New System.Drawing.Size(50, 20)
        Me.LblFreq_3.TabIndex = 10
        Me.LblFreq_3.Text = "0"
        Me.LblFreq_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblFreq_2
        '
        Me.LblFreq_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblFreq_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblFreq_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblFreq_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblFreq_2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblFreq_2.Location = New System.Drawing.Point(38, 51)
        Me.LblFreq_2.Name = "LblFreq_2"
        Me.LblFreq_2.Size = New System.Drawing.Size(50, 20)
        Me.LblFreq_2.TabIndex = 9
        Me.LblFreq_2.Text = "0"
        Me.LblFreq_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblFreq_1
        '
        Me.LblFreq_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblFreq_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblFreq_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblFreq_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblFreq_1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblFreq_1.Location = New System.Drawing.Point(38, 22)
        Me.LblFreq_1.Name = "LblFreq_1"
        Me.LblFreq_1.Size = New System.Drawing.Size(50, 20)
        Me.LblFreq_1.TabIndex = 8
        Me.LblFreq_1.Text = "0"
        Me.LblFreq_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnFreqUp_1
        '
        Me.BtnFreqUp_1.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFreqUp_1.Location = New System.Drawing.Point(87, 20)
        Me.BtnFreqUp_1.Name = "BtnFreqUp_1"
        Me.BtnFreqUp_1.Size = New System.Drawing.Size(22, 23)
        Me.BtnFreqUp_1.TabIndex = 4
        Me.BtnFreqUp_1.Tag = "1"
        Me.BtnFreqUp_1.Text = ">"
        Me.BtnFreqUp_1.UseVisualStyleBackColor = False
        '
        'BtnFreqUp_2
        '
        Me.BtnFreqUp_2.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFreqUp_2.Location = New System.Drawing.Point(87, 49)
        Me.BtnFreqUp_2.Name = "BtnFreqUp_2"
        Me.BtnFreqUp_2.Size = New System.Drawing.Size(22, 23)
        Me.BtnFreqUp_2.TabIndex = 5
        Me.BtnFreqUp_2.Tag = "2"
        Me.BtnFreqUp_2.Text = ">"
        Me.BtnFreqUp_2.UseVisualStyleBackColor = False
        '
        'BtnFreqUp_3
        '
        Me.BtnFreqUp_3.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFreqUp_3.Location = New System.Drawing.Point(87, 78)
        Me.BtnFreqUp_3.Name = "BtnFreqUp_3"
        Me.BtnFreqUp_3.Size = New System.Drawing.Size(22, 23)
        Me.BtnFreqUp_3.TabIndex = 6
        Me.BtnFreqUp_3.Tag = "3"
        Me.BtnFreqUp_3.Text = ">"
        Me.BtnFreqUp_3.UseVisualStyleBackColor = False
        '
        'BtnFreqUp_4
        '
        Me.BtnFreqUp_4.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFreqUp_4.Location = New System.Drawing.Point(87, 107)
        Me.BtnFreqUp_4.Name = "BtnFreqUp_4"
        Me.BtnFreqUp_4.Size = New System.Drawing.Size(22, 23)
        Me.BtnFreqUp_4.TabIndex = 7
        Me.BtnFreqUp_4.Tag = "4"
        Me.BtnFreqUp_4.Text = ">"
        Me.BtnFreqUp_4.UseVisualStyleBackColor = False
        '
        'BtnFreqDown_4
        '
        Me.BtnFreqDown_4.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFreqDown_4.Location = New System.Drawing.Point(16, 107)
        Me.BtnFreqDown_4.Name = "BtnFreqDown_4"
        Me.BtnFreqDown_4.Size = New System.Drawing.Size(22, 23)
        Me.BtnFreqDown_4.TabIndex = 3
        Me.BtnFreqDown_4.Tag = "4"
        Me.BtnFreqDown_4.Text = "<"
        Me.BtnFreqDown_4.UseVisualStyleBackColor = False
        '
        'BtnFreqDown_3
        '
        Me.BtnFreqDown_3.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFreqDown_3.Location = New System.Drawing.Point(16, 78)
        Me.BtnFreqDown_3.Name = "BtnFreqDown_3"
        Me.BtnFreqDown_3.Size = New System.Drawing.Size(22, 23)
        Me.BtnFreqDown_3.TabIndex = 2
        Me.BtnFreqDown_3.Tag = "3"
        Me.BtnFreqDown_3.Text = "<"
        Me.BtnFreqDown_3.UseVisualStyleBackColor = False
        '
        'BtnFreqDown_2
        '
        Me.BtnFreqDown_2.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFreqDown_2.Location = New System.Drawing.Point(16, 49)
        Me.BtnFreqDown_2.Name = "BtnFreqDown_2"
        Me.BtnFreqDown_2.Size = New System.Drawing.Size(22, 23)
        Me.BtnFreqDown_2.TabIndex = 1
        Me.BtnFreqDown_2.Tag = "2"
        Me.BtnFreqDown_2.Text = "<"
        Me.BtnFreqDown_2.UseVisualStyleBackColor = False
        '
        'BtnFreqDown_1
        '
        Me.BtnFreqDown_1.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFreqDown_1.Location = New System.Drawing.Point(16, 20)
        Me.BtnFreqDown_1.Name = "BtnFreqDown_1"
        Me.BtnFreqDown_1.Size = New System.Drawing.Size(22, 23)
        Me.BtnFreqDown_1.TabIndex = 0
        Me.BtnFreqDown_1.Tag = "1"
        Me.BtnFreqDown_1.Text = "<"
        Me.BtnFreqDown_1.UseVisualStyleBackColor = False
        '
        'LblGainName_Impulse
        '
        Me.LblGainName_Impulse.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblGainName_Impulse.AutoSize = True
        Me.LblGainName_Impulse.BackColor = System.Drawing.SystemColors.Control
        Me.LblGainName_Impulse.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblGainName_Impulse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblGainName_Impulse.Location = New System.Drawing.Point(492, 218)
        Me.LblGainName_Impulse.Name = "LblGainName_Impulse"
        Me.LblGainName_Impulse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblGainName_Impulse.Size = New System.Drawing.Size(106, 12)
        Me.LblGainName_Impulse.TabIndex = 3
        Me.LblGainName_Impulse.Text = "共振検出指令レベル"
        Me.LblGainName_Impulse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UpDownImpLv
        '
        Me.UpDownImpLv.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.UpDownImpLv.Location = New System.Drawing.Point(514, 235)
        Me.UpDownImpLv.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.UpDownImpLv.Name = "UpDownImpLv"
        Me.UpDownImpLv.Size = New System.Drawing.Size(81, 19)
        Me.UpDownImpLv.TabIndex = 4
        Me.UpDownImpLv.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ResonanceSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(609, 362)
        Me.Controls.Add(Me.UpDownImpLv)
        Me.Controls.Add(Me.LblGainName_Impulse)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BtnWrite)
        Me.Controls.Add(Me.BtnStart)
        Me.Controls.Add(Me.BtnResonance)
        Me.Controls.Add(Me.BtnGain)
        Me.Controls.Add(Me.WaveDisp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ResonanceSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "オートチューニング"
        CType(Me.WaveDisp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.UpDownImpLv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WaveDisp As System.Windows.Forms.PictureBox
    Friend WithEvents BtnResonance As System.Windows.Forms.Button
    Friend WithEvents BtnGain As System.Windows.Forms.Button
    Friend WithEvents BtnStart As System.Windows.Forms.Button
    Friend WithEvents BtnWrite As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnFreqUp_1 As System.Windows.Forms.Button
    Friend WithEvents BtnFreqUp_2 As System.Windows.Forms.Button
    Friend WithEvents BtnFreqUp_3 As System.Windows.Forms.Button
    Friend WithEvents BtnFreqUp_4 As System.Windows.Forms.Button
    Friend WithEvents BtnFreqDown_4 As System.Windows.Forms.Button
    Friend WithEvents BtnFreqDown_3 As System.Windows.Forms.Button
    Friend WithEvents BtnFreqDown_2 As System.Windows.Forms.Button
    Friend WithEvents BtnFreqDown_1 As System.Windows.Forms.Button
    Friend WithEvents LblFreq_1 As System.Windows.Forms.Label
    Friend WithEvents LblFreq_4 As System.Windows.Forms.Label
    Friend WithEvents LblFreq_3 As System.Windows.Forms.Label
    Friend WithEvents LblFreq_2 As System.Windows.Forms.Label
    Public WithEvents LblGainName_Impulse As System.Windows.Forms.Label
    Friend WithEvents UpDownImpLv As System.Windows.Forms.NumericUpDown
End Class
