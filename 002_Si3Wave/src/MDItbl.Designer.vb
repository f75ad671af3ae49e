<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDItbl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDItbl))
        Me.PanelInfo = New System.Windows.Forms.Panel()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.PanelFormList = New System.Windows.Forms.Panel()
        Me.MenuSystem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Language = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Language_JP = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Language_EN = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSystem_MailAddress = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSystem_Password = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuResetSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSystem_Version = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDebug = New System.Windows.Forms.ToolStripMenuItem()
        Me.レジストリの初期化とリセットToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuNonSumSend = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuFile_End = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelInfo
        '
        Me.PanelInfo.BackColor = System.Drawing.Color.Transparent
        Me.PanelInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PanelInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PanelInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PanelInfo.Location = New System.Drawing.Point(0, 24)
        Me.PanelInfo.Name = "PanelInfo"
        Me.PanelInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PanelInfo.Size = New System.Drawing.Size(641, 35)
        Me.PanelInfo.TabIndex = 6
        Me.PanelInfo.TabStop = True
        '
        'StatusStrip
        '
        Me.StatusStrip.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.StatusStrip.Location = New System.Drawing.Point(0, 332)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(641, 22)
        Me.StatusStrip.TabIndex = 8
        Me.StatusStrip.Text = "StatusStrip"
        Me.StatusStrip.Visible = False
        '
        'PanelFormList
        '
        Me.PanelFormList.BackColor = System.Drawing.Color.Transparent
        Me.PanelFormList.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelFormList.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelFormList.Location = New System.Drawing.Point(0, 59)
        Me.PanelFormList.Name = "PanelFormList"
        Me.PanelFormList.Size = New System.Drawing.Size(210, 295)
        Me.PanelFormList.TabIndex = 10
        '
        'MenuSystem
        '
        Me.MenuSystem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Language, Me.MenuSystem_MailAddress, Me.MenuSystem_Password, Me.MenuResetSetting, Me.MenuSystem_Version})
        Me.MenuSystem.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.MenuSystem.Name = "MenuSystem"
        Me.MenuSystem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.MenuSystem.Size = New System.Drawing.Size(77, 20)
        Me.MenuSystem.Text = "システム(&S)"
        '
        'Menu_Language
        '
        Me.Menu_Language.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Language_JP, Me.Menu_Language_EN})
        Me.Menu_Language.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Menu_Language.Name = "Menu_Language"
        Me.Menu_Language.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.Menu_Language.Size = New System.Drawing.Size(246, 22)
        Me.Menu_Language.Text = "表示言語変更(&L)"
        Me.Menu_Language.Visible = False
        '
        'Menu_Language_JP
        '
        Me.Menu_Language_JP.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Menu_Language_JP.Name = "Menu_Language_JP"
        Me.Menu_Language_JP.Size = New System.Drawing.Size(107, 22)
        Me.Menu_Language_JP.Text = "日本語"
        '
        'Menu_Language_EN
        '
        Me.Menu_Language_EN.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Menu_Language_EN.Name = "Menu_Language_EN"
        Me.Menu_Language_EN.Size = New System.Drawing.Size(107, 22)
        Me.Menu_Language_EN.Text = "English"
        '
        'MenuSystem_MailAddress
        '
        Me.MenuSystem_MailAddress.Name = "MenuSystem_MailAddress"
        Me.MenuSystem_MailAddress.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.MenuSystem_MailAddress.Size = New System.Drawing.Size(246, 22)
        Me.MenuSystem_MailAddress.Text = "メール送信先の設定(&M)"
        '
        'MenuSystem_Password
        '
        Me.MenuSystem_Password.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuSystem_Password.Name = "MenuSystem_Password"
        Me.MenuSystem_Password.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.MenuSystem_Password.Size = New System.Drawing.Size(246, 22)
        Me.MenuSystem_Password.Text = "スーパーユーザーモード(&U)"
        '
        'MenuResetSetting
        '
        Me.MenuResetSetting.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuResetSetting.Name = "MenuResetSetting"
        Me.MenuResetSetting.ShortcutKeys = CType((((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.MenuResetSetting.Size = New System.Drawing.Size(246, 22)
        Me.MenuResetSetting.Text = "初期状態に戻す"
        '
        'MenuSystem_Version
        '
        Me.MenuSystem_Version.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuSystem_Version.Name = "MenuSystem_Version"
        Me.MenuSystem_Version.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.MenuSystem_Version.Size = New System.Drawing.Size(246, 22)
        Me.MenuSystem_Version.Text = "バージョン情報(&V)"
        '
        'mnuDebug
        '
        Me.mnuDebug.BackColor = System.Drawing.Color.LightCoral
        Me.mnuDebug.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.レジストリの初期化とリセットToolStripMenuItem, Me.ToolStripMenuItem2, Me.MenuNonSumSend})
        Me.mnuDebug.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.mnuDebug.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuDebug.Name = "mnuDebug"
        Me.mnuDebug.Size = New System.Drawing.Size(61, 20)
        Me.mnuDebug.Text = "デバッグ"
        Me.mnuDebug.Visible = False
        '
        'レジストリの初期化とリセットToolStripMenuItem
        '
        Me.レジストリの初期化とリセットToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.レジストリの初期化とリセットToolStripMenuItem.Name = "レジストリの初期化とリセットToolStripMenuItem"
        Me.レジストリの初期化とリセットToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.レジストリの初期化とリセットToolStripMenuItem.Text = "レジストリの初期化とリセット"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem2.Text = "コントロールプロパティ"
        '
        'MenuNonSumSend
        '
        Me.MenuNonSumSend.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MenuNonSumSend.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuNonSumSend.Name = "MenuNonSumSend"
        Me.MenuNonSumSend.Size = New System.Drawing.Size(213, 22)
        Me.MenuNonSumSend.Text = "サムチェック送信なし"
        Me.MenuNonSumSend.Visible = False
        '
        'MenuFile
        '
        Me.MenuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuFile_End})
        Me.MenuFile.Enabled = False
        Me.MenuFile.MergeAction = System.Windows.Forms.MergeAction.Replace
        Me.MenuFile.Name = "MenuFile"
        Me.MenuFile.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.MenuFile.Size = New System.Drawing.Size(73, 20)
        Me.MenuFile.Text = "ファイル(&F)"
        Me.MenuFile.Visible = False
        '
        'MenuFile_End
        '
        Me.MenuFile_End.Name = "MenuFile_End"
        Me.MenuFile_End.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.MenuFile_End.Size = New System.Drawing.Size(142, 22)
        Me.MenuFile_End.Text = "終了(&E)"
        '
        'MainMenu1
        '
        Me.MainMenu1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MainMenu1.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuSystem, Me.mnuDebug, Me.MenuFile})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.MdiWindowListItem = Me.mnuDebug
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(641, 24)
        Me.MainMenu1.TabIndex = 4
        '
        'MDItbl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(641, 354)
        Me.Controls.Add(Me.PanelFormList)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.PanelInfo)
        Me.Controls.Add(Me.MainMenu1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "MDItbl"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Tag = "MDItbl"
        Me.Text = "Si-Wave3"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents PanelInfo As System.Windows.Forms.Panel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Public WithEvents PanelFormList As System.Windows.Forms.Panel
    Public WithEvents MenuSystem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MenuSystem_Password As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MenuSystem_Version As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language_JP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language_EN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuResetSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDebug As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents レジストリの初期化とリセットToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuNonSumSend As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MenuFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MenuFile_End As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuSystem_MailAddress As System.Windows.Forms.ToolStripMenuItem
End Class
