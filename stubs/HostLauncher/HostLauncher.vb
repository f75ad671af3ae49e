' Stand-in kit: the host launcher. Runs a WinForms program's .exe (arg 1; the other args are passed on)
' in this process and raises SerialPort.DataReceived for it, which Mono's SerialPort never raises.
' A background thread collects, every 50 ms, the SerialPort fields of the open forms and of the forms
' and controls inside them (from the start, so a reply to the first frame is not missed), and raises
' the event for each open port that has bytes to read. Copy it beside the program: Application.StartupPath is this launcher's folder.
Imports System.IO.Ports
Imports System.Reflection
Imports System.Threading

Module HostLauncher

    Private Ports As SerialPort() = {}

    Sub Main(args As String())
        If args.Length = 0 Then
            Console.Error.WriteLine("usage: mono HostLauncher.exe <program.exe> [args...]")
            Environment.Exit(2)
        End If
        Dim entry = Assembly.LoadFrom(args(0)).EntryPoint
        Dim rest = args.Skip(1).ToArray()
        Dim raiser As New Thread(AddressOf RaiseLoop) With {.IsBackground = True}
        raiser.Start()
        Dim ui As New Thread(Sub() entry.Invoke(Nothing, If(entry.GetParameters().Length = 0, Nothing, New Object() {rest})))
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
    End Sub

    ' Ports in the fields a form or control of the program declares (WithEvents ones included), then
    ' in the forms and controls those fields and its Controls hold.
    Private Sub Scan(c As Control, found As List(Of SerialPort), seen As HashSet(Of Object))
        If c Is Nothing OrElse Not seen.Add(c) Then Return
        Dim t = c.GetType()
        Do While t.Assembly IsNot GetType(Control).Assembly
            For Each fi In t.GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                Dim v = fi.GetValue(c)
                If TypeOf v Is SerialPort AndAlso Not found.Contains(v) Then found.Add(v)
                If TypeOf v Is Control Then Scan(v, found, seen)
            Next
            t = t.BaseType
        Loop
        For Each child As Control In c.Controls
            Scan(child, found, seen)
        Next
    End Sub

    Private Sub RaiseLoop()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        Dim raise = GetType(SerialPort).GetMethod("OnDataReceived", flags, Nothing, {GetType(SerialDataReceivedEventArgs)}, Nothing)
        Dim chars = GetType(SerialDataReceivedEventArgs).GetConstructor(flags, Nothing, {GetType(SerialData)}, Nothing).Invoke({SerialData.Chars})
        Dim round = 0
        Do
            If round Mod 5 = 0 Then
                Try
                    Dim found As New List(Of SerialPort), seen As New HashSet(Of Object)
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        Scan(f, found, seen)
                    Next
                    Ports = found.ToArray()
                Catch ex As Exception
                    ' The program changed its forms meanwhile; the next round looks again.
                End Try
            End If
            round += 1
            For Each p In Ports
                Try
                    If p.IsOpen AndAlso p.BytesToRead > 0 Then raise.Invoke(p, {chars})
                Catch ex As Exception
                    ' The program closed the port meanwhile; the next round sees it closed.
                End Try
            Next
            Thread.Sleep(10)
        Loop
    End Sub

End Module
