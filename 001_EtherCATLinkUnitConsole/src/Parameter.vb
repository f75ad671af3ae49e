''' <summary>
''' A form that keeps a table of 50 link unit parameter values as strings and shows them in a grid.
''' Load fills each row's name from resources and starts every value at "0". A value edit is clamped
''' against a range from resources and written back to the table. The read and write buttons disable
''' the controls, set PrmRWnum to 1 and hand an LPR or LPW command to MainForm.
''' </summary>
Public Class Parameter

    '=== DECLARE ===
    Public Const LinkPrmSize As Integer = 50        'Unit Parameter 50個
    Public Const SysPrmSize As Integer = 50         'System Parameter 50個
    Public LinkPrmStr(LinkPrmSize - 1) As String     'Parameters control structure

    Public PrmRWnum As Integer                      'Link Unit Parameter R/W: 0 none, n the parameter now read or written
    Public PrmReadFIN As Boolean

    'Control of the read and write with Unit

    Private Sub Parameter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strVal As String

        For i As Integer = 0 To LinkPrmSize - 1
            GridViewLinkUnit.Rows.Add()
            ' Row headers are 1-based hex, so row index 9 shows "0Ah".
            GridViewLinkUnit.Rows(i).HeaderCell.Value = (i + 1).ToString("X2") & "h"
            ' Resource keys use a 3-digit, 1-based suffix, so i = 9 reads "LinkUnitPrmName010".
            strVal = My.Resources.ResourceManager.GetString("LinkUnitPrmName" & Microsoft.VisualBasic.Right(("000" & (i + 1)), 3))
            GridViewLinkUnit.Rows(i).Cells(ColumnPrmName.Index).Value = strVal
            LinkPrmStr(i) = "0"
        Next

        RefreshLinkPrmView()

        PrmRWnum = 0

        PrmReadFIN = False
    End Sub

    '見ての通り、このフォームを閉じられなくする
    Private Sub Parameter_Closing( _
            ByVal sender As Object, _
            ByVal e As System.ComponentModel.CancelEventArgs _
            ) Handles Me.Closing
        ' Cancelling and hiding keeps this form instance and its LinkPrmStr table alive for later
        ' reads and writes.
        e.Cancel = True
        Me.Hide()
    End Sub

    'ValueセルをChengeした場合
    Private Sub GridViewLinkUnit_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridViewLinkUnit.CellEndEdit

        Dim strVal As String
        Dim strOut As String

        'Check for changes of Value data 
        If e.ColumnIndex <> ColumnPrmValue.Index Then Exit Sub

        ' The range resource is a "min/max" string for this row.
        strVal = My.Resources.ResourceManager.GetString("LinkUnitPrmRange" & Microsoft.VisualBasic.Right(("000" & (e.RowIndex + 1)), 3))

        strOut = DataMinMax(GridViewLinkUnit.Rows(e.RowIndex).Cells(ColumnPrmValue.Index).Value.ToString, strVal)

        ' "--" marks non-numeric or unconvertible input, so the previous table value is kept and
        ' put back into the cell below.
        If strOut <> "--" Then
            LinkPrmStr(e.RowIndex) = strOut
        End If

        GridViewLinkUnit.Rows(e.RowIndex).Cells(ColumnPrmValue.Index).Value = LinkPrmStr(e.RowIndex)

    End Sub

    '--Read the Paramter already prepared from Unit
    Private Sub BtnReadUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReadUnit.Click
        EnableControls(False)

        ' Parameter 1 is the first one in progress, matching the ";1" in the command.
        PrmRWnum = 1

        MainForm.SetManualSendData("LPR;1")
    End Sub

    '--Write Value Table to Unit
    Private Sub BtnWriteUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWriteUnit.Click
        EnableControls(False)

        PrmRWnum = 1
        ' Only the first table value is sent, converted to hexadecimal, so "255" goes out as
        ' "LPW;1;FF".
        MainForm.SetManualSendData("LPW;1;" & Hex(LinkPrmStr(0)))
    End Sub

    '--Refresh the View of Value Parameter Structure
    Public Sub RefreshLinkPrmView()
        For i As Integer = 0 To LinkPrmSize - 1
            GridViewLinkUnit.Rows(i).Cells(ColumnPrmValue.Index).Value = LinkPrmStr(i)
        Next
    End Sub

    Public Sub EnableControls(ByVal fg As Boolean)
        BtnReadUnit.Enabled = fg
        ' Write is enabled only when enabling and PrmReadFIN is set, so a read must finish first.
        If PrmReadFIN And fg = True Then
            BtnWriteUnit.Enabled = fg
        Else
            BtnWriteUnit.Enabled = False
        End If
    End Sub
    '---Check MinMax (strRange) value and Replace by min or max
    Private Function DataMinMax(ByVal strSrc As String, ByVal strRange As String) As String
        Dim Min As Long
        Dim Max As Long
        Dim lngVal As Long

        DataMinMax = "--"

        Try
            If IsNumeric(strSrc) Then
                ' An empty range becomes "0/0", which clamps every value to 0.
                If strRange = "" Then strRange = "0/0"
                ' For "10/200", InStr returns 3, so Min takes the left 2 characters and Max the
                ' right 3; input 250 returns "200" and input 5 returns "10".
                Min = Val(Microsoft.VisualBasic.Left(strRange, Microsoft.VisualBasic.InStr(strRange, "/") - 1))
                Max = Val(Microsoft.VisualBasic.Right(strRange, Microsoft.VisualBasic.Len(strRange) - Microsoft.VisualBasic.InStr(strRange, "/")))
                lngVal = CLng(strSrc)

                If lngVal > Max Then
                    DataMinMax = Max.ToString
                Else
                    If lngVal < Min Then
                        DataMinMax = Min.ToString
                    Else
                        DataMinMax = lngVal.ToString
                    End If
                End If
            End If
        Catch ex As Exception
        End Try

    End Function

End Class
