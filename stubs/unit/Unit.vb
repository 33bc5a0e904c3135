' Stand-in for the 3G gyro unit, for running the program without hardware. Written from the
' program's own calls (Form2.LoadAndConnect.vb connectBtn_Click, Form2.UnitTransfer.vb rec_data,
' rec_data_25byte, Pro_value_Click, rec_setting_Click); it plays the unit on one end of a socat
' pty pair whose other end the program opens as COM7. Usage: mono unit.exe <path-of-its-pty-end>
Module Program

    ' Two streams on the same pty: the main thread reads, any thread writes under Gate.
    Private Reader As FileStream
    Private Writer As FileStream
    Private ReadOnly Gate As New Object()
    Private Streaming As Boolean
    Private ReadOnly Clock As Stopwatch = Stopwatch.StartNew()

    ' The 25 parameter bytes in rec_data_25byte's order: Roll_EXP_Level, Setting02, P1_t03,
    ' P1_t13, update byte, Back, Hiller, Bell, P1_t24, Roll_Cmd/P/I/D, Roll_Ele_Comp,
    ' Ele_Cmd/P/I/D, Yaw_Cmd/P/I/D, Yaw_Comp, Piro_Opt, Bell_Delay.
    Private Params As Byte() = {2, 3, 1, 0, 7, 55, 60, 70, 45, 60, 65, 50, 30, 40,
                                62, 58, 48, 25, 70, 68, 52, 35, 40, 60, 45}

    ' Live frame flags, bytes 3-9: roll rev, elevator rev, yaw rev, E250, digital, half PWM,
    ' CCPM. Byte 10 is the firmware version in tenths.
    Private ReadOnly Flags As Byte() = {1, 0, 1, 0, 1, 0, 1}
    Private Const Version As Byte = 30

    Sub Main(args As String())
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: unit <path-of-its-pty-end>")
            Environment.Exit(2)
        End If
        Reader = New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Writer = New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Console.WriteLine("unit: playing the gyro unit on " & args(0))

        Dim t As New Thread(AddressOf FrameLoop)
        t.IsBackground = True
        t.Start()

        Do
            Dim c As Integer = NextByte()
            If c = AscW("$"c) Then
                Handshake()
            ElseIf c = AscW("#"c) Then
                Dim cmd As Integer = NextByte()
                Select Case cmd
                    Case AscW("$"c) : Handshake()
                    Case AscW("K"c)
                        SyncLock Gate
                            Send(New Byte() {AscW("G"c)})
                            Streaming = True
                        End SyncLock
                    Case AscW("S"c)
                        Dim block(25) As Byte
                        Array.Copy(Params, block, 25)
                        block(25) = Checksum(block, 25)
                        SyncLock Gate
                            Send(block)
                        End SyncLock
                    Case AscW("R"c) : ReceiveBlock()
                End Select
            End If
            ' "X" (sent every tenth frame after a baud change) and any other byte: no answer.
        Loop
    End Sub

    ' "$": streaming stops under the lock, so no frame can follow the "G".
    Private Sub Handshake()
        SyncLock Gate
            Streaming = False
            Send(New Byte() {AscW("G"c)})
        End SyncLock
    End Sub

    ' "#R": 26 bytes follow; byte 25 must be the low byte of the sum of bytes 0-24.
    Private Sub ReceiveBlock()
        Dim block(25) As Byte
        For i As Integer = 0 To 25
            block(i) = CByte(NextByte())
        Next
        Dim ok As Boolean = Checksum(block, 25) = block(25)
        If ok Then
            Dim fresh(24) As Byte
            Array.Copy(block, fresh, 25)
            Params = fresh
        End If
        SyncLock Gate
            Send(New Byte() {AscW(If(ok, "O"c, "F"c))})
        End SyncLock
    End Sub

    Private Function NextByte() As Integer
        Dim b As Integer = -1
        Try
            b = Reader.ReadByte()
        Catch ex As IOException
        End Try
        If b < 0 Then Environment.Exit(0) ' the pty pair went away
        Return b
    End Function

    ' Callers hold Gate.
    Private Sub Send(data As Byte())
        Writer.Write(data, 0, data.Length)
        Writer.Flush()
    End Sub

    Private Function Checksum(data As Byte(), count As Integer) As Byte
        Dim sum As Integer = 0
        For i As Integer = 0 To count - 1
            sum += data(i)
        Next
        Return CByte(sum And &HFF)
    End Function

    ' About ten frames a second while streaming is on.
    Private Sub FrameLoop()
        Dim due As Long = Clock.ElapsedMilliseconds
        Do
            due += 100
            Dim wait As Long = due - Clock.ElapsedMilliseconds
            If wait > 0 Then Thread.Sleep(CInt(wait)) Else due = Clock.ElapsedMilliseconds
            Dim frame As Byte() = MakeFrame(Clock.Elapsed.TotalSeconds)
            SyncLock Gate
                If Streaming Then Send(frame)
            End SyncLock
        Loop
    End Sub

    ' 36 bytes: "#DA", seven flags, version, twelve little-endian Int16 values, checksum.
    Private Function MakeFrame(t As Double) As Byte()
        Dim f(35) As Byte
        f(0) = &H23 : f(1) = &H44 : f(2) = &H41
        Array.Copy(Flags, 0, f, 3, 7)
        f(10) = Version
        Dim v As Double() = {
            280 * Math.Sin(t * 1.3),              ' roll rate, within +-300
            250 * Math.Sin(t * 0.9 + 1),          ' elevator rate, within +-300
            110 * Math.Sin(t * 0.5 + 2),          ' pitch rate, within +-120
            550 * Math.Sin(t * 0.7 + 3),          ' yaw rate, within +-600
            60 + 50 * Math.Sin(t * 0.11),         ' X1 yaw delay 0-120
            60 + 45 * Math.Sin(t * 0.13 + 1),     ' X2 elevator limit 0-120
            60 + 40 * Math.Sin(t * 0.17 + 2),     ' X3 aileron limit 0-120
            60 + 55 * Math.Sin(t * 0.07 + 3),     ' X4 yaw right limit 0-120
            60 + 50 * Math.Sin(t * 0.09 + 4),     ' X5 yaw left limit 0-120, sent positive
            300 + 250 * Math.Sin(t * 0.05),       ' X6 roll gain raw, x0.3263 gives 16-179
            320 + 240 * Math.Sin(t * 0.06 + 1),   ' X7 elevator gain raw, x0.3263 gives 26-183
            60 + 50 * Math.Sin(t * 0.1 + 5)}      ' X8 yaw gain 0-120
        For i As Integer = 0 To 11
            Dim b As Byte() = BitConverter.GetBytes(CShort(Math.Round(v(i))))
            If Not BitConverter.IsLittleEndian Then Array.Reverse(b)
            f(11 + 2 * i) = b(0) : f(12 + 2 * i) = b(1)
        Next
        f(35) = Checksum(f, 35)
        Return f
    End Function

End Module
