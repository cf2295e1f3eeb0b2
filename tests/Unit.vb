Imports System.Diagnostics
Imports System.IO.Ports

' The unit's end of the serial pair (UNIT_PORT, made by tests/run.sh): played by a test, or by
' the stand-in of stubs/Unit.
Public Class FarEnd
    Implements IDisposable
    Dim Port As New SerialPort(Environment.GetEnvironmentVariable("UNIT_PORT"), 115200, Parity.None, 8, StopBits.One)

    Public Sub New()
        Port.Open()
    End Sub

    ' A frame of the given command and data, with its length and checksum.
    Public Shared Function Frame(ByVal Command As Integer, ByVal Data() As Integer) As Byte()
        Dim Bytes(Data.Length + 2) As Byte
        Bytes(0) = Bytes.Length
        Bytes(1) = Command
        For i As Integer = 0 To Data.Length - 1
            Bytes(i + 2) = Data(i) And 255
        Next
        For i As Integer = 0 To Bytes.Length - 2
            Bytes(Bytes.Length - 1) = (Bytes(Bytes.Length - 1) + CInt(Bytes(i))) And 255
        Next
        Return Bytes
    End Function

    ' A status frame: Values sets data bytes by frame index (2..29); the rest are 0.
    Public Shared Function Status(ByVal Values As Dictionary(Of Integer, Integer)) As Byte()
        Dim Data(27) As Integer
        For Each v In Values
            Data(v.Key - 2) = v.Value
        Next
        Return Frame(&H62, Data)
    End Function

    ' Sends the frames again and again until Condition holds on the UI (the program may be
    ' trying another port meanwhile).
    Public Function SendUntil(ByVal Condition As Func(Of Boolean), ParamArray Frames()() As Byte) As Boolean
        Dim Limit As DateTime = Now.AddSeconds(15)
        Do
            For Each f In Frames
                Port.Write(f, 0, f.Length)
            Next
            If App.WaitFor(Condition, 0.2) Then Return True
        Loop While Now < Limit
        Return False
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Port.Close()
    End Sub
End Class

' The stand-in unit of stubs/Unit, run on the unit's end as the start command runs it.
Public Class StandIn
    Implements IDisposable
    Dim Unit As Process = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Unit.exe") & """ " & Environment.GetEnvironmentVariable("UNIT_PORT"))

    Public Sub New()
        Assert.True(App.WaitFor(Function() App.BackColor("CommsIndpn") = Color.Green, 15))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Unit.Kill()
        Unit.WaitForExit()
    End Sub
End Class
