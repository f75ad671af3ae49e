' One simulated drive behind an axis id, for the servo driver stand-in (ServoDriverStandIn.vb): a 64K-word
' memory laid out as shared/protocol.md's memory map, servo/motion state advanced in real time on every frame,
' alarms with a history and diagnostic snapshots, the capture that the waveform monitor and tuning read.
' ERR codes it gives: 0 ESET while moving, 1 unknown command, 2 ZSET while moving, 3 bad or missing field,
' 5 point number above 255, 6 RESET with the servo on, 7 servo off, 8 emergency stop or alarm active,
' 9 address or size out of range, A checksum wrong.
Friend Class Refused
    Inherits Exception
    Friend ReadOnly Code As Integer
    Friend Sub New(code As Integer)
        Me.Code = code
    End Sub
End Class

Friend Class ServoAxis
    Private Const VERSION As Integer = &H78            ' 1.20: >= &H70 unlocks every parameter
    Private Const PPR As Double = 10000                ' pulses per motor revolution; speeds are in rpm
    Private Const ALM_DEVIATION As Integer = &H400     ' position deviation over 30000 pulses with the servo on
    Private Const BOOTS As Integer = &H2020            ' start count (32-bit) in the information page
    Private Shared ReadOnly VInNames As String() = {"RSEL", "DEC", "HOLD", "SBK", "EXIN1", "EXIN2", "EXIN3", "MFIN", "SLREQ"}

    Private ReadOnly Id As String
    Private Name, Serial, MotorSerial As String
    Private DriverCode, MotorCode As Integer
    Private ReadOnly JLoad, ResFreq As Double          ' estimated load inertia (0040), mechanical resonance in Hz
    Private Mem(&HFFFF) As UShort
    Private Flash(&H3FFF) As UShort                    ' 4000-7FFF as last saved (FLASH/FLSCT); RESET reloads it
    Private ReadOnly Alarms As New List(Of Integer), History As New List(Of Integer)
    Private ReadOnly Clock As Stopwatch = Stopwatch.StartNew()
    Private T, EmcStopUntil As Double

    Private SvOn, Emc, Fin, TFin, Prg, Tlmt As Boolean
    Private ZFin As Boolean = True                     ' absolute encoder: origin known from the start
    Private Mode As Integer                            ' 0 idle, 1 jog, 2 move, 3 homing, 4 torque research
    Private CmdPos, Target, Vel, Dev, Speed, Torque, PeakTrq As Double   ' pulses, pulses/s, torque in 0.1 %
    Private Point, VIn As Integer
    Private TSel As Integer = -1
    Private ReadOnly Legs As New Queue(Of Double)
    Private CapKind As String = ""
    Private CapAt, CapA, CapB As Double

    Friend Sub New(id As String, index As Integer)
        Me.Id = id
        Name = "AXIS" & id : Serial = "SIM" & id & "0001" : MotorSerial = "M" & id & "0001"
        JLoad = 120 + 20 * index : ResFreq = 700 + 80 * index
        Dim io = {&H201, &H403, &H5, &H201, &H403}     ' I/O function codes, two pins a word
        For i = 0 To 4 : Mem(&H2016 + i) = io(i) : Next
        Put32(BOOTS, 1)
        ' Sane user parameters, as in the default parameter file: gear 1/1, torque limits 200.0 %, jog
        ' settings; plus a torque-research area 1 over 0..10000 so that run can finish.
        For Each a In {&H4004, &H4006, &H4800, &H4804, &H411C} : Mem(a) = 1 : Next
        For a = &H4100 To &H410C Step 2 : Mem(a) = 2000 : Next
        Mem(&H414C) = 2000 : Mem(&H4154) = 1000 : Mem(&H4158) = 200 : Mem(&H4120) = 10000
        Array.Copy(Mem, &H4000, Flash, 0, &H4000)
    End Sub

    Friend Function Handle(f As String()) As String
        Tick()
        Try
            Return Id & ";" & Run(f(1).ToUpperInvariant(), f)
        Catch ex As Refused
            Return Id & ";ERR;" & Hex(ex.Code)
        Catch ex As Exception
            Return Id & ";ERR;3"
        End Try
    End Function

    Private Function Run(cmd As String, f As String()) As String
        Dim vi = Array.IndexOf(VInNames, If(cmd.EndsWith("OFF"), cmd.Substring(0, cmd.Length - 3), If(cmd.EndsWith("ON"), cmd.Substring(0, cmd.Length - 2), "")))
        If vi >= 0 Then
            VIn = If(cmd.EndsWith("ON"), VIn Or (1 << vi), VIn And Not (1 << vi))
            Return cmd
        End If
        If cmd Like "TSEL[0-4]ON" Then TSel = AscW(cmd(4)) - 48 : Return cmd
        Select Case cmd
            Case "INFDR"
                Dim r = {Name, Hex(DriverCode), Serial, Hex(MotorCode), MotorSerial, "0", Hex(VERSION)}
                Return "INFDR;" & String.Join(";", r) & String.Concat(Enumerable.Repeat(";0", 24))
            Case "MP"
                Dim st = Status(), rpm = Speed * 60 / PPR
                Dim w = {Hex(Inputs()), Hex(Outputs(st)), Hex(st), Hex(W3()), "0", "0", Hex(W6()), Hex(If(TSel >= 0, 1 << TSel, 0)), "0", "0",
                         H16(rpm), H16(Torque), H16(PeakTrq), H32(Pos()), H32(CmdPos), H32(CmdPos - Pos()), H16(Point)}
                Return "MP;" & String.Join(";", w)
            Case "RR"
                Dim a = Arg(f, 2), n = Arg(f, 3), sum = 0, sb As New StringBuilder("RR")
                CheckRange(a, n)
                UpdateLive()
                For i = a To a + n - 1 : sb.Append(";" & Hex(Mem(i))) : sum += Mem(i) : Next
                Return sb.ToString() & ";" & Hex(sum And &HFFFF)
            Case "RW"
                Dim a = Arg(f, 2), n = Arg(f, 3), sum = 0
                CheckRange(a, n)
                If f.Length <> n + 5 Then Throw New Refused(3)
                For i = 2 To f.Length - 2 : sum = AddSum(sum, f(i)) : Next
                If sum <> Arg(f, f.Length - 1) Then Throw New Refused(10)
                For i = 0 To n - 1 : Mem(a + i) = CUShort(Arg(f, 4 + i) And &HFFFF) : Next
                If a <= &H3021 AndAlso &H3021 < a + n Then         ' capture run word: 1 starts, 0 stops
                    Mem(&HB2) = If(Mem(&H3021) = 1, 1, 0) : CapAt = T : CapKind = ""
                End If
                Return "RW"
            Case "ALMP" : Return "ALMP" & Words(Alarms, 16)
            Case "ALHP" : Return "ALHP" & Words(History, 31)
            Case "MON"                                               ' monitor n = live words 2n, 2n+1
                Dim c = Arg(f, 2)
                If c < 0 OrElse c >= &H80 Then Throw New Refused(3)
                UpdateLive()
                Return "MON;" & Hex(c) & ";" & Hex(CUInt(Mem(2 * c)) Or (CUInt(Mem(2 * c + 1)) << 16))
            Case "WMT"                                               ' 32 samples of channel ch, block blk
                Dim ch = Arg(f, 2), blk = Arg(f, 3), sb As New StringBuilder("WMT")
                If ch < 0 OrElse ch > 5 OrElse blk < 0 OrElse blk > 7 Then Throw New Refused(3)
                For i = 0 To 31 : sb.Append(";" & Hex(Mem(&H2400 + (blk * 32 + i) * 8 + 1 + ch))) : Next
                Return sb.ToString()
            Case "SVON"
                If Emc OrElse Alarms.Count > 0 Then Throw New Refused(8)
                If Not SvOn Then
                    Dim p = Pos()
                    SvOn = True : Dev = 0 : CmdPos = p                ' a deviation set while off is dropped
                End If
            Case "SVOFF" : ServoOff()
            Case "EMCON" : Emc = True : ServoOff() : EmcStopUntil = T + 0.3
            Case "EMCOFF" : Emc = False
            Case "STOP" : StopMotion()
            Case "JOGOFF" : If Mode = 1 Then StopMotion()
            Case "PJOGD", "NJOGD"
                NeedServo()
                Mode = 1 : Vel = If(cmd = "PJOGD", 1, -1) * Math.Abs(Arg(f, 2)) * PPR / 60 : Fin = False : TFin = False
                Trigger("jog", 0, 0)
            Case "STEPD" : MoveTo(2, CmdPos + I32(Arg(f, 2)), Arg(f, 3))
            Case "DPS" : MoveTo(2, I32(Arg(f, 2)), Arg(f, 3))
            Case "STRP"                                              ' run the selected point: absolute move
                Dim p = &H5000 + 16 * Point
                MoveTo(2, Word32(p), If(Mem(p + 2) = 0, 100, Mem(p + 2))) : Prg = True
            Case "ZSTRP" : MoveTo(3, 0, 100)
            Case "IMPULSE"
                NeedServo()
                Dim lvl = I32(Arg(f, 2))
                PeakTrq = Math.Max(PeakTrq, Math.Abs(lvl)) : Trigger("impulse", lvl, 0)
            Case "TSTRON"
                NeedServo()
                Legs.Clear()
                For a = 0 To 1
                    If (Mem(&H411C) And (3 << (2 * a))) <> 0 Then Legs.Enqueue(Word32(&H411E + 4 * a)) : Legs.Enqueue(Word32(&H4120 + 4 * a))
                Next
                If Legs.Count = 0 Then Throw New Refused(3)
                MoveTo(4, Legs.Dequeue(), 0) : LegSpeed()
            Case "TSTROFF" : If Mode = 4 Then StopMotion()
            Case "TSELOFF" : TSel = -1
            Case "TRST" : PeakTrq = 0
            Case "ZSET"
                If Mode <> 0 Then Throw New Refused(2)
                CmdPos = I32(Arg(f, 2)) : Dev = 0 : ZFin = True
            Case "ESET"                                              ' sets the deviation; the servo then pulls it in
                If Mode <> 0 Then Throw New Refused(0)
                Dim p = Pos()
                Dev = I32(Arg(f, 2)) : CmdPos = p + Dev
            Case "PNT" : Point = PointNo(f)
            Case "TDIN" : Put32(&H5000 + 16 * PointNo(f), Pos()) : TFin = True
            Case "RESET"                                             ' CPU reset: parameters back from flash
                If SvOn Then Throw New Refused(6)
                Alarms.Clear() : Emc = False : StopMotion()
                Mem(&HB2) = 0 : Mem(&H3021) = 0 : Dev = 0 : PeakTrq = 0 : VIn = 0 : TSel = -1 : Fin = False : TFin = False
                Array.Copy(Flash, 0, Mem, &H4000, &H4000)
                Put32(BOOTS, Word32(BOOTS) + 1)
            Case "ARST" : Alarms.Clear()
            Case "HCL" : History.Clear() : Array.Clear(Mem, &H100, &H1F00)
            Case "REC" : Record(CInt(Arg(f, 2) And &HFFFF))
            Case "FLASH", "FLSCT" : Array.Copy(Mem, &H4000, Flash, 0, &H4000)
            Case "BTCNTRST" : Put32(BOOTS, 0)
            Case "DRSERWR"
                If f.Length < 4 Then Throw New Refused(3)
                Serial = Clean(f(2)) : Name = Clean(f(3))
            Case "DRTYPWR"
                Dim c = Arg(f, 2)
                If c < 0 OrElse c > 1 Then Throw New Refused(3)
                DriverCode = c
            Case "FUKEYWR", "PCSET"
            Case Else : Throw New Refused(1)
        End Select
        Return cmd
    End Function

    ' ---- simulation, advanced on every frame by the real time since the last one ----
    Private Sub Tick()
        Dim now = Clock.Elapsed.TotalSeconds, dt = now - T
        T = now : Speed = 0
        If Mode <> 0 AndAlso (VIn And 4) = 0 Then                   ' HOLD pauses the motion
            If Mode = 1 Then
                Speed = Vel : CmdPos += Vel * dt
            ElseIf Math.Abs(Target - CmdPos) <= Vel * dt Then
                CmdPos = Target : EndLeg()
            Else
                Speed = Math.Sign(Target - CmdPos) * Vel : CmdPos += Speed * dt
            End If
        End If
        If SvOn Then Dev *= Math.Exp(-dt / 0.3)
        If SvOn AndAlso Math.Abs(Dev) > 30000 Then RaiseAlarm(ALM_DEVIATION)
        Dim rpm = Speed * 60 / PPR
        Torque = If(SvOn, Math.Sign(rpm) * (30 + Math.Abs(rpm) / 20) + Dev / 100, 0)
        Tlmt = False
        If TSel >= 0 AndAlso Word32(&H4100 + 2 * TSel) > 0 AndAlso Math.Abs(Torque) > Word32(&H4100 + 2 * TSel) Then
            Torque = Math.Sign(Torque) * Word32(&H4100 + 2 * TSel) : Tlmt = True
        End If
        PeakTrq = Math.Max(PeakTrq, Math.Abs(Torque))
        If Mem(&HB2) = 1 AndAlso (CapKind <> "" OrElse T - CapAt > 0.5) Then Mem(&HB2) = 2 : CapAt = T
        If Mem(&HB2) = 2 AndAlso T - CapAt > 0.15 Then FillCapture() : Mem(&HB2) = 3 : Mem(&H3021) = 0
        UpdateLive()
    End Sub

    Private Sub MoveTo(m As Integer, goal As Double, rpm As Double)
        NeedServo()
        Trigger("step", goal - CmdPos, Math.Max(Math.Abs(rpm), 1))
        Mode = m : Target = goal : Vel = Math.Max(Math.Abs(rpm), 1) * PPR / 60 : Fin = False : TFin = False : Prg = False
    End Sub

    Private Sub EndLeg()
        If Mode = 4 AndAlso Legs.Count > 0 Then Target = Legs.Dequeue() : LegSpeed() : Return
        If Mode = 4 Then FinishResearch()
        If Mode = 3 Then ZFin = True
        Mode = 0 : Fin = True : Prg = False
    End Sub

    Private Sub LegSpeed()                                       ' each torque-research leg takes about 1 s
        Vel = Math.Max(Math.Abs(Target - CmdPos), 1000)
    End Sub

    Private Sub StopMotion()
        Mode = 0 : Prg = False : Legs.Clear() : Speed = 0
    End Sub

    Private Sub ServoOff()
        Dim p = Pos()
        SvOn = False : StopMotion() : Dev = 0 : CmdPos = p           ' follow-up: no deviation while off
    End Sub

    Private Sub NeedServo()
        If Not SvOn Then Throw New Refused(If(Emc OrElse Alarms.Count > 0, 8, 7))
    End Sub

    Private Sub RaiseAlarm(code As Integer)
        If Not Alarms.Contains(code) AndAlso Alarms.Count < 16 Then Alarms.Add(code)
        ServoOff() : Record(code)
    End Sub

    ' A history entry (newest first, 31 kept) and its snapshot of the live monitors in slot 1 (0100-01FF).
    Private Sub Record(code As Integer)
        History.Insert(0, code)
        If History.Count > 31 Then History.RemoveAt(31)
        Array.Copy(Mem, &H100, Mem, &H200, 30 * 256)
        UpdateLive()
        Array.Copy(Mem, 0, Mem, &H100, 256)
        Mem(&H100) = code
    End Sub

    ' Torque research done: a correction table for each enabled area (4300-43FF, area 2 from 4380), its
    ' average torque and position range (4400-4409), kept in flash as the drive does.
    Private Sub FinishResearch()
        For a = 0 To 1
            If (Mem(&H411C) And (3 << (2 * a))) = 0 Then Continue For
            Dim lo = Word32(&H411E + 4 * a), hi = Word32(&H4120 + 4 * a)
            For i = 0 To 127
                Dim p = lo + i * (hi - lo) / 127.0
                Mem(&H4300 + 128 * a + i) = U16(15 * Math.Sin(2 * Math.PI * p / 2500) + 4 * Math.Sin(2 * Math.PI * p / 700))
            Next
            Mem(&H4400 + 5 * a) = U16(30 + Vel * 60 / PPR / 20 + 10 * a) : Put32(&H4401 + 5 * a, lo) : Put32(&H4403 + 5 * a, hi)
        Next
        Array.Copy(Mem, &H4300, Flash, &H300, &H10A)
    End Sub

    Private Sub Trigger(kind As String, a As Double, b As Double)
        If Mem(&HB2) = 1 AndAlso CapKind = "" Then CapKind = kind : CapA = a : CapB = b
    End Sub

    ' 256 samples of 8 words at 2400: condition bits, ch0 speed, ch1 torque, ch2 speed command, ch3 torque
    ' command, ch4 position (low 16 bits), ch5 position deviation; 200 us apart for an impulse.
    Private Sub FillCapture()
        Dim kp = Math.Max(Word32(&H4042), 10), kv = Word32(&H4044), inp = Math.Max(Word32(&H4000), 1)
        Dim sg = If(CapA < 0, -1, 1), damp = 1.0, p0 = Pos() - If(CapKind = "step", CapA, 0)
        For i = 0 To 3                                           ' a notch set on the resonance damps it
            Dim nf = Word32(&H405C + 4 * i)
            If nf > 0 AndAlso Math.Abs(nf - ResFreq) < ResFreq * 0.05 Then damp = 0.1
        Next
        For k = 0 To 255
            Dim v(5) As Double
            Select Case CapKind
                Case "impulse"                                   ' a ring at the resonance (and a weaker one)
                    Dim w = 2 * Math.PI * 0.0002 * k, e = Math.Abs(CapA) * 4 * Math.Exp(-k / 60.0)
                    v(3) = If(k = 0, CapA, 0) + sg * e * (damp * Math.Sin(w * ResFreq) + 0.3 * Math.Sin(w * ResFreq * 1.9))
                    v(1) = v(3) : v(0) = CapA * 0.2 * Math.Exp(-k / 100.0) : v(4) = p0 : v(5) = -v(0) / 10
                Case "step"                                      ' move in samples 0-127, settling after
                    Dim shape = If(k < 128, Math.Min(1, Math.Min(k, 127 - k) / 16.0), 0)
                    v(2) = sg * CapB * shape : v(0) = v(2)
                    v(1) = sg * (If(k < 16, 300, If(k >= 112 AndAlso k < 128, -300, 0)) + If(shape > 0, 30, 0)) : v(3) = v(1)
                    v(4) = p0 + CapA * Math.Min(1, k / 127.0)
                    If k < 128 Then                                  ' lag while moving, then an overshoot that a
                        v(5) = sg * Math.Min(30000, CapB * 600 / kp) * shape   ' higher speed gain (kv) makes smaller
                    Else
                        v(5) = -sg * inp * Math.Max(0, 1000 - kv) / 90 * Math.Exp(-(k - 128) / 12.0) * Math.Sin(Math.PI * (k - 128) / 20)
                    End If
                Case Else                                        ' the drive as it runs now
                    Dim rpm = Speed * 60 / PPR
                    v(0) = rpm + 2 * Math.Sin(k / 6.0) : v(1) = Torque + 5 * Math.Sin(k / 4.0) : v(2) = rpm : v(3) = Torque
                    v(4) = Pos() + Speed * 0.0002 * k : v(5) = CmdPos - Pos()
            End Select
            Dim b = &H2400 + 8 * k
            Mem(b) = CUShort(Status() And &H7FFFUI)
            For j = 0 To 5
                Mem(b + 1 + j) = If(j = 4, CUShort(CLng(Math.Round(v(j))) And &HFFFFL), U16(v(j)))
            Next
        Next
    End Sub

    ' ---- status words ----
    Private Function Pos() As Double
        Return CmdPos - Speed * 0.002 - Dev                      ' lag of 2 ms at speed, plus the set deviation
    End Function

    ' MP w2 / 00A8: RDY MRDY PON ALM FIN INP NEAR DEN ZFIN TFIN . VZR VCMP .... TLMT . PRG . ZERO . BK .... DEC_O . EMC_O
    Private Function Status() As UInteger
        Dim s As UInteger, inp = Math.Max(Word32(&H4000), 1), alm = Alarms.Count > 0
        If SvOn Then s = s Or 1UI Or (1UI << 24)
        If Not alm AndAlso Not Emc Then s = s Or 2UI
        If Not Emc Then s = s Or 4UI
        If alm Then s = s Or 8UI
        If Fin Then s = s Or &H10UI
        If Math.Abs(CmdPos - Pos()) <= inp Then s = s Or &H20UI
        If Mode = 0 OrElse Mode <> 1 AndAlso Math.Abs(Target - CmdPos) <= 10 * inp Then s = s Or &H40UI
        If Mode = 0 Then s = s Or &H80UI
        If ZFin Then s = s Or &H100UI
        If TFin Then s = s Or &H200UI
        If Math.Abs(Speed) < PPR / 6 Then s = s Or &H800UI      ' under 1 rpm
        If Mode <> 0 AndAlso Math.Abs(Speed) >= Math.Abs(Vel) Then s = s Or &H1000UI
        If Tlmt Then s = s Or &H40000UI
        If Prg Then s = s Or &H100000UI
        If Math.Round(Pos()) = 0 Then s = s Or &H400000UI
        If (VIn And 2) <> 0 Then s = s Or &H20000000UI
        If Emc Then s = s Or &H80000000UI
        Return s
    End Function

    ' w3 / 00AA: bit 0 emergency stop under way (0.3 s after EMCON), bits 13/14 torque-research areas valid.
    Private Function W3() As Integer
        Return If(Emc AndAlso T < EmcStopUntil, 1, 0) Or If(Mem(&H4400) <> 0, &H2000, 0) Or If(Mem(&H4405) <> 0, &H4000, 0)
    End Function

    ' MP w6, the commands held on as the command screen reads them: 0 STR, 1 ZSTR, 2 RSEL, 3 DEC, 4 SVON,
    ' 5 HOLD, 6 SBK, 7-9 EXIN1-3, 10 MFIN, 11 SLREQ, 12 TSTR, 13 PJOG, 14 NJOG (w7: TSEL0-4 one-hot).
    Private Function W6() As Integer
        Dim w = If(Mode = 2, 1, 0) Or If(Mode = 3, 2, 0) Or If(SvOn, &H10, 0) Or If(Mode = 4, &H1000, 0)
        If Mode = 1 Then w = w Or If(Vel >= 0, &H2000, &H4000)
        Dim bit = {2, 3, 5, 6, 7, 8, 9, 10, 11}
        For i = 0 To bit.Length - 1
            If (VIn And (1 << i)) <> 0 Then w = w Or (1 << bit(i))
        Next
        Return w
    End Function

    Private Function Inputs() As Integer                          ' IN0 SVON, IN1 EMC, IN2 HOLD, IN3 DEC, IN4 RSEL
        Return If(SvOn, 1, 0) Or If(Emc, 2, 0) Or If((VIn And 4) <> 0, 4, 0) Or If((VIn And 2) <> 0, 8, 0) Or If((VIn And 1) <> 0, 16, 0)
    End Function

    Private Function Outputs(st As UInteger) As Integer           ' OUT0 RDY, OUT1 ALM, OUT2 INP, OUT3 BK
        Return CInt(st And 1UI) Or CInt((st >> 2) And 2UI) Or CInt((st >> 3) And 4UI) Or CInt((st >> 21) And 8UI)
    End Function

    ' Live monitors 0000-00FF (monitor n = words 2n, 2n+1): 0 speed, 1 torque, 2 peak torque, 3 position,
    ' 4 command position, 5 deviation, 6 point, 7 speed command, 8 torque command, E status, 10 inputs |
    ' outputs << 16; word 0040 estimated load inertia, 00A8-00A9 status, 00AA w3, 00B2 capture state.
    Private Sub UpdateLive()
        Dim st = Status(), rpm = Speed * 60 / PPR
        Dim vals = {rpm, Torque, PeakTrq, Pos(), CmdPos, CmdPos - Pos(), Point, If(Mode = 1, Vel, If(Mode = 0, 0, Math.Sign(Target - CmdPos) * Vel)) * 60 / PPR, Torque}
        For i = 0 To vals.Length - 1 : Put32(2 * i, vals(i)) : Next
        Put32(&H1C, st) : Put32(&H20, Inputs() Or (Outputs(st) << 16)) : Mem(&H40) = U16(JLoad)
        Put32(&HA8, st) : Mem(&HAA) = W3()
    End Sub

    ' ---- helpers ----
    Private Sub CheckRange(a As Long, n As Long)
        If n < 1 OrElse n > &H20 OrElse a < 0 OrElse a + n > &H10000 Then Throw New Refused(9)
    End Sub

    Private Function PointNo(f As String()) As Integer
        Dim n = Arg(f, 2)
        If n < 0 OrElse n > 255 Then Throw New Refused(5)
        Return n
    End Function

    Private Shared Function Arg(f As String(), i As Integer) As Long
        Dim u As ULong
        If i >= f.Length OrElse Not ULong.TryParse(f(i), NumberStyles.AllowHexSpecifier, Nothing, u) Then Throw New Refused(3)
        Return BitConverter.ToInt64(BitConverter.GetBytes(u), 0)
    End Function

    Private Shared Function I32(v As Long) As Integer            ' low 32 bits, signed (Hex of a Long may have 16 digits)
        Return BitConverter.ToInt32(BitConverter.GetBytes(v), 0)
    End Function

    ' The PC's checksum: each field as UInt32 added to a 16-bit sum wrapped once; a field that does not
    ' fit leaves the sum as it was (grob_serial.vb AddDataSumHex).
    Private Shared Function AddSum(sum As Integer, field As String) As Integer
        Dim v As ULong
        If Not ULong.TryParse(field, NumberStyles.AllowHexSpecifier, Nothing, v) OrElse v > UInteger.MaxValue Then Return sum
        Dim s = sum + CLng(v)
        If s > &HFFFF Then s -= 65536
        Return If(s > &HFFFF, sum, CInt(s))
    End Function

    Private Function Word32(a As Integer) As Integer
        Return CInt(Mem(a)) Or (CInt(Mem(a + 1)) << 16)
    End Function

    Private Sub Put32(a As Integer, v As Double)
        Dim x = CLng(Math.Round(v))
        Mem(a) = CUShort(x And &HFFFFL) : Mem(a + 1) = CUShort((x >> 16) And &HFFFFL)
    End Sub

    Private Shared Function U16(v As Double) As UShort            ' int16 saturated, as two's complement
        Return CUShort(CLng(Math.Max(-32768, Math.Min(32767, Math.Round(v)))) And &HFFFFL)
    End Function

    Private Shared Function H16(v As Double) As String
        Return Hex(U16(v))
    End Function

    Private Shared Function H32(v As Double) As String
        Return Hex(CUInt(CLng(Math.Round(v)) And &HFFFFFFFFL))
    End Function

    Private Shared Function Words(list As List(Of Integer), count As Integer) As String
        Return String.Concat(Enumerable.Range(0, count).Select(Function(i) ";" & Hex(If(i < list.Count, list(i), 0))))
    End Function

    Private Shared Function Clean(s As String) As String
        s = New String(s.Where(Function(c) AscW(c) >= 32).ToArray())
        Return If(s = "", "blank", s)
    End Function

End Class
