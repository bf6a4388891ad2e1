' STAND-IN FOR THE HGM6500 CONTROLLER (a device): not the device's firmware, only a plain Modbus RTU
' slave that lets the program's jobs run here. It answers on its end of a pty pair whose other end
' is the program's serial port, and its registers hold what use puts there:
'   1000-1489 and the sync block (1204-1205, 1503-1519, 2031-2053) start from a .hgm file and then
'   hold what is written; 99-101 carry its clock as BCD, set by writes to 0-6; 75-87 carry the
'   counters that writes to 1491-1502 set; 300-341 carry its LCD text (mode and last key); the
'   status bits (function 1) follow the mode keys (function 5 coils); function 12 reads and clears
'   the event log that starts from a file.
' Usage: mono Controller.exe PTY ADDRESS CONFIG.hgm EVENTLOG.txt
Module Controller
    Dim Regs(2199) As UShort
    Dim Bits(167) As Boolean
    Dim ClockOffset As TimeSpan
    Dim Events As New List(Of String)
    Dim Address As Byte
    Dim Mode As String = "STOP"
    Dim LastKey As String = "-"

    ' Coils of the keys (the program's remote key code less one) that change mode, with their LED bit.
    ReadOnly ModeKeys As New Dictionary(Of Integer, String) From {{1, "STOP"}, {2, "TEST"}, {3, "AUTO"}, {4, "MANUAL"}}
    ReadOnly ModeLed As New Dictionary(Of String, Integer) From {{"STOP", 153}, {"MANUAL", 154}, {"TEST", 155}, {"AUTO", 156}}

    Sub Main(ByVal args() As String)
        Address = CByte(args(1))
        LoadConfig(args(2))
        Events.AddRange(File.ReadAllLines(args(3)))
        Events.RemoveAll(Function(l) l.Trim() = "")
        SetMode("STOP")
        Dim port As New FileStream(args(0), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
        Dim frame As New List(Of Byte)
        Dim buf(255) As Byte
        Do
            Dim n = port.Read(buf, 0, buf.Length)
            If n <= 0 Then Exit Do
            For i = 0 To n - 1
                frame.Add(buf(i))
            Next
            ' Every request of the program is 8 bytes; a run that fails its CRC loses its first byte.
            Do While frame.Count >= 8
                Dim req = frame.GetRange(0, 8).ToArray()
                If Crc(req, 6) <> (req(6) Or (CInt(req(7)) << 8)) Then
                    frame.RemoveAt(0)
                    Continue Do
                End If
                frame.RemoveRange(0, 8)
                Dim reply = Answer(req)
                If reply IsNot Nothing Then
                    port.Write(reply, 0, reply.Length)
                    port.Flush()
                End If
            Loop
        Loop
    End Sub

    ''' <summary>The words of a .hgm file written by File > Save As: version, model, config, sync.</summary>
    Sub LoadConfig(ByVal path As String)
        Dim words = File.ReadAllText(path).Split({","c, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        Dim values As New List(Of UShort)
        For Each w In words.Skip(2)
            values.Add(CUShort(w.Trim().Trim(""""c)))
        Next
        For i = 0 To 489
            Regs(1000 + i) = values(i)
        Next
        For i = 0 To 38
            Regs(SyncRegister(i)) = values(490 + i)
        Next
    End Sub

    ''' <summary>The register of sync entry i, as the program reads the sync block.</summary>
    Function SyncRegister(ByVal i As Integer) As Integer
        If i <= 1 Then Return 1204 + i
        If i <= 16 Then Return 1503 + i - 2
        If i = 17 Then Return 1519
        If i <= 35 Then Return 2033 + i - 18
        If i <= 37 Then Return 2031 + i - 36
        Return 2053
    End Function

    Function Answer(ByVal req() As Byte) As Byte()
        If req(0) <> Address And req(0) <> 0 Then Return Nothing
        Dim start = (CInt(req(2)) << 8) Or req(3)
        Dim count = (CInt(req(4)) << 8) Or req(5)
        Dim data As New List(Of Byte)
        Select Case req(1)
            Case 3
                If start + count > Regs.Length Then Return Nothing
                Refresh()
                data.Add(CByte(count * 2))
                For r = start To start + count - 1
                    data.Add(CByte(Regs(r) >> 8))
                    data.Add(CByte(Regs(r) And &HFF))
                Next
            Case 6
                WriteRegister(start, count)
                Return req
            Case 1
                Dim bytes = (count + 7) \ 8
                data.Add(CByte(bytes))
                For b = 0 To bytes - 1
                    Dim v = 0
                    For j = 0 To 7
                        If start + b * 8 + j < Bits.Length AndAlso Bits(start + b * 8 + j) Then v = v Or (1 << j)
                    Next
                    data.Add(CByte(v))
                Next
            Case 5
                LastKey = "COIL " & start
                If ModeKeys.ContainsKey(start) Then SetMode(ModeKeys(start))
                Return req
            Case 12
                ' Record &HFF clears the log with no reply; record 0 holds the count; 13 data bytes.
                If start = &HFF Then
                    Events.Clear()
                    Return Nothing
                End If
                Dim rec(12) As Byte
                If start = 0 Then
                    rec(1) = CByte(Events.Count)
                ElseIf start <= Events.Count Then
                    Dim parts = Events(start - 1).Split(","c)
                    rec(0) = CByte(parts(0))
                    For k = 0 To 11
                        rec(1 + k) = AscW(parts(1).Trim()(k))
                    Next
                End If
                data.AddRange(rec)
            Case Else
                Return Nothing
        End Select
        data.InsertRange(0, {req(0), req(1)})
        Dim c = Crc(data.ToArray(), data.Count)
        data.Add(CByte(c And &HFF))
        data.Add(CByte(c >> 8))
        Return data.ToArray()
    End Function

    Sub WriteRegister(ByVal r As Integer, ByVal value As UShort)
        If r >= Regs.Length Then Return
        Regs(r) = value
        If r <= 6 Then SetClockField(r, value)
        ' Counter writes (run count, hours, minutes, seconds, then the energies high word first).
        Dim counter = {78, 77, 76, 75, 81, 80, 85, 84, 87, 86, 83, 82}
        If r >= 1491 And r <= 1502 Then Regs(counter(r - 1491)) = value
    End Sub

    ''' <summary>Registers 0-6 set year (four BCD digits), month, day, hour, minute, second, weekday.</summary>
    Sub SetClockField(ByVal field As Integer, ByVal bcd As UShort)
        Dim v = CInt(Val(Hex(bcd)))
        Dim t = Now + ClockOffset
        Try
            Select Case field
                Case 0 : t = New DateTime(v, t.Month, Math.Min(t.Day, DateTime.DaysInMonth(v, t.Month)), t.Hour, t.Minute, t.Second)
                Case 1 : t = New DateTime(t.Year, v, Math.Min(t.Day, DateTime.DaysInMonth(t.Year, v)), t.Hour, t.Minute, t.Second)
                Case 2 : t = New DateTime(t.Year, t.Month, v, t.Hour, t.Minute, t.Second)
                Case 3 : t = New DateTime(t.Year, t.Month, t.Day, v, t.Minute, t.Second)
                Case 4 : t = New DateTime(t.Year, t.Month, t.Day, t.Hour, v, t.Second)
                Case 5 : t = New DateTime(t.Year, t.Month, t.Day, t.Hour, t.Minute, v)
                Case Else : Return
            End Select
            ClockOffset = t - Now
        Catch ex As ArgumentException
        End Try
    End Sub

    Function Bcd(ByVal v As Integer) As Integer
        Return ((v \ 10) << 4) Or (v Mod 10)
    End Function

    ''' <summary>Brings the clock (99-101) and the LCD (300-341) up to date before a read.</summary>
    Sub Refresh()
        Dim t = Now + ClockOffset
        Regs(99) = (Bcd(t.Year Mod 100) << 8) Or Bcd(t.Month)
        Regs(100) = (Bcd(t.Day) << 8) Or Bcd(t.Hour)
        Regs(101) = (Bcd(t.Minute) << 8) Or Bcd(t.Second)
        Dim lcd = ("CONTROLLER STAND-IN").PadRight(21) & ("MODE: " & Mode).PadRight(21) &
                  ("KEY: " & LastKey).PadRight(21) & t.ToString("yyyy-MM-dd HH:mm:ss").PadRight(21)
        For k = 0 To 41
            Regs(300 + k) = (CInt(AscW(lcd(2 * k))) << 8) Or AscW(lcd(2 * k + 1))
        Next
    End Sub

    Sub SetMode(ByVal m As String)
        Mode = m
        For Each led In ModeLed
            Bits(led.Value) = (led.Key = m)
        Next
    End Sub

    ''' <summary>Modbus CRC-16 (polynomial &amp;HA001, start &amp;HFFFF) of the first n bytes.</summary>
    Function Crc(ByVal b() As Byte, ByVal n As Integer) As Integer
        Dim c = &HFFFF
        For i = 0 To n - 1
            c = c Xor b(i)
            For j = 0 To 7
                c = If((c And 1) = 1, (c >> 1) Xor &HA001, c >> 1)
            Next
        Next
        Return c
    End Function
End Module
