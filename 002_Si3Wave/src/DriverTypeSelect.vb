''' <summary>
''' Two-button dialog that stores the chosen driver type in the public DriverType field and closes
''' with DialogResult OK for the caller to read.
''' </summary>
Public Class DriverTypeSelect
    Public DriverType As Integer

    Private Sub DriverTypeSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitStrings()
    End Sub

    Private Sub InitStrings()
        Me.Text = GetStr("PrmStr", (102 + Lang_Offset))
        LblCaption.Text = GetStr("PrmStr", (103 + Lang_Offset))
    End Sub

    Private Sub Btn02DT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn02DT.Click, Btn05DT.Click
        ' Btn05DT gives 1. Any other sender, that is Btn02DT, gives 0.
        If (sender Is Btn05DT) Then
            DriverType = 1
        Else
            DriverType = 0
        End If

        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


End Class
