<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DrName
#Region "Windows フォーム デザイナーで生成されたコード "

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BtnOK = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.TxtSerial = New System.Windows.Forms.TextBox
        Me.TxtAxisName = New System.Windows.Forms.TextBox
        Me.LblNameAxis = New System.Windows.Forms.Label
        Me.LblNameSerial = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LblDrvModel = New System.Windows.Forms.Label
        Me.LblNameModel = New System.Windows.Forms.Label
        Me.LblMotorModel = New System.Windows.Forms.Label
        Me.LblMotorSerial = New System.Windows.Forms.Label
        Me.LblNameDriver = New System.Windows.Forms.Label
        Me.LblNameMotor = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'BtnOK
        '
        Me.BtnOK.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnOK.Location = New System.Drawing.Point(285, 103)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOK.Size = New System.Drawing.Size(70, 25)
        Me.BtnOK.TabIndex = 9
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancel.Location = New System.Drawing.Point(365, 103)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancel.Size = New System.Drawing.Size(70, 25)
        Me.BtnCancel.TabIndex = 8
        Me.BtnCancel.Text = "キャンセル"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'TxtSerial
        '
        Me.TxtSerial.AcceptsReturn = True
        Me.TxtSerial.BackColor = System.Drawing.SystemColors.Control
        Me.TxtSerial.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtSerial.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSerial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtSerial.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TxtSerial.Location = New System.Drawing.Point(257, 47)
        Me.TxtSerial.MaxLength = 20
        Me.TxtSerial.Name = "TxtSerial"
        Me.TxtSerial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtSerial.Size = New System.Drawing.Size(177, 20)
        Me.TxtSerial.TabIndex = 7
        Me.TxtSerial.Text = "05ABCDEF01"
        '
        'TxtAxisName
        '
        Me.TxtAxisName.AcceptsReturn = True
        Me.TxtAxisName.BackColor = System.Drawing.SystemColors.Window
        Me.TxtAxisName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtAxisName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAxisName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtAxisName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TxtAxisName.Location = New System.Drawing.Point(80, 14)
        Me.TxtAxisName.MaxLength = 16
        Me.TxtAxisName.Name = "TxtAxisName"
        Me.TxtAxisName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtAxisName.Size = New System.Drawing.Size(177, 20)
        Me.TxtAxisName.TabIndex = 6
        Me.TxtAxisName.Text = "SAMPLEAXISNAME012345"
        '
        'LblNameAxis
        '
        Me.LblNameAxis.BackColor = System.Drawing.SystemColors.Control
        Me.LblNameAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblNameAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNameAxis.Location = New System.Drawing.Point(8, 18)
        Me.LblNameAxis.Name = "LblNameAxis"
        Me.LblNameAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblNameAxis.Size = New System.Drawing.Size(65, 17)
        Me.LblNameAxis.TabIndex = 11
        Me.LblNameAxis.Text = "Axis name"
        Me.LblNameAxis.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblNameSerial
        '
        Me.LblNameSerial.BackColor = System.Drawing.SystemColors.Control
        Me.LblNameSerial.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblNameSerial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNameSerial.Location = New System.Drawing.Point(362, 9)
        Me.LblNameSerial.Name = "LblNameSerial"
        Me.LblNameSerial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblNameSerial.Size = New System.Drawing.Size(80, 17)
        Me.LblNameSerial.TabIndex = 10
        Me.LblNameSerial.Text = "シリアル"
        Me.LblNameSerial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblNameSerial.Visible = False
        '
        'LblDrvModel
        '
        Me.LblDrvModel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDrvModel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblDrvModel.Location = New System.Drawing.Point(80, 46)
        Me.LblDrvModel.Name = "LblDrvModel"
        Me.LblDrvModel.Size = New System.Drawing.Size(177, 20)
        Me.LblDrvModel.TabIndex = 12
        Me.LblDrvModel.Text = "Si-02DT"
        Me.LblDrvModel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNameModel
        '
        Me.LblNameModel.BackColor = System.Drawing.SystemColors.Control
        Me.LblNameModel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblNameModel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNameModel.Location = New System.Drawing.Point(293, 9)
        Me.LblNameModel.Name = "LblNameModel"
        Me.LblNameModel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblNameModel.Size = New System.Drawing.Size(80, 17)
        Me.LblNameModel.TabIndex = 13
        Me.LblNameModel.Text = "型式"
        Me.LblNameModel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblNameModel.Visible = False
        '
        'LblMotorModel
        '
        Me.LblMotorModel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMotorModel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblMotorModel.Location = New System.Drawing.Point(80, 70)
        Me.LblMotorModel.Name = "LblMotorModel"
        Me.LblMotorModel.Size = New System.Drawing.Size(177, 20)
        Me.LblMotorModel.TabIndex = 14
        Me.LblMotorModel.Text = "SM-02MT"
        Me.LblMotorModel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMotorSerial
        '
        Me.LblMotorSerial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMotorSerial.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblMotorSerial.Location = New System.Drawing.Point(257, 70)
        Me.LblMotorSerial.Name = "LblMotorSerial"
        Me.LblMotorSerial.Size = New System.Drawing.Size(177, 20)
        Me.LblMotorSerial.TabIndex = 15
        Me.LblMotorSerial.Text = "05ABCDEF01"
        Me.LblMotorSerial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNameDriver
        '
        Me.LblNameDriver.BackColor = System.Drawing.SystemColors.Control
        Me.LblNameDriver.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblNameDriver.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNameDriver.Location = New System.Drawing.Point(8, 50)
        Me.LblNameDriver.Name = "LblNameDriver"
        Me.LblNameDriver.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblNameDriver.Size = New System.Drawing.Size(65, 17)
        Me.LblNameDriver.TabIndex = 16
        Me.LblNameDriver.Text = "Driver"
        Me.LblNameDriver.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblNameMotor
        '
        Me.LblNameMotor.BackColor = System.Drawing.SystemColors.Control
        Me.LblNameMotor.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblNameMotor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNameMotor.Location = New System.Drawing.Point(8, 74)
        Me.LblNameMotor.Name = "LblNameMotor"
        Me.LblNameMotor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblNameMotor.Size = New System.Drawing.Size(65, 17)
        Me.LblNameMotor.TabIndex = 17
        Me.LblNameMotor.Text = "Motor"
        Me.LblNameMotor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DrName
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(454, 139)
        Me.Controls.Add(Me.LblNameMotor)
        Me.Controls.Add(Me.LblNameDriver)
        Me.Controls.Add(Me.LblMotorSerial)
        Me.Controls.Add(Me.LblMotorModel)
        Me.Controls.Add(Me.LblNameModel)
        Me.Controls.Add(Me.LblDrvModel)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.TxtSerial)
        Me.Controls.Add(Me.TxtAxisName)
        Me.Controls.Add(Me.LblNameAxis)
        Me.Controls.Add(Me.LblNameSerial)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(403, 289)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DrName"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "軸名称の設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents BtnOK As System.Windows.Forms.Button
    Public WithEvents BtnCancel As System.Windows.Forms.Button
    Public WithEvents TxtSerial As System.Windows.Forms.TextBox
    Public WithEvents TxtAxisName As System.Windows.Forms.TextBox
    Public WithEvents LblNameAxis As System.Windows.Forms.Label
    Public WithEvents LblNameSerial As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LblDrvModel As System.Windows.Forms.Label
    Public WithEvents LblNameModel As System.Windows.Forms.Label
    Friend WithEvents LblMotorModel As System.Windows.Forms.Label
    Friend WithEvents LblMotorSerial As System.Windows.Forms.Label
    Public WithEvents LblNameDriver As System.Windows.Forms.Label
    Public WithEvents LblNameMotor As System.Windows.Forms.Label
#End Region 
End Class
