''' <summary>
''' Superuser password dialog (System menu): the right word turns superuser mode on, as
''' MDItbl.MenuSystem_Password_Click's off branch turns it off.
''' </summary>
Public Class Password

    Private Sub Password_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = grob_str.GetStr("PassStr", 0 + grob_str.Lang_Offset)
        BtnOK.Text = grob_str.GetStr("PassStr", 1 + grob_str.Lang_Offset)
        BtnCancel.Text = grob_str.GetStr("PassStr", 2 + grob_str.Lang_Offset)
        TxtPassWord.Text = ""
    End Sub

    Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        If TxtPassWord.Text = grob_tbl.STR_PASSWORD Then
            ' SuperUser also checks the System menu item (MDItbl.SuperMDI).
            Call grob_debug.SuperUser(True)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            MessageBox.Show(("Invalid password!"), "Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
