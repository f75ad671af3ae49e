''' <summary>
''' Edits a drive type and its five file paths for grob_tbl.FrmInspect, working on copies until OK
''' is pressed. Load copies the type and both path sets, the buttons change those copies, and
''' ShowSettings redraws the form from the set that the type selects. OK writes back the type and
''' that type's path set only, and Cancel discards every change.
''' </summary>
Public Class InspectSettings
    ''' <summary>
    ''' Working drive type; the type buttons set it to 0 or 1, and it indexes FilePath_tmp.
    ''' </summary>
    Private DrvType_tmp As Integer
    ''' <summary>
    ''' Two entries, one path set per drive type.
    ''' </summary>
    Public FilePath_tmp(1) As InspectForm.FILEPATH_STRUCTURE

    Private Sub InspectSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With grob_tbl.FrmInspect
            DrvType_tmp = .DrvType
            FilePath_tmp(0) = .FilePath(0)
            FilePath_tmp(1) = .FilePath(1)
            ShowSettings()
        End With
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        grob_tbl.FrmInspect.DrvType = DrvType_tmp
        ' Only the entry for the chosen type is copied back, so path edits made under the other
        ' type before switching are not saved.
        grob_tbl.FrmInspect.FilePath(DrvType_tmp) = FilePath_tmp(DrvType_tmp)
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

    Private Sub BtnDrvType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDrvType_02DT.Click, BtnDrvType_05DT.Click
        ' Clicking the 02DT button selects type 0; ShowSettings then hides it and shows 05DT, so
        ' the visible button always switches to the other type.
        If sender Is BtnDrvType_02DT Then
            DrvType_tmp = 0
        ElseIf sender Is BtnDrvType_05DT Then
            DrvType_tmp = 1
        End If
        ShowSettings()
    End Sub

    Private Sub BtnPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPath_iprm.Click, BtnPath_itbl.Click, BtnPath_mprm.Click, BtnPath_def_prm.Click, BtnPath_def_tbl.Click
        ' The two prm buttons share one filter and the two tbl buttons share another.
        If sender Is BtnPath_iprm Or sender Is BtnPath_def_prm Then
            OpenFileDialog1.Filter = grob_str.GetStr("PrmFile", 0 + grob_str.Lang_Offset)
        ElseIf sender Is BtnPath_itbl Or sender Is BtnPath_def_tbl Then
            OpenFileDialog1.Filter = grob_str.GetStr("PntFile", 0 + grob_str.Lang_Offset)
        Else
            OpenFileDialog1.Filter = grob_str.GetStr("MprmStr", 1 + grob_str.Lang_Offset)
        End If
        OpenFileDialog1.InitialDirectory = My.Settings.InitialDirectory
        ' Cancel leaves the copies and the remembered folder unchanged.
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If sender Is BtnPath_iprm Then
                FilePath_tmp(DrvType_tmp).inspect_prm = OpenFileDialog1.FileName
            ElseIf sender Is BtnPath_itbl Then
                FilePath_tmp(DrvType_tmp).inspect_tbl = OpenFileDialog1.FileName
            ElseIf sender Is BtnPath_mprm Then
                FilePath_tmp(DrvType_tmp).motor_prm = OpenFileDialog1.FileName
            ElseIf sender Is BtnPath_def_prm Then
                FilePath_tmp(DrvType_tmp).default_prm = OpenFileDialog1.FileName
            ElseIf sender Is BtnPath_def_tbl Then
                FilePath_tmp(DrvType_tmp).default_tbl = OpenFileDialog1.FileName
            End If
            ShowSettings()

            ' Remembers the chosen folder so the next dialog opens there.
            My.Settings.InitialDirectory = System.IO.Path.GetDirectoryName(OpenFileDialog1.FileName)
            ' Keeps only the file name so the next dialog preselects it inside InitialDirectory.
            OpenFileDialog1.FileName = OpenFileDialog1.SafeFileName
        End If
    End Sub

    Private Sub ShowSettings()
        If DrvType_tmp = 0 Then
            BtnDrvType_02DT.Visible = False
            BtnDrvType_05DT.Visible = True
        Else
            BtnDrvType_02DT.Visible = True
            BtnDrvType_05DT.Visible = False
        End If

        LblPath_iprm.Text = FilePath_tmp(DrvType_tmp).inspect_prm
        LblPath_itbl.Text = FilePath_tmp(DrvType_tmp).inspect_tbl
        LblPath_mprm.Text = FilePath_tmp(DrvType_tmp).motor_prm
        LblPath_def_prm.Text = FilePath_tmp(DrvType_tmp).default_prm
        LblPath_def_tbl.Text = FilePath_tmp(DrvType_tmp).default_tbl
    End Sub
End Class
