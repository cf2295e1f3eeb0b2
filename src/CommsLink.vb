Imports System.IO.Ports

Public Class CommsLink

    ' A frame, both ways: byte 0 is its length, byte 1 the command, then the data, and last the
    ' checksum, the sum of the bytes before it And 255.
    Const BaudRate As Integer = 115200
    Const CmdReadMem As Integer = &H60
    Const CmdWriteMem As Integer = &H61
    Const CmdStatus As Integer = &H62
    Const MemFrameLength As Integer = 184
    Const StatusFrameLength As Integer = 31
    ' Seconds a searched port has to send its first valid frame, and seconds without one after
    ' which the link is bad.
    Const TrySpan As Double = 1.0
    Const LinkTimeout As Double = 2.0

    Dim Port As SerialPort
    Dim PortNames() As String = New String() {}
    Dim PortIndex As Integer
    Dim MaxPorts As Integer
    Dim Searching As Boolean
    Dim LinkGood As Boolean
    Dim TryStart As DateTime
    Dim LastFrameTime As DateTime
    Dim RxBuffer As New List(Of Byte)

    ''' <summary>
    ''' Searches the first MaxPorts serial ports, in turn and round again, for the unit.
    ''' </summary>
    Public Sub SelectComPort(ByVal MaxPorts As Integer)
        Me.MaxPorts = MaxPorts
        Searching = True
        ' Past the end of the names, so the next try starts a new round.
        PortIndex = PortNames.Length
        TryNextPort()
        PollTimer.Enabled = True
    End Sub

    Public Sub SendMessage(ByVal Msg() As Byte)
        ' With no port open nothing is sent, and Main's MemReqTimer reports the time-out.
        If Port Is Nothing Then Exit Sub
        Try
            Port.Write(Msg, 0, Msg(0))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the next port of the round that opens. A new round reads the port names again.
    ''' </summary>
    Private Sub TryNextPort()
        ClosePort()
        TryStart = Now
        PortIndex = PortIndex + 1
        If PortIndex >= PortNames.Length Then
            Dim Names() As String = SerialPort.GetPortNames()
            If Names.Length > MaxPorts Then ReDim Preserve Names(MaxPorts - 1)
            PortNames = Names
            PortIndex = 0
            Portslb.Items.Clear()
            Portslb.Items.AddRange(PortNames)
        End If
        Do While PortIndex < PortNames.Length
            If OpenPort(PortNames(PortIndex)) Then Exit Do
            PortIndex = PortIndex + 1
        Loop
    End Sub

    Private Function OpenPort(ByVal Name As String) As Boolean
        Try
            Port = New SerialPort(Name, BaudRate, Parity.None, 8, StopBits.One)
            Port.WriteTimeout = 500
            Port.Open()
        Catch ex As Exception
            Port = Nothing
            Return False
        End Try
        RxBuffer.Clear()
        PortInUselb.Text = Name
        Return True
    End Function

    Private Sub ClosePort()
        If Port Is Nothing Then Exit Sub
        Try
            Port.Close()
        Catch ex As Exception
        End Try
        Port = Nothing
        PortInUselb.Text = "None"
    End Sub

    ''' <summary>
    ''' Polls the port (Mono raises no DataReceived), so frames are handled on the UI thread.
    ''' </summary>
    Private Sub PollTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PollTimer.Tick
        If Port IsNot Nothing Then
            Try
                Dim Count As Integer = Port.BytesToRead
                If Count > 0 Then
                    Dim Data(Count - 1) As Byte
                    Count = Port.Read(Data, 0, Count)
                    For i As Integer = 0 To Count - 1
                        RxBuffer.Add(Data(i))
                    Next
                    GatherFrames()
                End If
            Catch ex As Exception
                ClosePort()
            End Try
        End If
        If LinkGood AndAlso (Now - LastFrameTime).TotalSeconds > LinkTimeout Then
            SetLinkGood(False)
            If Not Searching Then SelectComPort(MaxPorts)
        End If
        If Searching AndAlso (Now - TryStart).TotalSeconds > TrySpan Then TryNextPort()
    End Sub

    ''' <summary>
    ''' Takes each whole frame off the received bytes. A frame whose checksum fails is dropped a
    ''' byte at a time, so the next frame is found wherever it starts.
    ''' </summary>
    Private Sub GatherFrames()
        Do While RxBuffer.Count > 0
            Dim Length As Integer = RxBuffer(0)
            If Length < 3 Then
                RxBuffer.RemoveAt(0)
                Continue Do
            End If
            If RxBuffer.Count < Length Then Exit Do
            Dim Checksum As Integer = 0
            For i As Integer = 0 To Length - 2
                Checksum = (Checksum + RxBuffer(i)) And 255
            Next
            If Checksum <> RxBuffer(Length - 1) Then
                RxBuffer.RemoveAt(0)
                Continue Do
            End If
            Dim Frame(Length - 1) As Integer
            For i As Integer = 0 To Length - 1
                Frame(i) = RxBuffer(i)
            Next
            RxBuffer.RemoveRange(0, Length)
            FrameReceived(Frame)
        Loop
    End Sub

    Private Sub FrameReceived(ByVal Frame() As Integer)
        LastFrameTime = Now
        ' A valid frame ends the search: this port is kept.
        Searching = False
        SetLinkGood(True)
        Select Case Frame(1)
            Case CmdStatus
                If Frame.Length = StatusFrameLength Then Main.PutCyclicMsg(Frame)
            Case CmdReadMem, CmdWriteMem
                If Frame.Length = MemFrameLength Then Main.PutConfigMemMsg(Frame)
        End Select
    End Sub

    Private Sub SetLinkGood(ByVal Good As Boolean)
        If Good = LinkGood Then Exit Sub
        LinkGood = Good
        If Good Then
            Main.CommsIndpn.BackColor = Color.Green
            LinkStatelb.Text = "Good"
            Main.PutCommsJustGoneGood()
        Else
            Main.CommsIndpn.BackColor = Color.OrangeRed
            LinkStatelb.Text = "Bad"
        End If
    End Sub

    ''' <summary>
    ''' Picking a port in the list opens that one; it is kept once the unit answers on it.
    ''' </summary>
    Private Sub Portslb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Portslb.SelectedIndexChanged
        ' Refilling the list clears the selection first, which this passes over.
        If Portslb.SelectedIndex < 0 Then Exit Sub
        ClosePort()
        Searching = True
        TryStart = Now
        PortIndex = Portslb.SelectedIndex
        OpenPort(PortNames(PortIndex))
        PollTimer.Enabled = True
    End Sub

    Private Sub CommsLink_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The close box hides the window and keeps the link; Window > Comms Link shows it again.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Hide()
        End If
    End Sub

End Class
