' Shows and transfers two blocks of device parameters over the serial link: 224 system parameters
' at addresses 7A00h–7ADFh (rows S000–S223) and 40 link-unit parameters at 41C0h–41E7h (rows
' N0500–N0539). Both blocks are mirrored in grob_status.ViewPrmSys and grob_status.ViewLinkUnit.
' ReadSv_Start and WriteSv_Start set the RR or RW state and the counter, and RRRW_mk_PrmSystem
' builds each "RR" or "RW" command of at most 32 words. RR_recv_PrmSystem and RW_recv_PrmSystem
' handle each reply and move through the system block, then the link block, queuing commands until
' both are done. UpdateGridViewSystem copies the arrays to the grids, and UpdateInternalArray
' copies the grids back to the arrays.
Partial Public Class Prm_System
    Public Const DEFAULT_HEIGHT As Integer = 400
    Public Const DEFAULT_WIDTH As Integer = 471

#Region "Local Variable"

    ''' <summary>
    ''' Selects which block a pending read (PrmSystemRR) or write (PrmSystemRW) works on;
    ''' For_Nothing means no transfer of that kind is pending.
    ''' </summary>
    Private Enum RRRW_PrmSystem As Int16
        For_Nothing = 0
        For_PrmSystem = 1
        For_PrmLinkUnit = 2
    End Enum

    ''' <summary>
    ''' Index of the next parameter to read within the current block; it advances only as reply data
    ''' is stored and is reset to 0 when a block completes.
    ''' </summary>
    Dim NowReadNumPrm As UInt16 ' read time
    ''' <summary>
    ''' Index of the next parameter to write; it advances while a write command is being built, so
    ''' it already points past the chunk being sent.
    ''' </summary>
    Dim NowWriteNumPrm As UInt16 ' write time

    Dim PrmSystemRR As RRRW_PrmSystem
    Dim PrmSystemRW As RRRW_PrmSystem

