<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormListTree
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
        Me.TreeFormList = New System.Windows.Forms.TreeView()
        Me.BtnAxisChange = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TreeFormList
        '
        Me.TreeFormList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeFormList.BackColor = System.Drawing.SystemColors.Window
        Me.TreeFormList.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TreeFormList.Indent = 19
        Me.TreeFormList.ItemHeight = 20
        Me.TreeFormList.Location = New System.Drawing.Point(0, 30)
        Me.TreeFormList.Name = "TreeFormList"
        Me.TreeFormList.Size = New System.Drawing.Size(210, 598)
        Me.TreeFormList.TabIndex = 0
        '
        'BtnAxisChange
        '
        Me.BtnAxisChange.BackColor = System.Drawing.SystemColors.Control
        Me.BtnAxisChange.Location = New System.Drawing.Point(2, 4)
        Me.BtnAxisChange.Name = "BtnAxisChange"
        Me.BtnAxisChange.Size = New System.Drawing.Size(203, 23)
        Me.BtnAxisChange.TabIndex = 1
        Me.BtnAxisChange.Text = "接続軸の切替"
        Me.BtnAxisChange.UseVisualStyleBackColor = False
        '
        'FormListTree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(210, 628)
        Me.Controls.Add(Me.BtnAxisChange)
        Me.Controls.Add(Me.TreeFormList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormListTree"
        Me.Text = "FormListTree"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TreeFormList As System.Windows.Forms.TreeView
    Friend WithEvents BtnAxisChange As System.Windows.Forms.Button
End Class
