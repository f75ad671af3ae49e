<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetPrm_InstMethod
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Me.components = New System.ComponentModel.Container()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.BtnInstMethod_TSEL = New System.Windows.Forms.Button()
        Me.BtnInstMethod_RSEL = New System.Windows.Forms.Button()
        Me.BtnInstMethod_POINT = New System.Windows.Forms.Button()
        Me.BtnInstMethod_ZSTR = New System.Windows.Forms.Button()
        Me.BtnInstMethod_STR = New System.Windows.Forms.Button()
        Me.BtnInstMethod_JOG = New System.Windows.Forms.Button()
        Me.BtnInstMethod_SVON = New System.Windows.Forms.Button()
        Me.LblInstName_TSEL = New System.Windows.Forms.Label()
        Me.LBLInstName_RSEL = New System.Windows.Forms.Label()
        Me.LblInstName_POINT = New System.Windows.Forms.Label()
        Me.LblInstName_ZSTR = New System.Windows.Forms.Label()
        Me.LblInstName_STR = New System.Windows.Forms.Label()
        Me.LblInstName_JOG = New System.Windows.Forms.Label()
        Me.LblInstName_SVON = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(109, 247)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(81, 25)
        Me.cmdOk.TabIndex = 17
        Me.cmdOk.Text = "OK"
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(196, 247)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(89, 25)
        Me.cmdCancel.TabIndex = 16
        Me.cmdCancel.Text = "キャンセル"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'BtnInstMethod_TSEL
        '
        Me.BtnInstMethod_TSEL.BackColor = System.Drawing.Color.White
        Me.BtnInstMethod_TSEL.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInstMethod_TSEL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnInstMethod_TSEL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnInstMethod_TSEL.Location = New System.Drawing.Point(188, 204)
        Me.BtnInstMethod_TSEL.Name = "BtnInstMethod_TSEL"
        Me.BtnInstMethod_TSEL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInstMethod_TSEL.Size = New System.Drawing.Size(97, 30)
        Me.BtnInstMethod_TSEL.TabIndex = 31
        Me.BtnInstMethod_TSEL.Text = "Serial Comm"
        Me.BtnInstMethod_TSEL.UseVisualStyleBackColor = False
        '
        'BtnInstMethod_RSEL
        '
        Me.BtnInstMethod_RSEL.BackColor = System.Drawing.Color.White
        Me.BtnInstMethod_RSEL.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInstMethod_RSEL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnInstMethod_RSEL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnInstMethod_RSEL.Location = New System.Drawing.Point(188, 172)
        Me.BtnInstMethod_RSEL.Name = "BtnInstMethod_RSEL"
        Me.BtnInstMethod_RSEL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInstMethod_RSEL.Size = New System.Drawing.Size(97, 30)
        Me.BtnInstMethod_RSEL.TabIndex = 30
        Me.BtnInstMethod_RSEL.Text = "Serial Comm"
        Me.BtnInstMethod_RSEL.UseVisualStyleBackColor = False
        '
        'BtnInstMethod_POINT
        '
        Me.BtnInstMethod_POINT.BackColor = System.Drawing.Color.White
        Me.BtnInstMethod_POINT.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInstMethod_POINT.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnInstMethod_POINT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnInstMethod_POINT.Location = New System.Drawing.Point(188, 140)
        Me.BtnInstMethod_POINT.Name = "BtnInstMethod_POINT"
        Me.BtnInstMethod_POINT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInstMethod_POINT.Size = New System.Drawing.Size(97, 30)
        Me.BtnInstMethod_POINT.TabIndex = 29
        Me.BtnInstMethod_POINT.Text = "Serial Comm"
        Me.BtnInstMethod_POINT.UseVisualStyleBackColor = False
        '
        'BtnInstMethod_ZSTR
        '
        Me.BtnInstMethod_ZSTR.BackColor = System.Drawing.Color.White
        Me.BtnInstMethod_ZSTR.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInstMethod_ZSTR.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnInstMethod_ZSTR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnInstMethod_ZSTR.Location = New System.Drawing.Point(188, 108)
        Me.BtnInstMethod_ZSTR.Name = "BtnInstMethod_ZSTR"
        Me.BtnInstMethod_ZSTR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInstMethod_ZSTR.Size = New System.Drawing.Size(97, 30)
        Me.BtnInstMethod_ZSTR.TabIndex = 28
        Me.BtnInstMethod_ZSTR.Text = "Serial Comm"
        Me.BtnInstMethod_ZSTR.UseVisualStyleBackColor = False
        '
        'BtnInstMethod_STR
        '
        Me.BtnInstMethod_STR.BackColor = System.Drawing.Color.White
        Me.BtnInstMethod_STR.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInstMethod_STR.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnInstMethod_STR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnInstMethod_STR.Location = New System.Drawing.Point(188, 76)
        Me.BtnInstMethod_STR.Name = "BtnInstMethod_STR"
        Me.BtnInstMethod_STR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInstMethod_STR.Size = New System.Drawing.Size(97, 30)
        Me.BtnInstMethod_STR.TabIndex = 27
        Me.BtnInstMethod_STR.Text = "Serial Comm"
        Me.BtnInstMethod_STR.UseVisualStyleBackColor = False
        '
        'BtnInstMethod_JOG
        '
        Me.BtnInstMethod_JOG.BackColor = System.Drawing.Color.White
        Me.BtnInstMethod_JOG.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInstMethod_JOG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnInstMethod_JOG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnInstMethod_JOG.Location = New System.Drawing.Point(188, 44)
        Me.BtnInstMethod_JOG.Name = "BtnInstMethod_JOG"
        Me.BtnInstMethod_JOG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInstMethod_JOG.Size = New System.Drawing.Size(97, 30)
        Me.BtnInstMethod_JOG.TabIndex = 26
        Me.BtnInstMethod_JOG.Text = "Serial Comm"
        Me.BtnInstMethod_JOG.UseVisualStyleBackColor = False
        '
        'BtnInstMethod_SVON
        '
        Me.BtnInstMethod_SVON.BackColor = System.Drawing.Color.White
        Me.BtnInstMethod_SVON.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInstMethod_SVON.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnInstMethod_SVON.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnInstMethod_SVON.Location = New System.Drawing.Point(188, 12)
        Me.BtnInstMethod_SVON.Name = "BtnInstMethod_SVON"
        Me.BtnInstMethod_SVON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInstMethod_SVON.Size = New System.Drawing.Size(97, 30)
        Me.BtnInstMethod_SVON.TabIndex = 25
        Me.BtnInstMethod_SVON.Text = "Serial Comm"
        Me.BtnInstMethod_SVON.UseVisualStyleBackColor = False
        '
        'LblInstName_TSEL
        '
        Me.LblInstName_TSEL.BackColor = System.Drawing.SystemColors.Control
        Me.LblInstName_TSEL.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblInstName_TSEL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblInstName_TSEL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblInstName_TSEL.Location = New System.Drawing.Point(17, 211)
        Me.LblInstName_TSEL.Name = "LblInstName_TSEL"
        Me.LblInstName_TSEL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblInstName_TSEL.Size = New System.Drawing.Size(160, 17)
        Me.LblInstName_TSEL.TabIndex = 24
        Me.LblInstName_TSEL.Text = "トルク選択"
        Me.LblInstName_TSEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLInstName_RSEL
        '
        Me.LBLInstName_RSEL.BackColor = System.Drawing.SystemColors.Control
        Me.LBLInstName_RSEL.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBLInstName_RSEL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBLInstName_RSEL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBLInstName_RSEL.Location = New System.Drawing.Point(17, 179)
        Me.LBLInstName_RSEL.Name = "LBLInstName_RSEL"
        Me.LBLInstName_RSEL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBLInstName_RSEL.Size = New System.Drawing.Size(160, 17)
        Me.LBLInstName_RSEL.TabIndex = 23
        Me.LBLInstName_RSEL.Text = "パルス指令マルチプライ"
        Me.LBLInstName_RSEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInstName_POINT
        '
        Me.LblInstName_POINT.BackColor = System.Drawing.SystemColors.Control
        Me.LblInstName_POINT.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblInstName_POINT.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblInstName_POINT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblInstName_POINT.Location = New System.Drawing.Point(17, 147)
        Me.LblInstName_POINT.Name = "LblInstName_POINT"
        Me.LblInstName_POINT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblInstName_POINT.Size = New System.Drawing.Size(160, 17)
        Me.LblInstName_POINT.TabIndex = 22
        Me.LblInstName_POINT.Text = "ポイント番号指定"
        Me.LblInstName_POINT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInstName_ZSTR
        '
        Me.LblInstName_ZSTR.BackColor = System.Drawing.SystemColors.Control
        Me.LblInstName_ZSTR.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblInstName_ZSTR.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblInstName_ZSTR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblInstName_ZSTR.Location = New System.Drawing.Point(17, 115)
        Me.LblInstName_ZSTR.Name = "LblInstName_ZSTR"
        Me.LblInstName_ZSTR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblInstName_ZSTR.Size = New System.Drawing.Size(160, 17)
        Me.LblInstName_ZSTR.TabIndex = 21
        Me.LblInstName_ZSTR.Text = "原点復帰運転"
        Me.LblInstName_ZSTR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInstName_STR
        '
        Me.LblInstName_STR.BackColor = System.Drawing.SystemColors.Control
        Me.LblInstName_STR.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblInstName_STR.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblInstName_STR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblInstName_STR.Location = New System.Drawing.Point(17, 83)
        Me.LblInstName_STR.Name = "LblInstName_STR"
        Me.LblInstName_STR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblInstName_STR.Size = New System.Drawing.Size(160, 17)
        Me.LblInstName_STR.TabIndex = 20
        Me.LblInstName_STR.Text = "ポイント運転"
        Me.LblInstName_STR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInstName_JOG
        '
        Me.LblInstName_JOG.BackColor = System.Drawing.SystemColors.Control
        Me.LblInstName_JOG.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblInstName_JOG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblInstName_JOG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblInstName_JOG.Location = New System.Drawing.Point(17, 51)
        Me.LblInstName_JOG.Name = "LblInstName_JOG"
        Me.LblInstName_JOG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblInstName_JOG.Size = New System.Drawing.Size(160, 17)
        Me.LblInstName_JOG.TabIndex = 19
        Me.LblInstName_JOG.Text = "ジョグ運転"
        Me.LblInstName_JOG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInstName_SVON
        '
        Me.LblInstName_SVON.BackColor = System.Drawing.SystemColors.Control
        Me.LblInstName_SVON.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblInstName_SVON.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblInstName_SVON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblInstName_SVON.Location = New System.Drawing.Point(17, 19)
        Me.LblInstName_SVON.Name = "LblInstName_SVON"
        Me.LblInstName_SVON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblInstName_SVON.Size = New System.Drawing.Size(160, 17)
        Me.LblInstName_SVON.TabIndex = 18
        Me.LblInstName_SVON.Text = "サーボオン"
        Me.LblInstName_SVON.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SetPrm_InstMethod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(304, 281)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.BtnInstMethod_TSEL)
        Me.Controls.Add(Me.BtnInstMethod_RSEL)
        Me.Controls.Add(Me.BtnInstMethod_POINT)
        Me.Controls.Add(Me.BtnInstMethod_ZSTR)
        Me.Controls.Add(Me.BtnInstMethod_STR)
        Me.Controls.Add(Me.BtnInstMethod_JOG)
        Me.Controls.Add(Me.BtnInstMethod_SVON)
        Me.Controls.Add(Me.LblInstName_TSEL)
        Me.Controls.Add(Me.LBLInstName_RSEL)
        Me.Controls.Add(Me.LblInstName_POINT)
        Me.Controls.Add(Me.LblInstName_ZSTR)
        Me.Controls.Add(Me.LblInstName_STR)
        Me.Controls.Add(Me.LblInstName_JOG)
        Me.Controls.Add(Me.LblInstName_SVON)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 25)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetPrm_InstMethod"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "指令入力方式選択"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents BtnInstMethod_TSEL As System.Windows.Forms.Button
    Public WithEvents BtnInstMethod_RSEL As System.Windows.Forms.Button
    Public WithEvents BtnInstMethod_POINT As System.Windows.Forms.Button
    Public WithEvents BtnInstMethod_ZSTR As System.Windows.Forms.Button
    Public WithEvents BtnInstMethod_STR As System.Windows.Forms.Button
    Public WithEvents BtnInstMethod_JOG As System.Windows.Forms.Button
    Public WithEvents BtnInstMethod_SVON As System.Windows.Forms.Button
    Public WithEvents LblInstName_TSEL As System.Windows.Forms.Label
    Public WithEvents LBLInstName_RSEL As System.Windows.Forms.Label
    Public WithEvents LblInstName_POINT As System.Windows.Forms.Label
    Public WithEvents LblInstName_ZSTR As System.Windows.Forms.Label
    Public WithEvents LblInstName_STR As System.Windows.Forms.Label
    Public WithEvents LblInstName_JOG As System.Windows.Forms.Label
    Public WithEvents LblInstName_SVON As System.Windows.Forms.Label
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
