<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainPanel
    Inherits System.Windows.Forms.Form

    'Form はコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainPanel))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.SerialTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BtnOffLine = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.BtnUpdateDevice = New System.Windows.Forms.Button()
        Me.GridViewDevice = New System.Windows.Forms.DataGridView()
        Me.ColumnImage = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ColumnNameDriver = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ColumnSerialDriver = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAxisID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnCOM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnMotorType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainSerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StatusLbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Auto_Connect = New System.Windows.Forms.CheckBox()
        Me.BtnSerialPort = New System.Windows.Forms.Button()
        CType(Me.GridViewDevice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'SerialTimer1
        '
        Me.SerialTimer1.Interval = 200
        '
        'BtnOffLine
        '
        Me.BtnOffLine.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnOffLine.Location = New System.Drawing.Point(447, 255)
        Me.BtnOffLine.Name = "BtnOffLine"
        Me.BtnOffLine.Size = New System.Drawing.Size(110, 30)
        Me.BtnOffLine.TabIndex = 0
        Me.BtnOffLine.Text = "オフライン作業"
        Me.BtnOffLine.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(140, 5)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(413, 30)
        Me.ProgressBar1.TabIndex = 18
        '
        'BtnUpdateDevice
        '
        Me.BtnUpdateDevice.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnUpdateDevice.Location = New System.Drawing.Point(12, 5)
        Me.BtnUpdateDevice.Name = "BtnUpdateDevice"
        Me.BtnUpdateDevice.Size = New System.Drawing.Size(122, 30)
        Me.BtnUpdateDevice.TabIndex = 17
        Me.BtnUpdateDevice.Text = "接続軸検索"
        Me.BtnUpdateDevice.UseVisualStyleBackColor = False
        '
        'GridViewDevice
        '
        Me.GridViewDevice.AllowUserToAddRows = False
        Me.GridViewDevice.AllowUserToDeleteRows = False
        Me.GridViewDevice.AllowUserToResizeColumns = False
        Me.GridViewDevice.AllowUserToResizeRows = False
        Me.GridViewDevice.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridViewDevice.BackgroundColor = System.Drawing.SystemColors.Control
        Me.GridViewDevice.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GridViewDevice.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridViewDevice.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridViewDevice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridViewDevice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnImage, Me.ColumnNameDriver, Me.ColumnSerialDriver, Me.ColumnAxisID, Me.ColumnCOM, Me.ColumnMotorType})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridViewDevice.DefaultCellStyle = DataGridViewCellStyle7
        Me.GridViewDevice.EnableHeadersVisualStyles = False
        Me.GridViewDevice.Location = New System.Drawing.Point(9, 41)
        Me.GridViewDevice.MultiSelect = False
        Me.GridViewDevice.Name = "GridViewDevice"
        Me.GridViewDevice.ReadOnly = True
        Me.GridViewDevice.RowHeadersVisible = False
        Me.GridViewDevice.RowTemplate.ErrorText = "Error"
        Me.GridViewDevice.RowTemplate.Height = 30
        Me.GridViewDevice.RowTemplate.ReadOnly = True
        Me.GridViewDevice.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridViewDevice.ShowEditingIcon = False
        Me.GridViewDevice.Size = New System.Drawing.Size(548, 208)
        Me.GridViewDevice.TabIndex = 19
        Me.GridViewDevice.TabStop = False
        '
        'ColumnImage
        '
        Me.ColumnImage.HeaderText = ""
        Me.ColumnImage.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.ColumnImage.Name = "ColumnImage"
        Me.ColumnImage.ReadOnly = True
        Me.ColumnImage.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnImage.Width = 30
        '
        'ColumnNameDriver
        '
        Me.ColumnNameDriver.HeaderText = "ドライバ軸名称"
        Me.ColumnNameDriver.Name = "ColumnNameDriver"
        Me.ColumnNameDriver.ReadOnly = True
        Me.ColumnNameDriver.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnNameDriver.Width = 150
        '
        'ColumnSerialDriver
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnSerialDriver.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColumnSerialDriver.HeaderText = "ドライバシリアル"
        Me.ColumnSerialDriver.Name = "ColumnSerialDriver"
        Me.ColumnSerialDriver.ReadOnly = True
        Me.ColumnSerialDriver.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSerialDriver.Width = 125
        '
        'ColumnAxisID
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnAxisID.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnAxisID.HeaderText = "軸番号"
        Me.ColumnAxisID.Name = "ColumnAxisID"
        Me.ColumnAxisID.ReadOnly = True
        Me.ColumnAxisID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAxisID.Width = 60
        '
        'ColumnCOM
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnCOM.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColumnCOM.HeaderText = "COM"
        Me.ColumnCOM.Name = "ColumnCOM"
        Me.ColumnCOM.ReadOnly = True
        Me.ColumnCOM.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnCOM.Width = 70
        '
        'ColumnMotorType
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnMotorType.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColumnMotorType.HeaderText = "モータ機種"
        Me.ColumnMotorType.Name = "ColumnMotorType"
        Me.ColumnMotorType.ReadOnly = True
        Me.ColumnMotorType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnMotorType.Width = 110
        '
        'MainSerialPort
        '
        Me.MainSerialPort.Parity = System.IO.Ports.Parity.Even
        Me.MainSerialPort.ReadTimeout = 2000
        Me.MainSerialPort.WriteTimeout = 100
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLbl})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 289)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(565, 22)
        Me.StatusStrip1.TabIndex = 24
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusLbl
        '
        Me.StatusLbl.AutoSize = False
        Me.StatusLbl.Name = "StatusLbl"
        Me.StatusLbl.Size = New System.Drawing.Size(500, 17)
        Me.StatusLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Auto_Connect
        '
        Me.Auto_Connect.AutoSize = True
        Me.Auto_Connect.Location = New System.Drawing.Point(12, 263)
        Me.Auto_Connect.Name = "Auto_Connect"
        Me.Auto_Connect.Size = New System.Drawing.Size(237, 16)
        Me.Auto_Connect.TabIndex = 25
        Me.Auto_Connect.Text = "1軸だけ検出した場合は自動的に接続する"
        Me.Auto_Connect.UseVisualStyleBackColor = True
        '
        'BtnSerialPort
        '
        Me.BtnSerialPort.Location = New System.Drawing.Point(341, 255)
        Me.BtnSerialPort.Name = "BtnSerialPort"
        Me.BtnSerialPort.Size = New System.Drawing.Size(100, 30)
        Me.BtnSerialPort.TabIndex = 26
        Me.BtnSerialPort.Text = "通信設定"
        Me.BtnSerialPort.UseVisualStyleBackColor = False
        '
        'MainPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(565, 311)
        Me.Controls.Add(Me.BtnSerialPort)
        Me.Controls.Add(Me.Auto_Connect)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.BtnUpdateDevice)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GridViewDevice)
        Me.Controls.Add(Me.BtnOffLine)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(677, 457)
        Me.MinimumSize = New System.Drawing.Size(520, 207)
        Me.Name = "MainPanel"
        Me.Text = "MainPanel"
        CType(Me.GridViewDevice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents SerialTimer1 As System.Windows.Forms.Timer
    Friend WithEvents BtnOffLine As System.Windows.Forms.Button
    Friend WithEvents BtnUpdateDevice As System.Windows.Forms.Button
    Friend WithEvents MainSerialPort As System.IO.Ports.SerialPort
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GridViewDevice As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Auto_Connect As System.Windows.Forms.CheckBox
    Friend WithEvents ColumnImage As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ColumnNameDriver As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ColumnSerialDriver As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAxisID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCOM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnMotorType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnSerialPort As System.Windows.Forms.Button
End Class
