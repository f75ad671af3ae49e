<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HMon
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HMon))
        Me.WaveDispCH2 = New System.Windows.Forms.PictureBox
        Me.WaveDispCH1 = New System.Windows.Forms.PictureBox
        Me.PctWaveView = New System.Windows.Forms.PictureBox
        Me.FrameHzn = New System.Windows.Forms.GroupBox
        Me.CmbScaleH = New System.Windows.Forms.ComboBox
        Me.UDOffsetH = New System.Windows.Forms.NumericUpDown
        Me.LblOffsetH = New System.Windows.Forms.Label
        Me.LblScaleH = New System.Windows.Forms.Label
        Me.PictEnable = New System.Windows.Forms.Panel
        Me.PnlCursorZero_CH2 = New System.Windows.Forms.Panel
        Me.LblZero_CH2 = New System.Windows.Forms.Label
        Me.PnlCursorZero_CH1 = New System.Windows.Forms.Panel
        Me.LblZero_CH1 = New System.Windows.Forms.Label
        Me.PnlTrgView = New System.Windows.Forms.Panel
        Me.LblTrgView = New System.Windows.Forms.Label
        Me.lblWaveTrg_Now = New System.Windows.Forms.Button
        Me.lblWaveTrg_Old = New System.Windows.Forms.Button
        Me.TxtDummy2 = New System.Windows.Forms.TextBox
        Me.WaveDispSts = New System.Windows.Forms.PictureBox
        Me.BtnSaveFile = New System.Windows.Forms.Button
        Me.BtnOpenFile = New System.Windows.Forms.Button
        Me.BtnCursorMoveLeft_CH1 = New System.Windows.Forms.Button
        Me.BtnCursorMoveRight_CH2 = New System.Windows.Forms.Button
        Me.BtnCursorMoveLeft_CH2 = New System.Windows.Forms.Button
        Me.BtnCursorMoveRight_CH1 = New System.Windows.Forms.Button
        Me.ChkBoxCursor = New System.Windows.Forms.CheckBox
        Me.PnlTrgLv_CH2 = New System.Windows.Forms.Panel
        Me.LblTrgLv_CH2 = New System.Windows.Forms.Label
        Me.FrameSts = New System.Windows.Forms.GroupBox
        Me.CmbStatus = New System.Windows.Forms.ComboBox
        Me.LblSrc_Sts = New System.Windows.Forms.Label
        Me.FrameCh2 = New System.Windows.Forms.GroupBox
        Me.CmbSrc_CH2 = New System.Windows.Forms.ComboBox
        Me.CmbScaleV_CH2 = New System.Windows.Forms.ComboBox
        Me.UDOffsetV_CH2 = New System.Windows.Forms.NumericUpDown
        Me.LblSrc_CH2 = New System.Windows.Forms.Label
        Me.LblOffsetV_CH2 = New System.Windows.Forms.Label
        Me.LblScaleV_CH2 = New System.Windows.Forms.Label
        Me.FrameCh1 = New System.Windows.Forms.GroupBox
        Me.CmbSrc_CH1 = New System.Windows.Forms.ComboBox
        Me.CmbScaleV_CH1 = New System.Windows.Forms.ComboBox
        Me.UDOffsetV_CH1 = New System.Windows.Forms.NumericUpDown
        Me.LblSrc_CH1 = New System.Windows.Forms.Label
        Me.LblOffsetV_CH1 = New System.Windows.Forms.Label
        Me.LblScaleV_CH1 = New System.Windows.Forms.Label
        Me.BtnRun = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.LblEdge = New System.Windows.Forms.Label
        Me.LblAdd = New System.Windows.Forms.Label
        Me.TxtAdd = New System.Windows.Forms.TextBox
        Me.UpDownTrgLv = New System.Windows.Forms.NumericUpDown
        Me.CmbTrig = New System.Windows.Forms.ComboBox
        Me.PctTrgSlope = New System.Windows.Forms.PictureBox
        Me.LblTrgSrc = New System.Windows.Forms.Label
        Me.LblTrgLv = New System.Windows.Forms.Label
        Me.LblTrgEdge = New System.Windows.Forms.Label
        Me.TxtDummy1 = New System.Windows.Forms.TextBox
        Me.PnlTrgLv_CH1 = New System.Windows.Forms.Panel
        Me.LblTrgLv_CH1 = New System.Windows.Forms.Label
        Me.lblCursorPos_Def = New System.Windows.Forms.Label
        Me.lblCursorPos_Old = New System.Windows.Forms.Label
        Me.lblCursorPos_Now = New System.Windows.Forms.Label
        Me.LblWaveView = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        CType(Me.WaveDispCH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WaveDispCH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctWaveView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameHzn.SuspendLayout()
        CType(Me.UDOffsetH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PictEnable.SuspendLayout()
        Me.PnlCursorZero_CH2.SuspendLayout()
        Me.PnlCursorZero_CH1.SuspendLayout()
        Me.PnlTrgView.SuspendLayout()
        CType(Me.WaveDispSts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlTrgLv_CH2.SuspendLayout()
        Me.FrameSts.SuspendLayout()
        Me.FrameCh2.SuspendLayout()
        CType(Me.UDOffsetV_CH2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameCh1.SuspendLayout()
        CType(Me.UDOffsetV_CH1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        CType(Me.UpDownTrgLv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctTrgSlope, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlTrgLv_CH1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WaveDispCH2
        '
        Me.WaveDispCH2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WaveDispCH2.BackColor = System.Drawing.Color.Black
        Me.WaveDispCH2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WaveDispCH2.Location = New System.Drawing.Point(26, 215)
        Me.WaveDispCH2.Name = "WaveDispCH2"
        Me.WaveDispCH2.Size = New System.Drawing.Size(300, 181)
        Me.WaveDispCH2.TabIndex = 72
        Me.WaveDispCH2.TabStop = False
        Me.WaveDispCH2.Tag = "1"
        '
        'WaveDispCH1
        '
        Me.WaveDispCH1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WaveDispCH1.BackColor = System.Drawing.Color.Black
        Me.WaveDispCH1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WaveDispCH1.Location = New System.Drawing.Point(26, 24)
        Me.WaveDispCH1.Name = "WaveDispCH1"
        Me.WaveDispCH1.Size = New System.Drawing.Size(300, 181)
        Me.WaveDispCH1.TabIndex = 71
        Me.WaveDispCH1.TabStop = False
        Me.WaveDispCH1.Tag = "0"
        '
        'PctWaveView
        '
        Me.PctWaveView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PctWaveView.BackColor = System.Drawing.SystemColors.Control
        Me.PctWaveView.Cursor = System.Windows.Forms.Cursors.Default
        Me.PctWaveView.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PctWaveView.Image = My.Resources.Resources.Wave_both
        Me.PctWaveView.Location = New System.Drawing.Point(523, 21)
        Me.PctWaveView.Name = "PctWaveView"
        Me.PctWaveView.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PctWaveView.Size = New System.Drawing.Size(62, 37)
        Me.PctWaveView.TabIndex = 49
        Me.PctWaveView.TabStop = False
        '
        'FrameHzn
        '
        Me.FrameHzn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FrameHzn.BackColor = System.Drawing.SystemColors.Control
        Me.FrameHzn.Controls.Add(Me.CmbScaleH)
        Me.FrameHzn.Controls.Add(Me.UDOffsetH)
        Me.FrameHzn.Controls.Add(Me.LblOffsetH)
        Me.FrameHzn.Controls.Add(Me.LblScaleH)
        Me.FrameHzn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FrameHzn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameHzn.Location = New System.Drawing.Point(464, 270)
        Me.FrameHzn.Name = "FrameHzn"
        Me.FrameHzn.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameHzn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameHzn.Size = New System.Drawing.Size(121, 105)
        Me.FrameHzn.TabIndex = 7
        Me.FrameHzn.TabStop = False
        Me.FrameHzn.Text = "水平軸"
        '
        'CmbScaleH
        '
        Me.CmbScaleH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbScaleH.DropDownWidth = 81
        Me.CmbScaleH.FormattingEnabled = True
        Me.CmbScaleH.Location = New System.Drawing.Point(32, 32)
        Me.CmbScaleH.Name = "CmbScaleH"
        Me.CmbScaleH.Size = New System.Drawing.Size(81, 20)
        Me.CmbScaleH.TabIndex = 0
        Me.CmbScaleH.Tag = "2"
        '
        'UDOffsetH
        '
        Me.UDOffsetH.Location = New System.Drawing.Point(32, 80)
        Me.UDOffsetH.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.UDOffsetH.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.UDOffsetH.Name = "UDOffsetH"
        Me.UDOffsetH.Size = New System.Drawing.Size(81, 19)
        Me.UDOffsetH.TabIndex = 1
        Me.UDOffsetH.Tag = "2"
        '
        'LblOffsetH
        '
        Me.LblOffsetH.BackColor = System.Drawing.SystemColors.Control
        Me.LblOffsetH.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblOffsetH.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblOffsetH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOffsetH.Location = New System.Drawing.Point(16, 64)
        Me.LblOffsetH.Name = "LblOffsetH"
        Me.LblOffsetH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblOffsetH.Size = New System.Drawing.Size(97, 17)
        Me.LblOffsetH.TabIndex = 73
        Me.LblOffsetH.Text = "表示オフセット"
        Me.LblOffsetH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblScaleH
        '
        Me.LblScaleH.BackColor = System.Drawing.SystemColors.Control
        Me.LblScaleH.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblScaleH.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblScaleH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblScaleH.Location = New System.Drawing.Point(8, 16)
        Me.LblScaleH.Name = "LblScaleH"
        Me.LblScaleH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblScaleH.Size = New System.Drawing.Size(105, 17)
        Me.LblScaleH.TabIndex = 72
        Me.LblScaleH.Text = "分解能[ms/div]"
        Me.LblScaleH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictEnable
        '
        Me.PictEnable.BackColor = System.Drawing.SystemColors.Control
        Me.PictEnable.Controls.Add(Me.PnlCursorZero_CH2)
        Me.PictEnable.Controls.Add(Me.PnlCursorZero_CH1)
        Me.PictEnable.Controls.Add(Me.PnlTrgView)
        Me.PictEnable.Controls.Add(Me.TxtDummy2)
        Me.PictEnable.Controls.Add(Me.WaveDispCH2)
        Me.PictEnable.Controls.Add(Me.WaveDispCH1)
        Me.PictEnable.Controls.Add(Me.WaveDispSts)
        Me.PictEnable.Controls.Add(Me.BtnSaveFile)
        Me.PictEnable.Controls.Add(Me.BtnOpenFile)
        Me.PictEnable.Controls.Add(Me.BtnCursorMoveLeft_CH1)
        Me.PictEnable.Controls.Add(Me.BtnCursorMoveRight_CH2)
        Me.PictEnable.Controls.Add(Me.BtnCursorMoveLeft_CH2)
        Me.PictEnable.Controls.Add(Me.BtnCursorMoveRight_CH1)
        Me.PictEnable.Controls.Add(Me.ChkBoxCursor)
        Me.PictEnable.Controls.Add(Me.PnlTrgLv_CH2)
        Me.PictEnable.Controls.Add(Me.PctWaveView)
        Me.PictEnable.Controls.Add(Me.FrameSts)
        Me.PictEnable.Controls.Add(Me.FrameHzn)
        Me.PictEnable.Controls.Add(Me.FrameCh2)
        Me.PictEnable.Controls.Add(Me.FrameCh1)
        Me.PictEnable.Controls.Add(Me.BtnRun)
        Me.PictEnable.Controls.Add(Me.Frame1)
        Me.PictEnable.Controls.Add(Me.TxtDummy1)
        Me.PictEnable.Controls.Add(Me.PnlTrgLv_CH1)
        Me.PictEnable.Controls.Add(Me.lblCursorPos_Def)
        Me.PictEnable.Controls.Add(Me.lblCursorPos_Old)
        Me.PictEnable.Controls.Add(Me.lblCursorPos_Now)
        Me.PictEnable.Controls.Add(Me.LblWaveView)
        Me.PictEnable.Controls.Add(Me.Label4)
        Me.PictEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictEnable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictEnable.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PictEnable.Location = New System.Drawing.Point(0, 0)
        Me.PictEnable.Name = "PictEnable"
        Me.PictEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictEnable.Size = New System.Drawing.Size(592, 490)
        Me.PictEnable.TabIndex = 18
        '
        'PnlCursorZero_CH2
        '
        Me.PnlCursorZero_CH2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PnlCursorZero_CH2.BackColor = System.Drawing.Color.Transparent
        Me.PnlCursorZero_CH2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlCursorZero_CH2.Controls.Add(Me.LblZero_CH2)
        Me.PnlCursorZero_CH2.Location = New System.Drawing.Point(326, 210)
        Me.PnlCursorZero_CH2.Name = "PnlCursorZero_CH2"
        Me.PnlCursorZero_CH2.Size = New System.Drawing.Size(20, 179)
        Me.PnlCursorZero_CH2.TabIndex = 84
        Me.PnlCursorZero_CH2.Tag = "1"
        '
        'LblZero_CH2
        '
        Me.LblZero_CH2.BackColor = System.Drawing.Color.Transparent
        Me.LblZero_CH2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblZero_CH2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblZero_CH2.ForeColor = System.Drawing.Color.Red
        Me.LblZero_CH2.Location = New System.Drawing.Point(0, 79)
        Me.LblZero_CH2.Name = "LblZero_CH2"
        Me.LblZero_CH2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblZero_CH2.Size = New System.Drawing.Size(17, 17)
        Me.LblZero_CH2.TabIndex = 77
        Me.LblZero_CH2.Tag = "1"
        Me.LblZero_CH2.Text = "←"
        Me.LblZero_CH2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlCursorZero_CH1
        '
        Me.PnlCursorZero_CH1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PnlCursorZero_CH1.BackColor = System.Drawing.Color.Transparent
        Me.PnlCursorZero_CH1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlCursorZero_CH1.Controls.Add(Me.LblZero_CH1)
        Me.PnlCursorZero_CH1.Location = New System.Drawing.Point(326, 30)
        Me.PnlCursorZero_CH1.Name = "PnlCursorZero_CH1"
        Me.PnlCursorZero_CH1.Size = New System.Drawing.Size(20, 179)
        Me.PnlCursorZero_CH1.TabIndex = 83
        Me.PnlCursorZero_CH1.Tag = "0"
        '
        'LblZero_CH1
        '
        Me.LblZero_CH1.BackColor = System.Drawing.Color.Transparent
        Me.LblZero_CH1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblZero_CH1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblZero_CH1.ForeColor = System.Drawing.Color.Red
        Me.LblZero_CH1.Location = New System.Drawing.Point(0, 79)
        Me.LblZero_CH1.Name = "LblZero_CH1"
        Me.LblZero_CH1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblZero_CH1.Size = New System.Drawing.Size(17, 17)
        Me.LblZero_CH1.TabIndex = 76
        Me.LblZero_CH1.Tag = "0"
        Me.LblZero_CH1.Text = "←"
        Me.LblZero_CH1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlTrgView
        '
        Me.PnlTrgView.BackColor = System.Drawing.SystemColors.Control
        Me.PnlTrgView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlTrgView.Controls.Add(Me.LblTrgView)
        Me.PnlTrgView.Controls.Add(Me.lblWaveTrg_Now)
        Me.PnlTrgView.Controls.Add(Me.lblWaveTrg_Old)
        Me.PnlTrgView.Location = New System.Drawing.Point(26, 6)
        Me.PnlTrgView.Name = "PnlTrgView"
        Me.PnlTrgView.Size = New System.Drawing.Size(293, 17)
        Me.PnlTrgView.TabIndex = 82
        '
        'LblTrgView
        '
        Me.LblTrgView.AutoSize = True
        Me.LblTrgView.BackColor = System.Drawing.Color.Transparent
        Me.LblTrgView.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTrgView.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblTrgView.ForeColor = System.Drawing.Color.Red
        Me.LblTrgView.Location = New System.Drawing.Point(143, -1)
        Me.LblTrgView.Name = "LblTrgView"
        Me.LblTrgView.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTrgView.Size = New System.Drawing.Size(24, 16)
        Me.LblTrgView.TabIndex = 81
        Me.LblTrgView.Text = "▼"
        Me.LblTrgView.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWaveTrg_Now
        '
        Me.lblWaveTrg_Now.BackColor = System.Drawing.Color.Yellow
        Me.lblWaveTrg_Now.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.lblWaveTrg_Now.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWaveTrg_Now.ForeColor = System.Drawing.Color.Yellow
        Me.lblWaveTrg_Now.Location = New System.Drawing.Point(91, -2)
        Me.lblWaveTrg_Now.Name = "lblWaveTrg_Now"
        Me.lblWaveTrg_Now.Size = New System.Drawing.Size(2, 17)
        Me.lblWaveTrg_Now.TabIndex = 82
        Me.lblWaveTrg_Now.Text = "Button1"
        Me.lblWaveTrg_Now.UseVisualStyleBackColor = False
        '
        'lblWaveTrg_Old
        '
        Me.lblWaveTrg_Old.BackColor = System.Drawing.Color.Red
        Me.lblWaveTrg_Old.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.lblWaveTrg_Old.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWaveTrg_Old.ForeColor = System.Drawing.Color.Red
        Me.lblWaveTrg_Old.Location = New System.Drawing.Point(110, -3)
        Me.lblWaveTrg_Old.Name = "lblWaveTrg_Old"
        Me.lblWaveTrg_Old.Size = New System.Drawing.Size(2, 17)
        Me.lblWaveTrg_Old.TabIndex = 83
        Me.lblWaveTrg_Old.Text = "Button2"
        Me.lblWaveTrg_Old.UseVisualStyleBackColor = False
        Me.lblWaveTrg_Old.Visible = False
        '
        'TxtDummy2
        '
        Me.TxtDummy2.Location = New System.Drawing.Point(0, 2)
        Me.TxtDummy2.Name = "TxtDummy2"
        Me.TxtDummy2.ReadOnly = True
        Me.TxtDummy2.Size = New System.Drawing.Size(3, 23)
        Me.TxtDummy2.TabIndex = 81
        Me.TxtDummy2.TabStop = False
        Me.TxtDummy2.Text = "-1"
        '
        'WaveDispSts
        '
        Me.WaveDispSts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WaveDispSts.BackColor = System.Drawing.Color.Black
        Me.WaveDispSts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WaveDispSts.Location = New System.Drawing.Point(26, 399)
        Me.WaveDispSts.Name = "WaveDispSts"
        Me.WaveDispSts.Size = New System.Drawing.Size(300, 57)
        Me.WaveDispSts.TabIndex = 73
        Me.WaveDispSts.TabStop = False
        Me.WaveDispSts.Tag = "2"
        '
        'BtnSaveFile
        '
        Me.BtnSaveFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSaveFile.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveFile.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnSaveFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveFile.Location = New System.Drawing.Point(464, 420)
        Me.BtnSaveFile.Name = "BtnSaveFile"
        Me.BtnSaveFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveFile.Size = New System.Drawing.Size(121, 25)
        Me.BtnSaveFile.TabIndex = 2
        Me.BtnSaveFile.Tag = "1"
        Me.BtnSaveFile.Text = "ファイルに保存"
        Me.ToolTip1.SetToolTip(Me.BtnSaveFile, "波形ﾃﾞｰﾀをﾌｧｲﾙに保存")
        Me.BtnSaveFile.UseVisualStyleBackColor = False
        '
        'BtnOpenFile
        '
        Me.BtnOpenFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnOpenFile.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOpenFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOpenFile.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnOpenFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnOpenFile.Location = New System.Drawing.Point(464, 389)
        Me.BtnOpenFile.Name = "BtnOpenFile"
        Me.BtnOpenFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOpenFile.Size = New System.Drawing.Size(121, 25)
        Me.BtnOpenFile.TabIndex = 1
        Me.BtnOpenFile.Tag = "0"
        Me.BtnOpenFile.Text = "ファイルを開く"
        Me.ToolTip1.SetToolTip(Me.BtnOpenFile, "ﾌｧｲﾙから波形ﾃﾞｰﾀを読出")
        Me.BtnOpenFile.UseVisualStyleBackColor = False
        '
        'BtnCursorMoveLeft_CH1
        '
        Me.BtnCursorMoveLeft_CH1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCursorMoveLeft_CH1.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCursorMoveLeft_CH1.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCursorMoveLeft_CH1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnCursorMoveLeft_CH1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCursorMoveLeft_CH1.Location = New System.Drawing.Point(31, 463)
        Me.BtnCursorMoveLeft_CH1.Name = "BtnCursorMoveLeft_CH1"
        Me.BtnCursorMoveLeft_CH1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCursorMoveLeft_CH1.Size = New System.Drawing.Size(14, 17)
        Me.BtnCursorMoveLeft_CH1.TabIndex = 8
        Me.BtnCursorMoveLeft_CH1.Tag = "0"
        Me.BtnCursorMoveLeft_CH1.Text = "<"
        Me.BtnCursorMoveLeft_CH1.UseVisualStyleBackColor = False
        '
        'BtnCursorMoveRight_CH2
        '
        Me.BtnCursorMoveRight_CH2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCursorMoveRight_CH2.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCursorMoveRight_CH2.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCursorMoveRight_CH2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnCursorMoveRight_CH2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCursorMoveRight_CH2.Location = New System.Drawing.Point(203, 463)
        Me.BtnCursorMoveRight_CH2.Name = "BtnCursorMoveRight_CH2"
        Me.BtnCursorMoveRight_CH2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCursorMoveRight_CH2.Size = New System.Drawing.Size(14, 17)
        Me.BtnCursorMoveRight_CH2.TabIndex = 11
        Me.BtnCursorMoveRight_CH2.Tag = "3"
        Me.BtnCursorMoveRight_CH2.Text = ">"
        Me.BtnCursorMoveRight_CH2.UseVisualStyleBackColor = False
        '
        'BtnCursorMoveLeft_CH2
        '
        Me.BtnCursorMoveLeft_CH2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCursorMoveLeft_CH2.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCursorMoveLeft_CH2.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCursorMoveLeft_CH2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnCursorMoveLeft_CH2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCursorMoveLeft_CH2.Location = New System.Drawing.Point(127, 463)
        Me.BtnCursorMoveLeft_CH2.Name = "BtnCursorMoveLeft_CH2"
        Me.BtnCursorMoveLeft_CH2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCursorMoveLeft_CH2.Size = New System.Drawing.Size(14, 17)
        Me.BtnCursorMoveLeft_CH2.TabIndex = 10
        Me.BtnCursorMoveLeft_CH2.Tag = "2"
        Me.BtnCursorMoveLeft_CH2.Text = "<"
        Me.BtnCursorMoveLeft_CH2.UseVisualStyleBackColor = False
        '
        'BtnCursorMoveRight_CH1
        '
        Me.BtnCursorMoveRight_CH1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCursorMoveRight_CH1.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCursorMoveRight_CH1.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCursorMoveRight_CH1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnCursorMoveRight_CH1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCursorMoveRight_CH1.Location = New System.Drawing.Point(107, 463)
        Me.BtnCursorMoveRight_CH1.Name = "BtnCursorMoveRight_CH1"
        Me.BtnCursorMoveRight_CH1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCursorMoveRight_CH1.Size = New System.Drawing.Size(14, 17)
        Me.BtnCursorMoveRight_CH1.TabIndex = 9
        Me.BtnCursorMoveRight_CH1.Tag = "1"
        Me.BtnCursorMoveRight_CH1.Text = ">"
        Me.BtnCursorMoveRight_CH1.UseVisualStyleBackColor = False
        '
        'ChkBoxCursor
        '
        Me.ChkBoxCursor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkBoxCursor.BackColor = System.Drawing.SystemColors.Control
        Me.ChkBoxCursor.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkBoxCursor.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ChkBoxCursor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkBoxCursor.Location = New System.Drawing.Point(356, 463)
        Me.ChkBoxCursor.Name = "ChkBoxCursor"
        Me.ChkBoxCursor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkBoxCursor.Size = New System.Drawing.Size(105, 17)
        Me.ChkBoxCursor.TabIndex = 12
        Me.ChkBoxCursor.Text = "カーソルの表示"
        Me.ChkBoxCursor.UseVisualStyleBackColor = False
        '
        'PnlTrgLv_CH2
        '
        Me.PnlTrgLv_CH2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PnlTrgLv_CH2.BackColor = System.Drawing.SystemColors.Control
        Me.PnlTrgLv_CH2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlTrgLv_CH2.Controls.Add(Me.LblTrgLv_CH2)
        Me.PnlTrgLv_CH2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlTrgLv_CH2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PnlTrgLv_CH2.Location = New System.Drawing.Point(8, 215)
        Me.PnlTrgLv_CH2.Name = "PnlTrgLv_CH2"
        Me.PnlTrgLv_CH2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PnlTrgLv_CH2.Size = New System.Drawing.Size(17, 185)
        Me.PnlTrgLv_CH2.TabIndex = 55
        Me.PnlTrgLv_CH2.TabStop = True
        '
        'LblTrgLv_CH2
        '
        Me.LblTrgLv_CH2.BackColor = System.Drawing.Color.Transparent
        Me.LblTrgLv_CH2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTrgLv_CH2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblTrgLv_CH2.ForeColor = System.Drawing.Color.Red
        Me.LblTrgLv_CH2.Location = New System.Drawing.Point(1, 88)
        Me.LblTrgLv_CH2.Name = "LblTrgLv_CH2"
        Me.LblTrgLv_CH2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTrgLv_CH2.Size = New System.Drawing.Size(17, 17)
        Me.LblTrgLv_CH2.TabIndex = 57
        Me.LblTrgLv_CH2.Tag = "1"
        Me.LblTrgLv_CH2.Text = ">"
        Me.LblTrgLv_CH2.Visible = False
        '
        'FrameSts
        '
        Me.FrameSts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FrameSts.BackColor = System.Drawing.SystemColors.Control
        Me.FrameSts.Controls.Add(Me.CmbStatus)
        Me.FrameSts.Controls.Add(Me.LblSrc_Sts)
        Me.FrameSts.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FrameSts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameSts.Location = New System.Drawing.Point(349, 399)
        Me.FrameSts.Name = "FrameSts"
        Me.FrameSts.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameSts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameSts.Size = New System.Drawing.Size(113, 58)
        Me.FrameSts.TabIndex = 5
        Me.FrameSts.TabStop = False
        Me.FrameSts.Text = "動作状態"
        '
        'CmbStatus
        '
        Me.CmbStatus.BackColor = System.Drawing.SystemColors.Window
        Me.CmbStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbStatus.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmbStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbStatus.Location = New System.Drawing.Point(8, 32)
        Me.CmbStatus.Name = "CmbStatus"
        Me.CmbStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbStatus.Size = New System.Drawing.Size(97, 20)
        Me.CmbStatus.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.CmbStatus, "状態ﾓﾆﾀを選択")
        '
        'LblSrc_Sts
        '
        Me.LblSrc_Sts.BackColor = System.Drawing.SystemColors.Control
        Me.LblSrc_Sts.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblSrc_Sts.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblSrc_Sts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblSrc_Sts.Location = New System.Drawing.Point(8, 16)
        Me.LblSrc_Sts.Name = "LblSrc_Sts"
        Me.LblSrc_Sts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblSrc_Sts.Size = New System.Drawing.Size(97, 17)
        Me.LblSrc_Sts.TabIndex = 34
        Me.LblSrc_Sts.Text = "データ種別"
        Me.LblSrc_Sts.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FrameCh2
        '
        Me.FrameCh2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.FrameCh2.BackColor = System.Drawing.SystemColors.Control
        Me.FrameCh2.Controls.Add(Me.CmbSrc_CH2)
        Me.FrameCh2.Controls.Add(Me.CmbScaleV_CH2)
        Me.FrameCh2.Controls.Add(Me.UDOffsetV_CH2)
        Me.FrameCh2.Controls.Add(Me.LblSrc_CH2)
        Me.FrameCh2.Controls.Add(Me.LblOffsetV_CH2)
        Me.FrameCh2.Controls.Add(Me.LblScaleV_CH2)
        Me.FrameCh2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FrameCh2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameCh2.Location = New System.Drawing.Point(349, 210)
        Me.FrameCh2.Name = "FrameCh2"
        Me.FrameCh2.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameCh2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCh2.Size = New System.Drawing.Size(113, 171)
        Me.FrameCh2.TabIndex = 4
        Me.FrameCh2.TabStop = False
        Me.FrameCh2.Text = "CH2"
        '
        'CmbSrc_CH2
        '
        Me.CmbSrc_CH2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSrc_CH2.DropDownWidth = 81
        Me.CmbSrc_CH2.FormattingEnabled = True
        Me.CmbSrc_CH2.Location = New System.Drawing.Point(8, 32)
        Me.CmbSrc_CH2.Name = "CmbSrc_CH2"
        Me.CmbSrc_CH2.Size = New System.Drawing.Size(97, 20)
        Me.CmbSrc_CH2.TabIndex = 0
        Me.CmbSrc_CH2.Tag = "1"
        '
        'CmbScaleV_CH2
        '
        Me.CmbScaleV_CH2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbScaleV_CH2.DropDownWidth = 81
        Me.CmbScaleV_CH2.FormattingEnabled = True
        Me.CmbScaleV_CH2.Location = New System.Drawing.Point(24, 80)
        Me.CmbScaleV_CH2.Name = "CmbScaleV_CH2"
        Me.CmbScaleV_CH2.Size = New System.Drawing.Size(81, 20)
        Me.CmbScaleV_CH2.TabIndex = 1
        Me.CmbScaleV_CH2.Tag = "1"
        '
        'UDOffsetV_CH2
        '
        Me.UDOffsetV_CH2.Location = New System.Drawing.Point(24, 145)
        Me.UDOffsetV_CH2.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.UDOffsetV_CH2.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.UDOffsetV_CH2.Name = "UDOffsetV_CH2"
        Me.UDOffsetV_CH2.Size = New System.Drawing.Size(81, 19)
        Me.UDOffsetV_CH2.TabIndex = 2
        Me.UDOffsetV_CH2.Tag = "1"
        '
        'LblSrc_CH2
        '
        Me.LblSrc_CH2.BackColor = System.Drawing.SystemColors.Control
        Me.LblSrc_CH2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblSrc_CH2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblSrc_CH2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblSrc_CH2.Location = New System.Drawing.Point(8, 16)
        Me.LblSrc_CH2.Name = "LblSrc_CH2"
        Me.LblSrc_CH2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblSrc_CH2.Size = New System.Drawing.Size(97, 17)
        Me.LblSrc_CH2.TabIndex = 47
        Me.LblSrc_CH2.Text = "データ種別"
        Me.LblSrc_CH2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblOffsetV_CH2
        '
        Me.LblOffsetV_CH2.BackColor = System.Drawing.SystemColors.Control
        Me.LblOffsetV_CH2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblOffsetV_CH2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblOffsetV_CH2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOffsetV_CH2.Location = New System.Drawing.Point(8, 125)
        Me.LblOffsetV_CH2.Name = "LblOffsetV_CH2"
        Me.LblOffsetV_CH2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblOffsetV_CH2.Size = New System.Drawing.Size(97, 17)
        Me.LblOffsetV_CH2.TabIndex = 36
        Me.LblOffsetV_CH2.Text = "表示オフセット"
        Me.LblOffsetV_CH2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblScaleV_CH2
        '
        Me.LblScaleV_CH2.BackColor = System.Drawing.SystemColors.Control
        Me.LblScaleV_CH2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblScaleV_CH2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblScaleV_CH2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblScaleV_CH2.Location = New System.Drawing.Point(4, 62)
        Me.LblScaleV_CH2.Name = "LblScaleV_CH2"
        Me.LblScaleV_CH2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblScaleV_CH2.Size = New System.Drawing.Size(105, 17)
        Me.LblScaleV_CH2.TabIndex = 30
        Me.LblScaleV_CH2.Text = "分解能[min-1/dv]"
        Me.LblScaleV_CH2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrameCh1
        '
        Me.FrameCh1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FrameCh1.BackColor = System.Drawing.SystemColors.Control
        Me.FrameCh1.Controls.Add(Me.CmbSrc_CH1)
        Me.FrameCh1.Controls.Add(Me.CmbScaleV_CH1)
        Me.FrameCh1.Controls.Add(Me.UDOffsetV_CH1)
        Me.FrameCh1.Controls.Add(Me.LblSrc_CH1)
        Me.FrameCh1.Controls.Add(Me.LblOffsetV_CH1)
        Me.FrameCh1.Controls.Add(Me.LblScaleV_CH1)
        Me.FrameCh1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FrameCh1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameCh1.Location = New System.Drawing.Point(349, 20)
        Me.FrameCh1.Name = "FrameCh1"
        Me.FrameCh1.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameCh1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCh1.Size = New System.Drawing.Size(113, 178)
        Me.FrameCh1.TabIndex = 3
        Me.FrameCh1.TabStop = False
        Me.FrameCh1.Text = "CH1"
        '
        'CmbSrc_CH1
        '
        Me.CmbSrc_CH1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSrc_CH1.DropDownWidth = 81
        Me.CmbSrc_CH1.FormattingEnabled = True
        Me.CmbSrc_CH1.Location = New System.Drawing.Point(8, 32)
        Me.CmbSrc_CH1.Name = "CmbSrc_CH1"
        Me.CmbSrc_CH1.Size = New System.Drawing.Size(97, 20)
        Me.CmbSrc_CH1.TabIndex = 0
        Me.CmbSrc_CH1.Tag = "0"
        '
        'CmbScaleV_CH1
        '
        Me.CmbScaleV_CH1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbScaleV_CH1.DropDownWidth = 81
        Me.CmbScaleV_CH1.FormattingEnabled = True
        Me.CmbScaleV_CH1.Location = New System.Drawing.Point(24, 80)
        Me.CmbScaleV_CH1.Name = "CmbScaleV_CH1"
        Me.CmbScaleV_CH1.Size = New System.Drawing.Size(81, 20)
        Me.CmbScaleV_CH1.TabIndex = 1
        Me.CmbScaleV_CH1.Tag = "0"
        '
        'UDOffsetV_CH1
        '
        Me.UDOffsetV_CH1.Location = New System.Drawing.Point(24, 145)
        Me.UDOffsetV_CH1.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.UDOffsetV_CH1.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.UDOffsetV_CH1.Name = "UDOffsetV_CH1"
        Me.UDOffsetV_CH1.Size = New System.Drawing.Size(81, 19)
        Me.UDOffsetV_CH1.TabIndex = 2
        Me.UDOffsetV_CH1.Tag = "0"
        '
        'LblSrc_CH1
        '
        Me.LblSrc_CH1.BackColor = System.Drawing.SystemColors.Control
        Me.LblSrc_CH1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblSrc_CH1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblSrc_CH1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblSrc_CH1.Location = New System.Drawing.Point(8, 16)
        Me.LblSrc_CH1.Name = "LblSrc_CH1"
        Me.LblSrc_CH1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblSrc_CH1.Size = New System.Drawing.Size(97, 17)
        Me.LblSrc_CH1.TabIndex = 45
        Me.LblSrc_CH1.Text = "データ種別"
        Me.LblSrc_CH1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblOffsetV_CH1
        '
        Me.LblOffsetV_CH1.BackColor = System.Drawing.SystemColors.Control
        Me.LblOffsetV_CH1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblOffsetV_CH1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblOffsetV_CH1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOffsetV_CH1.Location = New System.Drawing.Point(8, 125)
        Me.LblOffsetV_CH1.Name = "LblOffsetV_CH1"
        Me.LblOffsetV_CH1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblOffsetV_CH1.Size = New System.Drawing.Size(97, 17)
        Me.LblOffsetV_CH1.TabIndex = 35
        Me.LblOffsetV_CH1.Text = "表示オフセット"
        Me.LblOffsetV_CH1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblScaleV_CH1
        '
        Me.LblScaleV_CH1.BackColor = System.Drawing.SystemColors.Control
        Me.LblScaleV_CH1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblScaleV_CH1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblScaleV_CH1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblScaleV_CH1.Location = New System.Drawing.Point(4, 62)
        Me.LblScaleV_CH1.Name = "LblScaleV_CH1"
        Me.LblScaleV_CH1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblScaleV_CH1.Size = New System.Drawing.Size(105, 17)
        Me.LblScaleV_CH1.TabIndex = 29
        Me.LblScaleV_CH1.Text = "分解能[min-1/dv]"
        Me.LblScaleV_CH1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnRun
        '
        Me.BtnRun.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnRun.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnRun.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRun.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnRun.Location = New System.Drawing.Point(464, 451)
        Me.BtnRun.Name = "BtnRun"
        Me.BtnRun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRun.Size = New System.Drawing.Size(121, 31)
        Me.BtnRun.TabIndex = 0
        Me.BtnRun.Text = "Run"
        Me.ToolTip1.SetToolTip(Me.BtnRun, "ｻﾝﾌﾟﾘﾝｸﾞを開始")
        Me.BtnRun.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.LblEdge)
        Me.Frame1.Controls.Add(Me.LblAdd)
        Me.Frame1.Controls.Add(Me.TxtAdd)
        Me.Frame1.Controls.Add(Me.UpDownTrgLv)
        Me.Frame1.Controls.Add(Me.CmbTrig)
        Me.Frame1.Controls.Add(Me.PctTrgSlope)
        Me.Frame1.Controls.Add(Me.LblTrgSrc)
        Me.Frame1.Controls.Add(Me.LblTrgLv)
        Me.Frame1.Controls.Add(Me.LblTrgEdge)
        Me.Frame1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(466, 57)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(121, 207)
        Me.Frame1.TabIndex = 6
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "トリガ"
        '
        'LblEdge
        '
        Me.LblEdge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblEdge.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblEdge.Location = New System.Drawing.Point(5, 107)
        Me.LblEdge.Name = "LblEdge"
        Me.LblEdge.Size = New System.Drawing.Size(46, 30)
        Me.LblEdge.TabIndex = 75
        Me.LblEdge.Text = "+" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "立上"
        Me.LblEdge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAdd
        '
        Me.LblAdd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblAdd.Location = New System.Drawing.Point(13, 57)
        Me.LblAdd.Name = "LblAdd"
        Me.LblAdd.Size = New System.Drawing.Size(63, 15)
        Me.LblAdd.TabIndex = 74
        Me.LblAdd.Text = "アドレス"
        Me.LblAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblAdd.Visible = False
        '
        'TxtAdd
        '
        Me.TxtAdd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAdd.Location = New System.Drawing.Point(78, 55)
        Me.TxtAdd.MaxLength = 4
        Me.TxtAdd.Name = "TxtAdd"
        Me.TxtAdd.Size = New System.Drawing.Size(35, 19)
        Me.TxtAdd.TabIndex = 73
        Me.TxtAdd.Text = "0000"
        Me.TxtAdd.Visible = False
        '
        'UpDownTrgLv
        '
        Me.UpDownTrgLv.Location = New System.Drawing.Point(33, 174)
        Me.UpDownTrgLv.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.UpDownTrgLv.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.UpDownTrgLv.Name = "UpDownTrgLv"
        Me.UpDownTrgLv.Size = New System.Drawing.Size(81, 19)
        Me.UpDownTrgLv.TabIndex = 1
        '
        'CmbTrig
        '
        Me.CmbTrig.BackColor = System.Drawing.SystemColors.Window
        Me.CmbTrig.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbTrig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTrig.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmbTrig.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbTrig.Location = New System.Drawing.Point(16, 32)
        Me.CmbTrig.Name = "CmbTrig"
        Me.CmbTrig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbTrig.Size = New System.Drawing.Size(97, 20)
        Me.CmbTrig.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.CmbTrig, "ﾄﾘｶﾞのｿｰｽを選択")
        '
        'PctTrgSlope
        '
        Me.PctTrgSlope.BackColor = System.Drawing.SystemColors.Control
        Me.PctTrgSlope.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PctTrgSlope.Cursor = System.Windows.Forms.Cursors.Default
        Me.PctTrgSlope.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PctTrgSlope.Image = My.Resources.Resources.Edge_up
        Me.PctTrgSlope.Location = New System.Drawing.Point(54, 104)
        Me.PctTrgSlope.Name = "PctTrgSlope"
        Me.PctTrgSlope.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PctTrgSlope.Size = New System.Drawing.Size(60, 36)
        Me.PctTrgSlope.TabIndex = 50
        Me.PctTrgSlope.TabStop = False
        '
        'LblTrgSrc
        '
        Me.LblTrgSrc.BackColor = System.Drawing.SystemColors.Control
        Me.LblTrgSrc.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTrgSrc.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblTrgSrc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTrgSrc.Location = New System.Drawing.Point(13, 17)
        Me.LblTrgSrc.Name = "LblTrgSrc"
        Me.LblTrgSrc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTrgSrc.Size = New System.Drawing.Size(100, 12)
        Me.LblTrgSrc.TabIndex = 71
        Me.LblTrgSrc.Text = "トリガソース"
        Me.LblTrgSrc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTrgLv
        '
        Me.LblTrgLv.BackColor = System.Drawing.SystemColors.Control
        Me.LblTrgLv.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTrgLv.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblTrgLv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTrgLv.Location = New System.Drawing.Point(15, 158)
        Me.LblTrgLv.Name = "LblTrgLv"
        Me.LblTrgLv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTrgLv.Size = New System.Drawing.Size(100, 17)
        Me.LblTrgLv.TabIndex = 43
        Me.LblTrgLv.Text = "トリガレベル"
        Me.LblTrgLv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTrgEdge
        '
        Me.LblTrgEdge.BackColor = System.Drawing.SystemColors.Control
        Me.LblTrgEdge.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTrgEdge.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblTrgEdge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTrgEdge.Location = New System.Drawing.Point(13, 88)
        Me.LblTrgEdge.Name = "LblTrgEdge"
        Me.LblTrgEdge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTrgEdge.Size = New System.Drawing.Size(100, 12)
        Me.LblTrgEdge.TabIndex = 9
        Me.LblTrgEdge.Text = "トリガエッジ"
        Me.LblTrgEdge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtDummy1
        '
        Me.TxtDummy1.AcceptsReturn = True
        Me.TxtDummy1.BackColor = System.Drawing.SystemColors.Control
        Me.TxtDummy1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDummy1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDummy1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtDummy1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDummy1.Location = New System.Drawing.Point(0, 0)
        Me.TxtDummy1.MaxLength = 1
        Me.TxtDummy1.Name = "TxtDummy1"
        Me.TxtDummy1.ReadOnly = True
        Me.TxtDummy1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDummy1.Size = New System.Drawing.Size(0, 2)
        Me.TxtDummy1.TabIndex = 14
        '
        'PnlTrgLv_CH1
        '
        Me.PnlTrgLv_CH1.BackColor = System.Drawing.SystemColors.Control
        Me.PnlTrgLv_CH1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlTrgLv_CH1.Controls.Add(Me.LblTrgLv_CH1)
        Me.PnlTrgLv_CH1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PnlTrgLv_CH1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PnlTrgLv_CH1.Location = New System.Drawing.Point(8, 24)
        Me.PnlTrgLv_CH1.Name = "PnlTrgLv_CH1"
        Me.PnlTrgLv_CH1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PnlTrgLv_CH1.Size = New System.Drawing.Size(17, 185)
        Me.PnlTrgLv_CH1.TabIndex = 53
        Me.PnlTrgLv_CH1.TabStop = True
        '
        'LblTrgLv_CH1
        '
        Me.LblTrgLv_CH1.BackColor = System.Drawing.Color.Transparent
        Me.LblTrgLv_CH1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTrgLv_CH1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblTrgLv_CH1.ForeColor = System.Drawing.Color.Red
        Me.LblTrgLv_CH1.Location = New System.Drawing.Point(1, 80)
        Me.LblTrgLv_CH1.Name = "LblTrgLv_CH1"
        Me.LblTrgLv_CH1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTrgLv_CH1.Size = New System.Drawing.Size(17, 17)
        Me.LblTrgLv_CH1.TabIndex = 55
        Me.LblTrgLv_CH1.Tag = "0"
        Me.LblTrgLv_CH1.Text = ">"
        Me.LblTrgLv_CH1.Visible = False
        '
        'lblCursorPos_Def
        '
        Me.lblCursorPos_Def.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCursorPos_Def.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblCursorPos_Def.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCursorPos_Def.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCursorPos_Def.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCursorPos_Def.ForeColor = System.Drawing.Color.Yellow
        Me.lblCursorPos_Def.Location = New System.Drawing.Point(227, 463)
        Me.lblCursorPos_Def.Name = "lblCursorPos_Def"
        Me.lblCursorPos_Def.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCursorPos_Def.Size = New System.Drawing.Size(121, 17)
        Me.lblCursorPos_Def.TabIndex = 61
        Me.lblCursorPos_Def.Text = "Δ:-00000ms(000Hz)"
        '
        'lblCursorPos_Old
        '
        Me.lblCursorPos_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCursorPos_Old.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblCursorPos_Old.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCursorPos_Old.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCursorPos_Old.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCursorPos_Old.ForeColor = System.Drawing.Color.Cyan
        Me.lblCursorPos_Old.Location = New System.Drawing.Point(139, 463)
        Me.lblCursorPos_Old.Name = "lblCursorPos_Old"
        Me.lblCursorPos_Old.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCursorPos_Old.Size = New System.Drawing.Size(65, 17)
        Me.lblCursorPos_Old.TabIndex = 60
        Me.lblCursorPos_Old.Text = "B:-0000ms"
        Me.lblCursorPos_Old.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCursorPos_Now
        '
        Me.lblCursorPos_Now.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCursorPos_Now.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblCursorPos_Now.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCursorPos_Now.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCursorPos_Now.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCursorPos_Now.ForeColor = System.Drawing.Color.Lime
        Me.lblCursorPos_Now.Location = New System.Drawing.Point(43, 463)
        Me.lblCursorPos_Now.Name = "lblCursorPos_Now"
        Me.lblCursorPos_Now.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCursorPos_Now.Size = New System.Drawing.Size(65, 17)
        Me.lblCursorPos_Now.TabIndex = 59
        Me.lblCursorPos_Now.Text = "A:-0000ms"
        Me.lblCursorPos_Now.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblWaveView
        '
        Me.LblWaveView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblWaveView.BackColor = System.Drawing.SystemColors.Control
        Me.LblWaveView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblWaveView.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblWaveView.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblWaveView.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblWaveView.Location = New System.Drawing.Point(466, 26)
        Me.LblWaveView.Name = "LblWaveView"
        Me.LblWaveView.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblWaveView.Size = New System.Drawing.Size(55, 28)
        Me.LblWaveView.TabIndex = 51
        Me.LblWaveView.Text = "今回＋前回"
        Me.LblWaveView.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(528, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(57, 12)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "表示波形"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'HMon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(592, 490)
        Me.Controls.Add(Me.PictEnable)
        Me.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 520)
        Me.Name = "HMon"
        Me.Tag = "HMon"
        Me.Text = "Waveform Monitor"
        CType(Me.WaveDispCH2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WaveDispCH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PctWaveView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameHzn.ResumeLayout(False)
        CType(Me.UDOffsetH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PictEnable.ResumeLayout(False)
        Me.PictEnable.PerformLayout()
        Me.PnlCursorZero_CH2.ResumeLayout(False)
        Me.PnlCursorZero_CH1.ResumeLayout(False)
        Me.PnlTrgView.ResumeLayout(False)
        Me.PnlTrgView.PerformLayout()
        CType(Me.WaveDispSts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlTrgLv_CH2.ResumeLayout(False)
        Me.FrameSts.ResumeLayout(False)
        Me.FrameCh2.ResumeLayout(False)
        CType(Me.UDOffsetV_CH2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameCh1.ResumeLayout(False)
        CType(Me.UDOffsetV_CH1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.UpDownTrgLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PctTrgSlope, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlTrgLv_CH1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WaveDispCH2 As System.Windows.Forms.PictureBox
    Friend WithEvents WaveDispCH1 As System.Windows.Forms.PictureBox
    Public WithEvents PctWaveView As System.Windows.Forms.PictureBox
    Public WithEvents FrameHzn As System.Windows.Forms.GroupBox
    Friend WithEvents CmbScaleH As System.Windows.Forms.ComboBox
    Friend WithEvents UDOffsetH As System.Windows.Forms.NumericUpDown
    Public WithEvents LblOffsetH As System.Windows.Forms.Label
    Public WithEvents LblScaleH As System.Windows.Forms.Label
    Public WithEvents PictEnable As System.Windows.Forms.Panel
    Friend WithEvents WaveDispSts As System.Windows.Forms.PictureBox
    Public WithEvents BtnSaveFile As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents BtnOpenFile As System.Windows.Forms.Button
    Public WithEvents BtnCursorMoveLeft_CH1 As System.Windows.Forms.Button
    Public WithEvents BtnCursorMoveRight_CH2 As System.Windows.Forms.Button
    Public WithEvents BtnCursorMoveLeft_CH2 As System.Windows.Forms.Button
    Public WithEvents BtnCursorMoveRight_CH1 As System.Windows.Forms.Button
    Public WithEvents ChkBoxCursor As System.Windows.Forms.CheckBox
    Public WithEvents PnlTrgLv_CH2 As System.Windows.Forms.Panel
    Public WithEvents LblTrgLv_CH2 As System.Windows.Forms.Label
    Public WithEvents FrameSts As System.Windows.Forms.GroupBox
    Public WithEvents CmbStatus As System.Windows.Forms.ComboBox
    Public WithEvents LblSrc_Sts As System.Windows.Forms.Label
    Public WithEvents FrameCh2 As System.Windows.Forms.GroupBox
    Friend WithEvents CmbSrc_CH2 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbScaleV_CH2 As System.Windows.Forms.ComboBox
    Friend WithEvents UDOffsetV_CH2 As System.Windows.Forms.NumericUpDown
    Public WithEvents LblSrc_CH2 As System.Windows.Forms.Label
    Public WithEvents LblOffsetV_CH2 As System.Windows.Forms.Label
    Public WithEvents LblScaleV_CH2 As System.Windows.Forms.Label
    Public WithEvents FrameCh1 As System.Windows.Forms.GroupBox
    Friend WithEvents CmbSrc_CH1 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbScaleV_CH1 As System.Windows.Forms.ComboBox
    Friend WithEvents UDOffsetV_CH1 As System.Windows.Forms.NumericUpDown
    Public WithEvents LblSrc_CH1 As System.Windows.Forms.Label
    Public WithEvents LblOffsetV_CH1 As System.Windows.Forms.Label
    Public WithEvents LblScaleV_CH1 As System.Windows.Forms.Label
    Public WithEvents BtnRun As System.Windows.Forms.Button
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents UpDownTrgLv As System.Windows.Forms.NumericUpDown
    Public WithEvents CmbTrig As System.Windows.Forms.ComboBox
    Public WithEvents PctTrgSlope As System.Windows.Forms.PictureBox
    Public WithEvents LblTrgSrc As System.Windows.Forms.Label
    Public WithEvents LblTrgLv As System.Windows.Forms.Label
    Public WithEvents LblTrgEdge As System.Windows.Forms.Label
    Public WithEvents TxtDummy1 As System.Windows.Forms.TextBox
    Public WithEvents PnlTrgLv_CH1 As System.Windows.Forms.Panel
    Public WithEvents LblTrgLv_CH1 As System.Windows.Forms.Label
    Public WithEvents lblCursorPos_Def As System.Windows.Forms.Label
    Public WithEvents lblCursorPos_Old As System.Windows.Forms.Label
    Public WithEvents lblCursorPos_Now As System.Windows.Forms.Label
    Public WithEvents LblWaveView As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TxtDummy2 As System.Windows.Forms.TextBox
    Friend WithEvents PnlTrgView As System.Windows.Forms.Panel
    Friend WithEvents lblWaveTrg_Old As System.Windows.Forms.Button
    Friend WithEvents lblWaveTrg_Now As System.Windows.Forms.Button
    Public WithEvents LblTrgView As System.Windows.Forms.Label
    Friend WithEvents PnlCursorZero_CH2 As System.Windows.Forms.Panel
    Public WithEvents LblZero_CH2 As System.Windows.Forms.Label
    Friend WithEvents PnlCursorZero_CH1 As System.Windows.Forms.Panel
    Public WithEvents LblZero_CH1 As System.Windows.Forms.Label
    Friend WithEvents LblAdd As System.Windows.Forms.Label
    Friend WithEvents TxtAdd As System.Windows.Forms.TextBox
    Friend WithEvents LblEdge As System.Windows.Forms.Label
End Class
