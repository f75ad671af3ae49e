<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InspectSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InspectSettings))
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblDrvType_05DT = New System.Windows.Forms.Label()
        Me.LblDrvType_02DT = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BtnPath_def_tbl = New System.Windows.Forms.Button()
        Me.BtnPath_def_prm = New System.Windows.Forms.Button()
        Me.BtnPath_mprm = New System.Windows.Forms.Button()
        Me.BtnPath_itbl = New System.Windows.Forms.Button()
        Me.BtnPath_iprm = New System.Windows.Forms.Button()
        Me.LblPath_def_tbl = New System.Windows.Forms.Label()
        Me.LblPath_def_prm = New System.Windows.Forms.Label()
        Me.LblPath_mprm = New System.Windows.Forms.Label()
        Me.LblPath_itbl = New System.Windows.Forms.Label()
        Me.LblPath_iprm = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnDrvType_05DT = New System.Windows.Forms.Button()
        Me.BtnDrvType_02DT = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(369, 443)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(70, 25)
        Me.BtnOK.TabIndex = 0
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(445, 443)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(70, 25)
        Me.BtnCancel.TabIndex = 1
        Me.BtnCancel.Text = "キャンセル"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 12)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "検査対象のドライバ機種"
        '
        'LblDrvType_05DT
        '
        Me.LblDrvType_05DT.AutoSize = True
        Me.LblDrvType_05DT.BackColor = System.Drawing.Color.Orange
        Me.LblDrvType_05DT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDrvType_05DT.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblDrvType_05DT.Location = New System.Drawing.Point(142, 40)
        Me.LblDrvType_05DT.Name = "LblDrvType_05DT"
        Me.LblDrvType_05DT.Padding = New System.Windows.Forms.Padding(3)
        Me.LblDrvType_05DT.Size = New System.Drawing.Size(118, 35)
        Me.LblDrvType_05DT.TabIndex = 4
        Me.LblDrvType_05DT.Text = "Si-05DT"
        '
        'LblDrvType_02DT
        '
        Me.LblDrvType_02DT.AutoSize = True
        Me.LblDrvType_02DT.BackColor = System.Drawing.Color.Orange
        Me.LblDrvType_02DT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDrvType_02DT.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblDrvType_02DT.Location = New System.Drawing.Point(24, 40)
        Me.LblDrvType_02DT.Name = "LblDrvType_02DT"
        Me.LblDrvType_02DT.Padding = New System.Windows.Forms.Padding(3)
        Me.LblDrvType_02DT.Size = New System.Drawing.Size(118, 35)
        Me.LblDrvType_02DT.TabIndex = 3
        Me.LblDrvType_02DT.Text = "Si-02DT"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BtnPath_def_tbl)
        Me.GroupBox1.Controls.Add(Me.BtnPath_def_prm)
        Me.GroupBox1.Controls.Add(Me.BtnPath_mprm)
        Me.GroupBox1.Controls.Add(Me.BtnPath_itbl)
        Me.GroupBox1.Controls.Add(Me.BtnPath_iprm)
        Me.GroupBox1.Controls.Add(Me.LblPath_def_tbl)
        Me.GroupBox1.Controls.Add(Me.LblPath_def_prm)
        Me.GroupBox1.Controls.Add(Me.LblPath_mprm)
        Me.GroupBox1.Controls.Add(Me.LblPath_itbl)
        Me.GroupBox1.Controls.Add(Me.LblPath_iprm)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 101)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(499, 327)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "パラメータ・ポイントテーブルデータファイル指定"
        '
        'BtnPath_def_tbl
        '
        Me.BtnPath_def_tbl.Location = New System.Drawing.Point(430, 288)
        Me.BtnPath_def_tbl.Name = "BtnPath_def_tbl"
        Me.BtnPath_def_tbl.Size = New System.Drawing.Size(60, 23)
        Me.BtnPath_def_tbl.TabIndex = 12
        Me.BtnPath_def_tbl.Text = "変更"
        Me.BtnPath_def_tbl.UseVisualStyleBackColor = False
        '
        'BtnPath_def_prm
        '
        Me.BtnPath_def_prm.Location = New System.Drawing.Point(430, 228)
        Me.BtnPath_def_prm.Name = "BtnPath_def_prm"
        Me.BtnPath_def_prm.Size = New System.Drawing.Size(60, 23)
        Me.BtnPath_def_prm.TabIndex = 11
        Me.BtnPath_def_prm.Text = "変更"
        Me.BtnPath_def_prm.UseVisualStyleBackColor = False
        '
        'BtnPath_mprm
        '
        Me.BtnPath_mprm.Location = New System.Drawing.Point(430, 168)
        Me.BtnPath_mprm.Name = "BtnPath_mprm"
        Me.BtnPath_mprm.Size = New System.Drawing.Size(60, 23)
        Me.BtnPath_mprm.TabIndex = 10
        Me.BtnPath_mprm.Text = "変更"
        Me.BtnPath_mprm.UseVisualStyleBackColor = False
        '
        'BtnPath_itbl
        '
        Me.BtnPath_itbl.Location = New System.Drawing.Point(430, 108)
        Me.BtnPath_itbl.Name = "BtnPath_itbl"
        Me.BtnPath_itbl.Size = New System.Drawing.Size(60, 23)
        Me.BtnPath_itbl.TabIndex = 9
        Me.BtnPath_itbl.Text = "変更"
        Me.BtnPath_itbl.UseVisualStyleBackColor = False
        '
        'BtnPath_iprm
        '
        Me.BtnPath_iprm.Location = New System.Drawing.Point(430, 48)
        Me.BtnPath_iprm.Name = "BtnPath_iprm"
        Me.BtnPath_iprm.Size = New System.Drawing.Size(60, 23)
        Me.BtnPath_iprm.TabIndex = 7
        Me.BtnPath_iprm.Text = "変更"
        Me.BtnPath_iprm.UseVisualStyleBackColor = False
        '
        'LblPath_def_tbl
        '
        Me.LblPath_def_tbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPath_def_tbl.Location = New System.Drawing.Point(38, 283)
        Me.LblPath_def_tbl.Name = "LblPath_def_tbl"
        Me.LblPath_def_tbl.Size = New System.Drawing.Size(386, 28)
        Me.LblPath_def_tbl.TabIndex = 7
        Me.LblPath_def_tbl.Text = "def_tbl"
        '
        'LblPath_def_prm
        '
        Me.LblPath_def_prm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPath_def_prm.Location = New System.Drawing.Point(38, 223)
        Me.LblPath_def_prm.Name = "LblPath_def_prm"
        Me.LblPath_def_prm.Size = New System.Drawing.Size(386, 28)
        Me.LblPath_def_prm.TabIndex = 8
        Me.LblPath_def_prm.Text = "def_prm"
        '
        'LblPath_mprm
        '
        Me.LblPath_mprm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPath_mprm.Location = New System.Drawing.Point(38, 163)
        Me.LblPath_mprm.Name = "LblPath_mprm"
        Me.LblPath_mprm.Size = New System.Drawing.Size(386, 28)
        Me.LblPath_mprm.TabIndex = 7
        Me.LblPath_mprm.Text = "mprm"
        '
        'LblPath_itbl
        '
        Me.LblPath_itbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPath_itbl.Location = New System.Drawing.Point(38, 103)
        Me.LblPath_itbl.Name = "LblPath_itbl"
        Me.LblPath_itbl.Size = New System.Drawing.Size(386, 28)
        Me.LblPath_itbl.TabIndex = 6
        Me.LblPath_itbl.Text = "itbl"
        '
        'LblPath_iprm
        '
        Me.LblPath_iprm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPath_iprm.Location = New System.Drawing.Point(38, 43)
        Me.LblPath_iprm.Name = "LblPath_iprm"
        Me.LblPath_iprm.Size = New System.Drawing.Size(386, 28)
        Me.LblPath_iprm.TabIndex = 5
        Me.LblPath_iprm.Text = "iprm"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 265)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(189, 12)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "工場出荷ポイントテーブルデータファイル"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(17, 205)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(159, 12)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "工場出荷パラメータデータファイル"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(174, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "モータ機種別パラメータデータファイル"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(177, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "検査用ポイントテーブルデータファイル"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "検査用パラメータデータファイル"
        '
        'BtnDrvType_05DT
        '
        Me.BtnDrvType_05DT.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnDrvType_05DT.Location = New System.Drawing.Point(142, 40)
        Me.BtnDrvType_05DT.Name = "BtnDrvType_05DT"
        Me.BtnDrvType_05DT.Size = New System.Drawing.Size(118, 35)
        Me.BtnDrvType_05DT.TabIndex = 9
        Me.BtnDrvType_05DT.Text = "Si-05DT"
        Me.BtnDrvType_05DT.UseVisualStyleBackColor = False
        '
        'BtnDrvType_02DT
        '
        Me.BtnDrvType_02DT.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnDrvType_02DT.Location = New System.Drawing.Point(24, 40)
        Me.BtnDrvType_02DT.Name = "BtnDrvType_02DT"
        Me.BtnDrvType_02DT.Size = New System.Drawing.Size(118, 35)
        Me.BtnDrvType_02DT.TabIndex = 8
        Me.BtnDrvType_02DT.Text = "Si-02DT"
        Me.BtnDrvType_02DT.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'InspectSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(530, 479)
        Me.Controls.Add(Me.BtnDrvType_05DT)
        Me.Controls.Add(Me.BtnDrvType_02DT)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblDrvType_05DT)
        Me.Controls.Add(Me.LblDrvType_02DT)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOK)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InspectSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "InspectSettings"
        Me.Text = "ドライバ検査設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblDrvType_05DT As System.Windows.Forms.Label
    Friend WithEvents LblDrvType_02DT As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblPath_iprm As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LblPath_itbl As System.Windows.Forms.Label
    Friend WithEvents BtnPath_def_tbl As System.Windows.Forms.Button
    Friend WithEvents BtnPath_def_prm As System.Windows.Forms.Button
    Friend WithEvents BtnPath_mprm As System.Windows.Forms.Button
    Friend WithEvents BtnPath_itbl As System.Windows.Forms.Button
    Friend WithEvents BtnPath_iprm As System.Windows.Forms.Button
    Friend WithEvents LblPath_def_tbl As System.Windows.Forms.Label
    Friend WithEvents LblPath_def_prm As System.Windows.Forms.Label
    Friend WithEvents LblPath_mprm As System.Windows.Forms.Label
    Friend WithEvents BtnDrvType_05DT As System.Windows.Forms.Button
    Friend WithEvents BtnDrvType_02DT As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
