<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InputFuncSel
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

    ' One row per input: a label IN0 to IN4 and its function combo, laid out as in OutputFuncSel.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._cmbInputFunc_0 = New System.Windows.Forms.ComboBox
        Me._cmbInputFunc_1 = New System.Windows.Forms.ComboBox
        Me._cmbInputFunc_2 = New System.Windows.Forms.ComboBox
        Me._cmbInputFunc_3 = New System.Windows.Forms.ComboBox
        Me._cmbInputFunc_4 = New System.Windows.Forms.ComboBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOk = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Dim combos() As System.Windows.Forms.ComboBox = {Me._cmbInputFunc_0, Me._cmbInputFunc_1, Me._cmbInputFunc_2, Me._cmbInputFunc_3, Me._cmbInputFunc_4}
        For i As Integer = 0 To combos.Length - 1
            Dim lbl As New System.Windows.Forms.Label
            lbl.Location = New System.Drawing.Point(13, 13 + 24 * i)
            lbl.Size = New System.Drawing.Size(45, 17)
            lbl.Text = "IN" & i.ToString
            lbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            combos(i).DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            combos(i).Location = New System.Drawing.Point(70, 13 + 24 * i)
            combos(i).Name = "_cmbInputFunc_" & i.ToString
            combos(i).Size = New System.Drawing.Size(200, 20)
            combos(i).TabIndex = i
            Me.Controls.Add(lbl)
            Me.Controls.Add(combos(i))
        Next
        Me.cmdOk.Location = New System.Drawing.Point(94, 144)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(81, 25)
        Me.cmdOk.TabIndex = 5
        Me.cmdOk.Text = "OK"
        Me.cmdCancel.Location = New System.Drawing.Point(181, 144)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(89, 25)
        Me.cmdCancel.TabIndex = 6
        Me.cmdCancel.Text = "Cancel"
        Me.ClientSize = New System.Drawing.Size(284, 181)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InputFuncSel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents _cmbInputFunc_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cmbInputFunc_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cmbInputFunc_2 As System.Windows.Forms.ComboBox
    Public WithEvents _cmbInputFunc_3 As System.Windows.Forms.ComboBox
    Public WithEvents _cmbInputFunc_4 As System.Windows.Forms.ComboBox
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOk As System.Windows.Forms.Button

End Class
