<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Prm_User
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Prm_User))
        Me.BtnReadServo = New System.Windows.Forms.Button()
        Me.BtnWriteServo = New System.Windows.Forms.Button()
        Me.BtnOpenFile = New System.Windows.Forms.Button()
        Me.BtnSaveFile = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.RB_Kihon = New System.Windows.Forms.RadioButton()
        Me.RB_Servo = New System.Windows.Forms.RadioButton()
        Me.RB_Trq = New System.Windows.Forms.RadioButton()
        Me.RB_DecJog = New System.Windows.Forms.RadioButton()
        Me.RB_Other = New System.Windows.Forms.RadioButton()
        Me.TxtDetail = New System.Windows.Forms.Label()
        Me.PnlDetail = New System.Windows.Forms.Panel()
        Me.PnlCategory = New System.Windows.Forms.Panel()
        Me.BtnSendFile = New System.Windows.Forms.Button()
        Me.PnlDetail.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnReadServo
        '
        Me.BtnReadServo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnReadServo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnReadServo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnReadServo.Location = New System.Drawing.Point(633, 379)
        Me.BtnReadServo.Name = "BtnReadServo"
        Me.BtnReadServo.Size = New System.Drawing.Size(125, 36)
        Me.BtnReadServo.TabIndex = 381
        Me.BtnReadServo.Text = "サーボから読出"
        Me.BtnReadServo.UseVisualStyleBackColor = False
        '
        'BtnWriteServo
        '
        Me.BtnWriteServo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnWriteServo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnWriteServo.Enabled = False
        Me.BtnWriteServo.Location = New System.Drawing.Point(633, 419)
        Me.BtnWriteServo.Name = "BtnWriteServo"
        Me.BtnWriteServo.Size = New System.Drawing.Size(125, 36)
        Me.BtnWriteServo.TabIndex = 380
        Me.BtnWriteServo.Text = "サーボへ書込"
        Me.BtnWriteServo.UseVisualStyleBackColor = False
        '
        'BtnOpenFile
        '
        Me.BtnOpenFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnOpenFile.Location = New System.Drawing.Point(633, 289)
        Me.BtnOpenFile.Name = "BtnOpenFile"
        Me.BtnOpenFile.Size = New System.Drawing.Size(125, 36)
        Me.BtnOpenFile.TabIndex = 379
        Me.BtnOpenFile.Text = "ファイルから読込"
        Me.BtnOpenFile.UseVisualStyleBackColor = False
        '
        'BtnSaveFile
        '
        Me.BtnSaveFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSaveFile.Location = New System.Drawing.Point(633, 329)
        Me.BtnSaveFile.Name = "BtnSaveFile"
        Me.BtnSaveFile.Size = New System.Drawing.Size(125, 36)
        Me.BtnSaveFile.TabIndex = 378
        Me.BtnSaveFile.Text = "ファイルに保存"
        Me.BtnSaveFile.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        '
        'RB_Kihon
        '
        Me.RB_Kihon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RB_Kihon.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_Kihon.Location = New System.Drawing.Point(633, 5)
        Me.RB_Kihon.Name = "RB_Kihon"
        Me.RB_Kihon.Size = New System.Drawing.Size(125, 36)
        Me.RB_Kihon.TabIndex = 382
        Me.RB_Kihon.TabStop = True
        Me.RB_Kihon.Tag = "0"
        Me.RB_Kihon.Text = "基本機能"
        Me.RB_Kihon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB_Kihon.UseVisualStyleBackColor = True
        '
        'RB_Servo
        '
        Me.RB_Servo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RB_Servo.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_Servo.Location = New System.Drawing.Point(633, 45)
        Me.RB_Servo.Name = "RB_Servo"
        Me.RB_Servo.Size = New System.Drawing.Size(125, 36)
        Me.RB_Servo.TabIndex = 383
        Me.RB_Servo.TabStop = True
        Me.RB_Servo.Tag = "1"
        Me.RB_Servo.Text = "サーボチューニング"
        Me.RB_Servo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB_Servo.UseVisualStyleBackColor = True
        '
        'RB_Trq
        '
        Me.RB_Trq.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RB_Trq.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_Trq.Location = New System.Drawing.Point(633, 85)
        Me.RB_Trq.Name = "RB_Trq"
        Me.RB_Trq.Size = New System.Drawing.Size(125, 36)
        Me.RB_Trq.TabIndex = 384
        Me.RB_Trq.TabStop = True
        Me.RB_Trq.Tag = "2"
        Me.RB_Trq.Text = "トルク制限機能"
        Me.RB_Trq.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB_Trq.UseVisualStyleBackColor = True
        '
        'RB_DecJog
        '
        Me.RB_DecJog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RB_DecJog.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_DecJog.Location = New System.Drawing.Point(633, 125)
        Me.RB_DecJog.Name = "RB_DecJog"
        Me.RB_DecJog.Size = New System.Drawing.Size(125, 36)
        Me.RB_DecJog.TabIndex = 385
        Me.RB_DecJog.TabStop = True
        Me.RB_DecJog.Tag = "3"
        Me.RB_DecJog.Text = "原点復帰とジョグ"
        Me.RB_DecJog.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB_DecJog.UseVisualStyleBackColor = True
        '
        'RB_Other
        '
        Me.RB_Other.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RB_Other.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_Other.Location = New System.Drawing.Point(633, 165)
        Me.RB_Other.Name = "RB_Other"
        Me.RB_Other.Size = New System.Drawing.Size(125, 36)
        Me.RB_Other.TabIndex = 386
        Me.RB_Other.TabStop = True
        Me.RB_Other.Tag = "4"
        Me.RB_Other.Text = "その他の機能"
        Me.RB_Other.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB_Other.UseVisualStyleBackColor = True
        '
        'TxtDetail
        '
        Me.TxtDetail.BackColor = System.Drawing.SystemColors.Control
        Me.TxtDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.TxtDetail.Location = New System.Drawing.Point(0, 0)
        Me.TxtDetail.Margin = New System.Windows.Forms.Padding(3)
        Me.TxtDetail.Name = "TxtDetail"
        Me.TxtDetail.Padding = New System.Windows.Forms.Padding(3)
        Me.TxtDetail.Size = New System.Drawing.Size(596, 149)
        Me.TxtDetail.TabIndex = 387
        '
        'PnlDetail
        '
        Me.PnlDetail.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PnlDetail.AutoScroll = True
        Me.PnlDetail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlDetail.Controls.Add(Me.TxtDetail)
        Me.PnlDetail.Location = New System.Drawing.Point(16, 307)
        Me.PnlDetail.Name = "PnlDetail"
        Me.PnlDetail.Size = New System.Drawing.Size(600, 154)
        Me.PnlDetail.TabIndex = 388
        '
        'PnlCategory
        '
        Me.PnlCategory.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PnlCategory.BackColor = System.Drawing.SystemColors.Control
        Me.PnlCategory.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlCategory.Location = New System.Drawing.Point(16, 1)
        Me.PnlCategory.Name = "PnlCategory"
        Me.PnlCategory.Size = New System.Drawing.Size(600, 300)
        Me.PnlCategory.TabIndex = 389
        '
        'BtnSendFile
        '
        Me.BtnSendFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSendFile.Location = New System.Drawing.Point(632, 247)
        Me.BtnSendFile.Name = "BtnSendFile"
        Me.BtnSendFile.Size = New System.Drawing.Size(125, 36)
        Me.BtnSendFile.TabIndex = 390
        Me.BtnSendFile.Text = "メールで送信"
        Me.BtnSendFile.UseVisualStyleBackColor = False
        '
        'Prm_User
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(764, 462)
        Me.Controls.Add(Me.BtnSendFile)
        Me.Controls.Add(Me.BtnOpenFile)
        Me.Controls.Add(Me.BtnSaveFile)
        Me.Controls.Add(Me.PnlCategory)
        Me.Controls.Add(Me.PnlDetail)
        Me.Controls.Add(Me.RB_Other)
        Me.Controls.Add(Me.RB_DecJog)
        Me.Controls.Add(Me.RB_Trq)
        Me.Controls.Add(Me.RB_Servo)
        Me.Controls.Add(Me.RB_Kihon)
        Me.Controls.Add(Me.BtnReadServo)
        Me.Controls.Add(Me.BtnWriteServo)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(DEFAULT_WIDTH, 800)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(DEFAULT_WIDTH, 470)
        Me.Name = "Prm_User"
        Me.Tag = "PrmUser"
        Me.Text = "パラメータ"
        Me.PnlDetail.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnReadServo As System.Windows.Forms.Button
    Friend WithEvents BtnWriteServo As System.Windows.Forms.Button
    Friend WithEvents BtnOpenFile As System.Windows.Forms.Button
    Friend WithEvents BtnSaveFile As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents RB_Kihon As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Servo As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Trq As System.Windows.Forms.RadioButton
    Friend WithEvents RB_DecJog As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Other As System.Windows.Forms.RadioButton
    Friend WithEvents TxtDetail As System.Windows.Forms.Label
    Friend WithEvents PnlDetail As System.Windows.Forms.Panel
    Friend WithEvents PnlCategory As System.Windows.Forms.Panel
    Friend WithEvents BtnSendFile As System.Windows.Forms.Button

End Class
