Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports EtherCATLinkUnitConsole
Imports EtherCATLinkUnitConsole.My
Imports WinApp = System.Windows.Forms.Application

' The device jobs of 001 through its own MainForm. The port it opens, COM1, is a link to a
' pseudo-terminal whose other end the test holds as the unit: it reads the frames MainForm writes and
' writes the unit's replies, then raises DataReceived as stubs/HostLauncher does. The test host runs
' with stubs/modemlines.c preloaded (see the .vbproj), as stubs/start-001.sh runs 001.
<Collection("Forms")>
Public Class DeviceJobTests
    Implements IDisposable

    Private Declare Function open Lib "libc" (path As String, flags As Integer) As Integer
    Private Declare Function unlockpt Lib "libc" (fd As Integer) As Integer
    Private Declare Function ptsname Lib "libc" (fd As Integer) As IntPtr
    Private Declare Function symlink Lib "libc" (target As String, link As String) As Integer
    Private Declare Function read Lib "libc" (fd As Integer, buf As Byte(), n As IntPtr) As IntPtr
    Private Declare Function write Lib "libc" (fd As Integer, buf As Byte(), n As IntPtr) As IntPtr
    Private Declare Function close Lib "libc" (fd As Integer) As Integer

    Private ReadOnly Unit As Integer = open("/dev/ptmx", &H902)    ' O_RDWR | O_NOCTTY | O_NONBLOCK
    Private ReadOnly Frm As MainForm = MyProject.Forms.MainForm
    Private ReadOnly Prm As Parameter = MyProject.Forms.Parameter
    Private ReadOnly Boxes As List(Of String) = TestUi.DismissMessageBoxes()

    Public Sub New()
        unlockpt(Unit)
        File.Delete("COM1")
        symlink(Marshal.PtrToStringAnsi(ptsname(Unit)), "COM1")
        Frm.Show()
        Prm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Frm.TimerComm.Enabled = False
        Frm.SerialPort.Close()
        close(Unit)
        File.Delete("COM1")
    End Sub

    ' The frame MainForm wrote, without STX and EOT; "" when it wrote none.
    Private Function Sent() As String
        Dim buf(1023) As Byte
        Dim n = CInt(read(Unit, buf, New IntPtr(buf.Length)))
        Return If(n > 0, Text.Encoding.ASCII.GetString(buf, 0, n).Trim(ChrW(2), ChrW(4)), "")
    End Function

    ' The unit answers in one write; MainForm handles it and sends its next frame, which is returned.
    Private Function Reply(body As String) As String
        Dim b = Text.Encoding.ASCII.GetBytes(ChrW(2) & body & ChrW(3))
        write(Unit, b, New IntPtr(b.Length))
        Dim chars = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {SerialData.Chars}, Nothing)
        TestUi.CallPrivate(Frm, "SerialPort_DataReceived", Frm.SerialPort, chars)
        Dim t = Stopwatch.StartNew(), s = ""
        Do
            WinApp.DoEvents()
            s = Sent()
        Loop While s = "" AndAlso t.ElapsedMilliseconds < 1000
        Return s
    End Function

    Private Sub Connect()
        Frm.BtnConnect.PerformClick()
        Assert.Equal("9A;INFLU", Sent())
        Assert.Equal("9A;LMP", Reply("9A;INFLU;1;0;0;0;0;0;7B"))
    End Sub

    ' Read: LPR;1 to LPR;32 (hex); the unit holds 3 * n in parameter n.
    Private Sub ReadAll()
        Prm.BtnReadUnit.PerformClick()
        Dim s = Reply("9A;LMP;0")
        For n = 1 To 50
            Assert.Equal("9A;LPR;" & Hex(n), s)
            s = Reply("9A;LPR;" & Hex(3 * n))
        Next
        Assert.Equal("9A;LMP", s)
    End Sub

    <Fact>
    Public Sub ConnectShowsModelVersionAndLamps()
        Connect()
        Assert.NotEqual("---", Frm.LblModelName.Text)
        Assert.Equal("1.23", Frm.LblVersion.Text)
        Assert.Equal("9A;LMP", Reply("9A;LMP;20003"))
        Assert.Equal({Color.Lime, Color.Red, Color.LightGray, Color.Lime, Color.LightGray, Color.LightGray},
                     {Frm.LblRUN.BackColor, Frm.LblALM.BackColor, Frm.LblRM1.BackColor, Frm.LblRM2.BackColor, Frm.LblRM3.BackColor, Frm.LblRM4.BackColor})
    End Sub

    <Fact>
    Public Sub ReadFillsGridAndEnablesWrite()
        Connect()
        ReadAll()
        Assert.Equal("150", Prm.GridViewLinkUnit.Rows(49).Cells(Prm.ColumnPrmValue.Index).Value)
        Assert.True(Prm.BtnWriteUnit.Enabled)
    End Sub

    <Fact>
    Public Sub WriteSendsEveryParameterThenFlash()
        Connect()
        ReadAll()
        Prm.LinkPrmStr(1) = "4321"
        Prm.BtnWriteUnit.PerformClick()
        Dim s = Reply("9A;LMP;0")
        For n = 1 To 50
            Assert.Equal("9A;LPW;" & Hex(n) & ";" & Hex(If(n = 2, 4321, 3 * n)), s)
            s = Reply("9A;LPW")
        Next
        Assert.Equal("9A;FLASH", s)
        Assert.Equal("9A;LMP", Reply("9A;FLASH"))
        Assert.True(Prm.BtnWriteUnit.Enabled)
    End Sub

    <Fact>
    Public Sub ErrorReplyIsShownAndAbortsTheRead()
        Connect()
        Prm.BtnReadUnit.PerformClick()
        Assert.Equal("9A;LPR;1", Reply("9A;LMP;0"))
        Assert.Equal("9A;LPR;2", Reply("9A;LPR;7"))
        Assert.Equal("9A;LMP", Reply("9A;ERR;2"))
        Assert.Equal(0, Prm.PrmRWnum)
        Assert.Contains("[9A;ERR;2]", Boxes.Single())
    End Sub

    <Fact>
    Public Sub NoReplyWithin500msDisconnects()
        Connect()
        Dim t = Stopwatch.StartNew()
        Do While Frm.SerialPort.IsOpen AndAlso t.ElapsedMilliseconds < 3000
            WinApp.DoEvents()
        Loop
        Assert.InRange(t.ElapsedMilliseconds, 400, 2000)
        Assert.Equal("---", Frm.LblModelName.Text)
        Assert.Equal(Color.LightGray, Frm.LblRUN.BackColor)
    End Sub

    ' The password dialog gets the right word. FlashSelfRewritingGUI.exe is absent beside the test host,
    ' so its start shows Mono's error, and the program exits all the same.
    <Fact>
    Public Sub FirmwareUpdateSendsKeyThenStartsUpdaterAndExits()
        Connect()
        Dim pw As New Timer With {.Interval = 50}
        AddHandler pw.Tick, Sub()
                                Dim dlg = WinApp.OpenForms.OfType(Of PassWord).FirstOrDefault()
                                If dlg Is Nothing Then Return
                                pw.Stop()
                                dlg.TxtPassWord.Text = "EtherCAT"
                                dlg.BtnOK.PerformClick()
                            End Sub
        pw.Start()
        Frm.FirmwareUpdateToolStripMenuItem.PerformClick()
        Assert.Equal("9A;FUKEYWR;THVD1550DGK", Reply("9A;LMP;0"))
        Reply("9A;FUKEYWR")
        Assert.EndsWith("Cannot find the specified file", Boxes.Single())
        Assert.True(Frm.IsDisposed)
    End Sub

    ' A unit that refuses the key keeps the program: a later reply timeout only disconnects.
    <Fact>
    Public Sub RefusedFirmwareKeyStartsNoUpdater()
        Connect()
        Frm.SetManualSendData("FUKEYWR;THVD1550DGK")
        Assert.Equal("9A;FUKEYWR;THVD1550DGK", Reply("9A;LMP;0"))
        Assert.Equal("9A;LMP", Reply("9A;ERR;1"))
        Dim t = Stopwatch.StartNew()
        Do While Frm.SerialPort.IsOpen AndAlso t.ElapsedMilliseconds < 3000
            WinApp.DoEvents()
        Loop
        Assert.False(Frm.IsDisposed)
        Assert.Equal("---", Frm.LblModelName.Text)
        Assert.Contains("[9A;ERR;1]", Boxes.Single())
    End Sub

End Class
