<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GainSearch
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GainSearch))
		Me.FrameProfile = New System.Windows.Forms.GroupBox()
		Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
		Me.TxtProfile_INP = New System.Windows.Forms.TextBox()
		Me.LblProfile_INP = New System.Windows.Forms.Label()
		Me.LblProfile_dir = New System.Windows.Forms.Label()
		Me.LblUnit_1 = New System.Windows.Forms.Label()
		Me.TxtProfile_move = New System.Windows.Forms.TextBox()
		Me.LblUnit_0 = New System.Windows.Forms.Label()
		Me.LblProfile_vel = New System.Windows.Forms.Label()
		Me.TxtProfile_vel = New System.Windows.Forms.TextBox()
		Me.LblProfile_move = New System.Windows.Forms.Label()
		Me.CmbStartDir = New System.Windows.Forms.ComboBox()
		Me.LblUnit_2 = New System.Windows.Forms.Label()
		Me.BtnGain = New System.Windows.Forms.Button()
		Me.BtnResonance = New System.Windows.Forms.Button()
		Me.WaveDisp = New System.Windows.Forms.PictureBox()
		Me.FrameServoGain = New System.Windows.Forms.GroupBox()
		Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
		Me.LblGain_JL = New System.Windows.Forms.Label()
		Me.LblGain_kobs = New System.Windows.Forms.Label()
		Me.LblGain_Kv = New System.Windows.Forms.Label()
		Me.LblGainName_JL = New System.Windows.Forms.Label()
		Me.LblGainName_Kp = New System.Windows.Forms.Label()
		Me.LblGainName_Kv = New System.Windows.Forms.Label()
		Me.LblGainName_kobs = New System.Windows.Forms.Label()
		Me.LblGain_Kp = New System.Windows.Forms.Label()
		Me.BtnStart = New System.Windows.Forms.Button()
		Me.FrameProfile.SuspendLayout()
		Me.TableLayoutPanel8.SuspendLayout()
		CType(Me.WaveDisp, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.FrameServoGain.SuspendLayout()
		Me.TableLayoutPanel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'FrameProfile
		'
		Me.FrameProfile.Controls.Add(Me.TableLayoutPanel8)
		Me.FrameProfile.Location = New System.Drawing.Point(397, 229)
		Me.FrameProfile.Name = "FrameProfile"
		Me.FrameProfile.Size = New System.Drawing.Size(205, 127)
		Me.FrameProfile.TabIndex = 3
		Me.FrameProfile.TabStop = False
		Me.FrameProfile.Text = "往復動作条件設定"
		'
		'TableLayoutPanel8
		'
		Me.TableLayoutPanel8.ColumnCount = 3
		Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.0!))
		Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.0!))
		Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
		Me.TableLayoutPanel8.Controls.Add(Me.TxtProfile_INP, 0, 3)
		Me.TableLayoutPanel8.Controls.Add(Me.LblProfile_INP, 0, 3)
		Me.TableLayoutPanel8.Controls.Add(Me.LblProfile_dir, 0, 0)
		Me.TableLayoutPanel8.Controls.Add(Me.LblUnit_1, 2, 2)
		Me.TableLayoutPanel8.Controls.Add(Me.TxtProfile_move, 1, 2)
		Me.TableLayoutPanel8.Controls.Add(Me.LblUnit_0, 2, 1)
		Me.TableLayoutPanel8.Controls.Add(Me.LblProfile_vel, 0, 1)
		Me.TableLayoutPanel8.Controls.Add(Me.TxtProfile_vel, 1, 1)
		Me.TableLayoutPanel8.Controls.Add(Me.LblProfile_move, 0, 2)
		Me.TableLayoutPanel8.Controls.Add(Me.CmbStartDir, 1, 0)
		Me.TableLayoutPanel8.Controls.Add(Me.LblUnit_2, 2, 3)
		Me.TableLayoutPanel8.Location = New System.Drawing.Point(6, 18)
		Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
		Me.TableLayoutPanel8.RowCount = 4
		Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
		Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
		Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
		Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
		Me.TableLayoutPanel8.Size = New System.Drawing.Size(193, 103)
		Me.TableLayoutPanel8.TabIndex = 0
		'
		'TxtProfile_INP
		'
		Me.TxtProfile_INP.AcceptsReturn = True
		Me.TxtProfile_INP.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.TxtProfile_INP.BackColor = System.Drawing.SystemColors.Window
		Me.TxtProfile_INP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtProfile_INP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtProfile_INP.Location = New System.Drawing.Point(87, 79)
		Me.TxtProfile_INP.MaxLength = 8
		Me.TxtProfile_INP.Name = "TxtProfile_INP"
		Me.TxtProfile_INP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtProfile_INP.Size = New System.Drawing.Size(50, 19)
		Me.TxtProfile_INP.TabIndex = 7
		Me.TxtProfile_INP.Tag = "1"
		Me.TxtProfile_INP.Text = "10"
		Me.TxtProfile_INP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LblProfile_INP
		'
		Me.LblProfile_INP.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.LblProfile_INP.AutoSize = True
		Me.LblProfile_INP.BackColor = System.Drawing.SystemColors.Control
		Me.LblProfile_INP.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblProfile_INP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblProfile_INP.Location = New System.Drawing.Point(44, 83)
		Me.LblProfile_INP.Name = "LblProfile_INP"
		Me.LblProfile_INP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblProfile_INP.Size = New System.Drawing.Size(35, 12)
		Me.LblProfile_INP.TabIndex = 3
		Me.LblProfile_INP.Text = "INP幅"
		Me.LblProfile_INP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblProfile_dir
		'
		Me.LblProfile_dir.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.LblProfile_dir.AutoSize = True
		Me.LblProfile_dir.BackColor = System.Drawing.SystemColors.Control
		Me.LblProfile_dir.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblProfile_dir.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblProfile_dir.Location = New System.Drawing.Point(26, 6)
		Me.LblProfile_dir.Name = "LblProfile_dir"
		Me.LblProfile_dir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblProfile_dir.Size = New System.Drawing.Size(53, 12)
		Me.LblProfile_dir.TabIndex = 0
		Me.LblProfile_dir.Text = "開始方向"
		Me.LblProfile_dir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblUnit_1
		'
		Me.LblUnit_1.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.LblUnit_1.AutoSize = True
		Me.LblUnit_1.BackColor = System.Drawing.SystemColors.Control
		Me.LblUnit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblUnit_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblUnit_1.Location = New System.Drawing.Point(146, 56)
		Me.LblUnit_1.Name = "LblUnit_1"
		Me.LblUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblUnit_1.Size = New System.Drawing.Size(37, 12)
		Me.LblUnit_1.TabIndex = 9
		Me.LblUnit_1.Text = "(回転)"
		Me.LblUnit_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TxtProfile_move
		'
		Me.TxtProfile_move.AcceptsReturn = True
		Me.TxtProfile_move.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.TxtProfile_move.BackColor = System.Drawing.SystemColors.Window
		Me.TxtProfile_move.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtProfile_move.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtProfile_move.Location = New System.Drawing.Point(87, 53)
		Me.TxtProfile_move.MaxLength = 8
		Me.TxtProfile_move.Name = "TxtProfile_move"
		Me.TxtProfile_move.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtProfile_move.Size = New System.Drawing.Size(50, 19)
		Me.TxtProfile_move.TabIndex = 6
		Me.TxtProfile_move.Tag = "1"
		Me.TxtProfile_move.Text = "5"
		Me.TxtProfile_move.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LblUnit_0
		'
		Me.LblUnit_0.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.LblUnit_0.AutoSize = True
		Me.LblUnit_0.BackColor = System.Drawing.SystemColors.Control
		Me.LblUnit_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblUnit_0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblUnit_0.Location = New System.Drawing.Point(146, 31)
		Me.LblUnit_0.Name = "LblUnit_0"
		Me.LblUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblUnit_0.Size = New System.Drawing.Size(43, 12)
		Me.LblUnit_0.TabIndex = 8
		Me.LblUnit_0.Text = "(min-1)"
		Me.LblUnit_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblProfile_vel
		'
		Me.LblProfile_vel.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.LblProfile_vel.AutoSize = True
		Me.LblProfile_vel.BackColor = System.Drawing.SystemColors.Control
		Me.LblProfile_vel.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblProfile_vel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblProfile_vel.Location = New System.Drawing.Point(50, 31)
		Me.LblProfile_vel.Name = "LblProfile_vel"
		Me.LblProfile_vel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblProfile_vel.Size = New System.Drawing.Size(29, 12)
		Me.LblProfile_vel.TabIndex = 1
		Me.LblProfile_vel.Text = "速度"
		Me.LblProfile_vel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TxtProfile_vel
		'
		Me.TxtProfile_vel.AcceptsReturn = True
		Me.TxtProfile_vel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.TxtProfile_vel.BackColor = System.Drawing.SystemColors.Window
		Me.TxtProfile_vel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtProfile_vel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtProfile_vel.Location = New System.Drawing.Point(87, 28)
		Me.TxtProfile_vel.MaxLength = 8
		Me.TxtProfile_vel.Name = "TxtProfile_vel"
		Me.TxtProfile_vel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtProfile_vel.Size = New System.Drawing.Size(50, 19)
		Me.TxtProfile_vel.TabIndex = 5
		Me.TxtProfile_vel.Tag = "0"
		Me.TxtProfile_vel.Text = "1500"
		Me.TxtProfile_vel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LblProfile_move
		'
		Me.LblProfile_move.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.LblProfile_move.AutoSize = True
		Me.LblProfile_move.BackColor = System.Drawing.SystemColors.Control
		Me.LblProfile_move.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblProfile_move.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblProfile_move.Location = New System.Drawing.Point(38, 56)
		Me.LblProfile_move.Name = "LblProfile_move"
		Me.LblProfile_move.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblProfile_move.Size = New System.Drawing.Size(41, 12)
		Me.LblProfile_move.TabIndex = 2
		Me.LblProfile_move.Text = "移動量"
		Me.LblProfile_move.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'CmbStartDir
		'
		Me.CmbStartDir.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.CmbStartDir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CmbStartDir.FormattingEnabled = True
		Me.CmbStartDir.Location = New System.Drawing.Point(85, 3)
		Me.CmbStartDir.Name = "CmbStartDir"
		Me.CmbStartDir.Size = New System.Drawing.Size(55, 20)
		Me.CmbStartDir.TabIndex = 4
		'
		'LblUnit_2
		'
		Me.LblUnit_2.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.LblUnit_2.AutoSize = True
		Me.LblUnit_2.BackColor = System.Drawing.SystemColors.Control
		Me.LblUnit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblUnit_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblUnit_2.Location = New System.Drawing.Point(146, 83)
		Me.LblUnit_2.Name = "LblUnit_2"
		Me.LblUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblUnit_2.Size = New System.Drawing.Size(37, 12)
		Me.LblUnit_2.TabIndex = 10
		Me.LblUnit_2.Text = "(enc. )"
		Me.LblUnit_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'BtnGain
		'
		Me.BtnGain.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.BtnGain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnGain.Location = New System.Drawing.Point(12, 12)
		Me.BtnGain.Name = "BtnGain"
		Me.BtnGain.Size = New System.Drawing.Size(110, 39)
		Me.BtnGain.TabIndex = 0
		Me.BtnGain.Text = "ゲイン自動検出"
		Me.BtnGain.UseVisualStyleBackColor = False
		'
		'BtnResonance
		'
		Me.BtnResonance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnResonance.Location = New System.Drawing.Point(128, 12)
		Me.BtnResonance.Name = "BtnResonance"
		Me.BtnResonance.Size = New System.Drawing.Size(110, 39)
		Me.BtnResonance.TabIndex = 1
		Me.BtnResonance.Text = "共振周波数検出"
		Me.BtnResonance.UseVisualStyleBackColor = False
		'
		'WaveDisp
		'
		Me.WaveDisp.BackColor = System.Drawing.Color.Black
		Me.WaveDisp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.WaveDisp.Location = New System.Drawing.Point(12, 61)
		Me.WaveDisp.Name = "WaveDisp"
		Me.WaveDisp.Size = New System.Drawing.Size(379, 295)
		Me.WaveDisp.TabIndex = 73
		Me.WaveDisp.TabStop = False
		Me.WaveDisp.Tag = "0"
		'
		'FrameServoGain
		'
		Me.FrameServoGain.Controls.Add(Me.TableLayoutPanel1)
		Me.FrameServoGain.Location = New System.Drawing.Point(397, 80)
		Me.FrameServoGain.Name = "FrameServoGain"
		Me.FrameServoGain.Size = New System.Drawing.Size(205, 130)
		Me.FrameServoGain.TabIndex = 2
		Me.FrameServoGain.TabStop = False
		Me.FrameServoGain.Text = "検出したサーボゲイン"
		'
		'TableLayoutPanel1
		'
		Me.TableLayoutPanel1.ColumnCount = 2
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
		Me.TableLayoutPanel1.Controls.Add(Me.LblGain_JL, 1, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.LblGain_kobs, 1, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.LblGain_Kv, 1, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.LblGainName_JL, 0, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.LblGainName_Kp, 0, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.LblGainName_Kv, 0, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.LblGainName_kobs, 0, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.LblGain_Kp, 1, 0)
		Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 18)
		Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
		Me.TableLayoutPanel1.RowCount = 4
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
		Me.TableLayoutPanel1.Size = New System.Drawing.Size(193, 106)
		Me.TableLayoutPanel1.TabIndex = 0
		'
		'LblGain_JL
		'
		Me.LblGain_JL.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.LblGain_JL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.LblGain_JL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblGain_JL.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblGain_JL.Location = New System.Drawing.Point(128, 80)
		Me.LblGain_JL.Name = "LblGain_JL"
		Me.LblGain_JL.Size = New System.Drawing.Size(62, 23)
		Me.LblGain_JL.TabIndex = 7
		Me.LblGain_JL.Text = "0"
		Me.LblGain_JL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblGain_kobs
		'
		Me.LblGain_kobs.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.LblGain_kobs.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.LblGain_kobs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblGain_kobs.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblGain_kobs.Location = New System.Drawing.Point(128, 53)
		Me.LblGain_kobs.Name = "LblGain_kobs"
		Me.LblGain_kobs.Size = New System.Drawing.Size(62, 23)
		Me.LblGain_kobs.TabIndex = 6
		Me.LblGain_kobs.Text = "0"
		Me.LblGain_kobs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblGain_Kv
		'
		Me.LblGain_Kv.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.LblGain_Kv.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.LblGain_Kv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblGain_Kv.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblGain_Kv.Location = New System.Drawing.Point(128, 27)
		Me.LblGain_Kv.Name = "LblGain_Kv"
		Me.LblGain_Kv.Size = New System.Drawing.Size(62, 23)
		Me.LblGain_Kv.TabIndex = 5
		Me.LblGain_Kv.Text = "0"
		Me.LblGain_Kv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblGainName_JL
		'
		Me.LblGainName_JL.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.LblGainName_JL.AutoSize = True
		Me.LblGainName_JL.BackColor = System.Drawing.SystemColors.Control
		Me.LblGainName_JL.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblGainName_JL.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblGainName_JL.Location = New System.Drawing.Point(25, 86)
		Me.LblGainName_JL.Name = "LblGainName_JL"
		Me.LblGainName_JL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblGainName_JL.Size = New System.Drawing.Size(97, 12)
		Me.LblGainName_JL.TabIndex = 3
		Me.LblGainName_JL.Text = "負荷慣性モーメント"
		Me.LblGainName_JL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblGainName_Kp
		'
		Me.LblGainName_Kp.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.LblGainName_Kp.AutoSize = True
		Me.LblGainName_Kp.BackColor = System.Drawing.SystemColors.Control
		Me.LblGainName_Kp.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblGainName_Kp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblGainName_Kp.Location = New System.Drawing.Point(41, 7)
		Me.LblGainName_Kp.Name = "LblGainName_Kp"
		Me.LblGainName_Kp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblGainName_Kp.Size = New System.Drawing.Size(81, 12)
		Me.LblGainName_Kp.TabIndex = 0
		Me.LblGainName_Kp.Text = "位置比例ゲイン"
		Me.LblGainName_Kp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblGainName_Kv
		'
		Me.LblGainName_Kv.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.LblGainName_Kv.AutoSize = True
		Me.LblGainName_Kv.BackColor = System.Drawing.SystemColors.Control
		Me.LblGainName_Kv.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblGainName_Kv.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblGainName_Kv.Location = New System.Drawing.Point(41, 33)
		Me.LblGainName_Kv.Name = "LblGainName_Kv"
		Me.LblGainName_Kv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblGainName_Kv.Size = New System.Drawing.Size(81, 12)
		Me.LblGainName_Kv.TabIndex = 1
		Me.LblGainName_Kv.Text = "速度比例ゲイン"
		Me.LblGainName_Kv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblGainName_kobs
		'
		Me.LblGainName_kobs.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.LblGainName_kobs.AutoSize = True
		Me.LblGainName_kobs.BackColor = System.Drawing.SystemColors.Control
		Me.LblGainName_kobs.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblGainName_kobs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblGainName_kobs.Location = New System.Drawing.Point(17, 59)
		Me.LblGainName_kobs.Name = "LblGainName_kobs"
		Me.LblGainName_kobs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblGainName_kobs.Size = New System.Drawing.Size(105, 12)
		Me.LblGainName_kobs.TabIndex = 2
		Me.LblGainName_kobs.Text = "外乱オブザーバゲイン"
		Me.LblGainName_kobs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblGain_Kp
		'
		Me.LblGain_Kp.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.LblGain_Kp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.LblGain_Kp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblGain_Kp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblGain_Kp.Location = New System.Drawing.Point(128, 1)
		Me.LblGain_Kp.Name = "LblGain_Kp"
		Me.LblGain_Kp.Size = New System.Drawing.Size(62, 23)
		Me.LblGain_Kp.TabIndex = 4
		Me.LblGain_Kp.Text = "0"
		Me.LblGain_Kp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'BtnStart
		'
		Me.BtnStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.BtnStart.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.BtnStart.Location = New System.Drawing.Point(403, 12)
		Me.BtnStart.Name = "BtnStart"
		Me.BtnStart.Size = New System.Drawing.Size(194, 56)
		Me.BtnStart.TabIndex = 4
		Me.BtnStart.Text = "オートチューニング開始"
		Me.BtnStart.UseVisualStyleBackColor = False
		'
		'GainSearch
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(609, 362)
		Me.Controls.Add(Me.BtnStart)
		Me.Controls.Add(Me.FrameServoGain)
		Me.Controls.Add(Me.WaveDisp)
		Me.Controls.Add(Me.BtnResonance)
		Me.Controls.Add(Me.BtnGain)
		Me.Controls.Add(Me.FrameProfile)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "GainSearch"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "オートチューニング"
		Me.FrameProfile.ResumeLayout(False)
		Me.TableLayoutPanel8.ResumeLayout(False)
		Me.TableLayoutPanel8.PerformLayout()
		CType(Me.WaveDisp, System.ComponentModel.ISupportInitialize).EndInit()
		Me.FrameServoGain.ResumeLayout(False)
		Me.TableLayoutPanel1.ResumeLayout(False)
		Me.TableLayoutPanel1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
    Friend WithEvents FrameProfile As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Public WithEvents LblUnit_1 As System.Windows.Forms.Label
    Public WithEvents TxtProfile_move As System.Windows.Forms.TextBox
    Public WithEvents LblUnit_0 As System.Windows.Forms.Label
    Public WithEvents LblProfile_vel As System.Windows.Forms.Label
    Public WithEvents TxtProfile_vel As System.Windows.Forms.TextBox
    Public WithEvents LblProfile_move As System.Windows.Forms.Label
    Friend WithEvents BtnGain As System.Windows.Forms.Button
    Friend WithEvents BtnResonance As System.Windows.Forms.Button
    Friend WithEvents WaveDisp As System.Windows.Forms.PictureBox
    Public WithEvents LblProfile_dir As System.Windows.Forms.Label
    Friend WithEvents CmbStartDir As System.Windows.Forms.ComboBox
    Friend WithEvents FrameServoGain As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Public WithEvents LblGainName_JL As System.Windows.Forms.Label
    Public WithEvents LblGainName_Kp As System.Windows.Forms.Label
    Public WithEvents LblGainName_Kv As System.Windows.Forms.Label
    Public WithEvents LblGainName_kobs As System.Windows.Forms.Label
    Friend WithEvents LblGain_Kp As System.Windows.Forms.Label
    Friend WithEvents LblGain_JL As System.Windows.Forms.Label
    Friend WithEvents LblGain_kobs As System.Windows.Forms.Label
    Friend WithEvents LblGain_Kv As System.Windows.Forms.Label
    Friend WithEvents BtnStart As System.Windows.Forms.Button
    Public WithEvents TxtProfile_INP As System.Windows.Forms.TextBox
    Public WithEvents LblProfile_INP As System.Windows.Forms.Label
    Public WithEvents LblUnit_2 As System.Windows.Forms.Label
End Class
