<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommSetting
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListComPort = New System.Windows.Forms.ComboBox()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.ListDeviceName = New System.Windows.Forms.ListBox()
        Me.RdbList = New System.Windows.Forms.RadioButton()
        Me.RdbManual = New System.Windows.Forms.RadioButton()
        Me.RdbAuto = New System.Windows.Forms.RadioButton()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.ChkAutoPrmRead = New System.Windows.Forms.CheckBox()
        Me.TxtAxdetWait = New System.Windows.Forms.TextBox()
        Me.LblAxdetWait = New System.Windows.Forms.Label()
        Me.ChkPCSETfg = New System.Windows.Forms.CheckBox()
        Me.TxtSendWait = New System.Windows.Forms.TextBox()
        Me.TxtRecvWait = New System.Windows.Forms.TextBox()
        Me.LblSendWait = New System.Windows.Forms.Label()
        Me.LblRecvWait = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BtnDefault = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListComPort)
        Me.GroupBox1.Controls.Add(Me.BtnRefresh)
        Me.GroupBox1.Controls.Add(Me.ListDeviceName)
        Me.GroupBox1.Controls.Add(Me.RdbList)
        Me.GroupBox1.Controls.Add(Me.RdbManual)
        Me.GroupBox1.Controls.Add(Me.RdbAuto)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(385, 246)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "シリアルポート選択"
        '
        'ListComPort
        '
        Me.ListComPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ListComPort.FormattingEnabled = True
        Me.ListComPort.Location = New System.Drawing.Point(116, 214)
        Me.ListComPort.Name = "ListComPort"
        Me.ListComPort.Size = New System.Drawing.Size(65, 20)
        Me.ListComPort.TabIndex = 4
        '
        'BtnRefresh
        '
        Me.BtnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnRefresh.Location = New System.Drawing.Point(296, 40)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.BtnRefresh.TabIndex = 5
        Me.BtnRefresh.Text = "リスト更新"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'ListDeviceName
        '
        Me.ListDeviceName.FormattingEnabled = True
        Me.ListDeviceName.ItemHeight = 12
        Me.ListDeviceName.Location = New System.Drawing.Point(22, 67)
        Me.ListDeviceName.Name = "ListDeviceName"
        Me.ListDeviceName.Size = New System.Drawing.Size(349, 136)
        Me.ListDeviceName.TabIndex = 2
        '
        'RdbList
        '
        Me.RdbList.AutoSize = True
        Me.RdbList.Location = New System.Drawing.Point(20, 43)
        Me.RdbList.Name = "RdbList"
        Me.RdbList.Size = New System.Drawing.Size(89, 16)
        Me.RdbList.TabIndex = 1
        Me.RdbList.TabStop = True
        Me.RdbList.Text = "リストから選択"
        Me.RdbList.UseVisualStyleBackColor = True
        '
        'RdbManual
        '
        Me.RdbManual.AutoSize = True
        Me.RdbManual.Location = New System.Drawing.Point(20, 215)
        Me.RdbManual.Name = "RdbManual"
        Me.RdbManual.Size = New System.Drawing.Size(71, 16)
        Me.RdbManual.TabIndex = 3
        Me.RdbManual.TabStop = True
        Me.RdbManual.Text = "手動選択"
        Me.RdbManual.UseVisualStyleBackColor = True
        '
        'RdbAuto
        '
        Me.RdbAuto.AutoSize = True
        Me.RdbAuto.Location = New System.Drawing.Point(20, 21)
        Me.RdbAuto.Name = "RdbAuto"
        Me.RdbAuto.Size = New System.Drawing.Size(254, 16)
        Me.RdbAuto.TabIndex = 0
        Me.RdbAuto.TabStop = True
        Me.RdbAuto.Text = "複数軸自動検出（通常はこの設定としてください）"
        Me.RdbAuto.UseVisualStyleBackColor = True
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(225, 437)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(80, 25)
        Me.BtnOK.TabIndex = 2
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'ChkAutoPrmRead
        '
        Me.ChkAutoPrmRead.AutoSize = True
        Me.ChkAutoPrmRead.Location = New System.Drawing.Point(17, 124)
        Me.ChkAutoPrmRead.Name = "ChkAutoPrmRead"
        Me.ChkAutoPrmRead.Size = New System.Drawing.Size(242, 16)
        Me.ChkAutoPrmRead.TabIndex = 7
        Me.ChkAutoPrmRead.Text = "接続時に自動的にサーボパラメータを読み出す"
        Me.ChkAutoPrmRead.UseVisualStyleBackColor = True
        '
        'TxtAxdetWait
        '
        Me.TxtAxdetWait.Location = New System.Drawing.Point(226, 48)
        Me.TxtAxdetWait.MaxLength = 3
        Me.TxtAxdetWait.Name = "TxtAxdetWait"
        Me.TxtAxdetWait.Size = New System.Drawing.Size(48, 19)
        Me.TxtAxdetWait.TabIndex = 4
        Me.TxtAxdetWait.Text = "200"
        Me.TxtAxdetWait.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblAxdetWait
        '
        Me.LblAxdetWait.AutoSize = True
        Me.LblAxdetWait.Location = New System.Drawing.Point(36, 51)
        Me.LblAxdetWait.Name = "LblAxdetWait"
        Me.LblAxdetWait.Size = New System.Drawing.Size(178, 12)
        Me.LblAxdetWait.TabIndex = 1
        Me.LblAxdetWait.Text = "軸検出タイムアウト時間 (200-2000)"
        '
        'ChkPCSETfg
        '
        Me.ChkPCSETfg.AutoSize = True
        Me.ChkPCSETfg.Location = New System.Drawing.Point(17, 22)
        Me.ChkPCSETfg.Name = "ChkPCSETfg"
        Me.ChkPCSETfg.Size = New System.Drawing.Size(164, 16)
        Me.ChkPCSETfg.TabIndex = 0
        Me.ChkPCSETfg.Text = "PC通信専用設定で通信する"
        Me.ChkPCSETfg.UseVisualStyleBackColor = True
        '
        'TxtSendWait
        '
        Me.TxtSendWait.Location = New System.Drawing.Point(226, 90)
        Me.TxtSendWait.MaxLength = 3
        Me.TxtSendWait.Name = "TxtSendWait"
        Me.TxtSendWait.Size = New System.Drawing.Size(48, 19)
        Me.TxtSendWait.TabIndex = 6
        Me.TxtSendWait.Text = "0"
        Me.TxtSendWait.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtRecvWait
        '
        Me.TxtRecvWait.Location = New System.Drawing.Point(226, 69)
        Me.TxtRecvWait.MaxLength = 3
        Me.TxtRecvWait.Name = "TxtRecvWait"
        Me.TxtRecvWait.Size = New System.Drawing.Size(48, 19)
        Me.TxtRecvWait.TabIndex = 5
        Me.TxtRecvWait.Text = "20"
        Me.TxtRecvWait.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblSendWait
        '
        Me.LblSendWait.AutoSize = True
        Me.LblSendWait.Location = New System.Drawing.Point(36, 93)
        Me.LblSendWait.Name = "LblSendWait"
        Me.LblSendWait.Size = New System.Drawing.Size(119, 12)
        Me.LblSendWait.TabIndex = 3
        Me.LblSendWait.Text = "送信遅延時間 (0-200)"
        '
        'LblRecvWait
        '
        Me.LblRecvWait.AutoSize = True
        Me.LblRecvWait.Location = New System.Drawing.Point(36, 72)
        Me.LblRecvWait.Name = "LblRecvWait"
        Me.LblRecvWait.Size = New System.Drawing.Size(134, 12)
        Me.LblRecvWait.TabIndex = 2
        Me.LblRecvWait.Text = "受信時待ち時間 (20-200)"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BtnDefault)
        Me.GroupBox2.Controls.Add(Me.ChkPCSETfg)
        Me.GroupBox2.Controls.Add(Me.ChkAutoPrmRead)
        Me.GroupBox2.Controls.Add(Me.LblRecvWait)
        Me.GroupBox2.Controls.Add(Me.TxtAxdetWait)
        Me.GroupBox2.Controls.Add(Me.LblSendWait)
        Me.GroupBox2.Controls.Add(Me.LblAxdetWait)
        Me.GroupBox2.Controls.Add(Me.TxtRecvWait)
        Me.GroupBox2.Controls.Add(Me.TxtSendWait)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 270)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(383, 153)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "その他の通信設定"
        '
        'BtnDefault
        '
        Me.BtnDefault.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnDefault.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnDefault.Location = New System.Drawing.Point(291, 18)
        Me.BtnDefault.Name = "BtnDefault"
        Me.BtnDefault.Size = New System.Drawing.Size(85, 25)
        Me.BtnDefault.TabIndex = 8
        Me.BtnDefault.Text = "初期値に戻す"
        Me.BtnDefault.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(311, 437)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(80, 25)
        Me.BtnCancel.TabIndex = 3
        Me.BtnCancel.Text = "キャンセル"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'CommSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(403, 472)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BtnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CommSetting"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "通信設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListDeviceName As System.Windows.Forms.ListBox
    Friend WithEvents RdbList As System.Windows.Forms.RadioButton
    Friend WithEvents RdbManual As System.Windows.Forms.RadioButton
    Friend WithEvents RdbAuto As System.Windows.Forms.RadioButton
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnRefresh As System.Windows.Forms.Button
    Friend WithEvents ListComPort As System.Windows.Forms.ComboBox
    Friend WithEvents ChkAutoPrmRead As System.Windows.Forms.CheckBox
    Friend WithEvents TxtAxdetWait As System.Windows.Forms.TextBox
    Friend WithEvents LblAxdetWait As System.Windows.Forms.Label
    Friend WithEvents ChkPCSETfg As System.Windows.Forms.CheckBox
    Friend WithEvents TxtSendWait As System.Windows.Forms.TextBox
    Friend WithEvents TxtRecvWait As System.Windows.Forms.TextBox
    Friend WithEvents LblSendWait As System.Windows.Forms.Label
    Friend WithEvents LblRecvWait As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnDefault As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
End Class
