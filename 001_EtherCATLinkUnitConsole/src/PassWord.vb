''' <summary>
''' Modal dialog; the caller reads DialogResult, which is OK only when the text equals
''' PASSWORD_STRING.
''' </summary>
Public Class PassWord

#Region " Declarations "
    ''' <summary>Password</summary>
    Private Const PASSWORD_STRING As String = "EtherCAT"
#End Region

    ''' <summary>
    ''' Load時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PassWord_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load
        '初期設定
        TxtPassWord.Text = ""
    End Sub

    ''' <summary>
    '''Form Activate
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PassWord_Activated(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MyBase.Activated
        'PASSWORDテキストボックスにフォーカスを移動する
        TxtPassWord.Focus()
    End Sub

    ''' <summary>
    ''' OKボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles BtnOK.Click
        'パスワードをチェック
        VerifyPassWord()
    End Sub

    ''' <summary>
    ''' キャンセルボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles BtnCancel.Click
        '「キャンセル」「エラー」など、OK以外のボタンを押したときは、DialogResultに、DialogResult.OK以外を
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' DialogResult is set before Close so the caller sees Cancel.
        Me.Close()
    End Sub

    ''' <summary>
    ''' キーダウン時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PassWord_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles MyBase.KeyDown
        ' KeyPreview is True, so Enter typed in the text box reaches this handler too.
        If e.KeyCode = Keys.Enter Then
            'パスワードをチェック
            VerifyPassWord()
        End If
        ' Every key is marked handled, not only Enter; characters still reach the text box because
        ' KeyPress is not suppressed.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Password Verification 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub VerifyPassWord()
        'パスワードをチェック
        If TxtPassWord.Text = PASSWORD_STRING Then
            'フォームのDialogResultプロパティをDialogResult.OKにする
            '親フォーム側でDialogResultプロパティを参照して処理をする
            '「OK」「はい」などのルーチンへ
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            ' A wrong entry still closes the dialog with Cancel, so the caller has to open it
            ' again for another try.
            MessageBox.Show(("Invalid password!"), "PassWord",
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If
        ' Both branches close the form.
        Me.Close()
    End Sub

End Class
