<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tbl_Writ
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tbl_Writ))
        Me.BtnOpenFile = New System.Windows.Forms.Button
        Me.BtnSaveFile = New System.Windows.Forms.Button
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.BtnWriteServo_Now = New System.Windows.Forms.Button
        Me.BtnWriteServo_All = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.BtnReadServo_Now = New System.Windows.Forms.Button
        Me.BtnReadServo_All = New System.Windows.Forms.Button
        Me.BtnFlash = New System.Windows.Forms.Button
        Me.BtnClearAll = New System.Windows.Forms.Button
        Me.PntSelButton_6 = New System.Windows.Forms.RadioButton
        Me.PntSelButton_7 = New System.Windows.Forms.RadioButton
        Me.PntSelButton_4 = New System.Windows.Forms.RadioButton
        Me.PntSelButton_5 = New System.Windows.Forms.RadioButton
        Me.PntSelButton_2 = New System.Windows.Forms.RadioButton
        Me.PntSelButton_3 = New System.Windows.Forms.RadioButton
        Me.PntSelButton_1 = New System.Windows.Forms.RadioButton
        Me.PntSelButton_0 = New System.Windows.Forms.RadioButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PanelGrid = New System.Windows.Forms.Panel
        Me.GridViewPoints = New Si3Wave.DataGridViewEx
        Me.NumPoint = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.absInc = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Locate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Spd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KGJit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Renzoku = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Jump = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SLine = New System.Windows.Forms.DataGridViewButtonColumn
        Me.JumpEx1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JumpEx2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JumpEx3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.setLoop = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JumpLoop = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Trq = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sense = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.McodeInOut = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Mcode = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.LPCLR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LevelJump = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Gjit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BtnSendFile = New System.Windows.Forms.Button
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.PanelGrid.SuspendLayout()
        CType(Me.GridViewPoints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnOpenFile
        '
        Me.BtnOpenFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnOpenFile.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOpenFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOpenFile.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnOpenFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnOpenFile.Location = New System.Drawing.Point(14, 334)
        Me.BtnOpenFile.Name = "BtnOpenFile"
        Me.BtnOpenFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOpenFile.Size = New System.Drawing.Size(110, 30)
        Me.BtnOpenFile.TabIndex = 640
        Me.BtnOpenFile.Text = "ファイルを開く"
        Me.BtnOpenFile.UseVisualStyleBackColor = False
        '
        'BtnSaveFile
        '
        Me.BtnSaveFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnSaveFile.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveFile.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnSaveFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveFile.Location = New System.Drawing.Point(14, 371)
        Me.BtnSaveFile.Name = "BtnSaveFile"
        Me.BtnSaveFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveFile.Size = New System.Drawing.Size(110, 30)
        Me.BtnSaveFile.TabIndex = 641
        Me.BtnSaveFile.Text = "ファイルに保存"
        Me.BtnSaveFile.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.BtnWriteServo_Now)
        Me.Frame2.Controls.Add(Me.BtnWriteServo_All)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(278, 323)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(137, 87)
        Me.Frame2.TabIndex = 644
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "サーボへ書込"
        '
        'BtnWriteServo_Now
        '
        Me.BtnWriteServo_Now.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnWriteServo_Now.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnWriteServo_Now.Enabled = False
        Me.BtnWriteServo_Now.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnWriteServo_Now.Location = New System.Drawing.Point(16, 18)
        Me.BtnWriteServo_Now.Name = "BtnWriteServo_Now"
        Me.BtnWriteServo_Now.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnWriteServo_Now.Size = New System.Drawing.Size(105, 30)
        Me.BtnWriteServo_Now.TabIndex = 559
        Me.BtnWriteServo_Now.Text = "現在の表示(32pt)"
        Me.BtnWriteServo_Now.UseVisualStyleBackColor = False
        '
        'BtnWriteServo_All
        '
        Me.BtnWriteServo_All.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnWriteServo_All.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnWriteServo_All.Enabled = False
        Me.BtnWriteServo_All.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnWriteServo_All.Location = New System.Drawing.Point(16, 50)
        Me.BtnWriteServo_All.Name = "BtnWriteServo_All"
        Me.BtnWriteServo_All.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnWriteServo_All.Size = New System.Drawing.Size(105, 30)
        Me.BtnWriteServo_All.TabIndex = 560
        Me.BtnWriteServo_All.Text = "全ポイント(256Pt)"
        Me.BtnWriteServo_All.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.BtnReadServo_Now)
        Me.Frame1.Controls.Add(Me.BtnReadServo_All)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(134, 323)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(137, 87)
        Me.Frame1.TabIndex = 643
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "サーボから読出"
        '
        'BtnReadServo_Now
        '
        Me.BtnReadServo_Now.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnReadServo_Now.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnReadServo_Now.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnReadServo_Now.Location = New System.Drawing.Point(16, 18)
        Me.BtnReadServo_Now.Name = "BtnReadServo_Now"
        Me.BtnReadServo_Now.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnReadServo_Now.Size = New System.Drawing.Size(105, 30)
        Me.BtnReadServo_Now.TabIndex = 557
        Me.BtnReadServo_Now.Text = "現在の表示(32pt)"
        Me.BtnReadServo_Now.UseVisualStyleBackColor = False
        '
        'BtnReadServo_All
        '
        Me.BtnReadServo_All.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnReadServo_All.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnReadServo_All.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnReadServo_All.Location = New System.Drawing.Point(16, 50)
        Me.BtnReadServo_All.Name = "BtnReadServo_All"
        Me.BtnReadServo_All.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnReadServo_All.Size = New System.Drawing.Size(105, 30)
        Me.BtnReadServo_All.TabIndex = 558
        Me.BtnReadServo_All.Text = "全ポイント(256Pt)"
        Me.BtnReadServo_All.UseVisualStyleBackColor = False
        '
        'BtnFlash
        '
        Me.BtnFlash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnFlash.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFlash.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFlash.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnFlash.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFlash.Location = New System.Drawing.Point(431, 334)
        Me.BtnFlash.Name = "BtnFlash"
        Me.BtnFlash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFlash.Size = New System.Drawing.Size(119, 30)
        Me.BtnFlash.TabIndex = 642
        Me.BtnFlash.Text = "フラッシュ書込"
        Me.BtnFlash.UseVisualStyleBackColor = False
        '
        'BtnClearAll
        '
        Me.BtnClearAll.BackColor = System.Drawing.SystemColors.Control
        Me.BtnClearAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnClearAll.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnClearAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnClearAll.Location = New System.Drawing.Point(14, 5)
        Me.BtnClearAll.Name = "BtnClearAll"
        Me.BtnClearAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnClearAll.Size = New System.Drawing.Size(75, 30)
        Me.BtnClearAll.TabIndex = 646
        Me.BtnClearAll.Text = "クリア"
        Me.BtnClearAll.UseVisualStyleBackColor = False
        '
        'PntSelButton_6
        '
        Me.PntSelButton_6.AutoSize = True
        Me.PntSelButton_6.BackColor = System.Drawing.SystemColors.Control
        Me.PntSelButton_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PntSelButton_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PntSelButton_6.Location = New System.Drawing.Point(513, 14)
        Me.PntSelButton_6.Name = "PntSelButton_6"
        Me.PntSelButton_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PntSelButton_6.Size = New System.Drawing.Size(65, 16)
        Me.PntSelButton_6.TabIndex = 654
        Me.PntSelButton_6.TabStop = True
        Me.PntSelButton_6.Tag = "6"
        Me.PntSelButton_6.Text = "192-223"
        Me.PntSelButton_6.UseVisualStyleBackColor = False
        '
        'PntSelButton_7
        '
        Me.PntSelButton_7.AutoSize = True
        Me.PntSelButton_7.BackColor = System.Drawing.SystemColors.Control
        Me.PntSelButton_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.PntSelButton_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PntSelButton_7.Location = New System.Drawing.Point(585, 14)
        Me.PntSelButton_7.Name = "PntSelButton_7"
        Me.PntSelButton_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PntSelButton_7.Size = New System.Drawing.Size(65, 16)
        Me.PntSelButton_7.TabIndex = 653
        Me.PntSelButton_7.TabStop = True
        Me.PntSelButton_7.Tag = "7"
        Me.PntSelButton_7.Text = "224-255"
        Me.PntSelButton_7.UseVisualStyleBackColor = False
        '
        'PntSelButton_4
        '
        Me.PntSelButton_4.AutoSize = True
        Me.PntSelButton_4.BackColor = System.Drawing.SystemColors.Control
        Me.PntSelButton_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PntSelButton_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PntSelButton_4.Location = New System.Drawing.Point(369, 14)
        Me.PntSelButton_4.Name = "PntSelButton_4"
        Me.PntSelButton_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PntSelButton_4.Size = New System.Drawing.Size(65, 16)
        Me.PntSelButton_4.TabIndex = 652
        Me.PntSelButton_4.TabStop = True
        Me.PntSelButton_4.Tag = "4"
        Me.PntSelButton_4.Text = "128-159"
        Me.PntSelButton_4.UseVisualStyleBackColor = False
        '
        'PntSelButton_5
        '
        Me.PntSelButton_5.AutoSize = True
        Me.PntSelButton_5.BackColor = System.Drawing.SystemColors.Control
        Me.PntSelButton_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PntSelButton_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PntSelButton_5.Location = New System.Drawing.Point(441, 14)
        Me.PntSelButton_5.Name = "PntSelButton_5"
        Me.PntSelButton_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PntSelButton_5.Size = New System.Drawing.Size(65, 16)
        Me.PntSelButton_5.TabIndex = 651
        Me.PntSelButton_5.TabStop = True
        Me.PntSelButton_5.Tag = "5"
        Me.PntSelButton_5.Text = "160-191"
        Me.PntSelButton_5.UseVisualStyleBackColor = False
        '
        'PntSelButton_2
        '
        Me.PntSelButton_2.AutoSize = True
        Me.PntSelButton_2.BackColor = System.Drawing.SystemColors.Control
        Me.PntSelButton_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PntSelButton_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PntSelButton_2.Location = New System.Drawing.Point(241, 14)
        Me.PntSelButton_2.Name = "PntSelButton_2"
        Me.PntSelButton_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PntSelButton_2.Size = New System.Drawing.Size(53, 16)
        Me.PntSelButton_2.TabIndex = 650
        Me.PntSelButton_2.TabStop = True
        Me.PntSelButton_2.Tag = "2"
        Me.PntSelButton_2.Text = "64-95"
        Me.PntSelButton_2.UseVisualStyleBackColor = False
        '
        'PntSelButton_3
        '
        Me.PntSelButton_3.AutoSize = True
        Me.PntSelButton_3.BackColor = System.Drawing.SystemColors.Control
        Me.PntSelButton_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PntSelButton_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PntSelButton_3.Location = New System.Drawing.Point(305, 14)
        Me.PntSelButton_3.Name = "PntSelButton_3"
        Me.PntSelButton_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PntSelButton_3.Size = New System.Drawing.Size(59, 16)
        Me.PntSelButton_3.TabIndex = 649
        Me.PntSelButton_3.TabStop = True
        Me.PntSelButton_3.Tag = "3"
        Me.PntSelButton_3.Text = "96-127"
        Me.PntSelButton_3.UseVisualStyleBackColor = False
        '
        'PntSelButton_1
        '
        Me.PntSelButton_1.AutoSize = True
        Me.PntSelButton_1.BackColor = System.Drawing.SystemColors.Control
        Me.PntSelButton_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PntSelButton_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PntSelButton_1.Location = New System.Drawing.Point(177, 14)
        Me.PntSelButton_1.Name = "PntSelButton_1"
        Me.PntSelButton_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PntSelButton_1.Size = New System.Drawing.Size(53, 16)
        Me.PntSelButton_1.TabIndex = 648
        Me.PntSelButton_1.TabStop = True
        Me.PntSelButton_1.Tag = "1"
        Me.PntSelButton_1.Text = "32-63"
        Me.PntSelButton_1.UseVisualStyleBackColor = False
        '
        'PntSelButton_0
        '
        Me.PntSelButton_0.AutoSize = True
        Me.PntSelButton_0.BackColor = System.Drawing.SystemColors.Control
        Me.PntSelButton_0.Checked = True
        Me.PntSelButton_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.PntSelButton_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PntSelButton_0.Location = New System.Drawing.Point(121, 14)
        Me.PntSelButton_0.Name = "PntSelButton_0"
        Me.PntSelButton_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PntSelButton_0.Size = New System.Drawing.Size(47, 16)
        Me.PntSelButton_0.TabIndex = 647
        Me.PntSelButton_0.TabStop = True
        Me.PntSelButton_0.Tag = "0"
        Me.PntSelButton_0.Text = "0-31"
        Me.PntSelButton_0.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        '
        'OpenFileDialog1
        '
        '
        'SaveFileDialog1
        '
        '
        'PanelGrid
        '
        Me.PanelGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelGrid.Controls.Add(Me.GridViewPoints)
        Me.PanelGrid.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PanelGrid.Location = New System.Drawing.Point(12, 41)
        Me.PanelGrid.Name = "PanelGrid"
        Me.PanelGrid.Size = New System.Drawing.Size(635, 276)
        Me.PanelGrid.TabIndex = 655
        '
        'GridViewPoints
        '
        Me.GridViewPoints.AllowUserToAddRows = False
        Me.GridViewPoints.AllowUserToDeleteRows = False
        Me.GridViewPoints.AllowUserToResizeColumns = False
        Me.GridViewPoints.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.GridViewPoints.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GridViewPoints.BackgroundColor = System.Drawing.SystemColors.Control
        Me.GridViewPoints.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GridViewPoints.CausesValidation = False
        Me.GridViewPoints.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridViewPoints.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GridViewPoints.ColumnHeadersHeight = 40
        Me.GridViewPoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.GridViewPoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumPoint, Me.absInc, Me.Locate, Me.Spd, Me.KGJit, Me.Duel, Me.Renzoku, Me.Jump, Me.SLine, Me.JumpEx1, Me.JumpEx2, Me.JumpEx3, Me.setLoop, Me.JumpLoop, Me.Trq, Me.Sense, Me.McodeInOut, Me.Mcode, Me.LPCLR, Me.LevelJump, Me.Gjit})
        Me.GridViewPoints.Cursor = System.Windows.Forms.Cursors.Default
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridViewPoints.DefaultCellStyle = DataGridViewCellStyle3
        Me.GridViewPoints.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridViewPoints.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.GridViewPoints.EnableHeadersVisualStyles = False
        Me.GridViewPoints.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.GridViewPoints.Location = New System.Drawing.Point(0, 0)
        Me.GridViewPoints.MultiSelect = False
        Me.GridViewPoints.Name = "GridViewPoints"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridViewPoints.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridViewPoints.RowHeadersVisible = False
        Me.GridViewPoints.RowHeadersWidth = 70
        Me.GridViewPoints.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.GridViewPoints.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.GridViewPoints.RowTemplate.Height = 25
        Me.GridViewPoints.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.GridViewPoints.ShowCellErrors = False
        Me.GridViewPoints.Size = New System.Drawing.Size(635, 276)
        Me.GridViewPoints.TabIndex = 589
        '
        'NumPoint
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.NumPoint.DefaultCellStyle = DataGridViewCellStyle6
        Me.NumPoint.DividerWidth = 3
        Me.NumPoint.Frozen = True
        Me.NumPoint.HeaderText = "ポイント番号"
        Me.NumPoint.Name = "NumPoint"
        Me.NumPoint.ReadOnly = True
        Me.NumPoint.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NumPoint.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NumPoint.Width = 78
        '
        'absInc
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.absInc.DefaultCellStyle = DataGridViewCellStyle7
        Me.absInc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.absInc.HeaderText = "abs inc"
        Me.absInc.Name = "absInc"
        Me.absInc.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.absInc.Width = 46
        '
        'Locate
        '
        Me.Locate.HeaderText = "移動量"
        Me.Locate.MaxInputLength = 11
        Me.Locate.Name = "Locate"
        Me.Locate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Locate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Locate.Width = 70
        '
        'Spd
        '
        Me.Spd.HeaderText = "速度"
        Me.Spd.MaxInputLength = 8
        Me.Spd.Name = "Spd"
        Me.Spd.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Spd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Spd.Width = 46
        '
        'KGJit
        '
        Me.KGJit.HeaderText = "加速度"
        Me.KGJit.MaxInputLength = 8
        Me.KGJit.Name = "KGJit"
        Me.KGJit.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KGJit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.KGJit.Width = 45
        '
        'Duel
        '
        Me.Duel.HeaderText = "待時間"
        Me.Duel.MaxInputLength = 8
        Me.Duel.Name = "Duel"
        Me.Duel.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Duel.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Duel.Width = 46
        '
        'Renzoku
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Renzoku.DefaultCellStyle = DataGridViewCellStyle8
        Me.Renzoku.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Renzoku.HeaderText = "連続"
        Me.Renzoku.Name = "Renzoku"
        Me.Renzoku.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Renzoku.Width = 40
        '
        'Jump
        '
        Me.Jump.HeaderText = "通常分岐"
        Me.Jump.MaxInputLength = 8
        Me.Jump.Name = "Jump"
        Me.Jump.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Jump.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Jump.Width = 45
        '
        'SLine
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SLine.DefaultCellStyle = DataGridViewCellStyle9
        Me.SLine.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SLine.HeaderText = "S字"
        Me.SLine.Name = "SLine"
        Me.SLine.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SLine.Width = 40
        '
        'JumpEx1
        '
        Me.JumpEx1.HeaderText = "入力分岐1"
        Me.JumpEx1.MaxInputLength = 8
        Me.JumpEx1.Name = "JumpEx1"
        Me.JumpEx1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.JumpEx1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.JumpEx1.Width = 45
        '
        'JumpEx2
        '
        Me.JumpEx2.HeaderText = "入力分岐2"
        Me.JumpEx2.MaxInputLength = 8
        Me.JumpEx2.Name = "JumpEx2"
        Me.JumpEx2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.JumpEx2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.JumpEx2.Width = 46
        '
        'JumpEx3
        '
        Me.JumpEx3.HeaderText = "入力分岐3"
        Me.JumpEx3.MaxInputLength = 8
        Me.JumpEx3.Name = "JumpEx3"
        Me.JumpEx3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.JumpEx3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.JumpEx3.Width = 45
        '
        'setLoop
        '
        Me.setLoop.HeaderText = "ループ回数"
        Me.setLoop.MaxInputLength = 8
        Me.setLoop.Name = "setLoop"
        Me.setLoop.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.setLoop.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.setLoop.Width = 50
        '
        'JumpLoop
        '
        Me.JumpLoop.HeaderText = "ループ後分岐"
        Me.JumpLoop.MaxInputLength = 8
        Me.JumpLoop.Name = "JumpLoop"
        Me.JumpLoop.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.JumpLoop.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.JumpLoop.Width = 50
        '
        'Trq
        '
        Me.Trq.HeaderText = "トルク"
        Me.Trq.MaxInputLength = 8
        Me.Trq.Name = "Trq"
        Me.Trq.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Trq.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Trq.Width = 45
        '
        'Sense
        '
        Me.Sense.HeaderText = "センサ"
        Me.Sense.Name = "Sense"
        Me.Sense.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Sense.Width = 60
        '
        'McodeInOut
        '
        Me.McodeInOut.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.McodeInOut.HeaderText = "Mコード出力選択"
        Me.McodeInOut.Name = "McodeInOut"
        Me.McodeInOut.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.McodeInOut.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.McodeInOut.Width = 50
        '
        'Mcode
        '
        Me.Mcode.HeaderText = "Mコード"
        Me.Mcode.Name = "Mcode"
        Me.Mcode.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Mcode.Width = 60
        '
        'LPCLR
        '
        Me.LPCLR.HeaderText = "ループクリア"
        Me.LPCLR.MaxInputLength = 8
        Me.LPCLR.Name = "LPCLR"
        Me.LPCLR.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LPCLR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LPCLR.Width = 46
        '
        'LevelJump
        '
        Me.LevelJump.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LevelJump.HeaderText = "分岐信号レベル入力"
        Me.LevelJump.Name = "LevelJump"
        Me.LevelJump.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LevelJump.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.LevelJump.Width = 70
        '
        'Gjit
        '
        Me.Gjit.HeaderText = "減速時定数"
        Me.Gjit.MaxInputLength = 8
        Me.Gjit.Name = "Gjit"
        Me.Gjit.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Gjit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Gjit.Width = 70
        '
        'BtnSendFile
        '
        Me.BtnSendFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnSendFile.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnSendFile.Location = New System.Drawing.Point(431, 371)
        Me.BtnSendFile.Name = "BtnSendFile"
        Me.BtnSendFile.Size = New System.Drawing.Size(119, 30)
        Me.BtnSendFile.TabIndex = 656
        Me.BtnSendFile.Text = "メールで送信"
        Me.BtnSendFile.UseVisualStyleBackColor = False
        '
        'Tbl_Writ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(659, 412)
        Me.Controls.Add(Me.BtnSendFile)
        Me.Controls.Add(Me.PanelGrid)
        Me.Controls.Add(Me.PntSelButton_6)
        Me.Controls.Add(Me.PntSelButton_7)
        Me.Controls.Add(Me.PntSelButton_4)
        Me.Controls.Add(Me.PntSelButton_5)
        Me.Controls.Add(Me.PntSelButton_2)
        Me.Controls.Add(Me.PntSelButton_3)
        Me.Controls.Add(Me.PntSelButton_1)
        Me.Controls.Add(Me.PntSelButton_0)
        Me.Controls.Add(Me.BtnClearAll)
        Me.Controls.Add(Me.BtnOpenFile)
        Me.Controls.Add(Me.BtnSaveFile)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.BtnFlash)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1155, 1000)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(675, 345)
        Me.Name = "Tbl_Writ"
        Me.Tag = "TblWrit"
        Me.Text = "ポイントテーブル"
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.PanelGrid.ResumeLayout(False)
        CType(Me.GridViewPoints, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents BtnOpenFile As System.Windows.Forms.Button
    Public WithEvents BtnSaveFile As System.Windows.Forms.Button
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents BtnWriteServo_Now As System.Windows.Forms.Button
    Public WithEvents BtnWriteServo_All As System.Windows.Forms.Button
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents BtnReadServo_Now As System.Windows.Forms.Button
    Public WithEvents BtnReadServo_All As System.Windows.Forms.Button
    Public WithEvents BtnFlash As System.Windows.Forms.Button
    Public WithEvents BtnClearAll As System.Windows.Forms.Button
    Public WithEvents PntSelButton_6 As System.Windows.Forms.RadioButton
    Public WithEvents PntSelButton_7 As System.Windows.Forms.RadioButton
    Public WithEvents PntSelButton_4 As System.Windows.Forms.RadioButton
    Public WithEvents PntSelButton_5 As System.Windows.Forms.RadioButton
    Public WithEvents PntSelButton_2 As System.Windows.Forms.RadioButton
    Public WithEvents PntSelButton_3 As System.Windows.Forms.RadioButton
    Public WithEvents PntSelButton_1 As System.Windows.Forms.RadioButton
    Public WithEvents PntSelButton_0 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GridViewPoints As Si3Wave.DataGridViewEx
    Friend WithEvents PanelGrid As System.Windows.Forms.Panel
    Friend WithEvents NumPoint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents absInc As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Locate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Spd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KGJit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Renzoku As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Jump As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLine As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents JumpEx1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JumpEx2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JumpEx3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents setLoop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JumpLoop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Trq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sense As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents McodeInOut As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Mcode As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents LPCLR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LevelJump As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Gjit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnSendFile As System.Windows.Forms.Button
End Class
