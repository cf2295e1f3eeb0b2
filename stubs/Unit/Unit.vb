' A stand-in for the servo signal unit, a device this machine lacks: a console program that
' speaks the unit's frames on its end of a serial link (a socat pty pair here). It holds the
' 181-byte configuration memory, answers reads and writes with it, and sends a status frame
' about every 20 ms whose inputs sweep slowly and whose outputs follow the memory's mapping.
' It does no signal processing, failsafe timing or servo output: processed inputs equal raw.
' Usage: mono Unit.exe PORT
Imports System.IO.Ports
Imports System.Threading

Module Unit

    Const MemSize As Integer = 181
    Const CmdReadMem As Integer = &H60
    Const CmdWriteMem As Integer = &H61
    Const CmdStatus As Integer = &H62
    Const SwitchIPMapOffs As Integer = 166

    Dim Memory(MemSize - 1) As Integer
    Dim Port As SerialPort
    Dim RxBuffer As New List(Of Byte)
    Dim Clock As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()

    Sub Main(ByVal Args() As String)
        Port = New SerialPort(Args(0), 115200, Parity.None, 8, StopBits.One)
        Port.WriteTimeout = 500
        Port.Open()
        Dim Count As Integer = 0
        Do
            Dim Waiting As Integer = Port.BytesToRead
            If Waiting > 0 Then
                Dim Data(Waiting - 1) As Byte
                Waiting = Port.Read(Data, 0, Waiting)
                For i As Integer = 0 To Waiting - 1
                    RxBuffer.Add(Data(i))
                Next
                GatherFrames()
            End If
            Send(StatusFrame(Count Mod 16, Count Mod 8))
            Count = Count + 1
            Thread.Sleep(20)
        Loop
    End Sub

    ' Takes each whole frame off the received bytes; a bad checksum drops a byte and looks again.
    Sub GatherFrames()
        Do While RxBuffer.Count > 0
            Dim Length As Integer = RxBuffer(0)
            If Length < 3 Then
                RxBuffer.RemoveAt(0)
                Continue Do
            End If
            If RxBuffer.Count < Length Then Exit Do
            Dim Sum As Integer = 0
            For i As Integer = 0 To Length - 2
                Sum = (Sum + RxBuffer(i)) And 255
            Next
            If Sum <> RxBuffer(Length - 1) Then
                RxBuffer.RemoveAt(0)
                Continue Do
            End If
            Dim Command As Integer = RxBuffer(1)
            If Command = CmdWriteMem And Length = MemSize + 3 Then
                For i As Integer = 0 To MemSize - 1
                    Memory(i) = RxBuffer(i + 2)
                Next
            End If
            RxBuffer.RemoveRange(0, Length)
            If Command = CmdReadMem Or (Command = CmdWriteMem And Length = MemSize + 3) Then
                Send(MemoryFrame(Command))
            End If
        Loop
    End Sub

    Function MemoryFrame(ByVal Command As Integer) As Integer()
        Dim Frame(MemSize + 2) As Integer
        Frame(1) = Command
        For i As Integer = 0 To MemSize - 1
            Frame(i + 2) = Memory(i)
        Next
        Return Frame
    End Function

    ' Sets the length and checksum and writes the frame; a stalled link drops it.
    Sub Send(ByVal Frame() As Integer)
        Dim Bytes(Frame.Length - 1) As Byte
        Frame(0) = Frame.Length
        Dim Sum As Integer = 0
        For i As Integer = 0 To Frame.Length - 2
            Bytes(i) = CByte(Frame(i) And 255)
            Sum = (Sum + Bytes(i)) And 255
        Next
        Bytes(Frame.Length - 1) = CByte(Sum)
        Try
            Port.Write(Bytes, 0, Bytes.Length)
        Catch ex As TimeoutException
        End Try
    End Sub

    ' Each input sweeps between -100 % and +100 % over 20 s, each at another phase.
    ' Kind 0 is primary, 1 secondary, 2 PWM.
    Function Input(ByVal Kind As Integer, ByVal Channel As Integer) As Double
        Return 100 * Math.Sin(2 * Math.PI * Clock.Elapsed.TotalSeconds / 20 + (Kind * 16 + Channel) * 0.3)
    End Function

    Function SignedByte(ByVal Value As Integer) As Integer
        If Value > 127 Then Return Value - 256
        Return Value
    End Function

    ' The value of a source code as the map holds it: its high nibble names the source and its
    ' low nibble the channel; Failsafe (3) gives the output's failsafe byte as percent.
    Function SourceValue(ByVal Code As Integer, ByVal FailsafeByte As Integer) As Double
        Dim Channel As Integer = Code And &HF
        Select Case (Code And &HF0) \ 16
            Case 0, 8
                Return Input(0, Channel)
            Case 1, 9
                Return Input(1, Channel)
            Case 2, 10
                If Channel < 4 Then Return Input(2, Channel)
            Case 3
                Return SignedByte(FailsafeByte)
        End Select
        Return 0
    End Function

    ' Picks an output's first or second map entry and puts its value at Index; returns the
    ' output's status, 1 for the first source and 2 for the second.
    Function PutOutput(ByVal Frame() As Integer, ByVal Index As Integer, ByVal MapOffs As Integer, ByVal FailsafeOffs As Integer,
                       ByVal EnablesOffs As Integer, ByVal Channel As Integer, ByVal SwitchOn As Boolean) As Integer
        Dim Second As Boolean = SwitchOn And (Memory(EnablesOffs + Channel \ 8) And (1 << (Channel Mod 8))) <> 0
        Dim Code As Integer = Memory(MapOffs + Channel * 2 + If(Second, 1, 0))
        PutValue(Frame, Index, SourceValue(Code, Memory(FailsafeOffs + Channel)))
        Return If(Second, 2, 1)
    End Function

    ' A value goes out as percent times 64, a signed 16-bit number, low byte first.
    Sub PutValue(ByVal Frame() As Integer, ByVal Index As Integer, ByVal Percent As Double)
        Dim Value As Integer = CInt(Percent * 64) And &HFFFF
        Frame(Index) = Value And &HFF
        Frame(Index + 1) = Value >> 8
    End Sub

    Function StatusFrame(ByVal Channel As Integer, ByVal PWMChannel As Integer) As Integer()
        Dim Frame(30) As Integer
        Frame(1) = CmdStatus
        ' All inputs valid, none in failsafe.
        Frame(2) = &HFF : Frame(3) = &HFF : Frame(4) = &HFF : Frame(5) = &HFF : Frame(6) = &HF
        Dim SwitchOn As Boolean = SourceValue(Memory(SwitchIPMapOffs), 0) > 50
        Frame(7) = If(SwitchOn, 1, 0)
        Frame(8) = 0
        Frame(9) = Channel
        PutValue(Frame, 10, Input(0, Channel))
        PutValue(Frame, 12, Input(0, Channel))
        PutValue(Frame, 14, Input(1, Channel))
        PutValue(Frame, 16, Input(1, Channel))
        Dim Status As Integer = PutOutput(Frame, 18, 8, 104, 168, Channel, SwitchOn) << 4
        Status = Status Or PutOutput(Frame, 20, 40, 120, 170, Channel, SwitchOn) << 2
        Frame(22) = PWMChannel
        If PWMChannel < 4 Then
            PutValue(Frame, 23, Input(2, PWMChannel))
            PutValue(Frame, 25, Input(2, PWMChannel))
        End If
        Status = Status Or PutOutput(Frame, 27, 136, 152, 172, PWMChannel, SwitchOn)
        Frame(29) = Status
        Return Frame
    End Function

End Module
