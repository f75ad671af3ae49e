' Reads a connected device's memory one region after another over the serial link and writes the
' collected words to a CSV file, which it then reports, mails and shows in Explorer.
' BtnStart_Click puts the region state machine on its first region and asks RR_mk for a request.
' RR_make_DataCollect turns NowAddress into the RR command text. RR_recv_DataCollect stores each
' reply's words at their own addresses and lets MakeNextAddress decide where the next request
' starts. When MakeNextAddress returns &H7FFF, MakeDataListFile formats each region through its
' DataFile_ function and MailSendMain runs. read_seq, NowAddress and DeviceDataArray are the state
' these methods share, and BtnStart_Click sets it up.
Imports System.Environment
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Microsoft.VisualBasic.DateAndTime
Imports System.IO

Public Class DataCollect
    ''' <summary>
    ''' Regions in the order MakeNextAddress walks them; NONE means no read is running or the walk
    ''' has finished.
    ''' </summary>
    Enum DATAREAD_SEQ
        NONE
        DIAG
        INFO
        CDEV
        WAVE
        PRM0
        PRM1
        PRM2
        PRM3
        LNKP
        CTBL
        PRM4
        PTBL
        MTBL
        SPRM
    End Enum

    ''' <summary>
    ''' Region currently being read, kept between replies so MakeNextAddress knows which end address
    ''' to test.
    ''' </summary>
    Dim read_seq As DATAREAD_SEQ

    ''' <summary>
    ''' Next device word address to request and the index where the next received word is stored.
    ''' </summary>
    Dim NowAddress As UInt16
    ''' <summary>
    ''' One entry per device word address from 0 to &amp;H7FFF; words in the gaps between regions
    ''' are never read and keep their default zero.
    ''' </summary>
    Dim DeviceDataArray(32767) As UInt16

    Private Sub DataCollect_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Start is only offered when StsSerial.FlgINF is 1, while Cancel is always available.
        If (StsSerial.FlgINF = 1) Then
            BtnStart.Enabled = True
        Else
            BtnStart.Enabled = False
        End If
        BtnCancel.Enabled = True

        Me.Text = GetStr("DtCorrectStr", 0 + Lang_Offset)
        LblCaption.Text = GetStr("DtCorrectStr", 1 + Lang_Offset)
        BtnStart.Text = GetStr("DtCorrectStr", 2 + Lang_Offset)
        BtnCancel.Text = GetStr("BtnCancel", 0 + Lang_Offset)

        'データフォルダを作成する
        DataFileFolder = GetFolderPath(SpecialFolder.Personal) + "\Si-Wave3"
        ' The folder is created under the user's Documents folder; the backslash is appended only
        ' afterwards so the file name can be joined directly later.
        My.Computer.FileSystem.CreateDirectory(DataFileFolder)
        DataFileFolder = DataFileFolder + "\"
        'ProgressBarの設定を行う
        ProgressBar1.Minimum = 0
        ' 31456 is &H7AE0, one past the last SPRM word &H7ADF; the value shown is an address, so
        ' the bar jumps across the unread gaps rather than counting words.
        ProgressBar1.Maximum = 31456
        ProgressBar1.Step = 32
        ProgressBar1.Value = 0

        read_seq = DATAREAD_SEQ.NONE

        CommForm = ChildForm.FormDataCollect
    End Sub

    Private Sub DataCollect_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Every close, whether by Cancel, after finishing or after an error, passes through here
        ' and sets RequestCancel.
        RequestCancel = True
    End Sub

    Private Sub BtnCancel_Click(sender As System.Object, e As System.EventArgs) Handles BtnCancel.Click

        RequestCancel = True

        Me.Close()
    End Sub

    Private Sub BtnStart_Click(sender As System.Object, e As System.EventArgs) Handles BtnStart.Click

        LblCaption.Text = GetStr("DtCorrectStr", 3 + Lang_Offset)
        BtnStart.Enabled = False

        ' The walk always starts at DIAG with address 0; MakeNextAddress moves it on from there.
        read_seq = DATAREAD_SEQ.DIAG
        NowAddress = 0
        ProgressBar1.Value = NowAddress

        ' First request only; each later one is made by RR_recv_DataCollect after a reply has been
        ' stored.
        RR_mk(PurposeCmd.For_DataCollect)
    End Sub

    ''' <summary>
    ''' Builds "RR;&lt;address&gt;;&lt;size&gt;" from NowAddress and a fixed size of 32, both given
    ''' to FormatHex with width 4; NowAddress only moves in RR_recv_DataCollect, so calls before a
    ''' reply repeat the same text.
    ''' </summary>
    Friend Function RR_make_DataCollect() As String
        Dim strAdd As String
        Dim strSize As String
        Dim CmdMessage As String
        strAdd = FormatHex(NowAddress, 4)
        strSize = FormatHex(32, 4)
        CmdMessage = "RR" & ";" & strAdd & ";" & strSize

        Return CmdMessage
    End Function

    Friend Sub RR_recv_DataCollect()

        Try
            ' Set from the block's start address before storing; the last block starts at &H7AC0
            ' (31424), which stays within the Maximum.
            ProgressBar1.Value = NowAddress

            ' Stores RecvDt(0) through RecvDt(RcvDtSize - 2), i.e. RcvDtSize - 1 words, at
            ' consecutive addresses; an index beyond 32767 throws and ends in the Catch below.
            For addP As Integer = 0 To RcvDtSize - 2
                DeviceDataArray(NowAddress) = RecvDt(addP)
                NowAddress += CUShort(1)
            Next

            ' Either keeps the advanced address while still inside the current region or jumps to
            ' the start of the next region.
            NowAddress = MakeNextAddress()

            ' &H7FFF is the end marker returned after SPRM, not an address to read.
            If (NowAddress = &H7FFF) Then
                RequestCancel = True
                LblCaption.Text = GetStr("DtCorrectStr", 3 + Lang_Offset) + GetStr("DtCorrectStr", 4 + Lang_Offset)

                'csvファイルにまず書き込む
                MakeDataListFile()

                'メール送信
                MailSendMain()

                Me.Close()
                Exit Sub
            Else
                RR_mk(PurposeCmd.For_DataCollect)
            End If
        Catch ex As Exception
            ' Any failure, including one rethrown by MakeDataListFile, cancels and closes the form
            ' without mailing.
            RequestCancel = True
            Me.Close()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Compares NowAddress with the last word of the current region; once past it, switches
    ''' read_seq and returns the next region's start, otherwise returns NowAddress unchanged.
    ''' Example: after storing &amp;H2020 to &amp;H203F, NowAddress is &amp;H2040, which is above
    ''' &amp;H203F, so INFO becomes CDEV and &amp;H3000 is returned, skipping &amp;H2040 to
    ''' &amp;H2FFF. Each region's size is a multiple of 32, so with 32-word replies the switch
    ''' happens exactly at a region's end.
    ''' </summary>
    Private Function MakeNextAddress() As UInt16
        Dim RvAddress As UInt16

        RvAddress = NowAddress

        Select Case read_seq
            Case DATAREAD_SEQ.DIAG
                ' DIAG covers &H0000 to &H1FFF; the next start &H2000 equals the address already
                ' reached, so only the state changes.
                If (NowAddress > &H1FFF) Then
                    read_seq = DATAREAD_SEQ.INFO
                    RvAddress = &H2000
                End If
            Case DATAREAD_SEQ.INFO
                If (NowAddress > (&H2000 + &H3F)) Then
                    read_seq = DATAREAD_SEQ.CDEV
                    RvAddress = &H3000
                End If
            Case DATAREAD_SEQ.CDEV
                If (NowAddress > (&H3000 + &H3F)) Then
                    read_seq = DATAREAD_SEQ.WAVE
                    RvAddress = &H3400
                End If
            Case DATAREAD_SEQ.WAVE
                If (NowAddress > (&H3400 + &H7FF)) Then
                    read_seq = DATAREAD_SEQ.PRM0
                    RvAddress = &H4000
                End If
            Case DATAREAD_SEQ.PRM0
                If (NowAddress > (&H4000 + &H3F)) Then
                    read_seq = DATAREAD_SEQ.PRM1
                    RvAddress = &H4040
                End If
            Case DATAREAD_SEQ.PRM1
                If (NowAddress > (&H4040 + &H3F)) Then
                    read_seq = DATAREAD_SEQ.PRM2
                    RvAddress = &H4100
                End If
            Case DATAREAD_SEQ.PRM2
                If (NowAddress > (&H4100 + &H3F)) Then
                    read_seq = DATAREAD_SEQ.PRM3
                    RvAddress = &H4140
                End If
            Case DATAREAD_SEQ.PRM3
                If (NowAddress > (&H4140 + &H3F)) Then
                    read_seq = DATAREAD_SEQ.LNKP
                    RvAddress = &H41C0
                End If
            Case DATAREAD_SEQ.LNKP
                If (NowAddress > (&H41C0 + &H3F)) Then
                    read_seq = DATAREAD_SEQ.CTBL
                    RvAddress = &H4300
                End If
            Case DATAREAD_SEQ.CTBL
                If (NowAddress > (&H4300 + &HFF)) Then
                    read_seq = DATAREAD_SEQ.PRM4
                    RvAddress = &H4800
                End If
            Case DATAREAD_SEQ.PRM4
                If (NowAddress > (&H4800 + &H5F)) Then
                    read_seq = DATAREAD_SEQ.PTBL
                    RvAddress = &H5000
                End If
            Case DATAREAD_SEQ.PTBL
                If (NowAddress > (&H5000 + &HFFF)) Then
                    read_seq = DATAREAD_SEQ.MTBL
                    RvAddress = &H7000
                End If
            Case DATAREAD_SEQ.MTBL
                If (NowAddress > (&H7000 + &H9FF)) Then
                    read_seq = DATAREAD_SEQ.SPRM
                    RvAddress = &H7A00
                End If
            Case DATAREAD_SEQ.SPRM
                ' SPRM ends at &H7ADF; returning &H7FFF with state NONE ends the collection in
                ' RR_recv_DataCollect.
                If (NowAddress > (&H7A00 + &HDF)) Then
                    read_seq = DATAREAD_SEQ.NONE
                    RvAddress = &H7FFF
                End If
        End Select

        Return RvAddress
    End Function 'MakeNextAddress

    ''' <summary>
    ''' Set by MakeDataListFile and read by MailSendMain.
    ''' </summary>
    Dim DataFileName As String
    Dim DataFileFolder As String

    Private Sub MakeDataListFile()
        Try

            Dim DT As String
            ' Stamp is the four-digit year followed by two-digit month, day, hour and minute, each
            ' read from Now separately.
            DT = CStr(Year(Now).ToString("D2")) + CStr(Month(Now).ToString("D2")) + CStr(Day(Now).ToString("D2"))
            DT = DT + CStr(Hour(Now).ToString("D2")) + CStr(Minute(Now).ToString("D2"))


            DataFileName = StsSerial.SerialDriver + "_"
            DataFileName = DataFileName + DT + ".csv"

            ' Append is False, so an existing file with the same name is overwritten.
            Using writer As StreamWriter = New StreamWriter( _
                DataFileFolder + DataFileName, False, DefaultEncoding)


                writer.WriteLine(GetStr("DtCorrectStr", 5 + Lang_Offset))

                ' Sections are written in a different order from the reading order: PRM4 follows
                ' PRM3 here, although it is read after CTBL.
                writer.WriteLine(DataFile_DIAG())
                writer.WriteLine(DataFile_INFO())
                writer.WriteLine(DataFile_CDEV())
                writer.WriteLine(DataFile_WAVE())

                writer.WriteLine(DataFile_PRM0())
                writer.WriteLine(DataFile_PRM1())
                writer.WriteLine(DataFile_PRM2())
                writer.WriteLine(DataFile_PRM3())
                writer.WriteLine(DataFile_PRM4())

                writer.WriteLine(DataFile_LNKP())

                writer.WriteLine(DataFile_CTBL())
                writer.WriteLine(DataFile_PTBL())
                writer.WriteLine(DataFile_MTBL())
                writer.WriteLine(DataFile_SPRM())
            End Using
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "Si-Wave3")
            ' Rethrown after the message so RR_recv_DataCollect's Catch closes the form and
            ' mailing is skipped.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' One row per offset 0 to &amp;HFF and one column per 256-word page, the value for page i
    ''' being at offset + i * 256; for example offset 5 on page 2 reads address 517.
    ''' </summary>
    Private Function DataFile_DIAG() As String
        Dim strData As String = GetStr("DtCorrectStr", 6 + Lang_Offset)

        For num As Integer = 1 To 31
            strData = strData & GetStr("DtCorrectStr", 7 + Lang_Offset) & CStr(num) & ","
        Next
        strData = strData & vbCrLf

        For addr As Integer = 0 To &HFF
            Dim str As String = GetStrID("NameData" & CStr(LANG_SEL) & FormatHex(addr, 4))
            ' A row is skipped when the address has no name resource or its name equals the
            ' NameNonData text; INFO, CDEV, the PRM sections, LNKP and CTBL filter the same way.
            If (str <> "" And str <> GetStr("NameNonData", 0 + Lang_Offset)) Then
                strData = strData & FormatHex(addr, 4) & "h,"
                strData = strData & "D" & addr.ToString("D3") & ","
                strData = strData & ","
                ' The display type comes from DataSizeSin keyed by the two-digit offset; a type
                ' not listed below leaves empty cells.
                Dim SizeStr As String = GetStrID("DataSizeSin" + FormatHex(addr, 2))
                For i As Integer = 0 To 31
                    Dim addr2 As Integer = addr + i * 256
                    Dim str2 As String
                    Select Case SizeStr
                        Case "U16"
                            str2 = CStr(DeviceDataArray(addr2))
                        Case "U32"
                            ' Word addr2 + 1 is the high half; the ULong constant keeps the
                            ' product from overflowing UInt16. Example: high 1 and low 2 give
                            ' 65538.
                            str2 = CStr(DeviceDataArray(addr2 + 1) * 65536UL + DeviceDataArray(addr2))
                        Case "INT16"
                            str2 = CStr(ValINT16(Hex(DeviceDataArray(addr2))))
                        Case "INT32"
                            ' High word's four hex digits come first, then the low word's, giving
                            ' eight digits for ValINT32.
                            str2 = CStr(ValINT32(FormatHex(DeviceDataArray(addr2 + 1), 4) + FormatHex(DeviceDataArray(addr2), 4)))
                        Case "HEX16"
                            str2 = FormatHex(DeviceDataArray(addr2), 4) + "h"
                        Case "HEX32"
                            str2 = FormatHex(DeviceDataArray(addr2 + 1), 4) + FormatHex(DeviceDataArray(addr2), 4) + "h"
                        Case Else
                            str2 = ""
                    End Select
                    strData = strData & str2 & ","
                Next
                strData = strData & vbCrLf
            End If
        Next

        Return strData
    End Function

    Private Function DataFile_INFO() As String
        Dim strData As String = ""

        ' INFO rows run from &H2000 to &H203E, with the address, two empty columns and the value.
        For addr As Integer = &H2000 To &H2000 + &H3E
            Dim str As String = GetStrID("NameData" & CStr(LANG_SEL) & FormatHex(addr, 4))
            If (str <> "" And str <> GetStr("NameNonData", 0 + Lang_Offset)) Then
                Dim str2 As String
                strData = strData & FormatHex(addr, 4) & "h,"
                strData = strData & ","
                strData = strData & ","
                ' &H2010 and &H2011 go through ValINT16; &H2012 and &H2014 are paired with the
                ' following word as the high half.
                If ((addr = &H2010) Or (addr = &H2011)) Then
                    str2 = CStr(ValINT16(Hex(DeviceDataArray(addr))))
                ElseIf ((addr = &H2012) Or (addr = &H2014)) Then
                    str2 = CStr(ValINT32(FormatHex(DeviceDataArray(addr + 1), 4) + FormatHex(DeviceDataArray(addr), 4)))
                Else
                    str2 = FormatHex(DeviceDataArray(addr), 4) + "h"
                End If
                strData = strData & str2 & vbCrLf
            End If
        Next

        Return strData
    End Function

    Private Function DataFile_CDEV() As String
        Dim strData As String = ""

        For addr As Integer = &H3000 To &H3000 + &H3E
            Dim str As String = GetStrID("NameData" & CStr(LANG_SEL) & FormatHex(addr, 4))
            If (str <> "" And str <> GetStr("NameNonData", 0 + Lang_Offset)) Then
                Dim str2 As String
                strData = strData & FormatHex(addr, 4) & "h,"
                strData = strData & ","
                strData = strData & ","
                ' &H3000 to &H3006 are 32-bit hex pairs, &H3008 to &H300E and &H3016 to &H301C
                ' signed 32-bit, &H3010 to &H3014 unsigned 32-bit; every other named address is an
                ' unsigned 16-bit word.
                Select Case addr
                    Case &H3000 To &H3006
                        str2 = FormatHex(DeviceDataArray(addr + 1), 4) + FormatHex(DeviceDataArray(addr), 4) + "h"
                    Case &H3008 To &H300E, &H3016 To &H301C
                        str2 = CStr(ValINT32(FormatHex(DeviceDataArray(addr + 1), 4) + FormatHex(DeviceDataArray(addr), 4)))
                    Case &H3010 To &H3014
                        str2 = CStr(DeviceDataArray(addr + 1) * 65536UL + DeviceDataArray(addr))
                    Case &H301E To &H3020, &H3025
                        str2 = FormatHex(DeviceDataArray(addr), 4) + "h"
                    Case &H3026
                        str2 = CStr(ValINT16(Hex(DeviceDataArray(addr))))
                    Case Else
                        str2 = CStr(DeviceDataArray(addr))
                End Select
                strData = strData & str2 & vbCrLf
            End If
        Next

        Return strData
    End Function

    Private Function DataFile_WAVE() As String
        Dim strData As String = ""

        ' 256 rows of 8 words cover &H3400 to &H3BFF, the whole WAVE read range, with no name
        ' filter; row 2, for example, starts at &H3410.
        For num As Integer = 0 To (2 ^ 8 - 1)
            Dim addr As Integer = &H3400 + num * 8
            strData = strData & FormatHex(addr, 4) & "h,"
            strData = strData & ","
            strData = strData & ","
            For ii As Integer = 0 To 8 - 1
                Dim str2 As String = CStr(ValINT16(Hex(DeviceDataArray(addr + ii))))
                strData = strData & str2 & ","
            Next
            strData = strData & vbCrLf
        Next

        Return strData
    End Function

    Private Function DataFile_PRM0() As String
        Dim strData As String = ""

        For addr As Integer = &H4000 To &H4000 + &H3E
            Dim str As String = GetStrID("NameData" & CStr(LANG_SEL) & FormatHex(addr, 4))
            If (str <> "" And str <> GetStr("NameNonData", 0 + Lang_Offset)) Then
                Dim str2 As String
                ' The number is half the offset, and CInt rounds halves to even, so offset 6 gives
                ' N0003, offset 1 gives N0000 and offset 3 gives N0002.
                Dim num As Integer = CInt((addr - &H4000) / 2)
                strData = strData & FormatHex(addr, 4) & "h,"
                strData = strData & "N" & num.ToString("D4") & ","
                strData = strData & str & ","
                Select Case addr
                    ' &H400C to &H4024 are shown as 32-bit hex pairs; all others as signed 32-bit
                    ' values with the next word high.
                    Case &H400C To &H4024
                        str2 = FormatHex(DeviceDataArray(addr + 1), 4) + FormatHex(DeviceDataArray(addr), 4) + "h"
                    Case Else
                        str2 = CStr(ValINT32(FormatHex(DeviceDataArray(addr + 1), 4) + FormatHex(DeviceDataArray(addr), 4)))
                End Select
                strData = strData & str2 & vbCrLf
            End If
        Next

        Return strData
    End Function

    Private Function DataFile_PRM1() As String
        Dim strData As String = ""

        For addr As Integer = &H4040 To &H4040 + &H3E
            Dim str As String = GetStrID("NameData" & CStr(LANG_SEL) & FormatHex(addr, 4))
            If (str <> "" And str <> GetStr("NameNonData", 0 + Lang_Offset)) Then
                Dim str2 As String
                ' PRM1 numbering starts at 100: &H4050 has offset 16, which gives 8 + 100, shown
                ' as N0108.
                Dim num As Integer = CInt((addr - &H4040) / 2 + 100)
                strData = strData & FormatHex(addr, 4) & "h,"
                strData = strData & "N" & num.ToString("D4") & ","
                strData = strData & str & ","
                str2 = CStr(ValINT32(FormatHex(DeviceDataArray(addr + 1), 4) + FormatHex(DeviceDataArray(addr), 4)))
                strData = strData & str2 & vbCrLf
            End If
        Next

        Return strData
    End Function

    Private Function DataFile_PRM2() As String
        Dim strData As String = ""

        For addr As Integer = &H4100 To &H4100 + &H3E
            Dim str As String = GetStrID("NameData" & CStr(LANG_SEL) & FormatHex(addr, 4))
            If (str <> "" And str <> GetStr("NameNonData", 0 + Lang_Offset)) Then
                Dim str2 As String
                ' PRM2 numbering starts at 200; &H411A to &H411C are shown as 32-bit hex pairs.
                Dim num As Integer = CInt((addr - &H4100) / 2 + 200)
                strData = strData & FormatHex(addr, 4) & "h,"
                strData = strData & "N" & num.ToString("D4") & ","
                strData = strData & str & ","
                Select Case addr
                    Case &H411A To &H411C
                        str2 = FormatHex(DeviceDataArray(addr + 1), 4) + FormatHex(DeviceDataArray(addr), 4) + "h"
                    Case Else
                        str2 = CStr(ValINT32(FormatHex(DeviceDataArray(addr + 1), 4) + FormatHex(DeviceDataArray(addr), 4)))
                End Select
                strData = strData & str2 & vbCrLf
            End If
        Next

        Return strData
    End Function

    Private Function DataFile_PRM3() As String
        Dim strData As String = ""

        For addr As Integer = &H4140 To &H4140 + &H3E
            Dim str As String = GetStrID("NameData" & CStr(LANG_SEL) & FormatHex(addr, 4))
            If (str <> "" And str <> GetStr("NameNonData", 0 + Lang_Offset)) Then
                ' PRM3 numbering starts at 300, and every named entry is a signed 32-bit pair.
                Dim num As Integer = CInt((addr - &H4140) / 2 + 300)
                strData = strData & FormatHex(addr, 4) & "h,"
                strData = strData & "N" & num.ToString("D4") & ","
                strData = strData & str & ","
                Dim str2 As String = CStr(ValINT32(FormatHex(DeviceDataArray(addr + 1), 4) + FormatHex(DeviceDataArray(addr), 4)))
                strData = strData & str2 & vbCrLf
            End If
        Next

        Return strData
    End Function

    Private Function DataFile_PRM4() As String
        Dim strData As String = ""

        For addr As Integer = &H4800 To &H4800 + &H5E
            Dim str As String = GetStrID("NameData" & CStr(LANG_SEL) & FormatHex(addr, 4))
            If (str <> "" And str <> GetStr("NameNonData", 0 + Lang_Offset)) Then
                ' PRM4 numbering starts at 400 over &H4800 to &H485E; only &H481A and &H4826 are
                ' shown in hex.
                Dim num As Integer = CInt((addr - &H4800) / 2 + 400)
                strData = strData & FormatHex(addr, 4) & "h,"
                strData = strData & "N" & num.ToString("D4") & ","
                strData = strData & str & ","
                Dim str2 As String
                If ((addr = &H481A) OrElse (addr = &H4826)) Then
                    str2 = FormatHex(DeviceDataArray(addr + 1), 4) + FormatHex(DeviceDataArray(addr), 4) + "h"
                Else
                    str2 = CStr(ValINT32(FormatHex(DeviceDataArray(addr + 1), 4) + FormatHex(DeviceDataArray(addr), 4)))
                End If
                strData = strData & str2 & vbCrLf
            End If
        Next

        Return strData
    End Function

    Private Function DataFile_LNKP() As String
        Dim strData As String = ""

        For addr As Integer = &H41C0 To &H41C0 + &H3E
            Dim str As String = GetStrID("NameData" & CStr(LANG_SEL) & FormatHex(addr, 4))
            If (str <> "" And str <> GetStr("NameNonData", 0 + Lang_Offset)) Then
                ' LNKP numbers use the whole offset plus 500, not half of it, and each value is
                ' one hex word.
                Dim num As Integer = addr - &H41C0 + 500
                strData = strData & FormatHex(addr, 4) & "h,"
                strData = strData & "N" & num.ToString("D4") & ","
                strData = strData & ","
                Dim str2 As String = FormatHex(DeviceDataArray(addr), 4) + "h"
                strData = strData & str2 & vbCrLf
            End If
        Next

        Return strData
    End Function

    Private Function DataFile_CTBL() As String
        Dim strData As String = ""

        For addr As Integer = &H4300 To &H4300 + &HFE
            Dim str As String = GetStrID("NameData" & CStr(LANG_SEL) & FormatHex(addr, 4))
            If (str <> "" And str <> GetStr("NameNonData", 0 + Lang_Offset)) Then
                ' CTBL numbers are the offset plus 1000, so &H4310 becomes N1016; values are
                ' signed 16-bit.
                Dim num As Integer = addr - &H4300 + 1000
                strData = strData & FormatHex(addr, 4) & "h,"
                strData = strData & "N" & num.ToString("D4") & ","
                strData = strData & ","
                Dim str2 As String = CStr(ValINT16(Hex(DeviceDataArray(addr))))
                strData = strData & str2 & vbCrLf
            End If
        Next

        Return strData
    End Function

    Private Function DataFile_PTBL() As String
        ' Header has three empty columns, then the names of &H5000 to &H500F that exist; only
        ' emptiness is checked here.
        Dim strData As String = ",,,"

        For addrOF As Integer = 0 To (2 ^ 4 - 1)
            Dim str As String = GetStrID("NameData" & CStr(LANG_SEL) & FormatHex(&H5000 + addrOF, 4))
            If (str <> "") Then
                strData = strData & str & ","
            End If
        Next
        strData = strData & vbCrLf

        ' 256 records of 16 words cover &H5000 to &H5FFF; record 5 starts at &H5050 as POINT005.
        ' Words 0-1 form a signed 32-bit value, words 7, 8, 9, 11 and 13 are signed 16-bit, the
        ' rest up to word 14 are unsigned, and word 15 is not written.
        For num As Integer = 0 To (2 ^ 8 - 1)
            Dim addr As Integer = &H5000 + num * 16
            strData = strData & FormatHex(addr, 4) & "h,"
            strData = strData & ","
            strData = strData & "POINT" & num.ToString("D3") & ","
            Dim str2 As String = CStr(ValINT32(FormatHex(DeviceDataArray(addr + 1), 4) + FormatHex(DeviceDataArray(addr), 4)))
            strData = strData & str2 & ","
            str2 = CStr(DeviceDataArray(addr + 2))
            strData = strData & str2 & ","
            str2 = CStr(DeviceDataArray(addr + 3))
            strData = strData & str2 & ","
            str2 = CStr(DeviceDataArray(addr + 4))
            strData = strData & str2 & ","
            str2 = CStr(DeviceDataArray(addr + 5))
            strData = strData & str2 & ","
            str2 = CStr(DeviceDataArray(addr + 6))
            strData = strData & str2 & ","
            str2 = CStr(ValINT16(Hex(DeviceDataArray(addr + 7))))
            strData = strData & str2 & ","
            str2 = CStr(ValINT16(Hex(DeviceDataArray(addr + 8))))
            strData = strData & str2 & ","
            str2 = CStr(ValINT16(Hex(DeviceDataArray(addr + 9))))
            strData = strData & str2 & ","
            str2 = CStr(DeviceDataArray(addr + 10))
            strData = strData & str2 & ","
            str2 = CStr(ValINT16(Hex(DeviceDataArray(addr + 11))))
            strData = strData & str2 & ","
            str2 = CStr(DeviceDataArray(addr + 12))
            strData = strData & str2 & ","
            str2 = CStr(ValINT16(Hex(DeviceDataArray(addr + 13))))
            strData = strData & str2 & ","
            str2 = CStr(DeviceDataArray(addr + 14))
            strData = strData & str2 & ","
            strData = strData & vbCrLf
        Next

        Return strData
    End Function

    Private Function DataFile_MTBL() As String
        Dim strData As String = ",,,"

        For motor As Integer = 0 To 19
            strData = strData & "motor" & motor & ","
        Next
        strData = strData & vbCrLf

        ' One row per parameter 0 to 127 whose first-motor address has a name; motor m's value is
        ' at &H7000 + m * 128 + num, so motor 3, parameter 10 is &H718A. 20 motors of 128 words
        ' fill the &HA00-word MTBL read range.
        For num As Integer = 0 To (2 ^ 7 - 1)
            Dim addr As Integer = &H7000 + num
            If (GetStrID("NameData" & CStr(LANG_SEL) & FormatHex(addr, 4)) <> "") Then
                strData = strData & FormatHex(addr, 4) & "h,"
                strData = strData & "M" & num.ToString("D3") & ","
                strData = strData & ","
                For motor As Integer = 0 To 19
                    Dim addr2 As Integer = &H7000 + motor * 128 + num
                    Dim str2 As String = CStr(DeviceDataArray(addr2))
                    strData = strData & str2 & ","
                Next
                strData = strData & vbCrLf
            End If

        Next

        Return strData
    End Function

    Private Function DataFile_SPRM() As String
        Dim strData As String = ""

        ' SPRM rows run from &H7A00 to &H7ADE, numbered S plus the three-digit offset, with
        ' unsigned values and only the empty-name filter.
        For addr As Integer = &H7A00 To &H7A00 + &HDE
            Dim str As String = GetStrID("NameData" & CStr(LANG_SEL) & FormatHex(addr, 4))
            If (str <> "") Then
                Dim str2 As String
                Dim num As Integer = addr - &H7A00
                strData = strData & FormatHex(addr, 4) & "h,"
                strData = strData & "S" & num.ToString("D3") & ","
                strData = strData & ","
                str2 = CStr(DeviceDataArray(addr))
                strData = strData & str2 & vbCrLf
            End If
        Next

        Return strData
    End Function

    ''' <summary>
    ''' Shows the written file name, sends the localized subject and body through SendMail, then
    ''' opens Explorer with "/select," so the new file is highlighted in its folder.
    ''' </summary>
    Private Sub MailSendMain()
        System.Windows.Forms.MessageBox.Show( _
            GetStr("DtCorrectStr", 8 + Lang_Offset) + DataFileName + GetStr("DtCorrectStr", 9 + Lang_Offset), _
            "Si-Wave3")

        Dim MailTitle As String, MailBody As String
        MailTitle = GetStr("DtCorrectStr", 10 + Lang_Offset)
        MailBody = GetStr("DtCorrectStr", 11 + Lang_Offset)

        SendMail(MailTitle, MailBody)

        System.Diagnostics.Process.Start("EXPLORER.EXE", "/select," + (DataFileFolder + DataFileName))

    End Sub

End Class
