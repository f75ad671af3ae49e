Partial Class Mon2
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mon2))
		Me.FrmDosaJ = New System.Windows.Forms.GroupBox()
		Me.LblDosa_TLMT_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_PON_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_TLMT_Title = New System.Windows.Forms.Label()
		Me.LblDosa_PON_Title = New System.Windows.Forms.Label()
		Me.LblDosa_SLMT_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_MRDY_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_SLMT_Title = New System.Windows.Forms.Label()
		Me.LblDosa_MRDY_Title = New System.Windows.Forms.Label()
		Me.LblDosa_NSOT_Title = New System.Windows.Forms.Label()
		Me.LblDosa_RDY_Title = New System.Windows.Forms.Label()
		Me.LblDosa_NSOT_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_RDY_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_OVD_Title = New System.Windows.Forms.Label()
		Me.LblDosa_OVD_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_ALM_Title = New System.Windows.Forms.Label()
		Me.LblDosa_WAR_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_ALM_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_EMC_O_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_VZR_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_ZLT_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_PSOT_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_SENS_O_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_SLT_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_FINTFIN_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_NHOT_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_DEC_O_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_TFIN_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_BK_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_PHOT_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_CSTP_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_ZFIN_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_ZPLS_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_VCMP_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_ZERO_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_DEN_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_PRF_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_NEAR_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_PRG_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_INP_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_FIN_Cond = New System.Windows.Forms.Label()
		Me.LblDosa_WAR_Title = New System.Windows.Forms.Label()
		Me.LblDosa_EMC_O_Title = New System.Windows.Forms.Label()
		Me.LblDosa_VZR_Title = New System.Windows.Forms.Label()
		Me.LblDosa_ZLT_Title = New System.Windows.Forms.Label()
		Me.LblDosa_PSOT_Title = New System.Windows.Forms.Label()
		Me.LblDosa_SLT_Title = New System.Windows.Forms.Label()
		Me.LblDosa_SENS_O_Title = New System.Windows.Forms.Label()
		Me.LblDosa_FINTFIN_Title = New System.Windows.Forms.Label()
		Me.LblDosa_NHOT_Title = New System.Windows.Forms.Label()
		Me.LblDosa_TFIN_Title = New System.Windows.Forms.Label()
		Me.LblDosa_DEC_O_Title = New System.Windows.Forms.Label()
		Me.LblDosa_BK_Title = New System.Windows.Forms.Label()
		Me.LblDosa_PHOT_Title = New System.Windows.Forms.Label()
		Me.LblDosa_ZFIN_Title = New System.Windows.Forms.Label()
		Me.LblDosa_CSTP_Title = New System.Windows.Forms.Label()
		Me.LblDosa_ZPLS_Title = New System.Windows.Forms.Label()
		Me.LblDosa_VCMP_Title = New System.Windows.Forms.Label()
		Me.LblDosa_ZERO_Title = New System.Windows.Forms.Label()
		Me.LblDosa_DEN_Title = New System.Windows.Forms.Label()
		Me.LblDosa_NEAR_Title = New System.Windows.Forms.Label()
		Me.LblDosa_PRF_Title = New System.Windows.Forms.Label()
		Me.LblDosa_PRG_Title = New System.Windows.Forms.Label()
		Me.LblDosa_INP_Title = New System.Windows.Forms.Label()
		Me.LblDosa_FIN_Title = New System.Windows.Forms.Label()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.LblNUM_PTN_Title = New System.Windows.Forms.Label()
		Me.LblNUM_ERR_Title = New System.Windows.Forms.Label()
		Me.LblNUM_POS_Title = New System.Windows.Forms.Label()
		Me.LblNUM_CPOS_Title = New System.Windows.Forms.Label()
		Me.LblNUM_PTN_Dt = New System.Windows.Forms.Label()
		Me.LblNUM_ERR_Dt = New System.Windows.Forms.Label()
		Me.LblNUM_TRQP_Title = New System.Windows.Forms.Label()
		Me.LblNUM_POS_Dt = New System.Windows.Forms.Label()
		Me.LblNUM_CPOS_Dt = New System.Windows.Forms.Label()
		Me.LblNUM_TRQ_Title = New System.Windows.Forms.Label()
		Me.LblNUM_TRQP_Dt = New System.Windows.Forms.Label()
		Me.LblNUM_CS_Title = New System.Windows.Forms.Label()
		Me.LblNUM_TRQ_Dt = New System.Windows.Forms.Label()
		Me.LblNUM_CS_Dt = New System.Windows.Forms.Label()
		Me.CmdTRST = New System.Windows.Forms.Button()
		Me.FrameInput = New System.Windows.Forms.GroupBox()
		Me.LblIO_IN4_Title = New System.Windows.Forms.Label()
		Me.LblIO_IN4_Func = New System.Windows.Forms.Label()
		Me.LblIO_OUT3_Title = New System.Windows.Forms.Label()
		Me.LblIO_IN3_Title = New System.Windows.Forms.Label()
		Me.LblIO_OUT3_Func = New System.Windows.Forms.Label()
		Me.LblIO_IN3_Func = New System.Windows.Forms.Label()
		Me.LblIO_OUT1_Title = New System.Windows.Forms.Label()
		Me.LblIO_IN1_Title = New System.Windows.Forms.Label()
		Me.LblIO_OUT2_Title = New System.Windows.Forms.Label()
		Me.LblIO_IN2_Title = New System.Windows.Forms.Label()
		Me.LblIO_IN4_Cond = New System.Windows.Forms.Label()
		Me.LblIO_OUT1_Func = New System.Windows.Forms.Label()
		Me.LblIO_IN1_Func = New System.Windows.Forms.Label()
		Me.LblIO_OUT3_Cond = New System.Windows.Forms.Label()
		Me.LblIO_IN3_Cond = New System.Windows.Forms.Label()
		Me.LblIO_OUT0_Title = New System.Windows.Forms.Label()
		Me.LblIO_OUT2_Func = New System.Windows.Forms.Label()
		Me.LblIO_IN0_Title = New System.Windows.Forms.Label()
		Me.LblIO_OUT1_Cond = New System.Windows.Forms.Label()
		Me.LblIO_IN2_Func = New System.Windows.Forms.Label()
		Me.LblIO_OUT2_Cond = New System.Windows.Forms.Label()
		Me.LblIO_IN1_Cond = New System.Windows.Forms.Label()
		Me.LblIO_OUT0_Func = New System.Windows.Forms.Label()
		Me.LblIO_IN2_Cond = New System.Windows.Forms.Label()
		Me.LblIO_OUT0_Cond = New System.Windows.Forms.Label()
		Me.LblIO_IN0_Func = New System.Windows.Forms.Label()
		Me.LblIO_IN0_Cond = New System.Windows.Forms.Label()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Label1 = New System.Windows.Forms.Label()
		Me.FrmDosaJ.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.FrameInput.SuspendLayout()
		Me.SuspendLayout()
		'
		'FrmDosaJ
		'
		Me.FrmDosaJ.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_TLMT_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_PON_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_TLMT_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_PON_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_SLMT_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_MRDY_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_SLMT_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_MRDY_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_NSOT_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_RDY_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_NSOT_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_RDY_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_OVD_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_OVD_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_ALM_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_WAR_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_ALM_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_EMC_O_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_VZR_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_ZLT_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_PSOT_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_SENS_O_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_SLT_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_FINTFIN_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_NHOT_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_DEC_O_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_TFIN_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_BK_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_PHOT_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_CSTP_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_ZFIN_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_ZPLS_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_VCMP_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_ZERO_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_DEN_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_PRF_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_NEAR_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_PRG_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_INP_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_FIN_Cond)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_WAR_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_EMC_O_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_VZR_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_ZLT_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_PSOT_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_SLT_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_SENS_O_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_FINTFIN_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_NHOT_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_TFIN_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_DEC_O_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_BK_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_PHOT_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_ZFIN_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_CSTP_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_ZPLS_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_VCMP_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_ZERO_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_DEN_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_NEAR_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_PRF_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_PRG_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_INP_Title)
		Me.FrmDosaJ.Controls.Add(Me.LblDosa_FIN_Title)
		Me.FrmDosaJ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FrmDosaJ.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FrmDosaJ.Location = New System.Drawing.Point(296, 74)
		Me.FrmDosaJ.Name = "FrmDosaJ"
		Me.FrmDosaJ.Padding = New System.Windows.Forms.Padding(0)
		Me.FrmDosaJ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FrmDosaJ.Size = New System.Drawing.Size(285, 273)
		Me.FrmDosaJ.TabIndex = 117
		Me.FrmDosaJ.TabStop = False
		Me.FrmDosaJ.Text = "動作状態"
		'
		'LblDosa_TLMT_Cond
		'
		Me.LblDosa_TLMT_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_TLMT_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_TLMT_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_TLMT_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_TLMT_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_TLMT_Cond.Location = New System.Drawing.Point(206, 50)
		Me.LblDosa_TLMT_Cond.Name = "LblDosa_TLMT_Cond"
		Me.LblDosa_TLMT_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_TLMT_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_TLMT_Cond.TabIndex = 51
		Me.LblDosa_TLMT_Cond.Text = "OFF"
		Me.LblDosa_TLMT_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_PON_Cond
		'
		Me.LblDosa_PON_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_PON_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_PON_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_PON_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_PON_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_PON_Cond.Location = New System.Drawing.Point(80, 50)
		Me.LblDosa_PON_Cond.Name = "LblDosa_PON_Cond"
		Me.LblDosa_PON_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_PON_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_PON_Cond.TabIndex = 51
		Me.LblDosa_PON_Cond.Text = "OFF"
		Me.LblDosa_PON_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_TLMT_Title
		'
		Me.LblDosa_TLMT_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_TLMT_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_TLMT_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_TLMT_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_TLMT_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_TLMT_Title.Location = New System.Drawing.Point(146, 50)
		Me.LblDosa_TLMT_Title.Name = "LblDosa_TLMT_Title"
		Me.LblDosa_TLMT_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_TLMT_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_TLMT_Title.TabIndex = 50
		Me.LblDosa_TLMT_Title.Text = "TLMT"
		Me.LblDosa_TLMT_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_PON_Title
		'
		Me.LblDosa_PON_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_PON_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_PON_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_PON_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_PON_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_PON_Title.Location = New System.Drawing.Point(20, 50)
		Me.LblDosa_PON_Title.Name = "LblDosa_PON_Title"
		Me.LblDosa_PON_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_PON_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_PON_Title.TabIndex = 50
		Me.LblDosa_PON_Title.Text = "PON"
		Me.LblDosa_PON_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_SLMT_Cond
		'
		Me.LblDosa_SLMT_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_SLMT_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_SLMT_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_SLMT_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_SLMT_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_SLMT_Cond.Location = New System.Drawing.Point(206, 35)
		Me.LblDosa_SLMT_Cond.Name = "LblDosa_SLMT_Cond"
		Me.LblDosa_SLMT_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_SLMT_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_SLMT_Cond.TabIndex = 49
		Me.LblDosa_SLMT_Cond.Text = "OFF"
		Me.LblDosa_SLMT_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_MRDY_Cond
		'
		Me.LblDosa_MRDY_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_MRDY_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_MRDY_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_MRDY_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_MRDY_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_MRDY_Cond.Location = New System.Drawing.Point(80, 35)
		Me.LblDosa_MRDY_Cond.Name = "LblDosa_MRDY_Cond"
		Me.LblDosa_MRDY_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_MRDY_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_MRDY_Cond.TabIndex = 49
		Me.LblDosa_MRDY_Cond.Text = "OFF"
		Me.LblDosa_MRDY_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_SLMT_Title
		'
		Me.LblDosa_SLMT_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_SLMT_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_SLMT_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_SLMT_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_SLMT_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_SLMT_Title.Location = New System.Drawing.Point(146, 35)
		Me.LblDosa_SLMT_Title.Name = "LblDosa_SLMT_Title"
		Me.LblDosa_SLMT_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_SLMT_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_SLMT_Title.TabIndex = 48
		Me.LblDosa_SLMT_Title.Text = "SLMT"
		Me.LblDosa_SLMT_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_MRDY_Title
		'
		Me.LblDosa_MRDY_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_MRDY_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_MRDY_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_MRDY_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_MRDY_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_MRDY_Title.Location = New System.Drawing.Point(20, 35)
		Me.LblDosa_MRDY_Title.Name = "LblDosa_MRDY_Title"
		Me.LblDosa_MRDY_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_MRDY_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_MRDY_Title.TabIndex = 48
		Me.LblDosa_MRDY_Title.Text = "MRDY"
		Me.LblDosa_MRDY_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_NSOT_Title
		'
		Me.LblDosa_NSOT_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_NSOT_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_NSOT_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_NSOT_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_NSOT_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_NSOT_Title.Location = New System.Drawing.Point(146, 20)
		Me.LblDosa_NSOT_Title.Name = "LblDosa_NSOT_Title"
		Me.LblDosa_NSOT_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_NSOT_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_NSOT_Title.TabIndex = 45
		Me.LblDosa_NSOT_Title.Text = "NSOT"
		Me.LblDosa_NSOT_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_RDY_Title
		'
		Me.LblDosa_RDY_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_RDY_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_RDY_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_RDY_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_RDY_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_RDY_Title.Location = New System.Drawing.Point(20, 20)
		Me.LblDosa_RDY_Title.Name = "LblDosa_RDY_Title"
		Me.LblDosa_RDY_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_RDY_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_RDY_Title.TabIndex = 45
		Me.LblDosa_RDY_Title.Text = "RDY"
		Me.LblDosa_RDY_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_NSOT_Cond
		'
		Me.LblDosa_NSOT_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_NSOT_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_NSOT_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_NSOT_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_NSOT_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_NSOT_Cond.Location = New System.Drawing.Point(206, 20)
		Me.LblDosa_NSOT_Cond.Name = "LblDosa_NSOT_Cond"
		Me.LblDosa_NSOT_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_NSOT_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_NSOT_Cond.TabIndex = 44
		Me.LblDosa_NSOT_Cond.Text = "OFF"
		Me.LblDosa_NSOT_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_RDY_Cond
		'
		Me.LblDosa_RDY_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_RDY_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_RDY_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_RDY_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_RDY_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_RDY_Cond.Location = New System.Drawing.Point(80, 20)
		Me.LblDosa_RDY_Cond.Name = "LblDosa_RDY_Cond"
		Me.LblDosa_RDY_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_RDY_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_RDY_Cond.TabIndex = 44
		Me.LblDosa_RDY_Cond.Text = "OFF"
		Me.LblDosa_RDY_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_OVD_Title
		'
		Me.LblDosa_OVD_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_OVD_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_OVD_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_OVD_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_OVD_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_OVD_Title.Location = New System.Drawing.Point(146, 65)
		Me.LblDosa_OVD_Title.Name = "LblDosa_OVD_Title"
		Me.LblDosa_OVD_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_OVD_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_OVD_Title.TabIndex = 36
		Me.LblDosa_OVD_Title.Text = "OVD"
		Me.LblDosa_OVD_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_OVD_Cond
		'
		Me.LblDosa_OVD_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_OVD_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_OVD_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_OVD_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_OVD_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_OVD_Cond.Location = New System.Drawing.Point(206, 65)
		Me.LblDosa_OVD_Cond.Name = "LblDosa_OVD_Cond"
		Me.LblDosa_OVD_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_OVD_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_OVD_Cond.TabIndex = 35
		Me.LblDosa_OVD_Cond.Text = "OFF"
		Me.LblDosa_OVD_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_ALM_Title
		'
		Me.LblDosa_ALM_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_ALM_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_ALM_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_ALM_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_ALM_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_ALM_Title.Location = New System.Drawing.Point(20, 65)
		Me.LblDosa_ALM_Title.Name = "LblDosa_ALM_Title"
		Me.LblDosa_ALM_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_ALM_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_ALM_Title.TabIndex = 36
		Me.LblDosa_ALM_Title.Text = "ALM"
		Me.LblDosa_ALM_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_WAR_Cond
		'
		Me.LblDosa_WAR_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_WAR_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_WAR_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_WAR_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_WAR_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_WAR_Cond.Location = New System.Drawing.Point(206, 185)
		Me.LblDosa_WAR_Cond.Name = "LblDosa_WAR_Cond"
		Me.LblDosa_WAR_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_WAR_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_WAR_Cond.TabIndex = 34
		Me.LblDosa_WAR_Cond.Text = "OFF"
		Me.LblDosa_WAR_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_ALM_Cond
		'
		Me.LblDosa_ALM_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_ALM_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_ALM_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_ALM_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_ALM_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_ALM_Cond.Location = New System.Drawing.Point(80, 65)
		Me.LblDosa_ALM_Cond.Name = "LblDosa_ALM_Cond"
		Me.LblDosa_ALM_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_ALM_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_ALM_Cond.TabIndex = 35
		Me.LblDosa_ALM_Cond.Text = "OFF"
		Me.LblDosa_ALM_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_EMC_O_Cond
		'
		Me.LblDosa_EMC_O_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_EMC_O_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_EMC_O_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_EMC_O_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_EMC_O_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_EMC_O_Cond.Location = New System.Drawing.Point(206, 245)
		Me.LblDosa_EMC_O_Cond.Name = "LblDosa_EMC_O_Cond"
		Me.LblDosa_EMC_O_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_EMC_O_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_EMC_O_Cond.TabIndex = 34
		Me.LblDosa_EMC_O_Cond.Text = "OFF"
		Me.LblDosa_EMC_O_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_VZR_Cond
		'
		Me.LblDosa_VZR_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_VZR_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_VZR_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_VZR_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_VZR_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_VZR_Cond.Location = New System.Drawing.Point(80, 185)
		Me.LblDosa_VZR_Cond.Name = "LblDosa_VZR_Cond"
		Me.LblDosa_VZR_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_VZR_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_VZR_Cond.TabIndex = 34
		Me.LblDosa_VZR_Cond.Text = "OFF"
		Me.LblDosa_VZR_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_ZLT_Cond
		'
		Me.LblDosa_ZLT_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_ZLT_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_ZLT_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_ZLT_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_ZLT_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_ZLT_Cond.Location = New System.Drawing.Point(206, 170)
		Me.LblDosa_ZLT_Cond.Name = "LblDosa_ZLT_Cond"
		Me.LblDosa_ZLT_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_ZLT_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_ZLT_Cond.TabIndex = 34
		Me.LblDosa_ZLT_Cond.Text = "OFF"
		Me.LblDosa_ZLT_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_PSOT_Cond
		'
		Me.LblDosa_PSOT_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_PSOT_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_PSOT_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_PSOT_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_PSOT_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_PSOT_Cond.Location = New System.Drawing.Point(80, 245)
		Me.LblDosa_PSOT_Cond.Name = "LblDosa_PSOT_Cond"
		Me.LblDosa_PSOT_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_PSOT_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_PSOT_Cond.TabIndex = 34
		Me.LblDosa_PSOT_Cond.Text = "OFF"
		Me.LblDosa_PSOT_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_SENS_O_Cond
		'
		Me.LblDosa_SENS_O_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_SENS_O_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_SENS_O_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_SENS_O_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_SENS_O_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_SENS_O_Cond.Location = New System.Drawing.Point(206, 230)
		Me.LblDosa_SENS_O_Cond.Name = "LblDosa_SENS_O_Cond"
		Me.LblDosa_SENS_O_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_SENS_O_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_SENS_O_Cond.TabIndex = 34
		Me.LblDosa_SENS_O_Cond.Text = "OFF"
		Me.LblDosa_SENS_O_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_SLT_Cond
		'
		Me.LblDosa_SLT_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_SLT_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_SLT_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_SLT_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_SLT_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_SLT_Cond.Location = New System.Drawing.Point(80, 170)
		Me.LblDosa_SLT_Cond.Name = "LblDosa_SLT_Cond"
		Me.LblDosa_SLT_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_SLT_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_SLT_Cond.TabIndex = 34
		Me.LblDosa_SLT_Cond.Text = "OFF"
		Me.LblDosa_SLT_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_FINTFIN_Cond
		'
		Me.LblDosa_FINTFIN_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_FINTFIN_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_FINTFIN_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_FINTFIN_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_FINTFIN_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_FINTFIN_Cond.Location = New System.Drawing.Point(206, 155)
		Me.LblDosa_FINTFIN_Cond.Name = "LblDosa_FINTFIN_Cond"
		Me.LblDosa_FINTFIN_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_FINTFIN_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_FINTFIN_Cond.TabIndex = 34
		Me.LblDosa_FINTFIN_Cond.Text = "OFF"
		Me.LblDosa_FINTFIN_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_NHOT_Cond
		'
		Me.LblDosa_NHOT_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_NHOT_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_NHOT_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_NHOT_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_NHOT_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_NHOT_Cond.Location = New System.Drawing.Point(80, 230)
		Me.LblDosa_NHOT_Cond.Name = "LblDosa_NHOT_Cond"
		Me.LblDosa_NHOT_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_NHOT_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_NHOT_Cond.TabIndex = 34
		Me.LblDosa_NHOT_Cond.Text = "OFF"
		Me.LblDosa_NHOT_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_DEC_O_Cond
		'
		Me.LblDosa_DEC_O_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_DEC_O_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_DEC_O_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_DEC_O_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_DEC_O_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_DEC_O_Cond.Location = New System.Drawing.Point(206, 215)
		Me.LblDosa_DEC_O_Cond.Name = "LblDosa_DEC_O_Cond"
		Me.LblDosa_DEC_O_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_DEC_O_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_DEC_O_Cond.TabIndex = 34
		Me.LblDosa_DEC_O_Cond.Text = "OFF"
		Me.LblDosa_DEC_O_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_TFIN_Cond
		'
		Me.LblDosa_TFIN_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_TFIN_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_TFIN_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_TFIN_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_TFIN_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_TFIN_Cond.Location = New System.Drawing.Point(80, 155)
		Me.LblDosa_TFIN_Cond.Name = "LblDosa_TFIN_Cond"
		Me.LblDosa_TFIN_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_TFIN_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_TFIN_Cond.TabIndex = 34
		Me.LblDosa_TFIN_Cond.Text = "OFF"
		Me.LblDosa_TFIN_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_BK_Cond
		'
		Me.LblDosa_BK_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_BK_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_BK_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_BK_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_BK_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_BK_Cond.Location = New System.Drawing.Point(206, 140)
		Me.LblDosa_BK_Cond.Name = "LblDosa_BK_Cond"
		Me.LblDosa_BK_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_BK_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_BK_Cond.TabIndex = 34
		Me.LblDosa_BK_Cond.Text = "OFF"
		Me.LblDosa_BK_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_PHOT_Cond
		'
		Me.LblDosa_PHOT_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_PHOT_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_PHOT_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_PHOT_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_PHOT_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_PHOT_Cond.Location = New System.Drawing.Point(80, 215)
		Me.LblDosa_PHOT_Cond.Name = "LblDosa_PHOT_Cond"
		Me.LblDosa_PHOT_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_PHOT_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_PHOT_Cond.TabIndex = 34
		Me.LblDosa_PHOT_Cond.Text = "OFF"
		Me.LblDosa_PHOT_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_CSTP_Cond
		'
		Me.LblDosa_CSTP_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_CSTP_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_CSTP_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_CSTP_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_CSTP_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_CSTP_Cond.Location = New System.Drawing.Point(206, 200)
		Me.LblDosa_CSTP_Cond.Name = "LblDosa_CSTP_Cond"
		Me.LblDosa_CSTP_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_CSTP_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_CSTP_Cond.TabIndex = 34
		Me.LblDosa_CSTP_Cond.Text = "OFF"
		Me.LblDosa_CSTP_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_ZFIN_Cond
		'
		Me.LblDosa_ZFIN_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_ZFIN_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_ZFIN_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_ZFIN_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_ZFIN_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_ZFIN_Cond.Location = New System.Drawing.Point(80, 140)
		Me.LblDosa_ZFIN_Cond.Name = "LblDosa_ZFIN_Cond"
		Me.LblDosa_ZFIN_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_ZFIN_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_ZFIN_Cond.TabIndex = 34
		Me.LblDosa_ZFIN_Cond.Text = "OFF"
		Me.LblDosa_ZFIN_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_ZPLS_Cond
		'
		Me.LblDosa_ZPLS_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_ZPLS_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_ZPLS_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_ZPLS_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_ZPLS_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_ZPLS_Cond.Location = New System.Drawing.Point(206, 125)
		Me.LblDosa_ZPLS_Cond.Name = "LblDosa_ZPLS_Cond"
		Me.LblDosa_ZPLS_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_ZPLS_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_ZPLS_Cond.TabIndex = 34
		Me.LblDosa_ZPLS_Cond.Text = "OFF"
		Me.LblDosa_ZPLS_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_VCMP_Cond
		'
		Me.LblDosa_VCMP_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_VCMP_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_VCMP_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_VCMP_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_VCMP_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_VCMP_Cond.Location = New System.Drawing.Point(80, 200)
		Me.LblDosa_VCMP_Cond.Name = "LblDosa_VCMP_Cond"
		Me.LblDosa_VCMP_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_VCMP_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_VCMP_Cond.TabIndex = 34
		Me.LblDosa_VCMP_Cond.Text = "OFF"
		Me.LblDosa_VCMP_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_ZERO_Cond
		'
		Me.LblDosa_ZERO_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_ZERO_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_ZERO_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_ZERO_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_ZERO_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_ZERO_Cond.Location = New System.Drawing.Point(206, 110)
		Me.LblDosa_ZERO_Cond.Name = "LblDosa_ZERO_Cond"
		Me.LblDosa_ZERO_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_ZERO_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_ZERO_Cond.TabIndex = 34
		Me.LblDosa_ZERO_Cond.Text = "OFF"
		Me.LblDosa_ZERO_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_DEN_Cond
		'
		Me.LblDosa_DEN_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_DEN_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_DEN_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_DEN_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_DEN_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_DEN_Cond.Location = New System.Drawing.Point(80, 125)
		Me.LblDosa_DEN_Cond.Name = "LblDosa_DEN_Cond"
		Me.LblDosa_DEN_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_DEN_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_DEN_Cond.TabIndex = 34
		Me.LblDosa_DEN_Cond.Text = "OFF"
		Me.LblDosa_DEN_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_PRF_Cond
		'
		Me.LblDosa_PRF_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_PRF_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_PRF_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_PRF_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_PRF_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_PRF_Cond.Location = New System.Drawing.Point(206, 95)
		Me.LblDosa_PRF_Cond.Name = "LblDosa_PRF_Cond"
		Me.LblDosa_PRF_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_PRF_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_PRF_Cond.TabIndex = 34
		Me.LblDosa_PRF_Cond.Text = "OFF"
		Me.LblDosa_PRF_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_NEAR_Cond
		'
		Me.LblDosa_NEAR_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_NEAR_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_NEAR_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_NEAR_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_NEAR_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_NEAR_Cond.Location = New System.Drawing.Point(80, 110)
		Me.LblDosa_NEAR_Cond.Name = "LblDosa_NEAR_Cond"
		Me.LblDosa_NEAR_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_NEAR_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_NEAR_Cond.TabIndex = 34
		Me.LblDosa_NEAR_Cond.Text = "OFF"
		Me.LblDosa_NEAR_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_PRG_Cond
		'
		Me.LblDosa_PRG_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_PRG_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_PRG_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_PRG_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_PRG_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_PRG_Cond.Location = New System.Drawing.Point(206, 80)
		Me.LblDosa_PRG_Cond.Name = "LblDosa_PRG_Cond"
		Me.LblDosa_PRG_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_PRG_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_PRG_Cond.TabIndex = 34
		Me.LblDosa_PRG_Cond.Text = "OFF"
		Me.LblDosa_PRG_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_INP_Cond
		'
		Me.LblDosa_INP_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_INP_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_INP_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_INP_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_INP_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_INP_Cond.Location = New System.Drawing.Point(80, 95)
		Me.LblDosa_INP_Cond.Name = "LblDosa_INP_Cond"
		Me.LblDosa_INP_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_INP_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_INP_Cond.TabIndex = 34
		Me.LblDosa_INP_Cond.Text = "OFF"
		Me.LblDosa_INP_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_FIN_Cond
		'
		Me.LblDosa_FIN_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_FIN_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_FIN_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_FIN_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_FIN_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_FIN_Cond.Location = New System.Drawing.Point(80, 80)
		Me.LblDosa_FIN_Cond.Name = "LblDosa_FIN_Cond"
		Me.LblDosa_FIN_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_FIN_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_FIN_Cond.TabIndex = 34
		Me.LblDosa_FIN_Cond.Text = "OFF"
		Me.LblDosa_FIN_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblDosa_WAR_Title
		'
		Me.LblDosa_WAR_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_WAR_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_WAR_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_WAR_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_WAR_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_WAR_Title.Location = New System.Drawing.Point(146, 185)
		Me.LblDosa_WAR_Title.Name = "LblDosa_WAR_Title"
		Me.LblDosa_WAR_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_WAR_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_WAR_Title.TabIndex = 38
		Me.LblDosa_WAR_Title.Text = "PTFIN"
		Me.LblDosa_WAR_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_EMC_O_Title
		'
		Me.LblDosa_EMC_O_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_EMC_O_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_EMC_O_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_EMC_O_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_EMC_O_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_EMC_O_Title.Location = New System.Drawing.Point(146, 245)
		Me.LblDosa_EMC_O_Title.Name = "LblDosa_EMC_O_Title"
		Me.LblDosa_EMC_O_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_EMC_O_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_EMC_O_Title.TabIndex = 38
		Me.LblDosa_EMC_O_Title.Text = "EMC_O"
		Me.LblDosa_EMC_O_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_VZR_Title
		'
		Me.LblDosa_VZR_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_VZR_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_VZR_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_VZR_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_VZR_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_VZR_Title.Location = New System.Drawing.Point(20, 185)
		Me.LblDosa_VZR_Title.Name = "LblDosa_VZR_Title"
		Me.LblDosa_VZR_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_VZR_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_VZR_Title.TabIndex = 38
		Me.LblDosa_VZR_Title.Text = "VZR"
		Me.LblDosa_VZR_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_ZLT_Title
		'
		Me.LblDosa_ZLT_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_ZLT_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_ZLT_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_ZLT_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_ZLT_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_ZLT_Title.Location = New System.Drawing.Point(146, 170)
		Me.LblDosa_ZLT_Title.Name = "LblDosa_ZLT_Title"
		Me.LblDosa_ZLT_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_ZLT_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_ZLT_Title.TabIndex = 38
		Me.LblDosa_ZLT_Title.Text = "ZLT"
		Me.LblDosa_ZLT_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_PSOT_Title
		'
		Me.LblDosa_PSOT_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_PSOT_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_PSOT_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_PSOT_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_PSOT_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_PSOT_Title.Location = New System.Drawing.Point(20, 245)
		Me.LblDosa_PSOT_Title.Name = "LblDosa_PSOT_Title"
		Me.LblDosa_PSOT_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_PSOT_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_PSOT_Title.TabIndex = 38
		Me.LblDosa_PSOT_Title.Text = "PSOT"
		Me.LblDosa_PSOT_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_SLT_Title
		'
		Me.LblDosa_SLT_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_SLT_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_SLT_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_SLT_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_SLT_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_SLT_Title.Location = New System.Drawing.Point(20, 170)
		Me.LblDosa_SLT_Title.Name = "LblDosa_SLT_Title"
		Me.LblDosa_SLT_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_SLT_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_SLT_Title.TabIndex = 38
		Me.LblDosa_SLT_Title.Text = "SLT"
		Me.LblDosa_SLT_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_SENS_O_Title
		'
		Me.LblDosa_SENS_O_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_SENS_O_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_SENS_O_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_SENS_O_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_SENS_O_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_SENS_O_Title.Location = New System.Drawing.Point(146, 230)
		Me.LblDosa_SENS_O_Title.Name = "LblDosa_SENS_O_Title"
		Me.LblDosa_SENS_O_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_SENS_O_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_SENS_O_Title.TabIndex = 38
		Me.LblDosa_SENS_O_Title.Text = "SENS_O"
		Me.LblDosa_SENS_O_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_FINTFIN_Title
		'
		Me.LblDosa_FINTFIN_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_FINTFIN_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_FINTFIN_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_FINTFIN_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_FINTFIN_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_FINTFIN_Title.Location = New System.Drawing.Point(146, 155)
		Me.LblDosa_FINTFIN_Title.Name = "LblDosa_FINTFIN_Title"
		Me.LblDosa_FINTFIN_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_FINTFIN_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_FINTFIN_Title.TabIndex = 38
		Me.LblDosa_FINTFIN_Title.Text = "FINTFIN"
		Me.LblDosa_FINTFIN_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_NHOT_Title
		'
		Me.LblDosa_NHOT_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_NHOT_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_NHOT_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_NHOT_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_NHOT_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_NHOT_Title.Location = New System.Drawing.Point(20, 230)
		Me.LblDosa_NHOT_Title.Name = "LblDosa_NHOT_Title"
		Me.LblDosa_NHOT_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_NHOT_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_NHOT_Title.TabIndex = 38
		Me.LblDosa_NHOT_Title.Text = "NHOT"
		Me.LblDosa_NHOT_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_TFIN_Title
		'
		Me.LblDosa_TFIN_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_TFIN_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_TFIN_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_TFIN_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_TFIN_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_TFIN_Title.Location = New System.Drawing.Point(20, 155)
		Me.LblDosa_TFIN_Title.Name = "LblDosa_TFIN_Title"
		Me.LblDosa_TFIN_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_TFIN_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_TFIN_Title.TabIndex = 38
		Me.LblDosa_TFIN_Title.Text = "TFIN"
		Me.LblDosa_TFIN_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_DEC_O_Title
		'
		Me.LblDosa_DEC_O_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_DEC_O_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_DEC_O_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_DEC_O_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_DEC_O_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_DEC_O_Title.Location = New System.Drawing.Point(146, 215)
		Me.LblDosa_DEC_O_Title.Name = "LblDosa_DEC_O_Title"
		Me.LblDosa_DEC_O_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_DEC_O_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_DEC_O_Title.TabIndex = 38
		Me.LblDosa_DEC_O_Title.Text = "DEC_O"
		Me.LblDosa_DEC_O_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_BK_Title
		'
		Me.LblDosa_BK_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_BK_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_BK_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_BK_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_BK_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_BK_Title.Location = New System.Drawing.Point(146, 140)
		Me.LblDosa_BK_Title.Name = "LblDosa_BK_Title"
		Me.LblDosa_BK_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_BK_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_BK_Title.TabIndex = 38
		Me.LblDosa_BK_Title.Text = "BK"
		Me.LblDosa_BK_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_PHOT_Title
		'
		Me.LblDosa_PHOT_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_PHOT_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_PHOT_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_PHOT_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_PHOT_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_PHOT_Title.Location = New System.Drawing.Point(20, 215)
		Me.LblDosa_PHOT_Title.Name = "LblDosa_PHOT_Title"
		Me.LblDosa_PHOT_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_PHOT_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_PHOT_Title.TabIndex = 38
		Me.LblDosa_PHOT_Title.Text = "PHOT"
		Me.LblDosa_PHOT_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_ZFIN_Title
		'
		Me.LblDosa_ZFIN_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_ZFIN_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_ZFIN_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_ZFIN_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_ZFIN_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_ZFIN_Title.Location = New System.Drawing.Point(20, 140)
		Me.LblDosa_ZFIN_Title.Name = "LblDosa_ZFIN_Title"
		Me.LblDosa_ZFIN_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_ZFIN_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_ZFIN_Title.TabIndex = 38
		Me.LblDosa_ZFIN_Title.Text = "ZFIN"
		Me.LblDosa_ZFIN_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_CSTP_Title
		'
		Me.LblDosa_CSTP_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_CSTP_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_CSTP_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_CSTP_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_CSTP_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_CSTP_Title.Location = New System.Drawing.Point(146, 200)
		Me.LblDosa_CSTP_Title.Name = "LblDosa_CSTP_Title"
		Me.LblDosa_CSTP_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_CSTP_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_CSTP_Title.TabIndex = 38
		Me.LblDosa_CSTP_Title.Text = "CSTP"
		Me.LblDosa_CSTP_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_ZPLS_Title
		'
		Me.LblDosa_ZPLS_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_ZPLS_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_ZPLS_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_ZPLS_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_ZPLS_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_ZPLS_Title.Location = New System.Drawing.Point(146, 125)
		Me.LblDosa_ZPLS_Title.Name = "LblDosa_ZPLS_Title"
		Me.LblDosa_ZPLS_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_ZPLS_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_ZPLS_Title.TabIndex = 38
		Me.LblDosa_ZPLS_Title.Text = "ZPLS"
		Me.LblDosa_ZPLS_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_VCMP_Title
		'
		Me.LblDosa_VCMP_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_VCMP_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_VCMP_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_VCMP_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_VCMP_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_VCMP_Title.Location = New System.Drawing.Point(20, 200)
		Me.LblDosa_VCMP_Title.Name = "LblDosa_VCMP_Title"
		Me.LblDosa_VCMP_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_VCMP_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_VCMP_Title.TabIndex = 38
		Me.LblDosa_VCMP_Title.Text = "VCMP"
		Me.LblDosa_VCMP_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_ZERO_Title
		'
		Me.LblDosa_ZERO_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_ZERO_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_ZERO_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_ZERO_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_ZERO_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_ZERO_Title.Location = New System.Drawing.Point(146, 110)
		Me.LblDosa_ZERO_Title.Name = "LblDosa_ZERO_Title"
		Me.LblDosa_ZERO_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_ZERO_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_ZERO_Title.TabIndex = 38
		Me.LblDosa_ZERO_Title.Text = "ZERO"
		Me.LblDosa_ZERO_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_DEN_Title
		'
		Me.LblDosa_DEN_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_DEN_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_DEN_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_DEN_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_DEN_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_DEN_Title.Location = New System.Drawing.Point(20, 125)
		Me.LblDosa_DEN_Title.Name = "LblDosa_DEN_Title"
		Me.LblDosa_DEN_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_DEN_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_DEN_Title.TabIndex = 38
		Me.LblDosa_DEN_Title.Text = "DEN"
		Me.LblDosa_DEN_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_NEAR_Title
		'
		Me.LblDosa_NEAR_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_NEAR_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_NEAR_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_NEAR_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_NEAR_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_NEAR_Title.Location = New System.Drawing.Point(20, 110)
		Me.LblDosa_NEAR_Title.Name = "LblDosa_NEAR_Title"
		Me.LblDosa_NEAR_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_NEAR_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_NEAR_Title.TabIndex = 38
		Me.LblDosa_NEAR_Title.Text = "NEAR"
		Me.LblDosa_NEAR_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_PRF_Title
		'
		Me.LblDosa_PRF_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_PRF_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_PRF_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_PRF_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_PRF_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_PRF_Title.Location = New System.Drawing.Point(146, 95)
		Me.LblDosa_PRF_Title.Name = "LblDosa_PRF_Title"
		Me.LblDosa_PRF_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_PRF_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_PRF_Title.TabIndex = 38
		Me.LblDosa_PRF_Title.Text = "PRF"
		Me.LblDosa_PRF_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_PRG_Title
		'
		Me.LblDosa_PRG_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_PRG_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_PRG_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_PRG_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_PRG_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_PRG_Title.Location = New System.Drawing.Point(146, 80)
		Me.LblDosa_PRG_Title.Name = "LblDosa_PRG_Title"
		Me.LblDosa_PRG_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_PRG_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_PRG_Title.TabIndex = 38
		Me.LblDosa_PRG_Title.Text = "PRG"
		Me.LblDosa_PRG_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_INP_Title
		'
		Me.LblDosa_INP_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_INP_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_INP_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_INP_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_INP_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_INP_Title.Location = New System.Drawing.Point(20, 95)
		Me.LblDosa_INP_Title.Name = "LblDosa_INP_Title"
		Me.LblDosa_INP_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_INP_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_INP_Title.TabIndex = 38
		Me.LblDosa_INP_Title.Text = "INP"
		Me.LblDosa_INP_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblDosa_FIN_Title
		'
		Me.LblDosa_FIN_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblDosa_FIN_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblDosa_FIN_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblDosa_FIN_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblDosa_FIN_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblDosa_FIN_Title.Location = New System.Drawing.Point(20, 80)
		Me.LblDosa_FIN_Title.Name = "LblDosa_FIN_Title"
		Me.LblDosa_FIN_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblDosa_FIN_Title.Size = New System.Drawing.Size(60, 15)
		Me.LblDosa_FIN_Title.TabIndex = 38
		Me.LblDosa_FIN_Title.Text = "FIN"
		Me.LblDosa_FIN_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.Controls.Add(Me.Label6)
		Me.Frame1.Controls.Add(Me.Label5)
		Me.Frame1.Controls.Add(Me.Label4)
		Me.Frame1.Controls.Add(Me.Label3)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.Controls.Add(Me.LblNUM_PTN_Title)
		Me.Frame1.Controls.Add(Me.LblNUM_ERR_Title)
		Me.Frame1.Controls.Add(Me.LblNUM_POS_Title)
		Me.Frame1.Controls.Add(Me.LblNUM_CPOS_Title)
		Me.Frame1.Controls.Add(Me.LblNUM_PTN_Dt)
		Me.Frame1.Controls.Add(Me.LblNUM_ERR_Dt)
		Me.Frame1.Controls.Add(Me.LblNUM_TRQP_Title)
		Me.Frame1.Controls.Add(Me.LblNUM_POS_Dt)
		Me.Frame1.Controls.Add(Me.LblNUM_CPOS_Dt)
		Me.Frame1.Controls.Add(Me.LblNUM_TRQ_Title)
		Me.Frame1.Controls.Add(Me.LblNUM_TRQP_Dt)
		Me.Frame1.Controls.Add(Me.LblNUM_CS_Title)
		Me.Frame1.Controls.Add(Me.LblNUM_TRQ_Dt)
		Me.Frame1.Controls.Add(Me.LblNUM_CS_Dt)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(13, 12)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(260, 135)
		Me.Frame1.TabIndex = 118
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "数値モニタ"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(197, 95)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(60, 15)
		Me.Label6.TabIndex = 51
		Me.Label6.Text = "[enc.pls]"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(197, 79)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(60, 15)
		Me.Label5.TabIndex = 50
		Me.Label5.Text = "[pulse]"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(197, 65)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(60, 15)
		Me.Label4.TabIndex = 49
		Me.Label4.Text = "[pulse]"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(197, 50)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(60, 15)
		Me.Label3.TabIndex = 48
		Me.Label3.Text = "[%]"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(197, 35)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(60, 15)
		Me.Label2.TabIndex = 47
		Me.Label2.Text = "[%]"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblNUM_PTN_Title
		'
		Me.LblNUM_PTN_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_PTN_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_PTN_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_PTN_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_PTN_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_PTN_Title.Location = New System.Drawing.Point(17, 110)
		Me.LblNUM_PTN_Title.Name = "LblNUM_PTN_Title"
		Me.LblNUM_PTN_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_PTN_Title.Size = New System.Drawing.Size(100, 15)
		Me.LblNUM_PTN_Title.TabIndex = 45
		Me.LblNUM_PTN_Title.Text = "現在ポイント"
		Me.LblNUM_PTN_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblNUM_ERR_Title
		'
		Me.LblNUM_ERR_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_ERR_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_ERR_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_ERR_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_ERR_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_ERR_Title.Location = New System.Drawing.Point(17, 95)
		Me.LblNUM_ERR_Title.Name = "LblNUM_ERR_Title"
		Me.LblNUM_ERR_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_ERR_Title.Size = New System.Drawing.Size(100, 15)
		Me.LblNUM_ERR_Title.TabIndex = 45
		Me.LblNUM_ERR_Title.Text = "位置偏差"
		Me.LblNUM_ERR_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblNUM_POS_Title
		'
		Me.LblNUM_POS_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_POS_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_POS_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_POS_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_POS_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_POS_Title.Location = New System.Drawing.Point(17, 65)
		Me.LblNUM_POS_Title.Name = "LblNUM_POS_Title"
		Me.LblNUM_POS_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_POS_Title.Size = New System.Drawing.Size(100, 15)
		Me.LblNUM_POS_Title.TabIndex = 45
		Me.LblNUM_POS_Title.Text = "現在位置"
		Me.LblNUM_POS_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblNUM_CPOS_Title
		'
		Me.LblNUM_CPOS_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_CPOS_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_CPOS_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_CPOS_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_CPOS_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_CPOS_Title.Location = New System.Drawing.Point(17, 80)
		Me.LblNUM_CPOS_Title.Name = "LblNUM_CPOS_Title"
		Me.LblNUM_CPOS_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_CPOS_Title.Size = New System.Drawing.Size(100, 15)
		Me.LblNUM_CPOS_Title.TabIndex = 45
		Me.LblNUM_CPOS_Title.Text = "指令位置"
		Me.LblNUM_CPOS_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblNUM_PTN_Dt
		'
		Me.LblNUM_PTN_Dt.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_PTN_Dt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_PTN_Dt.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_PTN_Dt.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_PTN_Dt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_PTN_Dt.Location = New System.Drawing.Point(117, 110)
		Me.LblNUM_PTN_Dt.Name = "LblNUM_PTN_Dt"
		Me.LblNUM_PTN_Dt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_PTN_Dt.Size = New System.Drawing.Size(80, 15)
		Me.LblNUM_PTN_Dt.TabIndex = 44
		Me.LblNUM_PTN_Dt.Text = "0"
		Me.LblNUM_PTN_Dt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblNUM_ERR_Dt
		'
		Me.LblNUM_ERR_Dt.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_ERR_Dt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_ERR_Dt.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_ERR_Dt.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_ERR_Dt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_ERR_Dt.Location = New System.Drawing.Point(117, 95)
		Me.LblNUM_ERR_Dt.Name = "LblNUM_ERR_Dt"
		Me.LblNUM_ERR_Dt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_ERR_Dt.Size = New System.Drawing.Size(80, 15)
		Me.LblNUM_ERR_Dt.TabIndex = 44
		Me.LblNUM_ERR_Dt.Text = "0"
		Me.LblNUM_ERR_Dt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblNUM_TRQP_Title
		'
		Me.LblNUM_TRQP_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_TRQP_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_TRQP_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_TRQP_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_TRQP_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_TRQP_Title.Location = New System.Drawing.Point(17, 50)
		Me.LblNUM_TRQP_Title.Name = "LblNUM_TRQP_Title"
		Me.LblNUM_TRQP_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_TRQP_Title.Size = New System.Drawing.Size(100, 15)
		Me.LblNUM_TRQP_Title.TabIndex = 45
		Me.LblNUM_TRQP_Title.Text = "トルクピーク"
		Me.LblNUM_TRQP_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblNUM_POS_Dt
		'
		Me.LblNUM_POS_Dt.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_POS_Dt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_POS_Dt.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_POS_Dt.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_POS_Dt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_POS_Dt.Location = New System.Drawing.Point(117, 65)
		Me.LblNUM_POS_Dt.Name = "LblNUM_POS_Dt"
		Me.LblNUM_POS_Dt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_POS_Dt.Size = New System.Drawing.Size(80, 15)
		Me.LblNUM_POS_Dt.TabIndex = 44
		Me.LblNUM_POS_Dt.Text = "0"
		Me.LblNUM_POS_Dt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblNUM_CPOS_Dt
		'
		Me.LblNUM_CPOS_Dt.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_CPOS_Dt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_CPOS_Dt.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_CPOS_Dt.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_CPOS_Dt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_CPOS_Dt.Location = New System.Drawing.Point(117, 80)
		Me.LblNUM_CPOS_Dt.Name = "LblNUM_CPOS_Dt"
		Me.LblNUM_CPOS_Dt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_CPOS_Dt.Size = New System.Drawing.Size(80, 15)
		Me.LblNUM_CPOS_Dt.TabIndex = 44
		Me.LblNUM_CPOS_Dt.Text = "0"
		Me.LblNUM_CPOS_Dt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblNUM_TRQ_Title
		'
		Me.LblNUM_TRQ_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_TRQ_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_TRQ_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_TRQ_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_TRQ_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_TRQ_Title.Location = New System.Drawing.Point(17, 35)
		Me.LblNUM_TRQ_Title.Name = "LblNUM_TRQ_Title"
		Me.LblNUM_TRQ_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_TRQ_Title.Size = New System.Drawing.Size(100, 15)
		Me.LblNUM_TRQ_Title.TabIndex = 45
		Me.LblNUM_TRQ_Title.Text = "トルク"
		Me.LblNUM_TRQ_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblNUM_TRQP_Dt
		'
		Me.LblNUM_TRQP_Dt.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_TRQP_Dt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_TRQP_Dt.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_TRQP_Dt.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_TRQP_Dt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_TRQP_Dt.Location = New System.Drawing.Point(117, 50)
		Me.LblNUM_TRQP_Dt.Name = "LblNUM_TRQP_Dt"
		Me.LblNUM_TRQP_Dt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_TRQP_Dt.Size = New System.Drawing.Size(80, 15)
		Me.LblNUM_TRQP_Dt.TabIndex = 44
		Me.LblNUM_TRQP_Dt.Text = "0.0"
		Me.LblNUM_TRQP_Dt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblNUM_CS_Title
		'
		Me.LblNUM_CS_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_CS_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_CS_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_CS_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_CS_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_CS_Title.Location = New System.Drawing.Point(17, 20)
		Me.LblNUM_CS_Title.Name = "LblNUM_CS_Title"
		Me.LblNUM_CS_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_CS_Title.Size = New System.Drawing.Size(100, 15)
		Me.LblNUM_CS_Title.TabIndex = 45
		Me.LblNUM_CS_Title.Text = "現在速度"
		Me.LblNUM_CS_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblNUM_TRQ_Dt
		'
		Me.LblNUM_TRQ_Dt.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_TRQ_Dt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_TRQ_Dt.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_TRQ_Dt.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_TRQ_Dt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_TRQ_Dt.Location = New System.Drawing.Point(117, 35)
		Me.LblNUM_TRQ_Dt.Name = "LblNUM_TRQ_Dt"
		Me.LblNUM_TRQ_Dt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_TRQ_Dt.Size = New System.Drawing.Size(80, 15)
		Me.LblNUM_TRQ_Dt.TabIndex = 44
		Me.LblNUM_TRQ_Dt.Text = "0.0"
		Me.LblNUM_TRQ_Dt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblNUM_CS_Dt
		'
		Me.LblNUM_CS_Dt.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblNUM_CS_Dt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblNUM_CS_Dt.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblNUM_CS_Dt.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblNUM_CS_Dt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNUM_CS_Dt.Location = New System.Drawing.Point(117, 20)
		Me.LblNUM_CS_Dt.Name = "LblNUM_CS_Dt"
		Me.LblNUM_CS_Dt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblNUM_CS_Dt.Size = New System.Drawing.Size(80, 15)
		Me.LblNUM_CS_Dt.TabIndex = 44
		Me.LblNUM_CS_Dt.Text = "0"
		Me.LblNUM_CS_Dt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'CmdTRST
		'
		Me.CmdTRST.AutoSize = True
		Me.CmdTRST.BackColor = System.Drawing.SystemColors.Control
		Me.CmdTRST.Cursor = System.Windows.Forms.Cursors.Default
		Me.CmdTRST.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdTRST.Location = New System.Drawing.Point(460, 35)
		Me.CmdTRST.Name = "CmdTRST"
		Me.CmdTRST.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CmdTRST.Size = New System.Drawing.Size(121, 30)
		Me.CmdTRST.TabIndex = 24
		Me.CmdTRST.Text = "トルクピークリセット"
		Me.CmdTRST.UseVisualStyleBackColor = False
		'
		'FrameInput
		'
		Me.FrameInput.Controls.Add(Me.LblIO_IN4_Title)
		Me.FrameInput.Controls.Add(Me.LblIO_IN4_Func)
		Me.FrameInput.Controls.Add(Me.LblIO_OUT3_Title)
		Me.FrameInput.Controls.Add(Me.LblIO_IN3_Title)
		Me.FrameInput.Controls.Add(Me.LblIO_OUT3_Func)
		Me.FrameInput.Controls.Add(Me.LblIO_IN3_Func)
		Me.FrameInput.Controls.Add(Me.LblIO_OUT1_Title)
		Me.FrameInput.Controls.Add(Me.LblIO_IN1_Title)
		Me.FrameInput.Controls.Add(Me.LblIO_OUT2_Title)
		Me.FrameInput.Controls.Add(Me.LblIO_IN2_Title)
		Me.FrameInput.Controls.Add(Me.LblIO_IN4_Cond)
		Me.FrameInput.Controls.Add(Me.LblIO_OUT1_Func)
		Me.FrameInput.Controls.Add(Me.LblIO_IN1_Func)
		Me.FrameInput.Controls.Add(Me.LblIO_OUT3_Cond)
		Me.FrameInput.Controls.Add(Me.LblIO_IN3_Cond)
		Me.FrameInput.Controls.Add(Me.LblIO_OUT0_Title)
		Me.FrameInput.Controls.Add(Me.LblIO_OUT2_Func)
		Me.FrameInput.Controls.Add(Me.LblIO_IN0_Title)
		Me.FrameInput.Controls.Add(Me.LblIO_OUT1_Cond)
		Me.FrameInput.Controls.Add(Me.LblIO_IN2_Func)
		Me.FrameInput.Controls.Add(Me.LblIO_OUT2_Cond)
		Me.FrameInput.Controls.Add(Me.LblIO_IN1_Cond)
		Me.FrameInput.Controls.Add(Me.LblIO_OUT0_Func)
		Me.FrameInput.Controls.Add(Me.LblIO_IN2_Cond)
		Me.FrameInput.Controls.Add(Me.LblIO_OUT0_Cond)
		Me.FrameInput.Controls.Add(Me.LblIO_IN0_Func)
		Me.FrameInput.Controls.Add(Me.LblIO_IN0_Cond)
		Me.FrameInput.Location = New System.Drawing.Point(13, 162)
		Me.FrameInput.Name = "FrameInput"
		Me.FrameInput.Size = New System.Drawing.Size(260, 185)
		Me.FrameInput.TabIndex = 120
		Me.FrameInput.TabStop = False
		Me.FrameInput.Text = "入出力端子"
		'
		'LblIO_IN4_Title
		'
		Me.LblIO_IN4_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN4_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN4_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN4_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN4_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN4_Title.Location = New System.Drawing.Point(42, 80)
		Me.LblIO_IN4_Title.Name = "LblIO_IN4_Title"
		Me.LblIO_IN4_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN4_Title.Size = New System.Drawing.Size(50, 15)
		Me.LblIO_IN4_Title.TabIndex = 45
		Me.LblIO_IN4_Title.Text = "IN4"
		Me.LblIO_IN4_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblIO_IN4_Func
		'
		Me.LblIO_IN4_Func.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN4_Func.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN4_Func.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN4_Func.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN4_Func.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN4_Func.Location = New System.Drawing.Point(92, 80)
		Me.LblIO_IN4_Func.Name = "LblIO_IN4_Func"
		Me.LblIO_IN4_Func.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN4_Func.Size = New System.Drawing.Size(70, 15)
		Me.LblIO_IN4_Func.TabIndex = 45
		Me.LblIO_IN4_Func.Text = "(STR)"
		Me.LblIO_IN4_Func.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblIO_OUT3_Title
		'
		Me.LblIO_OUT3_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_OUT3_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_OUT3_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_OUT3_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_OUT3_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_OUT3_Title.Location = New System.Drawing.Point(42, 159)
		Me.LblIO_OUT3_Title.Name = "LblIO_OUT3_Title"
		Me.LblIO_OUT3_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_OUT3_Title.Size = New System.Drawing.Size(50, 15)
		Me.LblIO_OUT3_Title.TabIndex = 45
		Me.LblIO_OUT3_Title.Text = "BK"
		Me.LblIO_OUT3_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblIO_IN3_Title
		'
		Me.LblIO_IN3_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN3_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN3_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN3_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN3_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN3_Title.Location = New System.Drawing.Point(42, 65)
		Me.LblIO_IN3_Title.Name = "LblIO_IN3_Title"
		Me.LblIO_IN3_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN3_Title.Size = New System.Drawing.Size(50, 15)
		Me.LblIO_IN3_Title.TabIndex = 45
		Me.LblIO_IN3_Title.Text = "IN3"
		Me.LblIO_IN3_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblIO_OUT3_Func
		'
		Me.LblIO_OUT3_Func.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_OUT3_Func.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_OUT3_Func.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_OUT3_Func.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_OUT3_Func.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_OUT3_Func.Location = New System.Drawing.Point(92, 159)
		Me.LblIO_OUT3_Func.Name = "LblIO_OUT3_Func"
		Me.LblIO_OUT3_Func.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_OUT3_Func.Size = New System.Drawing.Size(70, 15)
		Me.LblIO_OUT3_Func.TabIndex = 45
		Me.LblIO_OUT3_Func.Text = "(RDY)"
		Me.LblIO_OUT3_Func.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblIO_IN3_Func
		'
		Me.LblIO_IN3_Func.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN3_Func.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN3_Func.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN3_Func.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN3_Func.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN3_Func.Location = New System.Drawing.Point(92, 65)
		Me.LblIO_IN3_Func.Name = "LblIO_IN3_Func"
		Me.LblIO_IN3_Func.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN3_Func.Size = New System.Drawing.Size(70, 15)
		Me.LblIO_IN3_Func.TabIndex = 45
		Me.LblIO_IN3_Func.Text = "(ARST)"
		Me.LblIO_IN3_Func.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblIO_OUT1_Title
		'
		Me.LblIO_OUT1_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_OUT1_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_OUT1_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_OUT1_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_OUT1_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_OUT1_Title.Location = New System.Drawing.Point(42, 129)
		Me.LblIO_OUT1_Title.Name = "LblIO_OUT1_Title"
		Me.LblIO_OUT1_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_OUT1_Title.Size = New System.Drawing.Size(50, 15)
		Me.LblIO_OUT1_Title.TabIndex = 45
		Me.LblIO_OUT1_Title.Text = "OUT1"
		Me.LblIO_OUT1_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblIO_IN1_Title
		'
		Me.LblIO_IN1_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN1_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN1_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN1_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN1_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN1_Title.Location = New System.Drawing.Point(42, 35)
		Me.LblIO_IN1_Title.Name = "LblIO_IN1_Title"
		Me.LblIO_IN1_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN1_Title.Size = New System.Drawing.Size(50, 15)
		Me.LblIO_IN1_Title.TabIndex = 45
		Me.LblIO_IN1_Title.Text = "IN1"
		Me.LblIO_IN1_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblIO_OUT2_Title
		'
		Me.LblIO_OUT2_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_OUT2_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_OUT2_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_OUT2_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_OUT2_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_OUT2_Title.Location = New System.Drawing.Point(42, 144)
		Me.LblIO_OUT2_Title.Name = "LblIO_OUT2_Title"
		Me.LblIO_OUT2_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_OUT2_Title.Size = New System.Drawing.Size(50, 15)
		Me.LblIO_OUT2_Title.TabIndex = 45
		Me.LblIO_OUT2_Title.Text = "OUT2"
		Me.LblIO_OUT2_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblIO_IN2_Title
		'
		Me.LblIO_IN2_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN2_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN2_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN2_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN2_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN2_Title.Location = New System.Drawing.Point(42, 50)
		Me.LblIO_IN2_Title.Name = "LblIO_IN2_Title"
		Me.LblIO_IN2_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN2_Title.Size = New System.Drawing.Size(50, 15)
		Me.LblIO_IN2_Title.TabIndex = 45
		Me.LblIO_IN2_Title.Text = "IN2"
		Me.LblIO_IN2_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblIO_IN4_Cond
		'
		Me.LblIO_IN4_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN4_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN4_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN4_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN4_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN4_Cond.Location = New System.Drawing.Point(162, 80)
		Me.LblIO_IN4_Cond.Name = "LblIO_IN4_Cond"
		Me.LblIO_IN4_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN4_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblIO_IN4_Cond.TabIndex = 44
		Me.LblIO_IN4_Cond.Text = "CLOSE"
		Me.LblIO_IN4_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblIO_OUT1_Func
		'
		Me.LblIO_OUT1_Func.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_OUT1_Func.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_OUT1_Func.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_OUT1_Func.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_OUT1_Func.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_OUT1_Func.Location = New System.Drawing.Point(92, 129)
		Me.LblIO_OUT1_Func.Name = "LblIO_OUT1_Func"
		Me.LblIO_OUT1_Func.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_OUT1_Func.Size = New System.Drawing.Size(70, 15)
		Me.LblIO_OUT1_Func.TabIndex = 45
		Me.LblIO_OUT1_Func.Text = "(ALM)"
		Me.LblIO_OUT1_Func.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblIO_IN1_Func
		'
		Me.LblIO_IN1_Func.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN1_Func.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN1_Func.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN1_Func.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN1_Func.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN1_Func.Location = New System.Drawing.Point(92, 35)
		Me.LblIO_IN1_Func.Name = "LblIO_IN1_Func"
		Me.LblIO_IN1_Func.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN1_Func.Size = New System.Drawing.Size(70, 15)
		Me.LblIO_IN1_Func.TabIndex = 45
		Me.LblIO_IN1_Func.Text = "(PJOG)"
		Me.LblIO_IN1_Func.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblIO_OUT3_Cond
		'
		Me.LblIO_OUT3_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_OUT3_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_OUT3_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_OUT3_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_OUT3_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_OUT3_Cond.Location = New System.Drawing.Point(162, 159)
		Me.LblIO_OUT3_Cond.Name = "LblIO_OUT3_Cond"
		Me.LblIO_OUT3_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_OUT3_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblIO_OUT3_Cond.TabIndex = 44
		Me.LblIO_OUT3_Cond.Text = "CLOSE"
		Me.LblIO_OUT3_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblIO_IN3_Cond
		'
		Me.LblIO_IN3_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN3_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN3_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN3_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN3_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN3_Cond.Location = New System.Drawing.Point(162, 65)
		Me.LblIO_IN3_Cond.Name = "LblIO_IN3_Cond"
		Me.LblIO_IN3_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN3_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblIO_IN3_Cond.TabIndex = 44
		Me.LblIO_IN3_Cond.Text = "CLOSE"
		Me.LblIO_IN3_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblIO_OUT0_Title
		'
		Me.LblIO_OUT0_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_OUT0_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_OUT0_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_OUT0_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_OUT0_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_OUT0_Title.Location = New System.Drawing.Point(42, 114)
		Me.LblIO_OUT0_Title.Name = "LblIO_OUT0_Title"
		Me.LblIO_OUT0_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_OUT0_Title.Size = New System.Drawing.Size(50, 15)
		Me.LblIO_OUT0_Title.TabIndex = 45
		Me.LblIO_OUT0_Title.Text = "OUT0"
		Me.LblIO_OUT0_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblIO_OUT2_Func
		'
		Me.LblIO_OUT2_Func.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_OUT2_Func.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_OUT2_Func.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_OUT2_Func.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_OUT2_Func.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_OUT2_Func.Location = New System.Drawing.Point(92, 144)
		Me.LblIO_OUT2_Func.Name = "LblIO_OUT2_Func"
		Me.LblIO_OUT2_Func.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_OUT2_Func.Size = New System.Drawing.Size(70, 15)
		Me.LblIO_OUT2_Func.TabIndex = 45
		Me.LblIO_OUT2_Func.Text = "(ZPLS)"
		Me.LblIO_OUT2_Func.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblIO_IN0_Title
		'
		Me.LblIO_IN0_Title.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN0_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN0_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN0_Title.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN0_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN0_Title.Location = New System.Drawing.Point(42, 20)
		Me.LblIO_IN0_Title.Name = "LblIO_IN0_Title"
		Me.LblIO_IN0_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN0_Title.Size = New System.Drawing.Size(50, 15)
		Me.LblIO_IN0_Title.TabIndex = 45
		Me.LblIO_IN0_Title.Text = "IN0"
		Me.LblIO_IN0_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LblIO_OUT1_Cond
		'
		Me.LblIO_OUT1_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_OUT1_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_OUT1_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_OUT1_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_OUT1_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_OUT1_Cond.Location = New System.Drawing.Point(162, 129)
		Me.LblIO_OUT1_Cond.Name = "LblIO_OUT1_Cond"
		Me.LblIO_OUT1_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_OUT1_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblIO_OUT1_Cond.TabIndex = 44
		Me.LblIO_OUT1_Cond.Text = "CLOSE"
		Me.LblIO_OUT1_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblIO_IN2_Func
		'
		Me.LblIO_IN2_Func.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN2_Func.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN2_Func.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN2_Func.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN2_Func.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN2_Func.Location = New System.Drawing.Point(92, 50)
		Me.LblIO_IN2_Func.Name = "LblIO_IN2_Func"
		Me.LblIO_IN2_Func.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN2_Func.Size = New System.Drawing.Size(70, 15)
		Me.LblIO_IN2_Func.TabIndex = 45
		Me.LblIO_IN2_Func.Text = "(NJOG)"
		Me.LblIO_IN2_Func.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblIO_OUT2_Cond
		'
		Me.LblIO_OUT2_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_OUT2_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_OUT2_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_OUT2_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_OUT2_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_OUT2_Cond.Location = New System.Drawing.Point(162, 144)
		Me.LblIO_OUT2_Cond.Name = "LblIO_OUT2_Cond"
		Me.LblIO_OUT2_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_OUT2_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblIO_OUT2_Cond.TabIndex = 44
		Me.LblIO_OUT2_Cond.Text = "CLOSE"
		Me.LblIO_OUT2_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblIO_IN1_Cond
		'
		Me.LblIO_IN1_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN1_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN1_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN1_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN1_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN1_Cond.Location = New System.Drawing.Point(162, 35)
		Me.LblIO_IN1_Cond.Name = "LblIO_IN1_Cond"
		Me.LblIO_IN1_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN1_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblIO_IN1_Cond.TabIndex = 44
		Me.LblIO_IN1_Cond.Text = "CLOSE"
		Me.LblIO_IN1_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblIO_OUT0_Func
		'
		Me.LblIO_OUT0_Func.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_OUT0_Func.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_OUT0_Func.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_OUT0_Func.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_OUT0_Func.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_OUT0_Func.Location = New System.Drawing.Point(92, 114)
		Me.LblIO_OUT0_Func.Name = "LblIO_OUT0_Func"
		Me.LblIO_OUT0_Func.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_OUT0_Func.Size = New System.Drawing.Size(70, 15)
		Me.LblIO_OUT0_Func.TabIndex = 45
		Me.LblIO_OUT0_Func.Text = "(INP)"
		Me.LblIO_OUT0_Func.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblIO_IN2_Cond
		'
		Me.LblIO_IN2_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN2_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN2_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN2_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN2_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN2_Cond.Location = New System.Drawing.Point(162, 50)
		Me.LblIO_IN2_Cond.Name = "LblIO_IN2_Cond"
		Me.LblIO_IN2_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN2_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblIO_IN2_Cond.TabIndex = 44
		Me.LblIO_IN2_Cond.Text = "CLOSE"
		Me.LblIO_IN2_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblIO_OUT0_Cond
		'
		Me.LblIO_OUT0_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_OUT0_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_OUT0_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_OUT0_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_OUT0_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_OUT0_Cond.Location = New System.Drawing.Point(162, 114)
		Me.LblIO_OUT0_Cond.Name = "LblIO_OUT0_Cond"
		Me.LblIO_OUT0_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_OUT0_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblIO_OUT0_Cond.TabIndex = 44
		Me.LblIO_OUT0_Cond.Text = "CLOSE"
		Me.LblIO_OUT0_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LblIO_IN0_Func
		'
		Me.LblIO_IN0_Func.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN0_Func.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN0_Func.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN0_Func.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN0_Func.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN0_Func.Location = New System.Drawing.Point(92, 20)
		Me.LblIO_IN0_Func.Name = "LblIO_IN0_Func"
		Me.LblIO_IN0_Func.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN0_Func.Size = New System.Drawing.Size(70, 15)
		Me.LblIO_IN0_Func.TabIndex = 45
		Me.LblIO_IN0_Func.Text = "(SVON)"
		Me.LblIO_IN0_Func.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LblIO_IN0_Cond
		'
		Me.LblIO_IN0_Cond.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.LblIO_IN0_Cond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblIO_IN0_Cond.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblIO_IN0_Cond.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.LblIO_IN0_Cond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblIO_IN0_Cond.Location = New System.Drawing.Point(162, 20)
		Me.LblIO_IN0_Cond.Name = "LblIO_IN0_Cond"
		Me.LblIO_IN0_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblIO_IN0_Cond.Size = New System.Drawing.Size(60, 15)
		Me.LblIO_IN0_Cond.TabIndex = 44
		Me.LblIO_IN0_Cond.Text = "CLOSE"
		Me.LblIO_IN0_Cond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(197, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(60, 15)
		Me.Label1.TabIndex = 46
		Me.Label1.Text = "[min-1]"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Mon2
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.ClientSize = New System.Drawing.Size(593, 356)
		Me.Controls.Add(Me.CmdTRST)
		Me.Controls.Add(Me.FrameInput)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.FrmDosaJ)
		Me.DoubleBuffered = True
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Mon2"
		Me.Tag = "Mon2"
		Me.Text = "Mon2"
		Me.FrmDosaJ.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.FrameInput.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
