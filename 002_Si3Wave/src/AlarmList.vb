''' <summary>
''' Fills a grid with alarm codes and their names when the form opens, and shows the selected
''' alarm's detail text below it. Both lookups use keys built from LANG_SEL and the four-digit hex
''' code. Closing only hides the form, so its rows are kept.
''' </summary>
Public Class AlarmList

    Private Sub AlarmList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer = 0
        Dim adr_hex As String
        Dim almstr As String

        Text = GetStr("almstr", 10 + Lang_Offset)
        AlmCode.HeaderText = GetStr("almstr", 1 + Lang_Offset)
        AlmName.HeaderText = GetStr("almstr", 12 + Lang_Offset)

        With DataGridView1
            ' Every 16-bit code from 0 to FFFF is tried, and only codes with a name get a row.
            ' Because rows are only appended, i always equals the index of the newest row.
            For adr As UInt32 = 0 To &HFFFF
                adr_hex = FormatHex(adr, 4)
                almstr = GetStrID("ALM" & LANG_SEL & adr_hex)
                If (almstr <> "") Then
                    .Rows.Add(1)
                    .Rows(i).Cells(AlmCode.Index).Value = adr_hex
                    .Rows(i).Cells(AlmName.Index).Value = almstr
                    i += 1
                End If
            Next
        End With

    End Sub

    Private Sub AlarmList_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling keeps the instance alive, so the load scan does not run again when the form
        ' is reshown.
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        Dim selectedIndex As Integer

        If DataGridView1.SelectedRows.Count = 0 Then Exit Sub

        selectedIndex = DataGridView1.SelectedRows(0).Index

        If (selectedIndex >= 0) Then

            ' The stored hex code, for example "0001", rebuilds the detail key in the same way as
            ' the name key.
            TextAlmDetail.Text = GetStrID("AlmDetail" & LANG_SEL & DataGridView1.Rows(selectedIndex).Cells(AlmCode.Index).Value)

        End If

    End Sub
End Class
