' Lets the user view and edit the input and output logic bit masks held in user parameters 17 and
' 18 of row 0 of ViewPrmUser. On load, the localized captions are read before InitPrmDisp, because
' InitPrmDisp writes them onto the buttons. Each mask bit is then shown as an ON or OFF button,
' and clicking a button flips it. The button caption is the only record of that state. OK rebuilds
' both masks from the captions, stores them and copies them as hex into PrmInit's text boxes,
' while Cancel closes without writing anything.
Option Strict Off
Option Explicit On
Imports System.Drawing
Public Class SetPrm_IOLogic
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Captions for cleared and set bits. They must differ, because a button's state is read back
    ''' by comparing its text with ONcaption.
    ''' </summary>
    Friend OFFcaption As String
    Friend ONcaption As String

    ''' <summary>
    ''' OLE color values, passed to ColorTranslator.FromOle for the OFF and ON button backgrounds.
    ''' </summary>
    Private Const OFFbcl As Integer = &H80000005
    Private Const ONbcl As Integer = &HC0C0FF

    Private Sub IOlogicSel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        InitStr_IOLogic()
        InitPrmDisp()

    End Sub

    Private Sub InitStr_IOLogic()

        Me.Text = GetStr("IOLogic", 0 + Lang_Offset)
        BtnOk.Text = GetStr("BtnOK", 0 + Lang_Offset)
        BtnCancel.Text = GetStr("BtnCancel", 0 + Lang_Offset)
        OFFcaption = GetStr("IOLogic", 1 + Lang_Offset)
        ONcaption = GetStr("IOLogic", 2 + Lang_Offset)

    End Sub

    Private Sub InitPrmDisp()
        Dim PrmData As UInt32      'パラメータ数値データ
        Dim PrmData2 As UInt32
        Dim StrData As String       'パラメータ文字データ
        Dim MosStr As String        'モーター文字データ

        ' If reading or converting parameter 17 throws, every input button starts OFF.
        Try
            StrData = ViewPrmUser(0, 17)
            MosStr = GetStr("PrmMinMaxN", 17)
            PrmData = MaxMinDec(StrData, MosStr)
        Catch ex As Exception
            PrmData = 0
        End Try

        Try
            MosStr = ViewPrmUser(0, 18)
            StrData = GetStr("PrmMinMaxN", 18)
            ' Both calls pass the parameter text first and the GetStr range entry second; only the
            ' variable names are swapped here.
            PrmData2 = MaxMinDec(MosStr, StrData)
        Catch ex As Exception
            PrmData2 = 0
        End Try

        ' 入力論理
        UpdateBtnINOUT(BtnInputLogic_0, (PrmData And &H1) <> 0)
        UpdateBtnINOUT(BtnInputLogic_1, (PrmData And &H2) <> 0)
        UpdateBtnINOUT(BtnInputLogic_2, (PrmData And &H4) <> 0)
        UpdateBtnINOUT(BtnInputLogic_3, (PrmData And &H8) <> 0)
        UpdateBtnINOUT(BtnInputLogic_4, (PrmData And &H10) <> 0)

        ' 出力論理
        UpdateBtnINOUT(BtnOutputLogic_0, (PrmData2 And &H1) <> 0)
        UpdateBtnINOUT(BtnOutputLogic_1, (PrmData2 And &H2) <> 0)
        UpdateBtnINOUT(BtnOutputLogic_2, (PrmData2 And &H4) <> 0)
        UpdateBtnINOUT(BtnOutputLogic_BK, (PrmData2 And &H8) <> 0)

    End Sub

    ''' <summary>
    ''' Sets both the caption and the color, so the caption alone decides the state read later by
    ''' the click handler and by OK.
    ''' </summary>
    Private Sub UpdateBtnINOUT(ByRef BtnControl As Button, ByVal OnOff As Boolean)
        If OnOff = True Then
            BtnControl.Text = ONcaption
            BtnControl.BackColor = System.Drawing.ColorTranslator.FromOle(ONbcl)
        Else
            BtnControl.Text = OFFcaption
            BtnControl.BackColor = System.Drawing.ColorTranslator.FromOle(OFFbcl)
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        Dim OutData As UInt32 = 0
        Dim OutData2 As UInt32 = 0
        ' 入力論理
        If BtnInputLogic_0.Text = ONcaption Then OutData = OutData + &H1
        If BtnInputLogic_1.Text = ONcaption Then OutData = OutData + &H2
        If BtnInputLogic_2.Text = ONcaption Then OutData = OutData + &H4
        If BtnInputLogic_3.Text = ONcaption Then OutData = OutData + &H8
        If BtnInputLogic_4.Text = ONcaption Then OutData = OutData + &H10
        ' Stores the new mask and keeps the parameter form's text box in step, shown in hex.
        ViewPrmUser(0, 17) = OutData
        PrmInit.TxtBoxPrm(0, 17).Text = Hex(OutData)
        ' 出力論理
        If BtnOutputLogic_0.Text = ONcaption Then OutData2 = OutData2 + &H1
        If BtnOutputLogic_1.Text = ONcaption Then OutData2 = OutData2 + &H2
        If BtnOutputLogic_2.Text = ONcaption Then OutData2 = OutData2 + &H4
        If BtnOutputLogic_BK.Text = ONcaption Then OutData2 = OutData2 + &H8
        ViewPrmUser(0, 18) = OutData2
        PrmInit.TxtBoxPrm(0, 18).Text = Hex(OutData2)

        Me.Close()

    End Sub

    '---------------------------------------------------------------------
    '　関数名　：　BtnInputLogic_Click
    '
    '　機能　　：　ON OFFボタンイベント
    '
    '　声明　　：　Private Sub BtnInputLogic_Click(ByVal sender As Object, ByVal eventArgs As System.EventArgs)
    '
    '　入数　　：　なし　(戻り値：なし)
    '
    '　備考　　：　
    '---------------------------------------------------------------------
    Private Sub BtnInputLogic_Click(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles BtnInputLogic_0.Click, BtnInputLogic_1.Click, BtnInputLogic_2.Click, BtnInputLogic_3.Click, BtnInputLogic_4.Click, BtnOutputLogic_0.Click, BtnOutputLogic_1.Click, BtnOutputLogic_2.Click, BtnOutputLogic_BK.Click
        ' One handler serves all nine logic buttons and flips the clicked one between ON and OFF.
        Dim Btn1 As Button = TryCast(sender, Button)
        If (Btn1.Text = ONcaption) Then
            UpdateBtnINOUT(Btn1, False)
        Else
            UpdateBtnINOUT(Btn1, True)
        End If
    End Sub

End Class
