<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VersionForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VersionForm))
        Me.Picture1 = New System.Windows.Forms.Panel()
        Me.LblAppName1 = New System.Windows.Forms.Label()
        Me.LblAppName2 = New System.Windows.Forms.Label()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LblVer = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.lbl_DriveName = New System.Windows.Forms.Label()
        Me.Picture1.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.Controls.Add(Me.LblAppName1)
        Me.Picture1.Controls.Add(Me.LblAppName2)
        Me.Picture1.Controls.Add(Me.Command1)
        Me.Picture1.Controls.Add(Me.Label5)
        Me.Picture1.Controls.Add(Me.LblVer)
        Me.Picture1.Controls.Add(Me.Label7)
        Me.Picture1.Controls.Add(Me.Label3)
        Me.Picture1.Controls.Add(Me.Label6)
        Me.Picture1.Controls.Add(Me.Image1)
        Me.Picture1.Controls.Add(Me.lbl_DriveName)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Location = New System.Drawing.Point(0, 0)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(299, 135)
        Me.Picture1.TabIndex = 2
        Me.Picture1.TabStop = True
        '
        'LblAppName1
        '
        Me.LblAppName1.AutoSize = True
        Me.LblAppName1.BackColor = System.Drawing.Color.Transparent
        Me.LblAppName1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblAppName1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblAppName1.Font = New System.Drawing.Font("Lucida Calligraphy", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAppName1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAppName1.Location = New System.Drawing.Point(6, 11)
        Me.LblAppName1.Margin = New System.Windows.Forms.Padding(0)
        Me.LblAppName1.Name = "LblAppName1"
        Me.LblAppName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblAppName1.Size = New System.Drawing.Size(157, 41)
        Me.LblAppName1.TabIndex = 2
        Me.LblAppName1.Text = "Si-Wave"
        Me.LblAppName1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblAppName2
        '
        Me.LblAppName2.AutoSize = True
        Me.LblAppName2.BackColor = System.Drawing.Color.Transparent
        Me.LblAppName2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblAppName2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblAppName2.Font = New System.Drawing.Font("Pepita MT", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAppName2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAppName2.Location = New System.Drawing.Point(155, 6)
        Me.LblAppName2.Margin = New System.Windows.Forms.Padding(0)
        Me.LblAppName2.Name = "LblAppName2"
        Me.LblAppName2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblAppName2.Size = New System.Drawing.Size(39, 46)
        Me.LblAppName2.TabIndex = 13
        Me.LblAppName2.Text = "3"
        Me.LblAppName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(216, 99)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(73, 25)
        Me.Command1.TabIndex = 5
        Me.Command1.Text = "OK"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(167, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "PC monitor software"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblVer
        '
        Me.LblVer.AutoSize = True
        Me.LblVer.BackColor = System.Drawing.Color.Transparent
        Me.LblVer.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblVer.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblVer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblVer.Location = New System.Drawing.Point(213, 28)
        Me.LblVer.Name = "LblVer"
        Me.LblVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblVer.Size = New System.Drawing.Size(64, 16)
        Me.LblVer.TabIndex = 7
        Me.LblVer.Text = "Ver 0.00"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(187, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(101, 12)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "「Si servo 3」 専用 "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(32, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(169, 9)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "(c)2020-2021 All rights reserved."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(104, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(97, 12)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Electronics co.,ltd."
        '
        'Image1
        '
        Me.Image1.BackColor = System.Drawing.Color.Transparent
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(5, 81)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(98, 28)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Image1.TabIndex = 12
        Me.Image1.TabStop = False
        '
        'lbl_DriveName
        '
        Me.lbl_DriveName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_DriveName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_DriveName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_DriveName.Location = New System.Drawing.Point(8, 56)
        Me.lbl_DriveName.Name = "lbl_DriveName"
        Me.lbl_DriveName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_DriveName.Size = New System.Drawing.Size(265, 16)
        Me.lbl_DriveName.TabIndex = 8
        Me.lbl_DriveName.Text = "DriveName"
        Me.lbl_DriveName.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbl_DriveName.Visible = False
        '
        'VersionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(299, 135)
        Me.Controls.Add(Me.Picture1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VersionForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Version"
        Me.Picture1.ResumeLayout(False)
        Me.Picture1.PerformLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Picture1 As System.Windows.Forms.Panel
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents LblAppName1 As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents lbl_DriveName As System.Windows.Forms.Label
    Public WithEvents LblAppName2 As System.Windows.Forms.Label
    Public WithEvents LblVer As System.Windows.Forms.Label
End Class
