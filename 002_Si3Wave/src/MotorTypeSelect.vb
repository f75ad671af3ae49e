''' <summary>
''' Dialog that fills a combo box with motor names looked up from the codes in MotorTypeCodeList.
''' When grob_serial.StsSerial.FlgINF is 1 it shows and preselects the current motor. On OK it turns
''' the selected position into an encoder resolution in the public EncReso field. Callers read
''' EncReso after a DialogResult of OK; Cancel returns without setting it.
''' </summary>
Public Class MotorTypeSelect
    Public EncReso As Integer
    ''' <summary>
    ''' Order matters here. Combo positions equal list indexes, and BtnOk_Click maps the index
    ''' ranges 0-8, 9-13 and 14-15 to resolutions, so inserting a code shifts those ranges.
    ''' </summary>
    Private MotorTypeCodeList() As Integer = {50, 51, 52, 53, _
                                   54, 55, 56, 57, _
                                   81, _
                                   0, 1, 2, 3, _
                                   4, 5, 6}

    Private Sub MotorTypeSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitStrings()
        InitPrmDisp()
    End Sub

    Private Sub InitStrings()
        Dim ind As Integer

        Me.Text = GetStr("PrmStr", (104 + Lang_Offset))
        BtnOk.Text = GetStr("BtnOK", (0 + Lang_Offset))
        BtnCancel.Text = GetStr("BtnCancel", (0 + Lang_Offset))
        LblMainCaption.Text = GetStr("PrmStr", (105 + Lang_Offset))
        LblSubCaption1.Text = GetStr("PrmStr", (106 + Lang_Offset))
        LblSubCaption2.Text = GetStr("PrmStr", (107 + Lang_Offset))
        LblSubCaption3.Text = GetStr("PrmStr", (108 + Lang_Offset))

        For ind = 0 To MotorTypeCodeList.GetUpperBound(0)
            CmbMotorType.Items.Add(GetStr("InfMotor", MotorTypeCodeList(ind))) 'InfMotorは使い方が違う。
        Next ind

    End Sub

    Private Sub InitPrmDisp()
        Dim curtype As String
        Dim oldscale As Integer

        If (grob_serial.StsSerial.FlgINF = 1) Then
            curtype = GetStr("InfMotor", grob_serial.StsSerial.CodeMotor)
            LblSubCaption1.Text += curtype

            ' FindString matches by prefix and returns -1 when no item starts with the name,
            ' leaving nothing selected.
            oldscale = CmbMotorType.FindString(curtype)
            If (oldscale <> -1) Then
                CmbMotorType.SelectedIndex = oldscale
            End If
        Else
            LblSubCaption1.Text += GetStr("PrmStr", (109 + Lang_Offset))
        End If

    End Sub

    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        Dim errorResult As Boolean = True

        'エンコーダ単位をデータから読み出し
        Select Case CmbMotorType.SelectedIndex
            ' For example, index 8, the ninth entry (code 81), still gives 10000, while index 9
            ' (code 0) gives 1600.
            Case 0 To 8
                EncReso = 10000

            Case 9 To 13
                EncReso = 1600

            Case 14 To 15
                EncReso = 800

            ' This is reached when SelectedIndex is -1 because nothing was chosen. The message is
            ' shown and the dialog stays open.
            Case Else
                MessageBox.Show( _
                    GetStr("PrmStr", (110 + Lang_Offset)), _
                    "error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                errorResult = False

        End Select

        If errorResult = True Then
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
