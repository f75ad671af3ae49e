Imports System.Drawing.Text
Imports System.Runtime.InteropServices

''' <summary>
''' Fixed-size version dialog centered on its parent and closed with the OK button.
''' </summary>
Public Class VersionForm

    Private fNakedBrush As PrivateFontCollection
    ' The font data stays in this memory for as long as the collection uses it.
    Private fontMemory_orgj, fontMemory_ss3j As IntPtr

    Private Sub Command1_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The version is a fixed literal. "0.00" turns 1.03 into "Ver 1.03", using the current
    ''' culture's decimal separator.
    ''' </summary>
    Private Sub Version_Load(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'バージョン表示
        LblVer.Text = "Ver " & (1.03).ToString("0.00")

        '文字列設定
        Label7.Text = grob_str.GetStr("VerStr", 1 + grob_str.Lang_Offset)
        Label5.Text = grob_str.GetStr("VerStr", 2 + grob_str.Lang_Offset)

        ' * ロゴのフォント設定
        ' Kept until the form closes: the logo fonts are drawn from this collection, and disposing it
        ' while they are in use crashes libgdiplus (Mono) in native code.
        fNakedBrush = New PrivateFontCollection

        ' * 埋め込みフォントのデータをバイト配列に取り出します。
        Dim fontedata_orgj As Byte() = My.Resources.LCALLIG
        Dim fontedata_ss3j As Byte() = My.Resources.PepitaMT

        ' * フォントデータのサイズ分のメモリを確保
        fontMemory_orgj = Marshal.AllocCoTaskMem(fontedata_orgj.Length)
        fontMemory_ss3j = Marshal.AllocCoTaskMem(fontedata_ss3j.Length)

        ' * フォントデータをメモリへコピー
        Marshal.Copy(fontedata_orgj, 0, fontMemory_orgj, fontedata_orgj.Length)
        Marshal.Copy(fontedata_ss3j, 0, fontMemory_ss3j, fontedata_ss3j.Length)

        ' * メモリから プライベートフォントコレクションへ変換
        fNakedBrush.AddMemoryFont(fontMemory_orgj, fontedata_orgj.Length)
        fNakedBrush.AddMemoryFont(fontMemory_ss3j, fontedata_ss3j.Length)

        Dim siBrush As Font = New Font(fNakedBrush.Families(0), 24)
        ' Sizes 24 and 32 match the designer fonts, so the label layout stays as designed. Index 1
        ' needs two distinct font families.
        Dim ssBrush As Font = New Font(fNakedBrush.Families(1), 32)

        ' Private fonts draw only with compatible GDI+ rendering.
        LblAppName1.UseCompatibleTextRendering = True
        LblAppName1.Font = siBrush
        LblAppName2.UseCompatibleTextRendering = True
        LblAppName2.Font = ssBrush


        Me.Refresh()

    End Sub

    Private Sub Version_FormClosing(ByVal Sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        'リソースの開放
        ReleaseLogoFonts(fNakedBrush, LblAppName1, LblAppName2)

        'メモリへコピーしたデータを解放
        Marshal.FreeCoTaskMem(fontMemory_orgj)
        Marshal.FreeCoTaskMem(fontMemory_ss3j)

    End Sub

    ''' <summary>
    ''' Gives the logo labels their form's font back, then disposes the logo fonts and their
    ''' collection (also for SplashScreen).
    ''' </summary>
    Friend Shared Sub ReleaseLogoFonts(ByRef fonts As PrivateFontCollection, ByVal ParamArray logos() As Label)
        If fonts Is Nothing Then Exit Sub
        For Each logo As Label In logos
            Dim logoFont As Font = logo.Font
            logo.Font = logo.FindForm().Font
            logoFont.Dispose()
        Next
        fonts.Dispose()
        fonts = Nothing
    End Sub

End Class
