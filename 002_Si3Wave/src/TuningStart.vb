''' <summary>
''' A dialog that fills its title, labels and buttons with looked-up strings, then records the
''' user's choice in the shared TuningMode value and closes. Load sets TuningMode to NONE, so
''' closing by the window frame or by Cancel leaves NONE. The low and high buttons share one handler
''' that sets LOW or HIGH before closing. Code that reads TuningMode after the form closes sees that
''' choice.
''' </summary>
Public Class TuningStart

    '********************************************************************************************************
    '       機能　　　: フォームロード処理 
    '　　　　引数　　: sender   ｵﾌﾞｼﾞｪｸﾄ
    '               : e        ｲﾍﾞﾝﾄ
    '       機能説明　: 
    '    
    '　　　　更新履歴: 2013/06/28
    '********************************************************************************************************
    Private Sub TuningStart_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        '### 2013.06.28 文字列取得方法の変更 ↓ ###
        Me.Text = grob_str.GetStr("GainStr", 100 + grob_str.Lang_Offset)                 '自動調整
        ' Each text is fetched from the "GainStr" table by a base index plus grob_str.Lang_Offset;
        ' with an offset of 0 this label takes entry 101.
        Label1.Text = grob_str.GetStr("GainStr", 101 + grob_str.Lang_Offset)             '注意
        Label2.Text = grob_str.GetStr("GainStr", 102 + grob_str.Lang_Offset)             'オートチューニング機能では内部動作指令によってモータが往復動作します。また、一時的にモータが振動的になる場合があります。機械系の安全を十分に確認してください。
        Label3.Text = grob_str.GetStr("GainStr", 103 + grob_str.Lang_Offset)             '機械系の剛性を低剛性／高剛性から選択してください。いずれかのボタンをクリックするとオートチューニングが開始されます
        BtnHighGain.Text = grob_str.GetStr("GainStr", 104 + grob_str.Lang_Offset)        '中域 / 高剛性
        BtnLowGain.Text = grob_str.GetStr("GainStr", 105 + grob_str.Lang_Offset)         '低域 / 低剛性
        BtnCancel.Text = grob_str.GetStr("GainStr", 106 + grob_str.Lang_Offset)          'キャンセル
        '### 2013.06.28 文字列取得方法の変更 ↑ ###

        TuningMode = TUNE_MODE.NONE
    End Sub

    '********************************************************************************************************
    '       機能　　　: キャンセルボタン押下処理 
    '　　　　引数　　: sender   ｵﾌﾞｼﾞｪｸﾄ
    '               : e        ｲﾍﾞﾝﾄ
    '********************************************************************************************************
    Private Sub BtnCancel_Click(sender As System.Object, e As System.EventArgs) Handles BtnCancel.Click
        ' Set again here so Cancel reports NONE, whatever value TuningMode held before.
        TuningMode = TUNE_MODE.NONE
        Close()
    End Sub

    '********************************************************************************************************
    '       機能　　　: オートチューニングボタン押下処理 
    '　　　　引数　　: sender   ｵﾌﾞｼﾞｪｸﾄ
    '               : e        ｲﾍﾞﾝﾄ
    '********************************************************************************************************
    Private Sub TuningStartBtn_Click(sender As System.Object, e As System.EventArgs) Handles BtnLowGain.Click, BtnHighGain.Click
        Dim btn As Button

        ' TryCast gives Nothing for a sender that is not a Button; then neither test below matches
        ' and TuningMode keeps its current value.
        btn = TryCast(sender, Button)

        ' Is compares object identity, so the mode follows whichever button raised the click.
        If btn Is BtnLowGain Then
            TuningMode = TUNE_MODE.LOW
        ElseIf btn Is BtnHighGain Then
            TuningMode = TUNE_MODE.HIGH
        End If

        ' Reached for either button, so the dialog closes only after the mode is stored.
        Close()

    End Sub

End Class
