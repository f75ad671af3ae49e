''' <summary>
''' Frames outgoing commands and splits replies into fields.
''' </summary>
Public Class SerialCtrl
    Public SendStr As String        'Buffer output
    Public RecvStr As String        'Buffer input
    ''' <summary>
    ''' Holds up to 65 fields, indices 0 to 64.
    ''' </summary>
    Public RecvDt(64) As String     'Data receive after the analysis
    Public Connection As Boolean = False

    ' Protocol Introduction
    ' #01;1234<EOT> ：Master -> FIFO Unit Data
    '  The number of array control to two digits, make sure 
    '  1234：2Byte data 0000h - FFFFh
    ' #<STX> is a control code on a pre-and post addition of some data
    ' <EOT> is the code for the terminal communication

    ' parameter control
    Public Const STX As String = Chr(&H2S) 'Pre added before sending data
    Public Const ETX As String = Chr(&H3S) 'Post added before sending data
    Public Const EOT As String = Chr(&H4S) 'Terminator

    Private Const AXNUM As String = "9A"    ' Link unit transmits address "9A" to a fixed


    '=====================================================================
    ' Fixed value of transmitting (EveryTime,transmitting data) 
    '   Add fixed value to be sent in advance
    '   #9A;<EOT>
    '=====================================================================
    Public Function MakeSendString(ByVal src As String) As String
        ' "LPR;1" becomes STX & "9A;LPR;1" & EOT.
        Return (STX & "9A" & ";" & src & EOT)
    End Function

    '=====================================================================
    '  Take a data 
    '         #9A;1234;1234;....#12 CR  --> 1234;1234;....
    '=====================================================================
    Public Function ReceivePortData(ByVal src As String) As Boolean
        Dim TmpStr As String = ""
        Dim start As Integer
        Dim ed As Integer
        Dim RtFg As Boolean = False

        start = InStr(TmpStr, STX)
        If start >= 0 Then
            RecvStr = ""
        End If
        RecvStr = RecvStr & src

        start = InStr(RecvStr, STX)
        ' ETX marks the end of a reply; EOT is used only when no ETX is present.
        ed = InStr(RecvStr, ETX)
        If ed = 0 Then ed = InStr(RecvStr, EOT)

        ' InStr is 1-based, so 0 means not found.
        If start > 0 And ed > 0 And ed > start Then
            ' STX's 1-based position equals the 0-based index just after it. For STX,"9A;12",EOT:
            ' start 1, ed 7, Substring(1, 5) gives "9A;12".
            RecvStr = RecvStr.Substring(start, ed - start - 1)

            DecodeReceiveData(RecvStr, RecvDt)
            RtFg = True
        End If

        Return RtFg
    End Function

    '=====================================================================
    '   Analysis of the receive strings part by Delimiter(;)
    '
    '  【input】
    '         1234;5678;#12CR
    '=====================================================================
    Private Sub DecodeReceiveData(ByVal src As String, ByRef dest() As String)
        ' Fills dest from index 0; slots past the last field keep their earlier values.
        Dim startpt As Integer = 0
        Dim cnt As Integer
        Dim cnt2 As Integer = 0

        For cnt = 0 To src.Length - 1
            If src.Substring(cnt, 1) = ";" Then
                dest(cnt2) = src.Substring(startpt, cnt - startpt)
                cnt2 += 1
                startpt = cnt + 1
            End If
        Next

        ' After the loop cnt equals src.Length, so the text after the last ";" is stored, empty
        ' for "1234;5678;".
        dest(cnt2) = src.Substring(startpt, cnt - startpt)

    End Sub

End Class