#End Region

    Private Sub Prm_System_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        grob_settings.LoadSetting_PrmSystem() ' load setting for datagridview

        ' The rows must exist before UpdateGridViewSystem writes values into them by row index.
        InitGridViewSystem()
        InitGridViewLinkUnit()

        UpdateGridViewSystem()
        grob_str.InitStr_SystemPrm()

    End Sub

    Private Sub GridViewSystem_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridViewSystem.CellEndEdit
        Dim wRow As Integer = e.RowIndex ' current row index
        Dim wCol As Integer = e.ColumnIndex ' current column index

        ' Commits the edit first so UpdateInternalArray reads the new cell value; any single edit
        ' copies all 264 values back to the arrays.
        GridViewSystem.EndEdit()
        UpdateInternalArray()
    End Sub

    ' Close -> Hide
    Private Sub Prm_System_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The close is always cancelled so the form instance is kept; the form is hidden only when
        ' the close does not come from the MDI parent.
        e.Cancel = True
        If e.CloseReason <> CloseReason.MdiFormClosing Then Me.Hide()
    End Sub

    Friend Sub UpdateGridViewSystem()
        Dim num As Integer

        ' System values are shown as stored, while link-unit values are shown as 4-digit hex,
        ' which UpdateInternalArray parses back with an "&h" prefix.
        For num = 0 To &HDF
            GridViewSystem.Rows(num).Cells(ValueSystemPrm1.Index).Value = grob_status.ViewPrmSys(num)
        Next num

        For num = 0 To 40 - 1
            GridViewLinkUnit.Rows(num).Cells(ValueLinkUnit1.Index).Value = grob_tbl.FormatHex(grob_status.ViewLinkUnit(num), 4)
        Next num
    End Sub

    Private Sub InitGridViewSystem()
        Dim Target As DataGridViewEx
        Dim Candidate As String
        Dim num As Integer

        Target = GridViewSystem

        For num = 0 To &HDF
            ' Row num maps to address 7A00h+num, e.g. row 5 gets address "7A05" and header "S005";
            ' the address is used to look up the displayed name.
            Candidate = grob_tbl.FormatHex(&H7A00 + num, 4)

            GridViewSystem.Rows.Add()
            Target.Rows(num).HeaderCell.Value = "S" + num.ToString("D3")
            Target.Rows(num).Cells(NameSystemPrm1.Index).Value = grob_status.GetDataNameAdd(Candidate)

        Next num

        Target = Nothing
    End Sub

    Private Sub InitGridViewLinkUnit()
        Dim Target As DataGridViewEx
        Dim Candidate As String
        Dim num As Integer

        Target = GridViewLinkUnit

        For num = 0 To 40 - 1
            ' Link rows map to 41C0h+num, with headers starting at N0500, e.g. row 39 is address
            ' 41E7 with header "N0539".
            Candidate = grob_tbl.FormatHex(&H41C0 + num, 4)

            GridViewLinkUnit.Rows.Add()
            Target.Rows(num).HeaderCell.Value = "N" + (500 + num).ToString("D4")
            Target.Rows(num).Cells(NameLinkUnit1.Index).Value = grob_status.GetDataNameAdd(Candidate)

        Next num

        Target = Nothing
    End Sub

    Private Sub PrmSystem_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        ' Records this form in grob_tbl.CommForm whenever it is entered.
        grob_tbl.CommForm = grob_tbl.ChildForm.FormPrmSystem
    End Sub

    Friend Sub ReadSv_Start()
        ' Clearing RW matters because RRRW_mk_PrmSystem only takes the read branch when no write
        ' is pending.
        NowReadNumPrm = 0  ' Read for system parameter from 0 to 0xDFh
        PrmSystemRW = RRRW_PrmSystem.For_Nothing
        PrmSystemRR = RRRW_PrmSystem.For_PrmSystem

        grob_serial.RR_mk(grob_serial.PurposeCmd.For_PrmSystem) ' make command
    End Sub

    Friend Function RRRW_mk_PrmSystem() As String
        Dim Cmd As String = ""

        ' A pending write takes priority; a read command is built only when PrmSystemRW is
        ' For_Nothing.
        If PrmSystemRW = RRRW_PrmSystem.For_Nothing Then
            Select Case PrmSystemRR
                Case RRRW_PrmSystem.For_PrmSystem
                    Cmd = ReadPrmSystem()

                Case RRRW_PrmSystem.For_PrmLinkUnit
                    Cmd = ReadPrmLink()

                Case Else

            End Select
        Else
            Select Case PrmSystemRW
                Case RRRW_PrmSystem.For_PrmSystem
                    Cmd = WritePrmSystem()

                Case RRRW_PrmSystem.For_PrmLinkUnit
                    Cmd = WritePrmLink()

                Case Else

            End Select
        End If

        Return Cmd
    End Function

    Private Function ReadPrmSystem() As String
        Dim wAdd As String = ""
        Dim wNum As String = ""
        Dim NowRead As UInt16

        ' The chunk size is the remaining count capped at 32 and sent in hex: offset 0 gives
        ' "RR;7A00;20", and offset 192 gives "RR;7AC0;20", the seventh and last chunk.
        wAdd = grob_tbl.FormatHex(&H7A00 + NowReadNumPrm, 4)

        NowRead = &HE0US - NowReadNumPrm
        If NowRead > 32 Then NowRead = 32
        wNum = Hex(NowRead)

        Return "RR;" & wAdd & ";" & wNum
    End Function

    Private Function ReadPrmLink() As String
        Dim wAdd As String = ""
        Dim wNum As String = ""
        Dim NowRead As UInt16

        wAdd = grob_tbl.FormatHex(&H41C0 + NowReadNumPrm, 4)

        ' With 40 entries, the first read is "RR;41C0;20" and the second, at offset 32, is
        ' "RR;41E0;8".
        NowRead = 40 - NowReadNumPrm
        If NowRead > 32 Then NowRead = 32
        wNum = Hex(NowRead)

        Return "RR;" & wAdd & ";" & wNum
    End Function

    Private Function WritePrmSystem() As String
        Dim Cmd As String = ""
        Dim wAdd As String = ""
        Dim wNum As String = ""
        Dim NowWrite As UInt16
        Dim wData As UInt16

        wAdd = grob_tbl.FormatHex(&H7A00 + NowWriteNumPrm, 4)

        NowWrite = &HE0US - NowWriteNumPrm
        If NowWrite > 32 Then NowWrite = 32
        wNum = Hex(NowWrite)

        ' Values are appended in unpadded hex and the counter advances with each one, so each
        ' built command must be followed by its reply handling before the next is built.
        For num As Integer = 0 To NowWrite - 1
            wData = grob_status.ViewPrmSys(NowWriteNumPrm)
            Cmd += ";" & Hex(wData)
            NowWriteNumPrm += 1
        Next num

        ' For example, the first chunk becomes "RW;7A00;20" followed by 32 values, each preceded
        ' by ";".
        Cmd = "RW" & ";" & wAdd & ";" & wNum & Cmd
        Return Cmd
    End Function

    Private Function WritePrmLink() As String
        Dim Cmd As String = ""
        Dim wAdd As String = ""
        Dim wNum As String = ""
        Dim NowWrite As UInt16
        Dim wData As UInt16

        wAdd = grob_tbl.FormatHex(&H41C0 + NowWriteNumPrm, 4)

        ' The link block takes two writes: 32 values at 41C0, then the last 8 at 41E0.
        NowWrite = 40 - NowWriteNumPrm
        If NowWrite > 32 Then NowWrite = 32
        wNum = Hex(NowWrite)

        For num As Integer = 0 To NowWrite - 1
            wData = grob_status.ViewLinkUnit(NowWriteNumPrm)
            Cmd += ";" & Hex(wData)
            NowWriteNumPrm += 1
        Next num

        Cmd = "RW" & ";" & wAdd & ";" & wNum & Cmd
        Return Cmd
    End Function

    Friend Sub RR_recv_PrmSystem()
        Select Case PrmSystemRR
            Case RRRW_PrmSystem.For_PrmSystem
                ReceivePrmSys()
            Case RRRW_PrmSystem.For_PrmLinkUnit
                ReceivePrmLink()
            Case Else

        End Select
    End Sub

    Private Sub ReceivePrmSys()
        Dim mon As CommMonitor = grob_tbl.FrmCommSts

        grob_tbl.ProgressNext(mon.ProgressBar1)

        Try
            ' Stores RcvDtSize-1 items from RecvDt, leaving the last received element unused; each
            ' stored value moves the read index on by one.
            For i As Integer = 0 To grob_serial.RcvDtSize - 2
                grob_status.ViewPrmSys(NowReadNumPrm) = grob_serial.RecvDt(i)
                NowReadNumPrm += 1
            Next i

            ' Below 224 the next system chunk is requested; otherwise the index resets and the
            ' state switches to the link block under the same purpose code.
            If NowReadNumPrm < &HE0US Then
                PrmSystemRR = RRRW_PrmSystem.For_PrmSystem
                grob_serial.RR_mk(grob_serial.PurposeCmd.For_PrmSystem) ' make command
            Else
                NowReadNumPrm = 0
                PrmSystemRW = RRRW_PrmSystem.For_Nothing
                PrmSystemRR = RRRW_PrmSystem.For_PrmLinkUnit
                grob_serial.RR_mk(grob_serial.PurposeCmd.For_PrmSystem) ' make command
            End If

        Catch ex As Exception
            ' Any exception while storing, such as an index past the end of the array, cancels the
            ' transfer.
            grob_serial.RequestCancel = True
            CancelComm()
        End Try

    End Sub

    Private Sub ReceivePrmLink()
        Dim mon As CommMonitor = grob_tbl.FrmCommSts

        grob_tbl.ProgressNext(mon.ProgressBar1)

        Try
            For i As Integer = 0 To grob_serial.RcvDtSize - 2
                grob_status.ViewLinkUnit(NowReadNumPrm) = grob_serial.RecvDt(i)
                NowReadNumPrm += 1
            Next i

            ' Once all 40 are read, the whole read is finished: both states go idle, flags mark
            ' the parameters as read, the grids are refreshed from the arrays, and the read on
            ' FrmHosei is started next.
            If NowReadNumPrm < 40 Then
                PrmSystemRR = RRRW_PrmSystem.For_PrmLinkUnit
                grob_serial.RR_mk(grob_serial.PurposeCmd.For_PrmSystem) ' make command
            Else
                NowReadNumPrm = 0
                PrmSystemRR = RRRW_PrmSystem.For_Nothing
                PrmSystemRW = RRRW_PrmSystem.For_Nothing

                grob_status.PrmUserSys_Read_Already = True

                grob_tbl.FrmDevice.CommStartupFg = True

                UpdateGridViewSystem()
                grob_status.ProgClose_timer = 2
                grob_tbl.FrmHosei.ReadSv_Start()

            End If

        Catch ex As Exception
            grob_serial.RequestCancel = True
            CancelComm()
        End Try

    End Sub

    Friend Sub RW_recv_PrmSystem()
        Dim mon As CommMonitor = grob_tbl.FrmCommSts

        grob_tbl.ProgressNext(mon.ProgressBar1)

        Select Case PrmSystemRW
            Case RRRW_PrmSystem.For_PrmSystem
                Try
                    ' NowWriteNumPrm was already advanced when the command was built, so this test
                    ' tells whether the acknowledged chunk was the last one of the system block.
                    If NowWriteNumPrm < &HE0US Then
                        PrmSystemRW = RRRW_PrmSystem.For_PrmSystem
                        grob_serial.RW_mk(grob_serial.PurposeCmd.For_PrmSystem)
                    Else
                        NowWriteNumPrm = 0

                        PrmSystemRW = RRRW_PrmSystem.For_PrmLinkUnit
                        grob_serial.RW_mk(grob_serial.PurposeCmd.For_PrmSystem)
                    End If

                Catch ex As Exception
                    grob_serial.RequestCancel = True
                    System.Windows.Forms.MessageBox.Show(ex.Message, "ERROR !!", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                End Try

            Case RRRW_PrmSystem.For_PrmLinkUnit
                Try
                    If NowWriteNumPrm < 40 Then
                        PrmSystemRW = RRRW_PrmSystem.For_PrmLinkUnit
                        grob_serial.RW_mk(grob_serial.PurposeCmd.For_PrmSystem)
                    Else
                        ' After the last link chunk is acknowledged, both states go idle and
                        ' "FLSCT;0" is sent directly instead of another RW command.
                        PrmSystemRR = RRRW_PrmSystem.For_Nothing
                        PrmSystemRW = RRRW_PrmSystem.For_Nothing

                        grob_serial.Send_Cmd("FLSCT;0")
                        grob_status.ProgClose_timer = 2
                    End If

                Catch ex As Exception
                    grob_serial.RequestCancel = True
                    System.Windows.Forms.MessageBox.Show(ex.Message, "ERROR !!", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                End Try

            Case Else

        End Select

    End Sub

    Friend Sub CancelComm()
    End Sub

    Friend Sub WriteSv_Start()
        NowWriteNumPrm = 0 ' write parameter

        ' The grid is copied into the arrays first because the write commands take their values
        ' from grob_status, not from the grid.
        UpdateInternalArray()

        PrmSystemRW = RRRW_PrmSystem.For_PrmSystem
        grob_serial.RW_mk(grob_serial.PurposeCmd.For_PrmSystem) ' make command
    End Sub

    Private Sub GridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridViewSystem.CellEnter, GridViewLinkUnit.CellEnter
        Dim wRow As Integer = e.RowIndex
        Dim wCol As Integer = e.ColumnIndex

        ' Editing is skipped only when the column index is negative and the row index differs from
        ' ValueLinkUnit.Index; otherwise editing begins as soon as a cell is entered.
        If wCol < 0 AndAlso wRow <> ValueLinkUnit.Index Then Return

        TryCast(sender, DataGridViewEx).BeginEdit(True)

    End Sub

    Private Sub UpdateInternalArray()
        Dim Tmp As UInt16
        Dim num As Integer

        'Parameter
        For num = 0 To &HDF
            Try
                ' The cell value is converted implicitly, so an empty, non-numeric or out-of-range
                ' cell becomes 0.
                Tmp = GridViewSystem.Rows(num).Cells(ValueSystemPrm1.Index).Value
            Catch ex As Exception
                Tmp = 0
            End Try

            grob_status.ViewPrmSys(num) = Tmp
        Next num

        For num = 0 To 40 - 1
            Try
                ' Pads the entry to 4 digits and reads it as hex, so "1A" becomes "&h001A", which
                ' is 26; a longer entry keeps only its last 4 characters.
                Tmp = "&h" & Microsoft.VisualBasic.Right("0000" & GridViewLinkUnit.Rows(num).Cells(ValueLinkUnit1.Index).Value, 4)
            Catch ex As Exception
                Tmp = 0
            End Try

            grob_status.ViewLinkUnit(num) = Tmp
        Next num
    End Sub

End Class
