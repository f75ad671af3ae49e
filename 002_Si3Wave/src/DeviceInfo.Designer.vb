<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeviceInfo
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.TimerReply = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSts = New System.Windows.Forms.Timer(Me.components)
        Me.BtnOnOffLine = New System.Windows.Forms.Button()
        Me.LabelAxis = New System.Windows.Forms.Label()
        Me.LblDSEL = New System.Windows.Forms.Label()
        Me.LblMSEL = New System.Windows.Forms.Label()
        Me.LblROMV = New System.Windows.Forms.Label()
        Me.lblRebootCaution = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.SerialPort1.Parity = System.IO.Ports.Parity.Even
        Me.TimerReply.Interval = 1000
        Me.TimerSts.Interval = 1000
        Me.BtnOnOffLine.Location = New System.Drawing.Point(3, 4)
        Me.BtnOnOffLine.Name = "BtnOnOffLine"
        Me.BtnOnOffLine.Size = New System.Drawing.Size(75, 25)
        Me.BtnOnOffLine.TabIndex = 0
        Me.LabelAxis.Location = New System.Drawing.Point(84, 9)
        Me.LabelAxis.Name = "LabelAxis"
        Me.LabelAxis.Size = New System.Drawing.Size(40, 16)
        Me.LblDSEL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDSEL.Location = New System.Drawing.Point(128, 7)
        Me.LblDSEL.Name = "LblDSEL"
        Me.LblDSEL.Size = New System.Drawing.Size(170, 20)
        Me.LblDSEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblMSEL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMSEL.Location = New System.Drawing.Point(302, 7)
        Me.LblMSEL.Name = "LblMSEL"
        Me.LblMSEL.Size = New System.Drawing.Size(170, 20)
        Me.LblMSEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblROMV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblROMV.Location = New System.Drawing.Point(476, 7)
        Me.LblROMV.Name = "LblROMV"
        Me.LblROMV.Size = New System.Drawing.Size(50, 20)
        Me.LblROMV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRebootCaution.ForeColor = System.Drawing.Color.Red
        Me.lblRebootCaution.Location = New System.Drawing.Point(530, 9)
        Me.lblRebootCaution.Name = "lblRebootCaution"
        Me.lblRebootCaution.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(641, 33)
        Me.Controls.Add(Me.BtnOnOffLine)
        Me.Controls.Add(Me.LabelAxis)
        Me.Controls.Add(Me.LblDSEL)
        Me.Controls.Add(Me.LblMSEL)
        Me.Controls.Add(Me.LblROMV)
        Me.Controls.Add(Me.lblRebootCaution)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DeviceInfo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents TimerReply As System.Windows.Forms.Timer
    Friend WithEvents TimerSts As System.Windows.Forms.Timer
    Friend WithEvents BtnOnOffLine As System.Windows.Forms.Button
    Friend WithEvents LabelAxis As System.Windows.Forms.Label
    Friend WithEvents LblDSEL As System.Windows.Forms.Label
    Friend WithEvents LblMSEL As System.Windows.Forms.Label
    Friend WithEvents LblROMV As System.Windows.Forms.Label
    Friend WithEvents lblRebootCaution As System.Windows.Forms.Label
End Class
