<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetPrm_ComFormat
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents CmbBaud As System.Windows.Forms.ComboBox
    Public WithEvents BtnCancel As System.Windows.Forms.Button
    Public WithEvents BtnOk As System.Windows.Forms.Button
    Public WithEvents BtnCommFormat_EOTETX As System.Windows.Forms.Button
    Public WithEvents BtnCommFormat_HEX As System.Windows.Forms.Button
    Public WithEvents LblDataName_EOTETX As System.Windows.Forms.Label
    Public WithEvents LblDataName_HEX As System.Windows.Forms.Label
    Public WithEvents LblDataName_BaudRate As System.Windows.Forms.Label
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetPrm_ComFormat))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CmbBaud = New System.Windows.Forms.ComboBox()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.BtnCommFormat_EOTETX = New System.Windows.Forms.Button()
        Me.BtnCommFormat_HEX = New System.Windows.Forms.Button()
        Me.LblDataName_EOTETX = New System.Windows.Forms.Label()
        Me.LblDataName_HEX = New System.Windows.Forms.Label()
        Me.LblDataName_BaudRate = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'CmbBaud
        '
        Me.CmbBaud.BackColor = System.Drawing.SystemColors.Window
        Me.CmbBaud.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBaud.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmbBaud.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbBaud.Location = New System.Drawing.Point(127, 11)
        Me.CmbBaud.Name = "CmbBaud"
        Me.CmbBaud.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbBaud.Size = New System.Drawing.Size(73, 23)
        Me.CmbBaud.TabIndex = 13
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancel.Location = New System.Drawing.Point(113, 113)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancel.Size = New System.Drawing.Size(89, 25)
        Me.BtnCancel.TabIndex = 12
        Me.BtnCancel.Text = "キャンセル"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'BtnOk
        '
        Me.BtnOk.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnOk.Location = New System.Drawing.Point(26, 113)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOk.Size = New System.Drawing.Size(81, 25)
        Me.BtnOk.TabIndex = 11
        Me.BtnOk.Text = "OK"
        Me.BtnOk.UseVisualStyleBackColor = False
        '
        'BtnCommFormat_EOTETX
        '
        Me.BtnCommFormat_EOTETX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCommFormat_EOTETX.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCommFormat_EOTETX.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnCommFormat_EOTETX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnCommFormat_EOTETX.Location = New System.Drawing.Point(127, 70)
        Me.BtnCommFormat_EOTETX.Name = "BtnCommFormat_EOTETX"
        Me.BtnCommFormat_EOTETX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCommFormat_EOTETX.Size = New System.Drawing.Size(75, 30)
        Me.BtnCommFormat_EOTETX.TabIndex = 15
        Me.BtnCommFormat_EOTETX.Tag = "1"
        Me.BtnCommFormat_EOTETX.Text = "通常"
        Me.BtnCommFormat_EOTETX.UseVisualStyleBackColor = False
        '
        'BtnCommFormat_HEX
        '
        Me.BtnCommFormat_HEX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCommFormat_HEX.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCommFormat_HEX.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnCommFormat_HEX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnCommFormat_HEX.Location = New System.Drawing.Point(127, 38)
        Me.BtnCommFormat_HEX.Name = "BtnCommFormat_HEX"
        Me.BtnCommFormat_HEX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCommFormat_HEX.Size = New System.Drawing.Size(75, 30)
        Me.BtnCommFormat_HEX.TabIndex = 14
        Me.BtnCommFormat_HEX.Tag = "0"
        Me.BtnCommFormat_HEX.Text = "通常"
        Me.BtnCommFormat_HEX.UseVisualStyleBackColor = False
        '
        'LblDataName_EOTETX
        '
        Me.LblDataName_EOTETX.BackColor = System.Drawing.SystemColors.Control
        Me.LblDataName_EOTETX.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblDataName_EOTETX.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblDataName_EOTETX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblDataName_EOTETX.Location = New System.Drawing.Point(20, 77)
        Me.LblDataName_EOTETX.Name = "LblDataName_EOTETX"
        Me.LblDataName_EOTETX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblDataName_EOTETX.Size = New System.Drawing.Size(97, 17)
        Me.LblDataName_EOTETX.TabIndex = 10
        Me.LblDataName_EOTETX.Text = "Terminator"
        Me.LblDataName_EOTETX.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblDataName_HEX
        '
        Me.LblDataName_HEX.BackColor = System.Drawing.SystemColors.Control
        Me.LblDataName_HEX.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblDataName_HEX.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblDataName_HEX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblDataName_HEX.Location = New System.Drawing.Point(20, 45)
        Me.LblDataName_HEX.Name = "LblDataName_HEX"
        Me.LblDataName_HEX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblDataName_HEX.Size = New System.Drawing.Size(97, 17)
        Me.LblDataName_HEX.TabIndex = 9
        Me.LblDataName_HEX.Text = "HEX Data"
        Me.LblDataName_HEX.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblDataName_BaudRate
        '
        Me.LblDataName_BaudRate.BackColor = System.Drawing.SystemColors.Control
        Me.LblDataName_BaudRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblDataName_BaudRate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblDataName_BaudRate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblDataName_BaudRate.Location = New System.Drawing.Point(20, 14)
        Me.LblDataName_BaudRate.Name = "LblDataName_BaudRate"
        Me.LblDataName_BaudRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblDataName_BaudRate.Size = New System.Drawing.Size(97, 17)
        Me.LblDataName_BaudRate.TabIndex = 8
        Me.LblDataName_BaudRate.Text = "Baud Rate"
        Me.LblDataName_BaudRate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SetPrm_ComFormat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(219, 148)
        Me.Controls.Add(Me.CmbBaud)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.BtnCommFormat_EOTETX)
        Me.Controls.Add(Me.BtnCommFormat_HEX)
        Me.Controls.Add(Me.LblDataName_EOTETX)
        Me.Controls.Add(Me.LblDataName_HEX)
        Me.Controls.Add(Me.LblDataName_BaudRate)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 25)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetPrm_ComFormat"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "通信フォーマット設定"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
