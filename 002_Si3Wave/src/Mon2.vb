' Defines the Mon2 Windows form: the constructor builds its controls through InitializeComponent,
' and the class holds a tooltip, two height constants that both equal 394, and an init flag that
' starts False. Dispose releases the components container, then always runs the base disposal in
' Finally.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Mon2
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Friend Const MON2_HEIGHT_NORMAL As Integer = 394
    Friend Const MON2_HEIGHT_SUPERUSER As Integer = 394

    Friend FlgInit As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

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

End Class
