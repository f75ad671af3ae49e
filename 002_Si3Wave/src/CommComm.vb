' Designer half of a Windows Forms dialog: the constructor builds its controls through
' InitializeComponent, and Dispose frees the component container before disposing the base form.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CommComm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    '--- コンポーネントディスポーザー ---
    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally ensures the base form is disposed even if releasing the container throws.
        Try
            If disposing Then
                ' components may be Nothing, so it is checked before disposing.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FBtnTSTROFF As FrameButton
    Friend WithEvents Frame_DPS As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel

    Public Const DEFAULT_HEIGHT As Integer = 470
    Public Const DEFAULT_WIDTH As Integer = 535
    ''' <summary>
    ''' The normal size equals DEFAULT_HEIGHT and DEFAULT_WIDTH, 470 by 535.
    ''' </summary>
    Private Const COMMCOMM_HEIGHT_NORMAL As Integer = 470
    Private Const COMMCOMM_WIDTH_NORMAL As Integer = 535
    Private Const COMMCOMM_HEIGHT_SUPERUSER As Integer = 560
    Private Const COMMCOMM_WIDTH_EXTENDED As Integer = 790

End Class
