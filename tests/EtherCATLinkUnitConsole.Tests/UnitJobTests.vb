' Tests SerialCtrl, the Parameter window and the PassWord dialog directly, with no port open. They
' use the default form instances from MyProject.Forms, which the "Forms" collection shares with
' DeviceJobTests, so those tests never run alongside these. EditValue commits text through the
' grid's editor and reads the stored cell back, so any clamping appears in its result.
Imports EtherCATLinkUnitConsole
Imports EtherCATLinkUnitConsole.My

' The jobs of 001 that need no unit: framing, the parameter grid's range rule, the password dialog.
<Collection("Forms")>
Public Class UnitJobTests

    <Fact>
    Public Sub FramesCommandAndSplitsReply()
        Dim sc As New SerialCtrl
        ' Sent frames end with EOT, while replies end with ETX.
        Assert.Equal(ChrW(2) & "9A;LPR;1" & ChrW(4), sc.MakeSendString("LPR;1"))

        ' Without an ETX, ReceivePortData returns False.
        Assert.False(sc.ReceivePortData(ChrW(2) & "9A;LMP;"))
        Assert.True(sc.ReceivePortData(ChrW(2) & "9A;LMP;30001" & ChrW(3)))
        ' RecvDt holds the reply's fields, split on ";".
        Assert.Equal({"9A", "LMP", "30001"}, sc.RecvDt.Take(3).ToArray())
    End Sub

    ' Types into a value cell through the grid's own editing, as a user does.
    Private Shared Function EditValue(row As Integer, text As String) As String
        Dim grid = MyProject.Forms.Parameter.GridViewLinkUnit
        grid.CurrentCell = grid.Rows(row).Cells(MyProject.Forms.Parameter.ColumnPrmValue.Index)
        grid.BeginEdit(True)
        ' Committing through the editing control runs the grid's own value check, which setting
        ' Value directly would bypass.
        grid.EditingControl.Text = text
        grid.EndEdit()
        Return grid.Rows(row).Cells(MyProject.Forms.Parameter.ColumnPrmValue.Index).Value.ToString()
    End Function

    <Fact>
    Public Sub ParameterWindowListsNamedRowsAndClampsEdits()
        Dim frm = MyProject.Forms.Parameter
        frm.Show()
        Assert.Equal(50, frm.GridViewLinkUnit.Rows.Count)
        Assert.Equal("0Ah", frm.GridViewLinkUnit.Rows(9).HeaderCell.Value)
        Assert.Equal("Parameter 0Ah", frm.GridViewLinkUnit.Rows(9).Cells(frm.ColumnPrmName.Index).Value)

        Assert.Equal("1234", EditValue(3, "1234"))
        ' 70000 becomes 65535, while "-5" and "abc" become 0. LinkPrmStr(3) then shows that the
        ' last entry reached the array.
        Assert.Equal("65535", EditValue(3, "70000"))
        Assert.Equal("0", EditValue(3, "-5"))
        Assert.Equal("0", EditValue(3, "abc"))
        Assert.Equal("0", frm.LinkPrmStr(3))

        ' Closing only hides the default instance, so later tests can still use it.
        frm.Close()
        Assert.False(frm.Visible)
        Assert.False(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub PasswordDialogAcceptsOnlyItsWord()
        Dim dlg = MyProject.Forms.PassWord
        dlg.Show()
        dlg.TxtPassWord.Text = "EtherCAT"
        dlg.BtnOK.PerformClick()
        Assert.Equal(DialogResult.OK, dlg.DialogResult)

        dlg = MyProject.Forms.PassWord
        dlg.Show()
        dlg.TxtPassWord.Text = "ethercat"
        ' Started before the click, the dismisser closes and records the wrong-word warning.
        Dim warned = TestUi.DismissMessageBoxes()
        dlg.BtnOK.PerformClick()
        Assert.Equal(DialogResult.Cancel, dlg.DialogResult)
        Assert.Equal(1, warned.Count)
    End Sub

End Class
