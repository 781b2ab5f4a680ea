' Stand-in for the ALC404 controller itself. It answers the program's Modbus-style frames
' (../shared/spec/device.md) on the serial lines named on the command line: the far ends of socat
' pseudo-terminal pairs, one behind the program's serial port and one behind the USB_HID stand-in
' (the frames are the same; any address byte is answered). Registers, coils, the event log, the
' clock and the bulk (09/0A) byte space live here; every write is kept, key and output coils change
' the state it reports.
'
'   mono ALC404Device.exe [-version N] [config.hgm] line [line ...]
'
' -version sets the software version at register 1409 (default 29; 30 and up enable the SPN blocks
' over USB). A *.hgm file saved by the program seeds the configuration words.
Module Device

  ' Holding registers (functions 03, 06, 07), input registers (04), the 272 status coils (01) as
  ' 34 bytes, and the byte space of the bulk functions 09/0A.
  Private ReadOnly Regs(65535) As UShort
  Private ReadOnly Inputs(65535) As UShort
  Private ReadOnly Coils(33) As Byte
  Private ReadOnly Bulk(65535) As Byte
  Private ReadOnly Lock As New Object
  Private ReadOnly Fonts As String = ReadFonts()

  Private Const Live As Integer = 1280       ' real-time block 1280-1423
  Private Const Clock As Integer = 1399      ' year, month, day, week, hour, minute, second
  Private Const EventStart As Integer = &H6000
  Private ClockOffset As TimeSpan
  Private RunStart As Date
  Private RunBefore As Double                ' seconds run before the current run
  Private Starts As Integer
  Private LightsOn As Boolean

  Sub Main(ByVal args() As String)
    Dim version As Integer = 29
    Dim hgm As String = ""
    Dim lines As New List(Of String)
    Dim i As Integer = 0
    Do While i < args.Length
      If args(i) = "-version" Then
        i += 1
        version = CInt(args(i))
      ElseIf args(i).EndsWith(".hgm", StringComparison.OrdinalIgnoreCase) Then
        hgm = args(i)
      Else
        lines.Add(args(i))
      End If
      i += 1
    Loop
    If lines.Count = 0 Then
      Console.WriteLine("usage: ALC404Device.exe [-version N] [config.hgm] line [line ...]")
      Return
    End If

    Seed(version)
    If hgm <> "" Then LoadHgm(hgm)
    For Each name As String In lines
      Dim t As New Threading.Thread(Sub() Serve(name))
      t.Start()
    Next
    Console.WriteLine("ALC404 stand-in: model 404, version " & version & ", on " & String.Join(", ", lines))
  End Sub

  Private Sub Seed(ByVal version As Integer)
    Regs(Live + 118) = 404
    Regs(Live + 129) = version
    If version < 25 Then Regs(&H1010) = 1
    ' Calibration 6400-6422: sensor corrections 0, coefficients 1000.
    For i As Integer = 6403 To 6422
      Regs(i) = 1000
    Next
    Dim names() As String = {"Input1", "Input2", "Input3", "Input4", "Input5", "Sensor1", "Sensor2", "Sensor3", "ALC404", "Beijing"}
    For k As Integer = 0 To 9
      Label(Regs, &H8000 + 10 * k, names(k), 10)
      Label(Regs, &H9000 + 10 * k, names(k), 10)
      ' SPN labels after the 20 SPN code words.
      Label(Regs, &H8800 + 20 + 10 * k, "", 10)
      Label(Regs, &H9800 + 20 + 10 * k, "", 10)
    Next
    ' Module info (function 04 at 0x300): name, version text, model.
    Label(Inputs, &H300, "ALC404", 10)
    Label(Inputs, &H30A, "V" & version \ 10 & "." & version Mod 10, 5)
    Inputs(&H30F) = 404
    Coils(2) = 1 << 3                          ' stop mode
    ' A few past events: manual start, emergency-stop shutdown, remote start, remote stop.
    Dim t As Date = Now.AddDays(-3)
    AddEvent(0, 0, t)
    AddEvent(1, 0, t.AddHours(2))
    AddEvent(0, 1, t.AddDays(2))
    AddEvent(0, 7, t.AddDays(2).AddHours(5))
  End Sub

  ' A label as the program's Set_Str_Name stores it: ASCII bytes as they are, a character of the
  ' font table as lead byte &HFA + index \ 256 and trail byte index Mod 256, any other as two
  ' spaces; two bytes a word, the first in the low half, space-padded. A lead byte left in the last
  ' place becomes a space.
  Private Sub Label(ByVal table() As UShort, ByVal addr As Integer, ByVal text As String, ByVal words As Integer)
    Dim bytes As New List(Of Integer)
    For Each c As Char In text.Trim()
      Dim n As Integer = Fonts.IndexOf(c)
      If AscW(c) < 128 Then
        bytes.Add(AscW(c))
      ElseIf n >= 0 Then
        bytes.AddRange({&HFA + n \ 256, n Mod 256})
      Else
        bytes.AddRange({&H20, &H20})
      End If
    Next
    Do While bytes.Count < 2 * words
      bytes.Add(&H20)
    Loop
    If bytes(2 * words - 1) >= &HFA Then bytes(2 * words - 1) = &H20
    For k As Integer = 0 To words - 1
      table(addr + k) = CUShort(bytes(2 * k) Or bytes(2 * k + 1) << 8)
    Next
  End Sub

  ' The program's font table: fonts.h (copied beside this file) between /* and */, each field
  ' trimmed, as the program's ReadWords collects it.
  Private Function ReadFonts() As String
    Dim table As String = ""
    Dim inside As Boolean = False
    For Each line As String In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fonts.h"))
      If line.Contains("*/") Then Exit For
      If inside Then table &= String.Concat(line.Split(","c).Select(Function(f) f.Trim()))
      If line.Contains("/*") Then inside = True
    Next
    Return table
  End Function

  ' Event log at 0x6000: word 0 the record count ("start", up to 99), word 1 the next slot once
  ' the 99 slots are full ("end"), then 5 words per slot from 0x6002 (device.md 5.7).
  Private Sub AddEvent(ByVal kind As Integer, ByVal code As Integer, ByVal t As Date)
    Dim slot As Integer
    If Regs(EventStart) < 99 Then
      slot = Regs(EventStart)
      Regs(EventStart) += 1
      If Regs(EventStart) = 99 Then Regs(EventStart + 1) = 0
    Else
      slot = Regs(EventStart + 1)
      Regs(EventStart + 1) = (slot + 1) Mod 99
    End If
    Dim a As Integer = EventStart + 2 + 5 * slot
    Regs(a) = kind << 8 Or code
    Regs(a + 1) = (t.Year Mod 100) << 8 Or t.Month
    Regs(a + 2) = t.Day << 8 Or t.Hour
    Regs(a + 3) = t.Minute << 8 Or t.Second
    Regs(a + 4) = 0
  End Sub

  ' Configuration index 0-439 to its register (device.md 5.1).
  Private Function ConfigRegister(ByVal i As Integer) As Integer
    Dim firsts() As Integer = {0, 18, 98, 138, 157, 165, 273, 303, 352, 415}
    Dim bases() As Integer = {&H1000, &H1100, &H1200, &H1300, &H1400, &H1500, &H1600, &H1700, &H1800, &H3000}
    Dim b As Integer = 0
    Do While b < 9 AndAlso firsts(b + 1) <= i
      b += 1
    Loop
    Return bases(b) + i - firsts(b)
  End Function

  ' The program's saved configuration (jobs.md 4.1): optional "= Ver..." lines, the model line,
  ' then one "key=value" field per entry: 0-439 configuration words, 440-449 / 450-459 the Chinese /
  ' English labels (taken when plain ASCII), 460-479 / 490-509 the SPN code words.
  Private Sub LoadHgm(ByVal path As String)
    Dim f As Integer = FreeFile()
    Dim field As String = ""
    Dim header As Boolean = True
    Dim i As Integer = 0
    FileOpen(f, path, OpenMode.Input)
    Do While Not EOF(f)
      Input(f, field)
      Dim value As String = field.Substring(field.IndexOf("=") + 1)
      If header Then
        If Not value.TrimStart().StartsWith("Ver") Then
          header = False
          If value.Trim() <> "ALC404" Then
            Console.WriteLine(path & ": not an ALC404 file, not loaded")
            Exit Do
          End If
        End If
      Else
        If i < 440 Then
          Regs(ConfigRegister(i)) = CUShort(CInt(Val(value)) And &HFFFF)
        ElseIf i < 460 Then
          Label(Regs, If(i < 450, &H8000, &H9000) + 10 * ((i - 440) Mod 10), value, 10)
        ElseIf i < 480 Then
          Regs(&H8800 + i - 460) = CUShort(CInt(Val(value)) And &HFFFF)
        ElseIf i >= 490 AndAlso i < 510 Then
          Regs(&H9800 + i - 490) = CUShort(CInt(Val(value)) And &HFFFF)
        End If
        i += 1
      End If
    Loop
    FileClose(f)
    Console.WriteLine(path & ": " & i & " entries loaded")
  End Sub

  Private Function Crc(ByVal data() As Byte, ByVal count As Integer) As Integer
    Dim c As Integer = &HFFFF
    For k As Integer = 0 To count - 1
      c = c Xor data(k)
      For b As Integer = 1 To 8
        c = If((c And 1) <> 0, (c >> 1) Xor &HA001, c >> 1)
      Next
    Next
    Return c
  End Function

  ' Length of the frame at the head of buf: 0 while its header is incomplete, -1 for an unknown
  ' function code.
  Private Function FrameLength(ByVal buf As List(Of Byte)) As Integer
    If buf.Count < 2 Then Return 0
    Select Case buf(1)
      Case 1, 3, 4, 5, 6, 9
        Return 8
      Case 7
        Return If(buf.Count < 6, 0, 8 + 2 * (CInt(buf(4)) << 8 Or buf(5)))
      Case &HA
        Return If(buf.Count < 5, 0, 7 + buf(4))
    End Select
    Return -1
  End Function

  ' The line is opened as a file: Mono's SerialPort cannot open a pseudo terminal.
  Private Sub Serve(ByVal name As String)
    Dim line As New IO.FileStream(name, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite, 1)
    Dim buf As New List(Of Byte)
    Dim chunk(255) As Byte
    Dim quiet As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
    Do
      Dim n As Integer = line.Read(chunk, 0, chunk.Length)
      ' A pause ends a frame: the rest of a broken one is dropped.
      If quiet.ElapsedMilliseconds > 100 Then buf.Clear()
      quiet.Restart()
      buf.AddRange(chunk.Take(n))
      Do
        Dim need As Integer = FrameLength(buf)
        If need < 0 Then
          buf.RemoveAt(0)
          Continue Do
        End If
        If need = 0 OrElse buf.Count < need Then Exit Do
        Dim frame() As Byte = buf.GetRange(0, need).ToArray()
        Dim c As Integer = Crc(frame, need - 2)
        If frame(need - 2) <> (c And &HFF) OrElse frame(need - 1) <> c >> 8 Then
          buf.RemoveAt(0)
          Continue Do
        End If
        buf.RemoveRange(0, need)
        Dim reply() As Byte = Answer(frame)
        line.Write(reply, 0, reply.Length)
        line.Flush()
      Loop
    Loop
  End Sub

  Private Function Answer(ByVal f() As Byte) As Byte()
    Dim fc As Integer = f(1)
    Dim start As Integer = CInt(f(2)) << 8 Or f(3)
    Dim n As Integer = CInt(f(4)) << 8 Or f(5)
    Dim reply As New List(Of Byte) From {f(0), f(1)}
    SyncLock Lock
      Select Case fc
        Case 1
          reply.Add(CByte((n + 7) \ 8))
          For b As Integer = 0 To (n + 7) \ 8 - 1
            Dim v As Integer = 0
            For bit As Integer = 0 To 7
              Dim coil As Integer = start + 8 * b + bit
              If 8 * b + bit < n AndAlso coil < 272 AndAlso (Coils(coil \ 8) >> (coil Mod 8) And 1) <> 0 Then v = v Or 1 << bit
            Next
            reply.Add(CByte(v))
          Next
        Case 3, 4
          If fc = 3 AndAlso start < Live + 144 AndAlso start + n > Live Then Refresh()
          reply.Add(CByte(2 * n And &HFF))
          For k As Integer = 0 To n - 1
            Dim w As UShort = If(fc = 3, Regs, Inputs)((start + k) And &HFFFF)
            reply.Add(CByte(w >> 8))
            reply.Add(CByte(w And &HFF))
          Next
        Case 5
          Console.WriteLine("05 coil " & start & If(n = &HFF00, " on", " off"))
          Key(start, n = &HFF00)
          reply = f.ToList()
        Case 6
          Console.WriteLine("06 " & start & " = " & n)
          Store(start, n)
          reply = f.ToList()
        Case 7
          Console.WriteLine("07 " & start & " x " & n)
          For k As Integer = 0 To n - 1
            Store((start + k) And &HFFFF, CInt(f(6 + 2 * k)) << 8 Or f(7 + 2 * k))
          Next
          reply = f.Take(6).ToList()
        Case 9
          Console.WriteLine("09 " & start & " value " & n)
          reply = f.ToList()
        Case &HA
          Console.WriteLine("0A " & start & " x " & f(4))
          For k As Integer = 0 To f(4) - 1
            Dim a As Integer = (start + k) And &HFFFF
            Bulk(a) = f(5 + k)
            ' SPN bulk data (bases 0x501 / 0x601, low byte first) reads back from 0x8800 / 0x9800.
            For Each spn As Integer() In {New Integer() {&H501, &H8800}, New Integer() {&H601, &H9800}}
              If a >= spn(0) AndAlso a < spn(0) + 240 Then
                Dim w As Integer = (a - spn(0)) \ 2
                Regs(spn(1) + w) = CUShort(Bulk(spn(0) + 2 * w) Or CInt(Bulk(spn(0) + 2 * w + 1)) << 8)
              End If
            Next
          Next
          reply = f.ToList()
      End Select
    End SyncLock
    If fc = 1 OrElse fc = 3 OrElse fc = 4 OrElse fc = 7 Then
      Dim c As Integer = Crc(reply.ToArray(), reply.Count)
      reply.Add(CByte(c And &HFF))
      reply.Add(CByte(c >> 8))
    End If
    Return reply.ToArray()
  End Function

  ' A write to the clock moves it (an offset to the PC clock); any other is stored.
  Private Sub Store(ByVal addr As Integer, ByVal v As Integer)
    If addr < Clock OrElse addr > Clock + 6 Then
      Regs(addr) = CUShort(v)
      Return
    End If
    Dim c As Date = Now + ClockOffset
    Select Case addr - Clock
      Case 0 : c = c.AddYears(If(v < 100, 2000 + v, v) - c.Year)
      Case 1 : c = c.AddMonths(v - c.Month)
      Case 2 : c = c.AddDays(v - c.Day)
      Case 4 : c = c.AddHours(v - c.Hour)
      Case 5 : c = c.AddMinutes(v - c.Minute)
      Case 6 : c = c.AddSeconds(v - c.Second)
    End Select
    ClockOffset = c - Now
  End Sub

  Private ReadOnly Property Running As Boolean
    Get
      Return (Coils(28) And 1) <> 0
    End Get
  End Property

  Private Sub SetMode(ByVal bit As Integer)
    Coils(2) = CByte((Coils(2) And &H80) Or 1 << bit)
  End Sub

  Private Sub Engine(ByVal run As Boolean, ByVal code As Integer)
    If run = Running Then Return
    If run Then
      RunStart = Now
      Starts += 1
      Coils(28) = CByte(Coils(28) Or 3)        ' running normally, generator available
    Else
      RunBefore += (Now - RunStart).TotalSeconds
      Coils(28) = CByte(Coils(28) And Not 3)
    End If
    AddEvent(0, code, Now + ClockOffset)
  End Sub

  ' Remote keys and outputs (function 05, device.md 5.8).
  Private Sub Key(ByVal coil As Integer, ByVal pressed As Boolean)
    If coil >= 16 AndAlso coil <= 22 Then
      Dim mask As Integer = 1 << (coil - 15)  ' output k is bit k of byte 27
      Coils(27) = CByte(If(pressed, Coils(27) Or mask, Coils(27) And Not mask))
      Return
    End If
    If Not pressed Then Return
    Select Case coil
      Case 0 : Engine(True, 0)                 ' start: manual start
      Case 1 : SetMode(3) : Engine(False, 6)   ' stop: stop mode, manual stop
      Case 2 : SetMode(4) : Engine(True, 1)    ' remote start
      Case 4 : SetMode(2)                      ' manual mode
      Case 7                                   ' alarm reset
        Coils(0) = 0
        Array.Clear(Coils, 4, 20)
      Case 12 : LightsOn = True
      Case 13 : LightsOn = False
      Case 14 : SetMode(5)                     ' scheduled start mode
      Case 15 : SetMode(6)                     ' sunrise/sunset mode
    End Select
  End Sub

  ' Readings of the real-time block, from the state (indexes: Enum ALC404_Monitor).
  Private Sub Refresh()
    Dim t As Date = Now
    Dim c As Date = t + ClockOffset
    Dim run As Boolean = Running
    Dim thisRun As Integer = CInt(Math.Floor(If(run, (t - RunStart).TotalSeconds, 0)))
    Dim total As Integer = CInt(Math.Floor(RunBefore)) + thisRun
    Dim wobble As Integer = t.Second Mod 3 - 1
    Dim values(,) As Integer = {
      {6, If(run, 230 + wobble, 0)}, {7, If(run, 231, 0)}, {8, If(run, 229 - wobble, 0)},
      {3, If(run, 399, 0)}, {4, If(run, 400, 0)}, {5, If(run, 398, 0)},
      {9, If(run, 500 + wobble, 0)},                          ' 0.1 Hz
      {20, If(run, 42, 0)}, {21, If(run, 40 + wobble, 0)}, {22, If(run, 41, 0)},
      {48, If(run, 98, 0)}, {49, If(run, 97, 0)}, {50, If(run, 98, 0)},
      {52, If(run, 138, 126)},
      {81, 1200}, {82, If(run, 82, 25)},                       ' sensor 1: temperature
      {83, If(run, 60, 10)}, {84, If(run, 350, 0)},            ' sensor 2: pressure
      {85, 900}, {86, 75},                                     ' sensor 3: level
      {91, If(run, 350, 0)}, {93, If(run, 82, 25)},
      {94, If(run, 1500 + 2 * wobble, 0)},
      {95, If(run, 138, 126 + wobble)}, {96, If(run, 138, 0)},
      {97, If(run, 9, 0)},                                     ' normal running / at rest
      {99, If((Coils(2) And 1 << 4) <> 0, 3, 0)},
      {107, (total \ 3600) \ 10000}, {108, (total \ 3600) Mod 10000},
      {109, (total \ 60) Mod 60}, {110, total Mod 60},
      {111, (total \ 150) \ 10000}, {112, (total \ 150) Mod 10000},   ' 2.4 kW, kWh x10
      {113, Starts \ 10000}, {114, Starts Mod 10000},
      {119, c.Year Mod 100}, {120, c.Month}, {121, c.Day}, {122, c.DayOfWeek},
      {123, c.Hour}, {124, c.Minute}, {125, c.Second},
      {131, If(LightsOn, 3, 0)},
      {138, (thisRun \ 3600) \ 10000}, {139, (thisRun \ 3600) Mod 10000},
      {140, (thisRun \ 60) Mod 60}, {141, thisRun Mod 60},
      {142, (thisRun \ 150) \ 10000}, {143, (thisRun \ 150) Mod 10000}}
    For k As Integer = 0 To values.GetLength(0) - 1
      Regs(Live + values(k, 0)) = CUShort(values(k, 1))
    Next
  End Sub

End Module
