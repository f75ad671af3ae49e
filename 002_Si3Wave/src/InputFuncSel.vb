''' <summary>
''' Input function selection for IN0 to IN4, parameters 0-08 to 0-12 (row button tag 8 on the user
''' parameter screen); the twin of OutputFuncSel.
''' </summary>
Public Class InputFuncSel

    ''' <summary>
    ''' Highest input function code; InputFunc holds codes 0 to 111, indexed by code.
    ''' </summary>
    Const INFNC_NUM As Short = 111

    Dim InputFunc(INFNC_NUM) As String

    Const IN_NUM As Short = 5
    ''' <summary>
    ''' IN0 to IN4 are parameters 8 to 12, in combo order.
    ''' </summary>
    Const IN_PNO As Short = 8

    Friend cmbInputFunc() As System.Windows.Forms.ComboBox

    Private prmShown As Boolean

    Private Sub InputFuncSel_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short
        Dim j As Short
        Dim msg As String
        Dim cntr As Short

        ' Each item starts with its two hex digits, which OK reads back with Left(…, 2).
        cntr = 0
        For i = 0 To INFNC_NUM
            msg = grob_str.GetStr("FuncIN", i + Lang_Offset)
            If Not msg Is Nothing Then
                ' Code 10, for example, becomes "0A " followed by its text; codes with no text are
                ' skipped and not counted.
                InputFunc(i) = Hex(i).PadLeft(2, "0"c) & " " & msg
                cntr = cntr + 1
            End If
        Next i

        Me.Text = grob_str.GetStr("InputFuncSel", 0 + Lang_Offset)
        cmdOk.Text = grob_str.GetStr("InputFuncSel", 1 + Lang_Offset)
        cmdCancel.Text = grob_str.GetStr("InputFuncSel", 2 + Lang_Offset)

        cmbInputFunc = {_cmbInputFunc_0, _cmbInputFunc_1, _cmbInputFunc_2, _cmbInputFunc_3, _cmbInputFunc_4}

        For i = 0 To IN_NUM - 1
            cmbInputFunc(i).Tag = i
            ' Items are only added to an empty combo, so loading the form again does not duplicate
            ' them.
            If cmbInputFunc(i).Items.Count = 0 Then
                For j = 0 To cntr - 1
                    cmbInputFunc(i).Items.Add(InputFunc(j))
                Next j
            End If
        Next i
    End Sub

    Private Sub InputFuncSel_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated, MyBase.Shown
        Dim i As Short

        ' Activated and Shown both run this, and it also runs on every reactivation; only the
        ' first pass fills the combos, so later activations keep the user's picks.
        If prmShown Then Exit Sub
        prmShown = True

        For i = 0 To IN_NUM - 1
            ' The parameter text box holds the code in hex, so "0A" selects InputFunc(10).
            cmbInputFunc(i).Text = InputFunc(CShort("&H" & PrmInit.TxtBoxPrm(0, IN_PNO + i).Text))
        Next
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        Dim i As Short
        Dim str As String

        For i = 0 To IN_NUM - 1
            str = Microsoft.VisualBasic.Left(cmbInputFunc(i).Text, 2)
            ' A combo with empty text leaves its parameter unchanged. Otherwise the two hex digits
            ' go back to the text box, and their numeric value goes to ViewPrmUser.
            If str <> "" Then
                PrmInit.TxtBoxPrm(0, IN_PNO + i).Text = str
                ViewPrmUser(0, IN_PNO + i) = CUInt("&H" & str)
            End If
        Next
        Me.Close()
    End Sub
End Class
