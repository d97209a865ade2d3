' Stand-in for the Arduino board and its firmware: no board is attached here. It shows itself as
' a serial port on a pseudo-terminal, linked where SerialPort.GetPortNames() lists it:
'   mono Board.exe mode=2 board=3 version=1.4 temp=31
' While the port is open, every 100 ms it sends the line
' "5;board;state;brightness;version;mode;speed;speed mode;temperature" and a "\n" (in mode 3,
' field 2 is the reading and field 3 its code), and it answers each command of its mode by
' changing its state. Options, all optional:
'   port=PATH    the link to the pseudo-terminal (default /dev/ttyACM0)
'   mode=1|2|3   1 LED strip, 2 fan, 3 multimeter (default 1)
'   board=1|2|3  1 Nano old bootloader, 2 Nano new bootloader, 3 Uno (default 1)
'   version=V    firmware version (default 1.0)
'   temp=T       temperature in °C that the fan reports (default 25)
'   ohm=R volt=U the multimeter's resistance and voltage readings (default 0)
'   cap=47uF|100nF the capacitor on the multimeter's probes; none when left out
'   foreign      a device of another kind: its lines start with "0", not "5"
Module Board
    Const O_RDWR_NOCTTY As Integer = &H102
    Const POLLHUP As Short = &H10
    Declare Function posix_openpt Lib "libc" (flags As Integer) As Integer
    Declare Function grantpt Lib "libc" (fd As Integer) As Integer
    Declare Function unlockpt Lib "libc" (fd As Integer) As Integer
    Declare Function ptsname Lib "libc" (fd As Integer) As IntPtr
    Declare Function symlink Lib "libc" (target As String, linkPath As String) As Integer
    Declare Function read Lib "libc" (fd As Integer, buffer As Byte(), count As IntPtr) As IntPtr
    Declare Function write Lib "libc" (fd As Integer, buffer As Byte(), count As IntPtr) As IntPtr
    Declare Function poll Lib "libc" (ByRef fds As PollFd, count As UInteger, timeout As Integer) As Integer

    Structure PollFd
        Public Fd As Integer
        Public Events As Short
        Public REvents As Short
    End Structure

    Dim Master As Integer
    ReadOnly Options As New Dictionary(Of String, String)
    ReadOnly Gate As New Object
    Dim Mode As Integer
    ' Strip: 20..30; fan: 1..10.
    Dim State As Integer
    Dim Brightness As Integer = 255
    Dim Speed As Integer = 1255
    ' 1 manual, 2 auto.
    Dim SpeedMode As Integer = 1
    Dim Reading As String
    ' 1 Ω, 2 V, 3 µF, 4 nF, 10 measuring a capacitor, 11 no capacitor.
    Dim Code As Integer = 1
    Dim MeasuredAt As Date = Date.MaxValue

    Function Opt(name As String, fallback As String) As String
        Return If(Options.ContainsKey(name), Options(name), fallback)
    End Function

    Sub Main(args As String())
        For Each a In args
            Dim kv = a.Split({"="c}, 2)
            Options(kv(0)) = If(kv.Length = 2, kv(1), "")
        Next
        Mode = CInt(Opt("mode", "1"))
        State = If(Mode = 1, 20, 1)
        Reading = Opt("ohm", "0")
        Master = posix_openpt(O_RDWR_NOCTTY)
        grantpt(Master)
        unlockpt(Master)
        Dim port = Opt("port", "/dev/ttyACM0")
        Dim pts = Runtime.InteropServices.Marshal.PtrToStringAnsi(ptsname(Master))
        ' A serial line echoes nothing back, so the pseudo-terminal starts raw.
        Process.Start("stty", "-F " & pts & " raw -echo").WaitForExit()
        File.Delete(port)
        symlink(pts, port)
        Dim listener As New Thread(AddressOf Listen) With {.IsBackground = True}
        listener.Start()
        Do
            Dim line As String
            SyncLock Gate
                If Date.Now >= MeasuredAt Then FinishCapacitance()
                line = String.Join(";", If(Options.ContainsKey("foreign"), "0", "5"), Opt("board", "1"),
                                   If(Mode = 3, Reading, State), If(Mode = 3, Code, Brightness), Opt("version", "1.0"),
                                   Mode, Speed, SpeedMode, Opt("temp", "25")) & vbLf
            End SyncLock
            ' Nothing is sent while no program has the port open (the pty reports a hang-up), as
            ' a USB serial adapter drops what no one reads.
            Dim slave As New PollFd With {.Fd = Master}
            poll(slave, 1, 0)
            If (slave.REvents And POLLHUP) = 0 Then
                Dim bytes = Text.Encoding.ASCII.GetBytes(line)
                write(Master, bytes, New IntPtr(bytes.Length))
            End If
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>Reads commands: a decimal number ended by ";", ChrW(15) or ChrW(27).</summary>
    Sub Listen()
        Dim number As New Text.StringBuilder()
        Dim buffer(0) As Byte
        Do
            If read(Master, buffer, New IntPtr(1)).ToInt32() <> 1 Then
                ' No program has the port open.
                Thread.Sleep(10)
                Continue Do
            End If
            Dim b As Integer = buffer(0)
            If b >= AscW("0"c) And b <= AscW("9"c) Then
                number.Append(ChrW(b))
            ElseIf (b = AscW(";"c) Or b = 15 Or b = 27) And number.Length > 0 Then
                SyncLock Gate
                    Execute(CInt(number.ToString()))
                End SyncLock
                number.Clear()
            End If
        Loop
    End Sub

    Sub Execute(command As Integer)
        Select Case Mode
            Case 1
                If command >= 320 And command <= 330 Then State = command - 300
                If command >= 5 And command <= 255 Then Brightness = command
            Case 2
                If command >= 300 And command <= 309 Then State = command - 299
                If command >= 5 And command <= 255 Then Brightness = command
                If command >= 1000 And command <= 1255 Then Speed = command
                If command = 1300 Then SpeedMode = 1
                If command = 1301 Then SpeedMode = 2
                If command = 1 Then
                    Brightness = 255
                    Speed = 1255
                End If
            Case 3
                If command = 340 Then
                    Reading = Opt("ohm", "0")
                    Code = 1
                End If
                If command = 341 Then
                    Reading = Opt("volt", "0")
                    Code = 2
                End If
                If command = 342 Then Code = 10
                ' The measurement takes its time: charging the capacitor.
                If command = 343 Then MeasuredAt = Date.Now.AddSeconds(2)
        End Select
    End Sub

    Sub FinishCapacitance()
        MeasuredAt = Date.MaxValue
        Dim cap = Opt("cap", "")
        If cap = "" Then
            Code = 11
        Else
            Code = If(cap.EndsWith("nF"), 4, 3)
            Reading = cap.Substring(0, cap.Length - 2)
        End If
    End Sub
End Module
