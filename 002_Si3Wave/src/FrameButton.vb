''' <summary>
''' A button inside a frame: the command screen shows the drive's state by drawing the frame in
''' FrameColor while FrameVisible is set (CommComm.LabelerFBtn_CommComm).
''' </summary>
Public Class FrameButton
    Inherits System.Windows.Forms.UserControl

    Private WithEvents Btn As New System.Windows.Forms.Button
    Private _FrameColor As Color = Color.LightCoral
    Private _FrameVisible As Boolean

    ''' <summary>Set by the designer for every command button; nothing reads it back.</summary>
    Public Property Flag As Boolean

    Public Sub New()
        Padding = New System.Windows.Forms.Padding(3)
        Btn.Dock = System.Windows.Forms.DockStyle.Fill
        Btn.UseVisualStyleBackColor = True
        Controls.Add(Btn)
    End Sub

    Public Property ButtonText As String
        Get
            Return Btn.Text
        End Get
        Set(value As String)
            Btn.Text = value
        End Set
    End Property

    Public Property FrameColor As Color
        Get
            Return _FrameColor
        End Get
        Set(value As Color)
            _FrameColor = value
            Invalidate()
        End Set
    End Property

    Public Property FrameVisible As Boolean
        Get
            Return _FrameVisible
        End Get
        Set(value As Boolean)
            _FrameVisible = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        ' The inner button covers all but the padding, so the fill shows as a frame around it.
        If _FrameVisible Then e.Graphics.Clear(_FrameColor)
    End Sub

    ' Pressing the inner button is a click on this control.
    Private Sub Btn_Click(sender As Object, e As EventArgs) Handles Btn.Click
        OnClick(e)
    End Sub

End Class
