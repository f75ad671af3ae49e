Imports System.IO
Imports System.Threading.Tasks
Imports Si3Wave

' The search on the main panel. The port dialog sets the manual port COM201 (a link named so in
' the working directory, to a DriveLink's pty: a cable with two drives on it, axes 00 and 01); its
' OK makes the program search at once, and so does the search button: 7F;PCSET at every rate, then
' INFDR to axes 00-0E at 115200, one a tick. Only the two drives answer; the grid lists them.
<Collection("App")>
Public Class SearchTests
    Inherits DialogAnswerBase

    Private Const PortNumber As Integer = 201

    ' The INFDR reply of a drive: name, driver code, serial, motor code 0, motor serial, version 1.12.
    Private Shared Function Infdr(axis As String, name As String, serial As String) As String
        Dim fields As IEnumerable(Of String) = {name, "1", serial, "0", "M" & serial, "0", "70"}
        Return axis & ";INFDR;" & String.Join(";", fields.Concat(Enumerable.Repeat("0", 18)).Concat({"1"}))
    End Function

    <Fact>
    Public Sub SearchListsTheTwoAxesThatAnswerOnTheManualPort()
        Dim panel As MainPanel = grob_tbl.FrmMainPanel
        Dim settings = Si3Wave.My.MySettings.Default
        Dim saved = (settings.MainPanel_PortSelect, settings.PCSET_Fg, settings.CommWait_Axdet, settings.CommWait_Recv, settings.CommWait_Send, settings.AutoPrmRead_Fg)
        ' The panel reads the setting into PortSelect when it loads and after its port dialog.
        Dim portSelect As Reflection.FieldInfo = GetType(MainPanel).GetField("PortSelect", NonPublic)
        Dim selected As Object = portSelect.GetValue(panel)
        Dim rows = panel.GridViewDevice.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value).ToArray()).ToList()
        Dim status As String = panel.StatusLbl.Text
        Dim sts As grob_serial.StatusCOM = panel.StsCOM(PortNumber)
        Dim com As String = Path.Combine(Environment.CurrentDirectory, "COM" & PortNumber)
        Assert.False(File.Exists(com))

        Using link As New DriveLink
            Process.Start("ln", $"-s ""{link.PortPath}"" ""{com}""").WaitForExit()
            ' The drives: each answers INFDR to its own axis, at once, as DataReceived on a secondary
            ' thread (Windows raises it so); the other axes stay silent, PCSET has no reply.
            Dim drives As New Dictionary(Of String, String) From {{"00", Infdr("00", "Lift", "SER10")}, {"01", Infdr("01", "Turn", "SER11")}}
            Dim got As New List(Of String)
            Dim answerer As Task = Task.Run(Sub()
                                                Do
                                                    Dim frame As String = link.ReadFrame()
                                                    SyncLock got
                                                        got.Add(frame)
                                                    End SyncLock
                                                    Dim f() As String = frame.Split(";"c)
                                                    If f.Length = 2 AndAlso f(1) = "INFDR" AndAlso drives.ContainsKey(f(0)) Then
                                                        link.Reply(drives(f(0)))
                                                        DriveLink.RaiseReceived(panel.MainSerialPort, panel, "MainSerialPorts_DataReceived")
                                                    End If
                                                Loop
                                            End Sub)
            ' A search to its end; the frames the drives got meanwhile.
            Dim search = Function(start As Action) As List(Of String)
                             Dim before As Integer
                             SyncLock got
                                 before = got.Count
                             End SyncLock
                             start()
                             Dim ends As Date = Date.Now.AddSeconds(20)
                             Do While (panel.SerialTimer1.Enabled OrElse panel.StatusLbl.Text <> "") AndAlso Not answerer.IsCompleted AndAlso Date.Now < ends
                                 Application.DoEvents()
                                 Threading.Thread.Sleep(10)
                             Loop
                             If answerer.IsFaulted Then Throw answerer.Exception.InnerException
                             Assert.False(panel.SerialTimer1.Enabled, "the search did not end")
                             SyncLock got
                                 Return got.Skip(before).ToList()
                             End SyncLock
                         End Function
            Dim listed = Function() panel.GridViewDevice.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", {panel.ColumnAxisID, panel.ColumnNameDriver, panel.ColumnSerialDriver, panel.ColumnCOM}.Select(Function(c) CStr(r.Cells(c.Index).Value)))).ToList()
            Dim expected = {"00 Lift SER10 COM201", "01 Turn SER11 COM201"}
            Dim sweep = {"7F;PCSET", "7F;PCSET", "7F;PCSET", "7F;PCSET", "7F;PCSET"}.Concat(Enumerable.Range(0, 15).Select(Function(a) a.ToString("X2") & ";INFDR"))
            Try
                ' The port dialog: manual, COM201; PCSET and the shortest wait per axis (200 ms) it allows.
                Answer("CommSetting", Sub(f)
                                          Dim d As CommSetting = DirectCast(f, CommSetting)
                                          d.RdbManual.PerformClick()
                                          d.ListComPort.SelectedIndex = PortNumber - 1
                                          d.ChkPCSETfg.Checked = True
                                          d.TxtAxdetWait.Text = "200"
                                          d.BtnOK.PerformClick()
                                      End Sub)
                Assert.Equal(sweep, search(Sub() TestUi.CallPrivate(panel.BtnSerialPort, "OnClick", EventArgs.Empty)))
                Assert.Equal(PortNumber, settings.MainPanel_PortSelect)
                Assert.Equal(expected, listed())

                Assert.Equal(sweep, search(Sub() TestUi.CallPrivate(panel.BtnUpdateDevice, "OnClick", EventArgs.Empty)))
                Assert.Equal(expected, listed())
                Assert.Equal(115200, panel.StsCOM(PortNumber).CommBaudrate)
                Assert.Equal(grob_str.GetStr("InfMotor", 0), CStr(panel.GridViewDevice.Rows(1).Cells(panel.ColumnMotorType.Index).Value))
            Finally
                panel.SerialTimer1.Stop()   ' a search that did not end
                ' A search that lists one axis only connects to it (Auto_Connect): back to the panel.
                If grob_tbl.FrmParent.Visible Then
                    grob_tbl.FrmDevice.UpdateCommMode(False)
                    grob_tbl.FrmParent.ShowMainPanel()
                End If
                panel.MainSerialPort.Close()
                File.Delete(com)
                settings.MainPanel_PortSelect = saved.Item1 : settings.PCSET_Fg = saved.Item2
                settings.CommWait_Axdet = saved.Item3 : settings.CommWait_Recv = saved.Item4
                settings.CommWait_Send = saved.Item5 : settings.AutoPrmRead_Fg = saved.Item6
                portSelect.SetValue(panel, selected)
                panel.GridViewDevice.Rows.Clear()
                For Each values As Object() In rows
                    panel.GridViewDevice.Rows.Add(values)
                Next
                panel.StatusLbl.Text = status
                panel.StsCOM(PortNumber) = sts
            End Try
        End Using
    End Sub

End Class
