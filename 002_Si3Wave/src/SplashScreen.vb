Imports System.Drawing.Text
Imports System.Runtime.InteropServices

''' <summary>
''' Borderless startup form centered on screen. The logo labels are redrawn in fonts loaded from
''' embedded resources, so the product fonts need not be installed.
''' </summary>
Public Class SplashScreen

    Private fNakedBrush As PrivateFontCollection
    ' The font data stays in this memory for as long as the collection uses it.
    Private fontMemory_orgj, fontMemory_ss3j As IntPtr

    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        'フォントの設定
        SetSiLogoFont()

    End Sub

    ''' <summary>
    ''' Si-Wave3ロゴのフォントを設定する関数
    ''' </summary>
    Private Sub SetSiLogoFont()

        'フォント用コレクションの用意
        ' Kept until the splash closes: the logo fonts are drawn from this collection, and disposing
        ' it while they are in use crashes libgdiplus (Mono) in native code.
        fNakedBrush = New PrivateFontCollection()

        '埋め込みフォントのデータをバイト配列に取り出します。
        Dim fontedata_orgj As Byte() = My.Resources.LCALLIG  'orgフォント
        Dim fontedata_ss3j As Byte() = My.Resources.PepitaMT '3のフォント

        'フォントデータのサイズ分のメモリを確保
        fontMemory_orgj = Marshal.AllocCoTaskMem(fontedata_orgj.Length)
        fontMemory_ss3j = Marshal.AllocCoTaskMem(fontedata_ss3j.Length)

        'フォントデータをメモリへコピー
        Marshal.Copy(fontedata_orgj, 0, fontMemory_orgj, fontedata_orgj.Length)
        Marshal.Copy(fontedata_ss3j, 0, fontMemory_ss3j, fontedata_ss3j.Length)

        'メモリから フォントコレクションへ変換
        fNakedBrush.AddMemoryFont(fontMemory_orgj, fontedata_orgj.Length)
        fNakedBrush.AddMemoryFont(fontMemory_ss3j, fontedata_ss3j.Length)

        'フォントの作成
        Dim siBrush As Font = New Font(fNakedBrush.Families(0), 40)
        ' Families(1) exists only if the two resources hold different font families. Sizes 40 and
        ' 56 are close to the designer's 39.75 and 56.25.
        Dim ssBrush As Font = New Font(fNakedBrush.Families(1), 56)

        'フォントの設定
        Me.LblAppName1.UseCompatibleTextRendering = True
        Me.LblAppName1.Font = siBrush
        Me.LblAppName2.UseCompatibleTextRendering = True
        Me.LblAppName2.Font = ssBrush

    End Sub

    Private Sub SplashScreen_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing

        'リソースの開放
        VersionForm.ReleaseLogoFonts(fNakedBrush, LblAppName1, LblAppName2)

        'メモリへコピーしたデータを解放
        Marshal.FreeCoTaskMem(fontMemory_orgj)
        Marshal.FreeCoTaskMem(fontMemory_ss3j)

    End Sub

End Class
