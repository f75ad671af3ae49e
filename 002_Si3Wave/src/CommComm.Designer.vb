Partial Class CommComm
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CommComm))
        Me.LblComEmc = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdSTEP3P = New System.Windows.Forms.Button()
        Me.CmdSTEP2P = New System.Windows.Forms.Button()
        Me.CmdSTEP1P = New System.Windows.Forms.Button()
        Me.CmdSTEP3N = New System.Windows.Forms.Button()
        Me.CmdSTEP2N = New System.Windows.Forms.Button()
        Me.CmdSTEP1N = New System.Windows.Forms.Button()
        Me.CmdSTEP0N = New System.Windows.Forms.Button()
        Me.TxtPulse3 = New System.Windows.Forms.TextBox()
        Me.TxtPulse2 = New System.Windows.Forms.TextBox()
        Me.TxtPulse1 = New System.Windows.Forms.TextBox()
        Me.TxtPulse0 = New System.Windows.Forms.TextBox()
        Me.CmdSTEP0P = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Frame_Kihon = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.FBtnSTROFF = New Si3Wave.FrameButton()
        Me.FBtnZSTRSTOP = New Si3Wave.FrameButton()
        Me.FBtnEMCOFF = New Si3Wave.FrameButton()
        Me.FBtnSVOFF = New Si3Wave.FrameButton()
        Me.LblComSTR = New System.Windows.Forms.Label()
        Me.FBtnSTRP = New Si3Wave.FrameButton()
        Me.LblComZSTR = New System.Windows.Forms.Label()
        Me.FBtnZSTRP = New Si3Wave.FrameButton()
        Me.LblComSVON = New System.Windows.Forms.Label()
        Me.FBtnSVON = New Si3Wave.FrameButton()
        Me.FBtnEMCON = New Si3Wave.FrameButton()
        Me.LblRecv = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblSend = New System.Windows.Forms.Label()
        Me.CmdESET = New System.Windows.Forms.Button()
        Me.BtnSuperUser = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._Label6_0 = New System.Windows.Forms.Label()
        Me.LblJogA = New System.Windows.Forms.Label()
        Me.LblJogV = New System.Windows.Forms.Label()
        Me.txtJogPrm_A = New System.Windows.Forms.TextBox()
        Me.txtJogPrm_V = New System.Windows.Forms.TextBox()
        Me._Label6_1 = New System.Windows.Forms.Label()
        Me.Frame_SetVA = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Frame_Monitor = New System.Windows.Forms.GroupBox()
        Me.CmbMonitor = New System.Windows.Forms.ComboBox()
        Me.LblMonitor = New System.Windows.Forms.Label()
        Me.CmdTDIN = New System.Windows.Forms.Button()
        Me.CmdPNT = New System.Windows.Forms.Button()
        Me.TxtPNT = New System.Windows.Forms.TextBox()
        Me.BtnRESET = New System.Windows.Forms.Button()
        Me.LblTeach = New System.Windows.Forms.Label()
        Me.LblPointSpecify = New System.Windows.Forms.Label()
        Me.LblPnt = New System.Windows.Forms.Label()
        Me.LblReset = New System.Windows.Forms.Label()
        Me.Frame_RewriteMecha = New System.Windows.Forms.GroupBox()
        Me.TxtZSET = New System.Windows.Forms.TextBox()
        Me.BtnZSET = New System.Windows.Forms.Button()
        Me.Frame_ErrorCount = New System.Windows.Forms.GroupBox()
        Me.TxtESET = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.LblComTSTR = New System.Windows.Forms.Label()
        Me.LblCmdEXIN1 = New System.Windows.Forms.Label()
        Me.LblComMFIN = New System.Windows.Forms.Label()
        Me.LblComDEC = New System.Windows.Forms.Label()
        Me.LblComRSEL = New System.Windows.Forms.Label()
        Me.FBtnRSELON = New Si3Wave.FrameButton()
        Me.FBtnMFINON = New Si3Wave.FrameButton()
        Me.FBtnDECON = New Si3Wave.FrameButton()
        Me.FBtnEXIN3ON = New Si3Wave.FrameButton()
        Me.FBtnHOLDON = New Si3Wave.FrameButton()
        Me.FBtnEXIN2ON = New Si3Wave.FrameButton()
        Me.FBtnSBKON = New Si3Wave.FrameButton()
        Me.FBtnEXIN1ON = New Si3Wave.FrameButton()
        Me.LblComHOLD = New System.Windows.Forms.Label()
        Me.LblComSBK = New System.Windows.Forms.Label()
        Me.LblCmdEXIN2 = New System.Windows.Forms.Label()
        Me.LblCmdEXIN3 = New System.Windows.Forms.Label()
        Me.FBtnRSELOFF = New Si3Wave.FrameButton()
        Me.FBtnDECOFF = New Si3Wave.FrameButton()
        Me.FBtnHOLDOFF = New Si3Wave.FrameButton()
        Me.FBtnSBKOFF = New Si3Wave.FrameButton()
        Me.FBtnEXIN1OFF = New Si3Wave.FrameButton()
        Me.FBtnEXIN2OFF = New Si3Wave.FrameButton()
        Me.FBtnEXIN3OFF = New Si3Wave.FrameButton()
        Me.FBtnMFINOFF = New Si3Wave.FrameButton()
        Me.LblComSLREQ = New System.Windows.Forms.Label()
        Me.FBtnSLREQON = New Si3Wave.FrameButton()
        Me.FBtnTSTRON = New Si3Wave.FrameButton()
        Me.FBtnSLREQOFF = New Si3Wave.FrameButton()
        Me.FBtnTSTROFF = New Si3Wave.FrameButton()
        Me.Frame_Jogging = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.FBtnPJOG = New Si3Wave.FrameButton()
        Me.FBtnNJOG = New Si3Wave.FrameButton()
        Me.FBtnJOGOFF = New Si3Wave.FrameButton()
        Me.BtnExtend = New System.Windows.Forms.Button()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.FBtnTSELOFF = New Si3Wave.FrameButton()
        Me.FBtnTSEL0 = New Si3Wave.FrameButton()
        Me.FBtnTSEL1 = New Si3Wave.FrameButton()
        Me.FBtnTSEL3 = New Si3Wave.FrameButton()
        Me.FBtnTSEL2 = New Si3Wave.FrameButton()
        Me.FBtnTSEL4 = New Si3Wave.FrameButton()
        Me.Frame_Step = New System.Windows.Forms.GroupBox()
        Me.Frame_Other = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnFUKEY = New System.Windows.Forms.Button()
        Me.Frame_DPS = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.TxtDPS = New System.Windows.Forms.TextBox()
        Me.CmdDPS = New System.Windows.Forms.Button()
        Me.CmdSTOP = New System.Windows.Forms.Button()
        Me.BtnBTCNTRST = New System.Windows.Forms.Button()
        Me.Frame_Kihon.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Frame_SetVA.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Frame_Monitor.SuspendLayout()
        Me.Frame_RewriteMecha.SuspendLayout()
        Me.Frame_ErrorCount.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Frame_Jogging.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Frame_Step.SuspendLayout()
        Me.Frame_Other.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Frame_DPS.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblComEmc
        '
        Me.LblComEmc.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblComEmc.AutoSize = True
        Me.LblComEmc.BackColor = System.Drawing.SystemColors.Control
        Me.LblComEmc.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblComEmc.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblComEmc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblComEmc.Location = New System.Drawing.Point(34, 39)
        Me.LblComEmc.Name = "LblComEmc"
        Me.LblComEmc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblComEmc.Size = New System.Drawing.Size(53, 12)
        Me.LblComEmc.TabIndex = 83
        Me.LblComEmc.Text = "非常停止"
        Me.LblComEmc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(15, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(44, 15)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "SEND"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmdSTEP3P
        '
        Me.CmdSTEP3P.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CmdSTEP3P.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSTEP3P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdSTEP3P.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdSTEP3P.FlatAppearance.BorderSize = 0
        Me.CmdSTEP3P.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSTEP3P.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdSTEP3P.Location = New System.Drawing.Point(164, 99)
        Me.CmdSTEP3P.Name = "CmdSTEP3P"
        Me.CmdSTEP3P.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdSTEP3P.Size = New System.Drawing.Size(63, 26)
        Me.CmdSTEP3P.TabIndex = 11
        Me.CmdSTEP3P.Tag = "3P"
        Me.CmdSTEP3P.Text = "+"
        Me.CmdSTEP3P.UseVisualStyleBackColor = False
        '
        'CmdSTEP2P
        '
        Me.CmdSTEP2P.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CmdSTEP2P.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSTEP2P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdSTEP2P.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdSTEP2P.FlatAppearance.BorderSize = 0
        Me.CmdSTEP2P.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSTEP2P.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdSTEP2P.Location = New System.Drawing.Point(164, 67)
        Me.CmdSTEP2P.Name = "CmdSTEP2P"
        Me.CmdSTEP2P.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdSTEP2P.Size = New System.Drawing.Size(63, 26)
        Me.CmdSTEP2P.TabIndex = 8
        Me.CmdSTEP2P.Tag = "2P"
        Me.CmdSTEP2P.Text = "+"
        Me.CmdSTEP2P.UseVisualStyleBackColor = False
        '
        'CmdSTEP1P
        '
        Me.CmdSTEP1P.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CmdSTEP1P.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSTEP1P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdSTEP1P.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdSTEP1P.FlatAppearance.BorderSize = 0
        Me.CmdSTEP1P.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSTEP1P.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdSTEP1P.Location = New System.Drawing.Point(164, 35)
        Me.CmdSTEP1P.Name = "CmdSTEP1P"
        Me.CmdSTEP1P.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdSTEP1P.Size = New System.Drawing.Size(63, 26)
        Me.CmdSTEP1P.TabIndex = 5
        Me.CmdSTEP1P.Tag = "1P"
        Me.CmdSTEP1P.Text = "+"
        Me.CmdSTEP1P.UseVisualStyleBackColor = False
        '
        'CmdSTEP3N
        '
        Me.CmdSTEP3N.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CmdSTEP3N.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSTEP3N.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdSTEP3N.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdSTEP3N.FlatAppearance.BorderSize = 0
        Me.CmdSTEP3N.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSTEP3N.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdSTEP3N.Location = New System.Drawing.Point(95, 99)
        Me.CmdSTEP3N.Name = "CmdSTEP3N"
        Me.CmdSTEP3N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdSTEP3N.Size = New System.Drawing.Size(63, 26)
        Me.CmdSTEP3N.TabIndex = 10
        Me.CmdSTEP3N.Tag = "3N"
        Me.CmdSTEP3N.Text = "-"
        Me.CmdSTEP3N.UseVisualStyleBackColor = False
        '
        'CmdSTEP2N
        '
        Me.CmdSTEP2N.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CmdSTEP2N.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSTEP2N.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdSTEP2N.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdSTEP2N.FlatAppearance.BorderSize = 0
        Me.CmdSTEP2N.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSTEP2N.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdSTEP2N.Location = New System.Drawing.Point(95, 67)
        Me.CmdSTEP2N.Name = "CmdSTEP2N"
        Me.CmdSTEP2N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdSTEP2N.Size = New System.Drawing.Size(63, 26)
        Me.CmdSTEP2N.TabIndex = 7
        Me.CmdSTEP2N.Tag = "2N"
        Me.CmdSTEP2N.Text = "-"
        Me.CmdSTEP2N.UseVisualStyleBackColor = False
        '
        'CmdSTEP1N
        '
        Me.CmdSTEP1N.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CmdSTEP1N.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSTEP1N.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdSTEP1N.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdSTEP1N.FlatAppearance.BorderSize = 0
        Me.CmdSTEP1N.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSTEP1N.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdSTEP1N.Location = New System.Drawing.Point(95, 35)
        Me.CmdSTEP1N.Name = "CmdSTEP1N"
        Me.CmdSTEP1N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdSTEP1N.Size = New System.Drawing.Size(63, 26)
        Me.CmdSTEP1N.TabIndex = 4
        Me.CmdSTEP1N.Tag = "1N"
        Me.CmdSTEP1N.Text = "-"
        Me.CmdSTEP1N.UseVisualStyleBackColor = False
        '
        'CmdSTEP0N
        '
        Me.CmdSTEP0N.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CmdSTEP0N.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSTEP0N.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdSTEP0N.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdSTEP0N.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSTEP0N.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdSTEP0N.Location = New System.Drawing.Point(95, 3)
        Me.CmdSTEP0N.Name = "CmdSTEP0N"
        Me.CmdSTEP0N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdSTEP0N.Size = New System.Drawing.Size(63, 26)
        Me.CmdSTEP0N.TabIndex = 1
        Me.CmdSTEP0N.Tag = "0N"
        Me.CmdSTEP0N.Text = "-"
        Me.CmdSTEP0N.UseVisualStyleBackColor = False
        '
        'TxtPulse3
        '
        Me.TxtPulse3.AcceptsReturn = True
        Me.TxtPulse3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPulse3.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPulse3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPulse3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPulse3.Location = New System.Drawing.Point(8, 102)
        Me.TxtPulse3.MaxLength = 11
        Me.TxtPulse3.Name = "TxtPulse3"
        Me.TxtPulse3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPulse3.Size = New System.Drawing.Size(75, 19)
        Me.TxtPulse3.TabIndex = 9
        Me.TxtPulse3.Tag = "5"
        Me.TxtPulse3.Text = "0"
        Me.TxtPulse3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPulse2
        '
        Me.TxtPulse2.AcceptsReturn = True
        Me.TxtPulse2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPulse2.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPulse2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPulse2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPulse2.Location = New System.Drawing.Point(8, 70)
        Me.TxtPulse2.MaxLength = 11
        Me.TxtPulse2.Name = "TxtPulse2"
        Me.TxtPulse2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPulse2.Size = New System.Drawing.Size(75, 19)
        Me.TxtPulse2.TabIndex = 6
        Me.TxtPulse2.Tag = "4"
        Me.TxtPulse2.Text = "0"
        Me.TxtPulse2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPulse1
        '
        Me.TxtPulse1.AcceptsReturn = True
        Me.TxtPulse1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPulse1.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPulse1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPulse1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPulse1.Location = New System.Drawing.Point(8, 38)
        Me.TxtPulse1.MaxLength = 11
        Me.TxtPulse1.Name = "TxtPulse1"
        Me.TxtPulse1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPulse1.Size = New System.Drawing.Size(75, 19)
        Me.TxtPulse1.TabIndex = 3
        Me.TxtPulse1.Tag = "3"
        Me.TxtPulse1.Text = "0"
        Me.TxtPulse1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPulse0
        '
        Me.TxtPulse0.AcceptsReturn = True
        Me.TxtPulse0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPulse0.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPulse0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPulse0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPulse0.Location = New System.Drawing.Point(8, 6)
        Me.TxtPulse0.MaxLength = 11
        Me.TxtPulse0.Name = "TxtPulse0"
        Me.TxtPulse0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPulse0.Size = New System.Drawing.Size(75, 19)
        Me.TxtPulse0.TabIndex = 0
        Me.TxtPulse0.Tag = "2"
        Me.TxtPulse0.Text = "0"
        Me.TxtPulse0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CmdSTEP0P
        '
        Me.CmdSTEP0P.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CmdSTEP0P.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSTEP0P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdSTEP0P.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdSTEP0P.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSTEP0P.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdSTEP0P.Location = New System.Drawing.Point(164, 3)
        Me.CmdSTEP0P.Name = "CmdSTEP0P"
        Me.CmdSTEP0P.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdSTEP0P.Size = New System.Drawing.Size(63, 26)
        Me.CmdSTEP0P.TabIndex = 2
        Me.CmdSTEP0P.Tag = "0P"
        Me.CmdSTEP0P.Text = "+"
        Me.CmdSTEP0P.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(13, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(73, 17)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "送りパルス数"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(145, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(41, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "起動"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frame_Kihon
        '
        Me.Frame_Kihon.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Kihon.Controls.Add(Me.TableLayoutPanel2)
        Me.Frame_Kihon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_Kihon.Location = New System.Drawing.Point(12, 8)
        Me.Frame_Kihon.Name = "Frame_Kihon"
        Me.Frame_Kihon.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame_Kihon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame_Kihon.Size = New System.Drawing.Size(242, 143)
        Me.Frame_Kihon.TabIndex = 0
        Me.Frame_Kihon.TabStop = False
        Me.Frame_Kihon.Text = "基本操作"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.FBtnSTROFF, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.FBtnZSTRSTOP, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.FBtnEMCOFF, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.FBtnSVOFF, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LblComSTR, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.FBtnSTRP, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LblComZSTR, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.FBtnZSTRP, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.LblComSVON, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.FBtnSVON, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.FBtnEMCON, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LblComEmc, 0, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(233, 120)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'FBtnSTROFF
        '
        Me.FBtnSTROFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnSTROFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnSTROFF.ButtonText = "停止"
        Me.FBtnSTROFF.Flag = True
        Me.FBtnSTROFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnSTROFF.FrameVisible = False
        Me.FBtnSTROFF.Location = New System.Drawing.Point(161, 90)
        Me.FBtnSTROFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnSTROFF.Name = "FBtnSTROFF"
        Me.FBtnSTROFF.Size = New System.Drawing.Size(70, 30)
        Me.FBtnSTROFF.TabIndex = 7
        '
        'FBtnZSTRSTOP
        '
        Me.FBtnZSTRSTOP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnZSTRSTOP.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnZSTRSTOP.ButtonText = "停止"
        Me.FBtnZSTRSTOP.Flag = True
        Me.FBtnZSTRSTOP.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnZSTRSTOP.FrameVisible = False
        Me.FBtnZSTRSTOP.Location = New System.Drawing.Point(161, 60)
        Me.FBtnZSTRSTOP.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnZSTRSTOP.Name = "FBtnZSTRSTOP"
        Me.FBtnZSTRSTOP.Size = New System.Drawing.Size(70, 30)
        Me.FBtnZSTRSTOP.TabIndex = 5
        '
        'FBtnEMCOFF
        '
        Me.FBtnEMCOFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnEMCOFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnEMCOFF.ButtonText = "OFF"
        Me.FBtnEMCOFF.Flag = True
        Me.FBtnEMCOFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnEMCOFF.FrameVisible = False
        Me.FBtnEMCOFF.Location = New System.Drawing.Point(161, 30)
        Me.FBtnEMCOFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnEMCOFF.Name = "FBtnEMCOFF"
        Me.FBtnEMCOFF.Size = New System.Drawing.Size(70, 30)
        Me.FBtnEMCOFF.TabIndex = 3
        '
        'FBtnSVOFF
        '
        Me.FBtnSVOFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnSVOFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnSVOFF.ButtonText = "OFF"
        Me.FBtnSVOFF.Flag = True
        Me.FBtnSVOFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnSVOFF.FrameVisible = False
        Me.FBtnSVOFF.Location = New System.Drawing.Point(161, 0)
        Me.FBtnSVOFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnSVOFF.Name = "FBtnSVOFF"
        Me.FBtnSVOFF.Size = New System.Drawing.Size(70, 30)
        Me.FBtnSVOFF.TabIndex = 1
        '
        'LblComSTR
        '
        Me.LblComSTR.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblComSTR.AutoSize = True
        Me.LblComSTR.BackColor = System.Drawing.SystemColors.Control
        Me.LblComSTR.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblComSTR.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblComSTR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblComSTR.Location = New System.Drawing.Point(12, 93)
        Me.LblComSTR.Name = "LblComSTR"
        Me.LblComSTR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblComSTR.Size = New System.Drawing.Size(75, 24)
        Me.LblComSTR.TabIndex = 128
        Me.LblComSTR.Text = "ポイント" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テーブル運転"
        Me.LblComSTR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FBtnSTRP
        '
        Me.FBtnSTRP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnSTRP.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnSTRP.ButtonText = "起動"
        Me.FBtnSTRP.Flag = True
        Me.FBtnSTRP.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnSTRP.FrameVisible = False
        Me.FBtnSTRP.Location = New System.Drawing.Point(90, 90)
        Me.FBtnSTRP.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnSTRP.Name = "FBtnSTRP"
        Me.FBtnSTRP.Size = New System.Drawing.Size(70, 30)
        Me.FBtnSTRP.TabIndex = 6
        '
        'LblComZSTR
        '
        Me.LblComZSTR.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblComZSTR.AutoSize = True
        Me.LblComZSTR.BackColor = System.Drawing.SystemColors.Control
        Me.LblComZSTR.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblComZSTR.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblComZSTR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblComZSTR.Location = New System.Drawing.Point(34, 69)
        Me.LblComZSTR.Name = "LblComZSTR"
        Me.LblComZSTR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblComZSTR.Size = New System.Drawing.Size(53, 12)
        Me.LblComZSTR.TabIndex = 35
        Me.LblComZSTR.Text = "原点復帰"
        Me.LblComZSTR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FBtnZSTRP
        '
        Me.FBtnZSTRP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnZSTRP.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnZSTRP.ButtonText = "起動"
        Me.FBtnZSTRP.Flag = True
        Me.FBtnZSTRP.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnZSTRP.FrameVisible = False
        Me.FBtnZSTRP.Location = New System.Drawing.Point(90, 60)
        Me.FBtnZSTRP.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnZSTRP.Name = "FBtnZSTRP"
        Me.FBtnZSTRP.Size = New System.Drawing.Size(70, 30)
        Me.FBtnZSTRP.TabIndex = 4
        '
        'LblComSVON
        '
        Me.LblComSVON.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblComSVON.AutoSize = True
        Me.LblComSVON.BackColor = System.Drawing.SystemColors.Control
        Me.LblComSVON.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblComSVON.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblComSVON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblComSVON.Location = New System.Drawing.Point(26, 9)
        Me.LblComSVON.Name = "LblComSVON"
        Me.LblComSVON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblComSVON.Size = New System.Drawing.Size(61, 12)
        Me.LblComSVON.TabIndex = 34
        Me.LblComSVON.Text = "サーボオン"
        Me.LblComSVON.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FBtnSVON
        '
        Me.FBtnSVON.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnSVON.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnSVON.ButtonText = "ON"
        Me.FBtnSVON.Flag = True
        Me.FBtnSVON.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnSVON.FrameVisible = False
        Me.FBtnSVON.Location = New System.Drawing.Point(90, 0)
        Me.FBtnSVON.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnSVON.Name = "FBtnSVON"
        Me.FBtnSVON.Size = New System.Drawing.Size(70, 30)
        Me.FBtnSVON.TabIndex = 0
        '
        'FBtnEMCON
        '
        Me.FBtnEMCON.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnEMCON.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnEMCON.ButtonText = "ON"
        Me.FBtnEMCON.Flag = True
        Me.FBtnEMCON.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnEMCON.FrameVisible = False
        Me.FBtnEMCON.Location = New System.Drawing.Point(90, 30)
        Me.FBtnEMCON.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnEMCON.Name = "FBtnEMCON"
        Me.FBtnEMCON.Size = New System.Drawing.Size(70, 30)
        Me.FBtnEMCON.TabIndex = 2
        '
        'LblRecv
        '
        Me.LblRecv.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblRecv.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblRecv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblRecv.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblRecv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblRecv.Location = New System.Drawing.Point(67, 42)
        Me.LblRecv.Name = "LblRecv"
        Me.LblRecv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblRecv.Size = New System.Drawing.Size(200, 17)
        Me.LblRecv.TabIndex = 106
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(5, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(54, 15)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "RECV"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblSend
        '
        Me.LblSend.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblSend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblSend.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblSend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblSend.Location = New System.Drawing.Point(67, 9)
        Me.LblSend.Name = "LblSend"
        Me.LblSend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblSend.Size = New System.Drawing.Size(200, 17)
        Me.LblSend.TabIndex = 103
        '
        'CmdESET
        '
        Me.CmdESET.BackColor = System.Drawing.SystemColors.Control
        Me.CmdESET.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdESET.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdESET.FlatAppearance.BorderSize = 0
        Me.CmdESET.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdESET.Location = New System.Drawing.Point(125, 17)
        Me.CmdESET.Name = "CmdESET"
        Me.CmdESET.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdESET.Size = New System.Drawing.Size(73, 22)
        Me.CmdESET.TabIndex = 1
        Me.CmdESET.Text = "ESET"
        Me.CmdESET.UseVisualStyleBackColor = False
        '
        'BtnSuperUser
        '
        Me.BtnSuperUser.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSuperUser.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnSuperUser.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSuperUser.FlatAppearance.BorderSize = 0
        Me.BtnSuperUser.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSuperUser.Location = New System.Drawing.Point(674, 494)
        Me.BtnSuperUser.Name = "BtnSuperUser"
        Me.BtnSuperUser.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSuperUser.Size = New System.Drawing.Size(62, 33)
        Me.BtnSuperUser.TabIndex = 13
        Me.BtnSuperUser.TabStop = False
        Me.BtnSuperUser.Text = "SU固定"
        Me.BtnSuperUser.UseVisualStyleBackColor = False
        '
        '_Label6_0
        '
        Me._Label6_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me._Label6_0.AutoSize = True
        Me._Label6_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label6_0.Location = New System.Drawing.Point(173, 12)
        Me._Label6_0.Name = "_Label6_0"
        Me._Label6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_0.Size = New System.Drawing.Size(43, 12)
        Me._Label6_0.TabIndex = 18
        Me._Label6_0.Text = "(min-1)"
        Me._Label6_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblJogA
        '
        Me.LblJogA.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblJogA.AutoSize = True
        Me.LblJogA.BackColor = System.Drawing.SystemColors.Control
        Me.LblJogA.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblJogA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblJogA.Location = New System.Drawing.Point(22, 48)
        Me.LblJogA.Name = "LblJogA"
        Me.LblJogA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblJogA.Size = New System.Drawing.Size(77, 12)
        Me.LblJogA.TabIndex = 17
        Me.LblJogA.Text = "加減速時定数"
        Me.LblJogA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblJogV
        '
        Me.LblJogV.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblJogV.AutoSize = True
        Me.LblJogV.BackColor = System.Drawing.SystemColors.Control
        Me.LblJogV.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblJogV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblJogV.Location = New System.Drawing.Point(70, 12)
        Me.LblJogV.Name = "LblJogV"
        Me.LblJogV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblJogV.Size = New System.Drawing.Size(29, 12)
        Me.LblJogV.TabIndex = 3
        Me.LblJogV.Text = "速度"
        Me.LblJogV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtJogPrm_A
        '
        Me.txtJogPrm_A.AcceptsReturn = True
        Me.txtJogPrm_A.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtJogPrm_A.BackColor = System.Drawing.SystemColors.Window
        Me.txtJogPrm_A.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJogPrm_A.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJogPrm_A.Location = New System.Drawing.Point(108, 45)
        Me.txtJogPrm_A.MaxLength = 8
        Me.txtJogPrm_A.Name = "txtJogPrm_A"
        Me.txtJogPrm_A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJogPrm_A.Size = New System.Drawing.Size(55, 19)
        Me.txtJogPrm_A.TabIndex = 1
        Me.txtJogPrm_A.Tag = "1"
        Me.txtJogPrm_A.Text = "0"
        Me.txtJogPrm_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJogPrm_V
        '
        Me.txtJogPrm_V.AcceptsReturn = True
        Me.txtJogPrm_V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtJogPrm_V.BackColor = System.Drawing.SystemColors.Window
        Me.txtJogPrm_V.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJogPrm_V.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJogPrm_V.Location = New System.Drawing.Point(108, 8)
        Me.txtJogPrm_V.MaxLength = 8
        Me.txtJogPrm_V.Name = "txtJogPrm_V"
        Me.txtJogPrm_V.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJogPrm_V.Size = New System.Drawing.Size(55, 19)
        Me.txtJogPrm_V.TabIndex = 0
        Me.txtJogPrm_V.Tag = "0"
        Me.txtJogPrm_V.Text = "0"
        Me.txtJogPrm_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label6_1
        '
        Me._Label6_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me._Label6_1.AutoSize = True
        Me._Label6_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label6_1.Location = New System.Drawing.Point(173, 48)
        Me._Label6_1.Name = "_Label6_1"
        Me._Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_1.Size = New System.Drawing.Size(28, 12)
        Me._Label6_1.TabIndex = 19
        Me._Label6_1.Text = "(ms)"
        Me._Label6_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frame_SetVA
        '
        Me.Frame_SetVA.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_SetVA.Controls.Add(Me.TableLayoutPanel8)
        Me.Frame_SetVA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_SetVA.Location = New System.Drawing.Point(260, 8)
        Me.Frame_SetVA.Name = "Frame_SetVA"
        Me.Frame_SetVA.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame_SetVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame_SetVA.Size = New System.Drawing.Size(242, 90)
        Me.Frame_SetVA.TabIndex = 4
        Me.Frame_SetVA.TabStop = False
        Me.Frame_SetVA.Text = "ジョグとステップ送りの速度設定"
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.Controls.Add(Me._Label6_1, 2, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.txtJogPrm_A, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me._Label6_0, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.LblJogV, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.txtJogPrm_V, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.LblJogA, 0, 1)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(8, 14)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(228, 73)
        Me.TableLayoutPanel8.TabIndex = 159
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.CmdSTEP3P, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtPulse0, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CmdSTEP2P, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtPulse1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtPulse2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CmdSTEP1P, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtPulse3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CmdSTEP0N, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CmdSTEP0P, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CmdSTEP3N, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CmdSTEP1N, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CmdSTEP2N, 1, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 35)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(230, 128)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Frame_Monitor
        '
        Me.Frame_Monitor.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Monitor.Controls.Add(Me.CmbMonitor)
        Me.Frame_Monitor.Controls.Add(Me.LblMonitor)
        Me.Frame_Monitor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_Monitor.Location = New System.Drawing.Point(12, 361)
        Me.Frame_Monitor.Name = "Frame_Monitor"
        Me.Frame_Monitor.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame_Monitor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame_Monitor.Size = New System.Drawing.Size(242, 73)
        Me.Frame_Monitor.TabIndex = 3
        Me.Frame_Monitor.TabStop = False
        Me.Frame_Monitor.Text = "数値モニタ"
        '
        'CmbMonitor
        '
        Me.CmbMonitor.BackColor = System.Drawing.SystemColors.Window
        Me.CmbMonitor.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbMonitor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbMonitor.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmbMonitor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbMonitor.FormattingEnabled = True
        Me.CmbMonitor.Location = New System.Drawing.Point(8, 40)
        Me.CmbMonitor.Name = "CmbMonitor"
        Me.CmbMonitor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbMonitor.Size = New System.Drawing.Size(228, 20)
        Me.CmbMonitor.TabIndex = 0
        Me.CmbMonitor.Tag = "8192"
        '
        'LblMonitor
        '
        Me.LblMonitor.BackColor = System.Drawing.Color.Transparent
        Me.LblMonitor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMonitor.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblMonitor.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblMonitor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblMonitor.Location = New System.Drawing.Point(8, 16)
        Me.LblMonitor.Name = "LblMonitor"
        Me.LblMonitor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblMonitor.Size = New System.Drawing.Size(228, 21)
        Me.LblMonitor.TabIndex = 31
        Me.LblMonitor.Text = "0"
        Me.LblMonitor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CmdTDIN
        '
        Me.CmdTDIN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CmdTDIN.BackColor = System.Drawing.SystemColors.Control
        Me.CmdTDIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdTDIN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdTDIN.Location = New System.Drawing.Point(95, 34)
        Me.CmdTDIN.Margin = New System.Windows.Forms.Padding(0)
        Me.CmdTDIN.Name = "CmdTDIN"
        Me.CmdTDIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdTDIN.Size = New System.Drawing.Size(60, 22)
        Me.CmdTDIN.TabIndex = 3
        Me.CmdTDIN.Text = "TDIN"
        Me.CmdTDIN.UseVisualStyleBackColor = False
        '
        'CmdPNT
        '
        Me.CmdPNT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CmdPNT.BackColor = System.Drawing.SystemColors.Control
        Me.CmdPNT.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdPNT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdPNT.Location = New System.Drawing.Point(95, 4)
        Me.CmdPNT.Margin = New System.Windows.Forms.Padding(0)
        Me.CmdPNT.Name = "CmdPNT"
        Me.CmdPNT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdPNT.Size = New System.Drawing.Size(60, 22)
        Me.CmdPNT.TabIndex = 1
        Me.CmdPNT.Text = "PNT"
        Me.CmdPNT.UseVisualStyleBackColor = False
        '
        'TxtPNT
        '
        Me.TxtPNT.AcceptsReturn = True
        Me.TxtPNT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPNT.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPNT.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtPNT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPNT.Location = New System.Drawing.Point(169, 5)
        Me.TxtPNT.Margin = New System.Windows.Forms.Padding(0)
        Me.TxtPNT.MaxLength = 3
        Me.TxtPNT.Name = "TxtPNT"
        Me.TxtPNT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPNT.Size = New System.Drawing.Size(52, 19)
        Me.TxtPNT.TabIndex = 2
        Me.TxtPNT.Text = "0"
        Me.TxtPNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnRESET
        '
        Me.BtnRESET.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRESET.BackColor = System.Drawing.SystemColors.Control
        Me.BtnRESET.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRESET.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnRESET.Location = New System.Drawing.Point(95, 64)
        Me.BtnRESET.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnRESET.Name = "BtnRESET"
        Me.BtnRESET.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRESET.Size = New System.Drawing.Size(60, 22)
        Me.BtnRESET.TabIndex = 4
        Me.BtnRESET.Text = "RESET"
        Me.BtnRESET.UseVisualStyleBackColor = False
        '
        'LblTeach
        '
        Me.LblTeach.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblTeach.AutoSize = True
        Me.LblTeach.BackColor = System.Drawing.Color.Transparent
        Me.LblTeach.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTeach.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTeach.Location = New System.Drawing.Point(19, 39)
        Me.LblTeach.Name = "LblTeach"
        Me.LblTeach.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTeach.Size = New System.Drawing.Size(68, 12)
        Me.LblTeach.TabIndex = 137
        Me.LblTeach.Text = "ティーチング"
        Me.LblTeach.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblPointSpecify
        '
        Me.LblPointSpecify.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblPointSpecify.BackColor = System.Drawing.Color.Transparent
        Me.LblPointSpecify.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblPointSpecify.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblPointSpecify.Location = New System.Drawing.Point(12, 0)
        Me.LblPointSpecify.Name = "LblPointSpecify"
        Me.LblPointSpecify.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblPointSpecify.Size = New System.Drawing.Size(75, 29)
        Me.LblPointSpecify.TabIndex = 0
        Me.LblPointSpecify.Text = "ポイント番号選択"
        Me.LblPointSpecify.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblPnt
        '
        Me.LblPnt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblPnt.BackColor = System.Drawing.Color.Transparent
        Me.LblPnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPnt.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblPnt.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblPnt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblPnt.Location = New System.Drawing.Point(169, 35)
        Me.LblPnt.Name = "LblPnt"
        Me.LblPnt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblPnt.Size = New System.Drawing.Size(52, 19)
        Me.LblPnt.TabIndex = 3
        Me.LblPnt.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LblPnt.Visible = False
        '
        'LblReset
        '
        Me.LblReset.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblReset.AutoSize = True
        Me.LblReset.BackColor = System.Drawing.Color.Transparent
        Me.LblReset.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblReset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblReset.Location = New System.Drawing.Point(22, 69)
        Me.LblReset.Name = "LblReset"
        Me.LblReset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblReset.Size = New System.Drawing.Size(65, 12)
        Me.LblReset.TabIndex = 134
        Me.LblReset.Text = "CPUリセット"
        Me.LblReset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Frame_RewriteMecha
        '
        Me.Frame_RewriteMecha.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_RewriteMecha.Controls.Add(Me.TxtZSET)
        Me.Frame_RewriteMecha.Controls.Add(Me.BtnZSET)
        Me.Frame_RewriteMecha.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_RewriteMecha.Location = New System.Drawing.Point(511, 385)
        Me.Frame_RewriteMecha.Name = "Frame_RewriteMecha"
        Me.Frame_RewriteMecha.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame_RewriteMecha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame_RewriteMecha.Size = New System.Drawing.Size(232, 49)
        Me.Frame_RewriteMecha.TabIndex = 10
        Me.Frame_RewriteMecha.TabStop = False
        Me.Frame_RewriteMecha.Text = "現在位置書替"
        '
        'TxtZSET
        '
        Me.TxtZSET.AcceptsReturn = True
        Me.TxtZSET.BackColor = System.Drawing.SystemColors.Window
        Me.TxtZSET.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtZSET.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtZSET.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtZSET.Location = New System.Drawing.Point(13, 20)
        Me.TxtZSET.MaxLength = 11
        Me.TxtZSET.Name = "TxtZSET"
        Me.TxtZSET.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtZSET.Size = New System.Drawing.Size(89, 19)
        Me.TxtZSET.TabIndex = 0
        Me.TxtZSET.Text = "0"
        Me.TxtZSET.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnZSET
        '
        Me.BtnZSET.BackColor = System.Drawing.SystemColors.Control
        Me.BtnZSET.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnZSET.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnZSET.Location = New System.Drawing.Point(125, 19)
        Me.BtnZSET.Name = "BtnZSET"
        Me.BtnZSET.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnZSET.Size = New System.Drawing.Size(73, 22)
        Me.BtnZSET.TabIndex = 1
        Me.BtnZSET.Text = "ZSET"
        Me.BtnZSET.UseVisualStyleBackColor = False
        '
        'Frame_ErrorCount
        '
        Me.Frame_ErrorCount.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_ErrorCount.Controls.Add(Me.CmdESET)
        Me.Frame_ErrorCount.Controls.Add(Me.TxtESET)
        Me.Frame_ErrorCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_ErrorCount.Location = New System.Drawing.Point(511, 332)
        Me.Frame_ErrorCount.Name = "Frame_ErrorCount"
        Me.Frame_ErrorCount.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame_ErrorCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame_ErrorCount.Size = New System.Drawing.Size(232, 47)
        Me.Frame_ErrorCount.TabIndex = 9
        Me.Frame_ErrorCount.TabStop = False
        Me.Frame_ErrorCount.Text = "位置偏差セット"
        '
        'TxtESET
        '
        Me.TxtESET.AcceptsReturn = True
        Me.TxtESET.BackColor = System.Drawing.SystemColors.Window
        Me.TxtESET.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtESET.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtESET.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtESET.Location = New System.Drawing.Point(13, 18)
        Me.TxtESET.MaxLength = 11
        Me.TxtESET.Name = "TxtESET"
        Me.TxtESET.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtESET.Size = New System.Drawing.Size(89, 19)
        Me.TxtESET.TabIndex = 0
        Me.TxtESET.Text = "0"
        Me.TxtESET.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.LblComTSTR, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.LblCmdEXIN1, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.LblComMFIN, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.LblComDEC, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LblComRSEL, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnRSELON, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnMFINON, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnDECON, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnEXIN3ON, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnHOLDON, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnEXIN2ON, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnSBKON, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnEXIN1ON, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.LblComHOLD, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LblComSBK, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.LblCmdEXIN2, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.LblCmdEXIN3, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnRSELOFF, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnDECOFF, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnHOLDOFF, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnSBKOFF, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnEXIN1OFF, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnEXIN2OFF, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnEXIN3OFF, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnMFINOFF, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.LblComSLREQ, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnSLREQON, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnTSTRON, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnSLREQOFF, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.FBtnTSTROFF, 2, 9)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(511, 17)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 10
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(232, 300)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'LblComTSTR
        '
        Me.LblComTSTR.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblComTSTR.AutoSize = True
        Me.LblComTSTR.BackColor = System.Drawing.SystemColors.Control
        Me.LblComTSTR.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblComTSTR.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblComTSTR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblComTSTR.Location = New System.Drawing.Point(53, 279)
        Me.LblComTSTR.Name = "LblComTSTR"
        Me.LblComTSTR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblComTSTR.Size = New System.Drawing.Size(34, 12)
        Me.LblComTSTR.TabIndex = 154
        Me.LblComTSTR.Text = "TSTR"
        Me.LblComTSTR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblComTSTR.Visible = False
        '
        'LblCmdEXIN1
        '
        Me.LblCmdEXIN1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblCmdEXIN1.AutoSize = True
        Me.LblCmdEXIN1.BackColor = System.Drawing.SystemColors.Control
        Me.LblCmdEXIN1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblCmdEXIN1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblCmdEXIN1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCmdEXIN1.Location = New System.Drawing.Point(57, 129)
        Me.LblCmdEXIN1.Name = "LblCmdEXIN1"
        Me.LblCmdEXIN1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblCmdEXIN1.Size = New System.Drawing.Size(30, 12)
        Me.LblCmdEXIN1.TabIndex = 152
        Me.LblCmdEXIN1.Text = "EXIN"
        Me.LblCmdEXIN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblComMFIN
        '
        Me.LblComMFIN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblComMFIN.AutoSize = True
        Me.LblComMFIN.BackColor = System.Drawing.SystemColors.Control
        Me.LblComMFIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblComMFIN.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblComMFIN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblComMFIN.Location = New System.Drawing.Point(55, 219)
        Me.LblComMFIN.Name = "LblComMFIN"
        Me.LblComMFIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblComMFIN.Size = New System.Drawing.Size(32, 12)
        Me.LblComMFIN.TabIndex = 152
        Me.LblComMFIN.Text = "MFIN"
        Me.LblComMFIN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblComDEC
        '
        Me.LblComDEC.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblComDEC.AutoSize = True
        Me.LblComDEC.BackColor = System.Drawing.SystemColors.Control
        Me.LblComDEC.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblComDEC.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblComDEC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblComDEC.Location = New System.Drawing.Point(59, 39)
        Me.LblComDEC.Name = "LblComDEC"
        Me.LblComDEC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblComDEC.Size = New System.Drawing.Size(28, 12)
        Me.LblComDEC.TabIndex = 151
        Me.LblComDEC.Text = "DEC"
        Me.LblComDEC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblComRSEL
        '
        Me.LblComRSEL.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblComRSEL.AutoSize = True
        Me.LblComRSEL.BackColor = System.Drawing.SystemColors.Control
        Me.LblComRSEL.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblComRSEL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblComRSEL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblComRSEL.Location = New System.Drawing.Point(54, 9)
        Me.LblComRSEL.Name = "LblComRSEL"
        Me.LblComRSEL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblComRSEL.Size = New System.Drawing.Size(33, 12)
        Me.LblComRSEL.TabIndex = 150
        Me.LblComRSEL.Text = "RSEL"
        Me.LblComRSEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FBtnRSELON
        '
        Me.FBtnRSELON.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnRSELON.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnRSELON.ButtonText = "ON"
        Me.FBtnRSELON.Flag = True
        Me.FBtnRSELON.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnRSELON.FrameVisible = False
        Me.FBtnRSELON.Location = New System.Drawing.Point(90, 0)
        Me.FBtnRSELON.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnRSELON.Name = "FBtnRSELON"
        Me.FBtnRSELON.Size = New System.Drawing.Size(70, 30)
        Me.FBtnRSELON.TabIndex = 0
        '
        'FBtnMFINON
        '
        Me.FBtnMFINON.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnMFINON.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnMFINON.ButtonText = "ON"
        Me.FBtnMFINON.Flag = True
        Me.FBtnMFINON.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnMFINON.FrameVisible = False
        Me.FBtnMFINON.Location = New System.Drawing.Point(90, 210)
        Me.FBtnMFINON.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnMFINON.Name = "FBtnMFINON"
        Me.FBtnMFINON.Size = New System.Drawing.Size(70, 30)
        Me.FBtnMFINON.TabIndex = 14
        '
        'FBtnDECON
        '
        Me.FBtnDECON.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnDECON.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnDECON.ButtonText = "ON"
        Me.FBtnDECON.Flag = True
        Me.FBtnDECON.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnDECON.FrameVisible = False
        Me.FBtnDECON.Location = New System.Drawing.Point(90, 30)
        Me.FBtnDECON.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnDECON.Name = "FBtnDECON"
        Me.FBtnDECON.Size = New System.Drawing.Size(70, 30)
        Me.FBtnDECON.TabIndex = 2
        '
        'FBtnEXIN3ON
        '
        Me.FBtnEXIN3ON.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnEXIN3ON.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnEXIN3ON.ButtonText = "ON"
        Me.FBtnEXIN3ON.Flag = True
        Me.FBtnEXIN3ON.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnEXIN3ON.FrameVisible = False
        Me.FBtnEXIN3ON.Location = New System.Drawing.Point(90, 180)
        Me.FBtnEXIN3ON.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnEXIN3ON.Name = "FBtnEXIN3ON"
        Me.FBtnEXIN3ON.Size = New System.Drawing.Size(70, 30)
        Me.FBtnEXIN3ON.TabIndex = 12
        Me.FBtnEXIN3ON.Tag = "3"
        '
        'FBtnHOLDON
        '
        Me.FBtnHOLDON.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnHOLDON.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnHOLDON.ButtonText = "ON"
        Me.FBtnHOLDON.Flag = True
        Me.FBtnHOLDON.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnHOLDON.FrameVisible = False
        Me.FBtnHOLDON.Location = New System.Drawing.Point(90, 60)
        Me.FBtnHOLDON.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnHOLDON.Name = "FBtnHOLDON"
        Me.FBtnHOLDON.Size = New System.Drawing.Size(70, 30)
        Me.FBtnHOLDON.TabIndex = 4
        '
        'FBtnEXIN2ON
        '
        Me.FBtnEXIN2ON.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnEXIN2ON.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnEXIN2ON.ButtonText = "ON"
        Me.FBtnEXIN2ON.Flag = True
        Me.FBtnEXIN2ON.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnEXIN2ON.FrameVisible = False
        Me.FBtnEXIN2ON.Location = New System.Drawing.Point(90, 150)
        Me.FBtnEXIN2ON.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnEXIN2ON.Name = "FBtnEXIN2ON"
        Me.FBtnEXIN2ON.Size = New System.Drawing.Size(70, 30)
        Me.FBtnEXIN2ON.TabIndex = 10
        Me.FBtnEXIN2ON.Tag = "2"
        '
        'FBtnSBKON
        '
        Me.FBtnSBKON.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnSBKON.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnSBKON.ButtonText = "ON"
        Me.FBtnSBKON.Flag = True
        Me.FBtnSBKON.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnSBKON.FrameVisible = False
        Me.FBtnSBKON.Location = New System.Drawing.Point(90, 90)
        Me.FBtnSBKON.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnSBKON.Name = "FBtnSBKON"
        Me.FBtnSBKON.Size = New System.Drawing.Size(70, 30)
        Me.FBtnSBKON.TabIndex = 6
        '
        'FBtnEXIN1ON
        '
        Me.FBtnEXIN1ON.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnEXIN1ON.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnEXIN1ON.ButtonText = "ON"
        Me.FBtnEXIN1ON.Flag = True
        Me.FBtnEXIN1ON.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnEXIN1ON.FrameVisible = False
        Me.FBtnEXIN1ON.Location = New System.Drawing.Point(90, 120)
        Me.FBtnEXIN1ON.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnEXIN1ON.Name = "FBtnEXIN1ON"
        Me.FBtnEXIN1ON.Size = New System.Drawing.Size(70, 30)
        Me.FBtnEXIN1ON.TabIndex = 8
        Me.FBtnEXIN1ON.Tag = "1"
        '
        'LblComHOLD
        '
        Me.LblComHOLD.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblComHOLD.AutoSize = True
        Me.LblComHOLD.BackColor = System.Drawing.SystemColors.Control
        Me.LblComHOLD.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblComHOLD.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblComHOLD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblComHOLD.Location = New System.Drawing.Point(52, 69)
        Me.LblComHOLD.Name = "LblComHOLD"
        Me.LblComHOLD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblComHOLD.Size = New System.Drawing.Size(35, 12)
        Me.LblComHOLD.TabIndex = 151
        Me.LblComHOLD.Text = "HOLD"
        Me.LblComHOLD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblComSBK
        '
        Me.LblComSBK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblComSBK.AutoSize = True
        Me.LblComSBK.BackColor = System.Drawing.SystemColors.Control
        Me.LblComSBK.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblComSBK.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblComSBK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblComSBK.Location = New System.Drawing.Point(60, 99)
        Me.LblComSBK.Name = "LblComSBK"
        Me.LblComSBK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblComSBK.Size = New System.Drawing.Size(27, 12)
        Me.LblComSBK.TabIndex = 151
        Me.LblComSBK.Text = "SBK"
        Me.LblComSBK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCmdEXIN2
        '
        Me.LblCmdEXIN2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblCmdEXIN2.AutoSize = True
        Me.LblCmdEXIN2.BackColor = System.Drawing.SystemColors.Control
        Me.LblCmdEXIN2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblCmdEXIN2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblCmdEXIN2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCmdEXIN2.Location = New System.Drawing.Point(51, 159)
        Me.LblCmdEXIN2.Name = "LblCmdEXIN2"
        Me.LblCmdEXIN2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblCmdEXIN2.Size = New System.Drawing.Size(36, 12)
        Me.LblCmdEXIN2.TabIndex = 152
        Me.LblCmdEXIN2.Text = "EXIN2"
        Me.LblCmdEXIN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCmdEXIN3
        '
        Me.LblCmdEXIN3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblCmdEXIN3.AutoSize = True
        Me.LblCmdEXIN3.BackColor = System.Drawing.SystemColors.Control
        Me.LblCmdEXIN3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblCmdEXIN3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblCmdEXIN3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCmdEXIN3.Location = New System.Drawing.Point(51, 189)
        Me.LblCmdEXIN3.Name = "LblCmdEXIN3"
        Me.LblCmdEXIN3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblCmdEXIN3.Size = New System.Drawing.Size(36, 12)
        Me.LblCmdEXIN3.TabIndex = 152
        Me.LblCmdEXIN3.Text = "EXIN3"
        Me.LblCmdEXIN3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FBtnRSELOFF
        '
        Me.FBtnRSELOFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnRSELOFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnRSELOFF.ButtonText = "OFF"
        Me.FBtnRSELOFF.Flag = True
        Me.FBtnRSELOFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnRSELOFF.FrameVisible = False
        Me.FBtnRSELOFF.Location = New System.Drawing.Point(161, 0)
        Me.FBtnRSELOFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnRSELOFF.Name = "FBtnRSELOFF"
        Me.FBtnRSELOFF.Size = New System.Drawing.Size(70, 30)
        Me.FBtnRSELOFF.TabIndex = 1
        '
        'FBtnDECOFF
        '
        Me.FBtnDECOFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnDECOFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnDECOFF.ButtonText = "OFF"
        Me.FBtnDECOFF.Flag = True
        Me.FBtnDECOFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnDECOFF.FrameVisible = False
        Me.FBtnDECOFF.Location = New System.Drawing.Point(161, 30)
        Me.FBtnDECOFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnDECOFF.Name = "FBtnDECOFF"
        Me.FBtnDECOFF.Size = New System.Drawing.Size(70, 30)
        Me.FBtnDECOFF.TabIndex = 3
        '
        'FBtnHOLDOFF
        '
        Me.FBtnHOLDOFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnHOLDOFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnHOLDOFF.ButtonText = "OFF"
        Me.FBtnHOLDOFF.Flag = True
        Me.FBtnHOLDOFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnHOLDOFF.FrameVisible = False
        Me.FBtnHOLDOFF.Location = New System.Drawing.Point(161, 60)
        Me.FBtnHOLDOFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnHOLDOFF.Name = "FBtnHOLDOFF"
        Me.FBtnHOLDOFF.Size = New System.Drawing.Size(70, 30)
        Me.FBtnHOLDOFF.TabIndex = 5
        '
        'FBtnSBKOFF
        '
        Me.FBtnSBKOFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnSBKOFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnSBKOFF.ButtonText = "OFF"
        Me.FBtnSBKOFF.Flag = True
        Me.FBtnSBKOFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnSBKOFF.FrameVisible = False
        Me.FBtnSBKOFF.Location = New System.Drawing.Point(161, 90)
        Me.FBtnSBKOFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnSBKOFF.Name = "FBtnSBKOFF"
        Me.FBtnSBKOFF.Size = New System.Drawing.Size(70, 30)
        Me.FBtnSBKOFF.TabIndex = 7
        '
        'FBtnEXIN1OFF
        '
        Me.FBtnEXIN1OFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnEXIN1OFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnEXIN1OFF.ButtonText = "OFF"
        Me.FBtnEXIN1OFF.Flag = True
        Me.FBtnEXIN1OFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnEXIN1OFF.FrameVisible = False
        Me.FBtnEXIN1OFF.Location = New System.Drawing.Point(161, 120)
        Me.FBtnEXIN1OFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnEXIN1OFF.Name = "FBtnEXIN1OFF"
        Me.FBtnEXIN1OFF.Size = New System.Drawing.Size(70, 30)
        Me.FBtnEXIN1OFF.TabIndex = 9
        Me.FBtnEXIN1OFF.Tag = "1"
        '
        'FBtnEXIN2OFF
        '
        Me.FBtnEXIN2OFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnEXIN2OFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnEXIN2OFF.ButtonText = "OFF"
        Me.FBtnEXIN2OFF.Flag = True
        Me.FBtnEXIN2OFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnEXIN2OFF.FrameVisible = False
        Me.FBtnEXIN2OFF.Location = New System.Drawing.Point(161, 150)
        Me.FBtnEXIN2OFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnEXIN2OFF.Name = "FBtnEXIN2OFF"
        Me.FBtnEXIN2OFF.Size = New System.Drawing.Size(70, 30)
        Me.FBtnEXIN2OFF.TabIndex = 11
        Me.FBtnEXIN2OFF.Tag = "2"
        '
        'FBtnEXIN3OFF
        '
        Me.FBtnEXIN3OFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnEXIN3OFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnEXIN3OFF.ButtonText = "OFF"
        Me.FBtnEXIN3OFF.Flag = True
        Me.FBtnEXIN3OFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnEXIN3OFF.FrameVisible = False
        Me.FBtnEXIN3OFF.Location = New System.Drawing.Point(161, 180)
        Me.FBtnEXIN3OFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnEXIN3OFF.Name = "FBtnEXIN3OFF"
        Me.FBtnEXIN3OFF.Size = New System.Drawing.Size(70, 30)
        Me.FBtnEXIN3OFF.TabIndex = 13
        Me.FBtnEXIN3OFF.Tag = "3"
        '
        'FBtnMFINOFF
        '
        Me.FBtnMFINOFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnMFINOFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnMFINOFF.ButtonText = "OFF"
        Me.FBtnMFINOFF.Flag = True
        Me.FBtnMFINOFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnMFINOFF.FrameVisible = False
        Me.FBtnMFINOFF.Location = New System.Drawing.Point(161, 210)
        Me.FBtnMFINOFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnMFINOFF.Name = "FBtnMFINOFF"
        Me.FBtnMFINOFF.Size = New System.Drawing.Size(70, 30)
        Me.FBtnMFINOFF.TabIndex = 15
        '
        'LblComSLREQ
        '
        Me.LblComSLREQ.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblComSLREQ.AutoSize = True
        Me.LblComSLREQ.BackColor = System.Drawing.SystemColors.Control
        Me.LblComSLREQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblComSLREQ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblComSLREQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblComSLREQ.Location = New System.Drawing.Point(46, 249)
        Me.LblComSLREQ.Name = "LblComSLREQ"
        Me.LblComSLREQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblComSLREQ.Size = New System.Drawing.Size(41, 12)
        Me.LblComSLREQ.TabIndex = 153
        Me.LblComSLREQ.Text = "SLREQ"
        Me.LblComSLREQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FBtnSLREQON
        '
        Me.FBtnSLREQON.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnSLREQON.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnSLREQON.ButtonText = "ON"
        Me.FBtnSLREQON.Flag = True
        Me.FBtnSLREQON.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnSLREQON.FrameVisible = False
        Me.FBtnSLREQON.Location = New System.Drawing.Point(90, 240)
        Me.FBtnSLREQON.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnSLREQON.Name = "FBtnSLREQON"
        Me.FBtnSLREQON.Size = New System.Drawing.Size(70, 30)
        Me.FBtnSLREQON.TabIndex = 16
        '
        'FBtnTSTRON
        '
        Me.FBtnTSTRON.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.FBtnTSTRON.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FBtnTSTRON.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnTSTRON.ButtonText = "ON"
        Me.FBtnTSTRON.Flag = True
        Me.FBtnTSTRON.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnTSTRON.FrameVisible = False
        Me.FBtnTSTRON.Location = New System.Drawing.Point(90, 270)
        Me.FBtnTSTRON.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnTSTRON.Name = "FBtnTSTRON"
        Me.FBtnTSTRON.Size = New System.Drawing.Size(70, 30)
        Me.FBtnTSTRON.TabIndex = 18
        Me.FBtnTSTRON.Visible = False
        '
        'FBtnSLREQOFF
        '
        Me.FBtnSLREQOFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnSLREQOFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnSLREQOFF.ButtonText = "OFF"
        Me.FBtnSLREQOFF.Flag = True
        Me.FBtnSLREQOFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnSLREQOFF.FrameVisible = False
        Me.FBtnSLREQOFF.Location = New System.Drawing.Point(161, 240)
        Me.FBtnSLREQOFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnSLREQOFF.Name = "FBtnSLREQOFF"
        Me.FBtnSLREQOFF.Size = New System.Drawing.Size(70, 30)
        Me.FBtnSLREQOFF.TabIndex = 17
        '
        'FBtnTSTROFF
        '
        Me.FBtnTSTROFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnTSTROFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnTSTROFF.ButtonText = "OFF"
        Me.FBtnTSTROFF.Flag = True
        Me.FBtnTSTROFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnTSTROFF.FrameVisible = False
        Me.FBtnTSTROFF.Location = New System.Drawing.Point(161, 270)
        Me.FBtnTSTROFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnTSTROFF.Name = "FBtnTSTROFF"
        Me.FBtnTSTROFF.Size = New System.Drawing.Size(70, 30)
        Me.FBtnTSTROFF.TabIndex = 19
        Me.FBtnTSTROFF.Visible = False
        '
        'Frame_Jogging
        '
        Me.Frame_Jogging.Controls.Add(Me.TableLayoutPanel5)
        Me.Frame_Jogging.Location = New System.Drawing.Point(260, 104)
        Me.Frame_Jogging.Name = "Frame_Jogging"
        Me.Frame_Jogging.Size = New System.Drawing.Size(242, 74)
        Me.Frame_Jogging.TabIndex = 5
        Me.Frame_Jogging.TabStop = False
        Me.Frame_Jogging.Text = "ジョグ運転"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.Controls.Add(Me.FBtnPJOG, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.FBtnNJOG, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.FBtnJOGOFF, 1, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(230, 43)
        Me.TableLayoutPanel5.TabIndex = 151
        '
        'FBtnPJOG
        '
        Me.FBtnPJOG.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FBtnPJOG.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnPJOG.ButtonText = "+"
        Me.FBtnPJOG.Flag = True
        Me.FBtnPJOG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FBtnPJOG.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnPJOG.FrameVisible = False
        Me.FBtnPJOG.Location = New System.Drawing.Point(155, 3)
        Me.FBtnPJOG.Name = "FBtnPJOG"
        Me.FBtnPJOG.Size = New System.Drawing.Size(72, 37)
        Me.FBtnPJOG.TabIndex = 2
        Me.FBtnPJOG.Tag = "1"
        '
        'FBtnNJOG
        '
        Me.FBtnNJOG.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FBtnNJOG.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnNJOG.ButtonText = "-"
        Me.FBtnNJOG.Flag = True
        Me.FBtnNJOG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FBtnNJOG.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnNJOG.FrameVisible = False
        Me.FBtnNJOG.Location = New System.Drawing.Point(3, 3)
        Me.FBtnNJOG.Name = "FBtnNJOG"
        Me.FBtnNJOG.Size = New System.Drawing.Size(70, 37)
        Me.FBtnNJOG.TabIndex = 0
        Me.FBtnNJOG.Tag = "2"
        '
        'FBtnJOGOFF
        '
        Me.FBtnJOGOFF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FBtnJOGOFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnJOGOFF.ButtonText = "停止"
        Me.FBtnJOGOFF.Flag = True
        Me.FBtnJOGOFF.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FBtnJOGOFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnJOGOFF.FrameVisible = False
        Me.FBtnJOGOFF.Location = New System.Drawing.Point(79, 3)
        Me.FBtnJOGOFF.Name = "FBtnJOGOFF"
        Me.FBtnJOGOFF.Size = New System.Drawing.Size(70, 37)
        Me.FBtnJOGOFF.TabIndex = 1
        Me.FBtnJOGOFF.Tag = "3"
        '
        'BtnExtend
        '
        Me.BtnExtend.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnExtend.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnExtend.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnExtend.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnExtend.Location = New System.Drawing.Point(749, 0)
        Me.BtnExtend.Name = "BtnExtend"
        Me.BtnExtend.Size = New System.Drawing.Size(21, 539)
        Me.BtnExtend.TabIndex = 11
        Me.BtnExtend.Text = ">"
        Me.BtnExtend.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 427.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.LblSend, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.LblRecv, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(12, 462)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(281, 69)
        Me.TableLayoutPanel6.TabIndex = 152
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 272)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(242, 83)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "トルク制限値選択"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.FBtnTSELOFF, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.FBtnTSEL0, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.FBtnTSEL1, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.FBtnTSEL3, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.FBtnTSEL2, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.FBtnTSEL4, 2, 1)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(6, 16)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(226, 60)
        Me.TableLayoutPanel7.TabIndex = 151
        '
        'FBtnTSELOFF
        '
        Me.FBtnTSELOFF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnTSELOFF.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnTSELOFF.ButtonText = "TSELOFF"
        Me.FBtnTSELOFF.Flag = True
        Me.FBtnTSELOFF.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnTSELOFF.FrameVisible = False
        Me.FBtnTSELOFF.Location = New System.Drawing.Point(0, 0)
        Me.FBtnTSELOFF.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnTSELOFF.Name = "FBtnTSELOFF"
        Me.FBtnTSELOFF.Size = New System.Drawing.Size(75, 30)
        Me.FBtnTSELOFF.TabIndex = 0
        '
        'FBtnTSEL0
        '
        Me.FBtnTSEL0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnTSEL0.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnTSEL0.ButtonText = "TSEL0"
        Me.FBtnTSEL0.Flag = True
        Me.FBtnTSEL0.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnTSEL0.FrameVisible = False
        Me.FBtnTSEL0.Location = New System.Drawing.Point(75, 0)
        Me.FBtnTSEL0.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnTSEL0.Name = "FBtnTSEL0"
        Me.FBtnTSEL0.Size = New System.Drawing.Size(75, 30)
        Me.FBtnTSEL0.TabIndex = 1
        Me.FBtnTSEL0.Tag = "0"
        '
        'FBtnTSEL1
        '
        Me.FBtnTSEL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnTSEL1.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnTSEL1.ButtonText = "TSEL1"
        Me.FBtnTSEL1.Flag = True
        Me.FBtnTSEL1.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnTSEL1.FrameVisible = False
        Me.FBtnTSEL1.Location = New System.Drawing.Point(150, 0)
        Me.FBtnTSEL1.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnTSEL1.Name = "FBtnTSEL1"
        Me.FBtnTSEL1.Size = New System.Drawing.Size(75, 30)
        Me.FBtnTSEL1.TabIndex = 2
        Me.FBtnTSEL1.Tag = "1"
        '
        'FBtnTSEL3
        '
        Me.FBtnTSEL3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnTSEL3.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnTSEL3.ButtonText = "TSEL3"
        Me.FBtnTSEL3.Flag = True
        Me.FBtnTSEL3.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnTSEL3.FrameVisible = False
        Me.FBtnTSEL3.Location = New System.Drawing.Point(75, 30)
        Me.FBtnTSEL3.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnTSEL3.Name = "FBtnTSEL3"
        Me.FBtnTSEL3.Size = New System.Drawing.Size(75, 30)
        Me.FBtnTSEL3.TabIndex = 4
        Me.FBtnTSEL3.Tag = "3"
        '
        'FBtnTSEL2
        '
        Me.FBtnTSEL2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnTSEL2.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnTSEL2.ButtonText = "TSEL2"
        Me.FBtnTSEL2.Flag = True
        Me.FBtnTSEL2.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnTSEL2.FrameVisible = False
        Me.FBtnTSEL2.Location = New System.Drawing.Point(0, 30)
        Me.FBtnTSEL2.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnTSEL2.Name = "FBtnTSEL2"
        Me.FBtnTSEL2.Size = New System.Drawing.Size(75, 30)
        Me.FBtnTSEL2.TabIndex = 3
        Me.FBtnTSEL2.Tag = "2"
        '
        'FBtnTSEL4
        '
        Me.FBtnTSEL4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FBtnTSEL4.BackColor = System.Drawing.SystemColors.Control
        Me.FBtnTSEL4.ButtonText = "TSEL4"
        Me.FBtnTSEL4.Flag = True
        Me.FBtnTSEL4.FrameColor = System.Drawing.Color.LightCoral
        Me.FBtnTSEL4.FrameVisible = False
        Me.FBtnTSEL4.Location = New System.Drawing.Point(150, 30)
        Me.FBtnTSEL4.Margin = New System.Windows.Forms.Padding(0)
        Me.FBtnTSEL4.Name = "FBtnTSEL4"
        Me.FBtnTSEL4.Size = New System.Drawing.Size(75, 30)
        Me.FBtnTSEL4.TabIndex = 5
        Me.FBtnTSEL4.Tag = "4"
        '
        'Frame_Step
        '
        Me.Frame_Step.Controls.Add(Me.TableLayoutPanel1)
        Me.Frame_Step.Controls.Add(Me.Label3)
        Me.Frame_Step.Controls.Add(Me.Label4)
        Me.Frame_Step.Location = New System.Drawing.Point(260, 184)
        Me.Frame_Step.Name = "Frame_Step"
        Me.Frame_Step.Size = New System.Drawing.Size(242, 171)
        Me.Frame_Step.TabIndex = 6
        Me.Frame_Step.TabStop = False
        Me.Frame_Step.Text = "ステップ送り"
        '
        'Frame_Other
        '
        Me.Frame_Other.Controls.Add(Me.TableLayoutPanel4)
        Me.Frame_Other.Location = New System.Drawing.Point(12, 157)
        Me.Frame_Other.Name = "Frame_Other"
        Me.Frame_Other.Size = New System.Drawing.Size(242, 110)
        Me.Frame_Other.TabIndex = 1
        Me.Frame_Other.TabStop = False
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.LblPnt, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LblPointSpecify, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.CmdTDIN, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LblTeach, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.CmdPNT, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TxtPNT, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.LblReset, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.BtnRESET, 1, 2)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(6, 14)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(230, 90)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'BtnFUKEY
        '
        Me.BtnFUKEY.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFUKEY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnFUKEY.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFUKEY.FlatAppearance.BorderSize = 0
        Me.BtnFUKEY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFUKEY.Location = New System.Drawing.Point(674, 454)
        Me.BtnFUKEY.Name = "BtnFUKEY"
        Me.BtnFUKEY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFUKEY.Size = New System.Drawing.Size(62, 33)
        Me.BtnFUKEY.TabIndex = 12
        Me.BtnFUKEY.TabStop = False
        Me.BtnFUKEY.Text = "FU開始"
        Me.BtnFUKEY.UseVisualStyleBackColor = False
        '
        'Frame_DPS
        '
        Me.Frame_DPS.Controls.Add(Me.Label5)
        Me.Frame_DPS.Controls.Add(Me.TableLayoutPanel9)
        Me.Frame_DPS.Location = New System.Drawing.Point(260, 361)
        Me.Frame_DPS.Name = "Frame_DPS"
        Me.Frame_DPS.Size = New System.Drawing.Size(242, 73)
        Me.Frame_DPS.TabIndex = 7
        Me.Frame_DPS.TabStop = False
        Me.Frame_DPS.Text = "ダイレクト位置決め"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(73, 17)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "目標位置"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 3
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.TxtDPS, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.CmdDPS, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.CmdSTOP, 2, 0)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(6, 32)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(230, 32)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'TxtDPS
        '
        Me.TxtDPS.AcceptsReturn = True
        Me.TxtDPS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDPS.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDPS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDPS.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtDPS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDPS.Location = New System.Drawing.Point(8, 6)
        Me.TxtDPS.MaxLength = 11
        Me.TxtDPS.Name = "TxtDPS"
        Me.TxtDPS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDPS.Size = New System.Drawing.Size(75, 19)
        Me.TxtDPS.TabIndex = 0
        Me.TxtDPS.Text = "0"
        Me.TxtDPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CmdDPS
        '
        Me.CmdDPS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CmdDPS.BackColor = System.Drawing.SystemColors.Control
        Me.CmdDPS.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdDPS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdDPS.Location = New System.Drawing.Point(95, 3)
        Me.CmdDPS.Name = "CmdDPS"
        Me.CmdDPS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdDPS.Size = New System.Drawing.Size(63, 26)
        Me.CmdDPS.TabIndex = 1
        Me.CmdDPS.Text = "起動"
        Me.CmdDPS.UseVisualStyleBackColor = False
        '
        'CmdSTOP
        '
        Me.CmdSTOP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CmdSTOP.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSTOP.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdSTOP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdSTOP.Location = New System.Drawing.Point(164, 3)
        Me.CmdSTOP.Name = "CmdSTOP"
        Me.CmdSTOP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdSTOP.Size = New System.Drawing.Size(63, 26)
        Me.CmdSTOP.TabIndex = 2
        Me.CmdSTOP.Text = "停止"
        Me.CmdSTOP.UseVisualStyleBackColor = False
        '
        'BtnBTCNTRST
        '
        Me.BtnBTCNTRST.BackColor = System.Drawing.SystemColors.Control
        Me.BtnBTCNTRST.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnBTCNTRST.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnBTCNTRST.FlatAppearance.BorderSize = 0
        Me.BtnBTCNTRST.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnBTCNTRST.Location = New System.Drawing.Point(305, 494)
        Me.BtnBTCNTRST.Name = "BtnBTCNTRST"
        Me.BtnBTCNTRST.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnBTCNTRST.Size = New System.Drawing.Size(62, 34)
        Me.BtnBTCNTRST.TabIndex = 153
        Me.BtnBTCNTRST.TabStop = False
        Me.BtnBTCNTRST.Text = "起動回数リセット"
        Me.BtnBTCNTRST.UseVisualStyleBackColor = False
        '
        'CommComm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(770, 539)
        Me.Controls.Add(Me.BtnBTCNTRST)
        Me.Controls.Add(Me.Frame_DPS)
        Me.Controls.Add(Me.BtnFUKEY)
        Me.Controls.Add(Me.Frame_Other)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Frame_Step)
        Me.Controls.Add(Me.BtnExtend)
        Me.Controls.Add(Me.Frame_Jogging)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.Frame_ErrorCount)
        Me.Controls.Add(Me.Frame_RewriteMecha)
        Me.Controls.Add(Me.Frame_Monitor)
        Me.Controls.Add(Me.Frame_Kihon)
        Me.Controls.Add(Me.BtnSuperUser)
        Me.Controls.Add(Me.Frame_SetVA)
        Me.Controls.Add(Me.TableLayoutPanel6)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CommComm"
        Me.Tag = "CommComm"
        Me.Text = "CommComm"
        Me.Frame_Kihon.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Frame_SetVA.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Frame_Monitor.ResumeLayout(False)
        Me.Frame_RewriteMecha.ResumeLayout(False)
        Me.Frame_RewriteMecha.PerformLayout()
        Me.Frame_ErrorCount.ResumeLayout(False)
        Me.Frame_ErrorCount.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Frame_Jogging.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.Frame_Step.ResumeLayout(False)
        Me.Frame_Other.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Frame_DPS.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
