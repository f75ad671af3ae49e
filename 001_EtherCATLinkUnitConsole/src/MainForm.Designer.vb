<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container()
        Me.SerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.TimerComm = New System.Windows.Forms.Timer(Me.components)
        Me.ListComPort = New System.Windows.Forms.ComboBox()
        Me.BtnConnect = New System.Windows.Forms.Button()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.SystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirmwareUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LblRUN = New System.Windows.Forms.Label()
        Me.LblALM = New System.Windows.Forms.Label()
        Me.LblRM1 = New System.Windows.Forms.Label()
        Me.LblRM2 = New System.Windows.Forms.Label()
        Me.LblRM3 = New System.Windows.Forms.Label()
        Me.LblRM4 = New System.Windows.Forms.Label()
        Me.LblModelName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblVersion = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BtnParameter = New System.Windows.Forms.Button()
        Me.MenuStrip.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SerialPort
        '
        Me.SerialPort.Parity = System.IO.Ports.Parity.Even
        '
        'TimerComm
        '
        Me.TimerComm.Interval = 500
        '
        'ListComPort
        '
        Me.ListComPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ListComPort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ListComPort.FormattingEnabled = True
        Me.ListComPort.Location = New System.Drawing.Point(281, 92)
        Me.ListComPort.Name = "ListComPort"
        Me.ListComPort.Size = New System.Drawing.Size(65, 20)
        Me.ListComPort.TabIndex = 0
        '
        'BtnConnect
        '
        Me.BtnConnect.Location = New System.Drawing.Point(352, 90)
        Me.BtnConnect.Name = "BtnConnect"
        Me.BtnConnect.Size = New System.Drawing.Size(61, 23)
        Me.BtnConnect.TabIndex = 2
        Me.BtnConnect.Text = "Connect"
        Me.BtnConnect.UseVisualStyleBackColor = False
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SystemToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(425, 26)
        Me.MenuStrip.TabIndex = 3
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'SystemToolStripMenuItem
        '
        Me.SystemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirmwareUpdateToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.SystemToolStripMenuItem.Name = "SystemToolStripMenuItem"
        Me.SystemToolStripMenuItem.Size = New System.Drawing.Size(83, 22)
        Me.SystemToolStripMenuItem.Text = "System(&S)"
        '
        'FirmwareUpdateToolStripMenuItem
        '
        Me.FirmwareUpdateToolStripMenuItem.Name = "FirmwareUpdateToolStripMenuItem"
        Me.FirmwareUpdateToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.FirmwareUpdateToolStripMenuItem.Text = "Firmware Update(&U)"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ExitToolStripMenuItem.Text = "Exit(&X)"
        '
        'LblRUN
        '
        Me.LblRUN.AutoSize = True
        Me.LblRUN.BackColor = System.Drawing.Color.LightGray
        Me.LblRUN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblRUN.Location = New System.Drawing.Point(16, 20)
        Me.LblRUN.Name = "LblRUN"
        Me.LblRUN.Size = New System.Drawing.Size(31, 14)
        Me.LblRUN.TabIndex = 4
        Me.LblRUN.Text = "RUN"
        Me.LblRUN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblALM
        '
        Me.LblALM.AutoSize = True
        Me.LblALM.BackColor = System.Drawing.Color.LightGray
        Me.LblALM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblALM.Location = New System.Drawing.Point(48, 20)
        Me.LblALM.Name = "LblALM"
        Me.LblALM.Size = New System.Drawing.Size(30, 14)
        Me.LblALM.TabIndex = 5
        Me.LblALM.Text = "ALM"
        Me.LblALM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRM1
        '
        Me.LblRM1.AutoSize = True
        Me.LblRM1.BackColor = System.Drawing.Color.LightGray
        Me.LblRM1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblRM1.Location = New System.Drawing.Point(83, 20)
        Me.LblRM1.Name = "LblRM1"
        Me.LblRM1.Size = New System.Drawing.Size(30, 14)
        Me.LblRM1.TabIndex = 6
        Me.LblRM1.Text = "RM1"
        Me.LblRM1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRM2
        '
        Me.LblRM2.AutoSize = True
        Me.LblRM2.BackColor = System.Drawing.Color.LightGray
        Me.LblRM2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblRM2.Location = New System.Drawing.Point(114, 20)
        Me.LblRM2.Name = "LblRM2"
        Me.LblRM2.Size = New System.Drawing.Size(30, 14)
        Me.LblRM2.TabIndex = 7
        Me.LblRM2.Text = "RM2"
        Me.LblRM2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRM3
        '
        Me.LblRM3.AutoSize = True
        Me.LblRM3.BackColor = System.Drawing.Color.LightGray
        Me.LblRM3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblRM3.Location = New System.Drawing.Point(145, 20)
        Me.LblRM3.Name = "LblRM3"
        Me.LblRM3.Size = New System.Drawing.Size(30, 14)
        Me.LblRM3.TabIndex = 8
        Me.LblRM3.Text = "RM3"
        Me.LblRM3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRM4
        '
        Me.LblRM4.AutoSize = True
        Me.LblRM4.BackColor = System.Drawing.Color.LightGray
        Me.LblRM4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblRM4.Location = New System.Drawing.Point(176, 20)
        Me.LblRM4.Name = "LblRM4"
        Me.LblRM4.Size = New System.Drawing.Size(30, 14)
        Me.LblRM4.TabIndex = 9
        Me.LblRM4.Text = "RM4"
        Me.LblRM4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblModelName
        '
        Me.LblModelName.BackColor = System.Drawing.Color.Transparent
        Me.LblModelName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblModelName.Location = New System.Drawing.Point(12, 40)
        Me.LblModelName.Name = "LblModelName"
        Me.LblModelName.Size = New System.Drawing.Size(80, 15)
        Me.LblModelName.TabIndex = 10
        Me.LblModelName.Text = "---"
        Me.LblModelName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(102, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 12)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "ver."
        '
        'LblVersion
        '
        Me.LblVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblVersion.Location = New System.Drawing.Point(127, 40)
        Me.LblVersion.Name = "LblVersion"
        Me.LblVersion.Size = New System.Drawing.Size(30, 15)
        Me.LblVersion.TabIndex = 12
        Me.LblVersion.Text = "0.00"
        Me.LblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblRUN)
        Me.GroupBox1.Controls.Add(Me.LblALM)
        Me.GroupBox1.Controls.Add(Me.LblRM1)
        Me.GroupBox1.Controls.Add(Me.LblRM2)
        Me.GroupBox1.Controls.Add(Me.LblRM4)
        Me.GroupBox1.Controls.Add(Me.LblRM3)
        Me.GroupBox1.Location = New System.Drawing.Point(190, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(223, 44)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Link Unit Status"
        '
        'BtnParameter
        '
        Me.BtnParameter.AutoSize = True
        Me.BtnParameter.Location = New System.Drawing.Point(12, 88)
        Me.BtnParameter.Name = "BtnParameter"
        Me.BtnParameter.Size = New System.Drawing.Size(108, 24)
        Me.BtnParameter.TabIndex = 14
        Me.BtnParameter.Text = "Parameter Edit"
        Me.BtnParameter.UseVisualStyleBackColor = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(425, 125)
        Me.Controls.Add(Me.BtnParameter)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LblVersion)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblModelName)
        Me.Controls.Add(Me.BtnConnect)
        Me.Controls.Add(Me.ListComPort)
        Me.Controls.Add(Me.MenuStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "EtherCAT Link Unit Console"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SerialPort As System.IO.Ports.SerialPort
    Friend WithEvents TimerComm As System.Windows.Forms.Timer
    Friend WithEvents ListComPort As System.Windows.Forms.ComboBox
    Friend WithEvents BtnConnect As System.Windows.Forms.Button
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents SystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirmwareUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LblRUN As System.Windows.Forms.Label
    Friend WithEvents LblALM As System.Windows.Forms.Label
    Friend WithEvents LblRM1 As System.Windows.Forms.Label
    Friend WithEvents LblRM2 As System.Windows.Forms.Label
    Friend WithEvents LblRM3 As System.Windows.Forms.Label
    Friend WithEvents LblRM4 As System.Windows.Forms.Label
    Friend WithEvents LblModelName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblVersion As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    Friend WithEvents BtnParameter As System.Windows.Forms.Button

End Class
