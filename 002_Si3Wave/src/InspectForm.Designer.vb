<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InspectForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InspectForm))
        Me.LblDrvType_02DT = New System.Windows.Forms.Label()
        Me.LblDrvType_05DT = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnDataSet_Inspect = New System.Windows.Forms.Button()
        Me.BtnDataSet_Default = New System.Windows.Forms.Button()
        Me.BtnSetting = New System.Windows.Forms.Button()
        Me.BtnDrvType_02DT = New System.Windows.Forms.Button()
        Me.BtnDrvType_05DT = New System.Windows.Forms.Button()
        Me.SuspendLayout()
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
        Me.LblDrvType_02DT.TabIndex = 0
        Me.LblDrvType_02DT.Text = "Si-02DT"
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
        Me.LblDrvType_05DT.TabIndex = 1
        Me.LblDrvType_05DT.Text = "Si-05DT"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "検査対象のドライバ機種"
        '
        'BtnDataSet_Inspect
        '
        Me.BtnDataSet_Inspect.BackColor = System.Drawing.Color.Lime
        Me.BtnDataSet_Inspect.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnDataSet_Inspect.Location = New System.Drawing.Point(24, 96)
        Me.BtnDataSet_Inspect.Name = "BtnDataSet_Inspect"
        Me.BtnDataSet_Inspect.Size = New System.Drawing.Size(235, 37)
        Me.BtnDataSet_Inspect.TabIndex = 3
        Me.BtnDataSet_Inspect.Text = "検査用データ書込"
        Me.BtnDataSet_Inspect.UseVisualStyleBackColor = False
        '
        'BtnDataSet_Default
        '
        Me.BtnDataSet_Default.BackColor = System.Drawing.Color.Yellow
        Me.BtnDataSet_Default.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnDataSet_Default.Location = New System.Drawing.Point(24, 150)
        Me.BtnDataSet_Default.Name = "BtnDataSet_Default"
        Me.BtnDataSet_Default.Size = New System.Drawing.Size(235, 37)
        Me.BtnDataSet_Default.TabIndex = 4
        Me.BtnDataSet_Default.Text = "工場出荷データ書込"
        Me.BtnDataSet_Default.UseVisualStyleBackColor = False
        '
        'BtnSetting
        '
        Me.BtnSetting.Location = New System.Drawing.Point(185, 210)
        Me.BtnSetting.Name = "BtnSetting"
        Me.BtnSetting.Size = New System.Drawing.Size(75, 23)
        Me.BtnSetting.TabIndex = 5
        Me.BtnSetting.Text = "設定変更"
        Me.BtnSetting.UseVisualStyleBackColor = False
        '
        'BtnDrvType_02DT
        '
        Me.BtnDrvType_02DT.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnDrvType_02DT.Location = New System.Drawing.Point(24, 40)
        Me.BtnDrvType_02DT.Name = "BtnDrvType_02DT"
        Me.BtnDrvType_02DT.Size = New System.Drawing.Size(118, 35)
        Me.BtnDrvType_02DT.TabIndex = 6
        Me.BtnDrvType_02DT.Text = "Si-02DT"
        Me.BtnDrvType_02DT.UseVisualStyleBackColor = False
        '
        'BtnDrvType_05DT
        '
        Me.BtnDrvType_05DT.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnDrvType_05DT.Location = New System.Drawing.Point(142, 40)
        Me.BtnDrvType_05DT.Name = "BtnDrvType_05DT"
        Me.BtnDrvType_05DT.Size = New System.Drawing.Size(118, 35)
        Me.BtnDrvType_05DT.TabIndex = 7
        Me.BtnDrvType_05DT.Text = "Si-05DT"
        Me.BtnDrvType_05DT.UseVisualStyleBackColor = False
        '
        'InspectForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(283, 245)
        Me.Controls.Add(Me.BtnDrvType_05DT)
        Me.Controls.Add(Me.BtnDrvType_02DT)
        Me.Controls.Add(Me.BtnSetting)
        Me.Controls.Add(Me.BtnDataSet_Default)
        Me.Controls.Add(Me.BtnDataSet_Inspect)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblDrvType_05DT)
        Me.Controls.Add(Me.LblDrvType_02DT)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InspectForm"
        Me.Tag = "InspectForm"
        Me.Text = "ドライバ検査ショートカット"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblDrvType_02DT As System.Windows.Forms.Label
    Friend WithEvents LblDrvType_05DT As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnDataSet_Inspect As System.Windows.Forms.Button
    Friend WithEvents BtnDataSet_Default As System.Windows.Forms.Button
    Friend WithEvents BtnSetting As System.Windows.Forms.Button
    Friend WithEvents BtnDrvType_02DT As System.Windows.Forms.Button
    Friend WithEvents BtnDrvType_05DT As System.Windows.Forms.Button

End Class
