' The form's load handler builds the indicator bars for the 16 primary and 16 secondary channels,
' the 4 PWM inputs and the 8 PWM outputs. It zeroes each channel's readings, seeds every "last
' shown" cache with -999, and writes default mappings and tooltips. Only then does it pass control
' to CommsLink to search for a com port. PutCyclicMsg decodes each incoming message of byte
' values: validity and failsafe bits for all channels first, then the readings for the one
' primary/secondary channel and the one PWM channel the message names, each converted by RawToPerc
' and pushed to the Update* helpers. Any key cancels signal selection, and the menu items show the
' comms window or close both windows.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Main_Load sets KeyPreview to True, so this handler sees key presses even when a child
    ''' control has focus. Any key, not just Escape, cancels signal selection.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If SelectingSignal = True Then
            SetSelectingSignal(False)
            PutStatusMsg("Cancelled.")
        End If
    End Sub

    ''' <summary>
    ''' Joins the two bytes into a 16-bit two's-complement value and scales it by 1/64. The 256L
    ''' makes the sum a Long. For example, msb=25, lsb=0 gives 6400/64 = 100, and msb=231, lsb=0
    ''' gives -(65536-59136)/64 = -100. Results lie between -512 and just under +512.
    ''' </summary>
    Public Function RawToPerc(ByVal lsb As Integer, ByVal msb As Integer) As Single
        If msb > 127 Then
            RawToPerc = CSng(-(65536 - (msb * 256L + lsb)) / 64)
        Else
            RawToPerc = CSng((msb * 256L + lsb) / 64)
        End If
    End Function

    ''' <summary>
    ''' Reads one byte as a signed value: 0..127 pass through unchanged, and 128..255 map to
    ''' -128..-1 (for example, 200 gives -56).
    ''' </summary>
    Public Function RawToFS(ByVal lsb As Integer) As Integer
        If lsb > 127 Then
            RawToFS = (-256 + lsb)
        Else
            RawToFS = lsb
        End If
    End Function

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim x As GlobalDefs.ChannelType  'channel number
        Dim Bar As System.Windows.Forms.PictureBox
        Dim TipText As String

        ' Showing the comms window and then hiding it loads it now, but keeps it off screen until
        ' the Comms Link menu item makes it visible.
        CommsLink.Show()
        CommsLink.Visible = False
        ' InitBox covers the form while the bars are built, and is hidden again once setup
        ' finishes.
        InitBox.Visible = True
        InitBox.BringToFront()


        ' Create and place PI, PO, SI, SO indicator bars
        For x = GlobalDefs.ChannelType.Channel_1 To GlobalDefs.ChannelType.Channel_16   ' (0-15)

            PrimaryIn(x) = 0
            PrimaryInProcessed(x) = 0
            SecondaryIn(x) = 0
            SecondaryInProcessed(x) = 0
            PrimaryOut(x) = 0
            SecondaryOut(x) = 0

            ' -999 lies outside the range RawToPerc can return, so as a last-shown value it can
            ' never equal a real reading.
            LastPrimaryIn(x) = -999
            LastPrimaryInProcessed(x) = -999
            LastSecondaryIn(x) = -999
            LastSecondaryInProcessed(x) = -999
            LastPrimaryOut(x) = -999
            LastSecondaryOut(x) = -999

            Bar = New PictureBox()
            Bar.Parent = Me
            ' The next line reads PIndicatorBar(x) straight after Add, so the bar's list position
            ' must equal x. The same holds for every bar list filled in these loops.
            PIndicatorBar.Add(Bar)
            PIndicatorBar(x).Name = CStr(x)

            Bar = New PictureBox()
            Bar.Parent = Me
            PPIndicatorBar.Add(Bar)
            PPIndicatorBar(x).Name = CStr(x)


            Bar = New PictureBox()
            Bar.Parent = Me
            POIndicatorBar.Add(Bar)
            POIndicatorBar(x).Name = CStr(x)

            With P1pn
                ' Rows are 21 pixels apart, and each bar is inset 2 pixels within a panel-high
                ' row. For example, channel 3 sits at Primarygb.Top + P1pn.Top + 65. Inputs start
                ' 30 pixels in, outputs 165, and processed inputs 255.
                PIndicatorBar(x).Top = Primarygb.Top + .Top + 21 * x + 2
                PIndicatorBar(x).Left = Primarygb.Left + .Left + 30
                PIndicatorBar(x).Width = 140
                PIndicatorBar(x).Height = .Height - 4
                PIndicatorBar(x).BringToFront()


                PPIndicatorBar(x).Top = Primarygb.Top + .Top + 21 * x + 2
                PPIndicatorBar(x).Left = Primarygb.Left + .Left + 30 + 225
                PPIndicatorBar(x).Width = 140
                PPIndicatorBar(x).Height = .Height - 4
                PPIndicatorBar(x).BringToFront()

            End With

            With P1Opn
                POIndicatorBar(x).Top = Primarygb.Top + .Top + 21 * x + 2
                POIndicatorBar(x).Left = Primarygb.Left + .Left + 165
                POIndicatorBar(x).Width = 140
                POIndicatorBar(x).Height = .Height - 4
                POIndicatorBar(x).BringToFront()
            End With

            ' Each bar kind gets its own paint handler, so a later Invalidate on a bar repaints it
            ' with that handler.
            AddHandler PIndicatorBar(x).Paint, AddressOf PaintPpb
            AddHandler PPIndicatorBar(x).Paint, AddressOf PaintPPpb
            AddHandler POIndicatorBar(x).Paint, AddressOf PaintPOpb

            ' Secondary bars mirror the primary layout, placed relative to Secondarygb and the
            ' S1pn and S1Opn panels.
            Bar = New PictureBox()
            Bar.Parent = Me
            SIndicatorBar.Add(Bar)
            SIndicatorBar(x).Name = CStr(x)

            Bar = New PictureBox()
            Bar.Parent = Me
            SPIndicatorBar.Add(Bar)
            SPIndicatorBar(x).Name = CStr(x)

            Bar = New PictureBox()
            Bar.Parent = Me
            SOIndicatorBar.Add(Bar)
            SOIndicatorBar(x).Name = CStr(x)

            With S1pn
                SIndicatorBar(x).Top = Secondarygb.Top + .Top + 21 * x + 2
                SIndicatorBar(x).Left = Secondarygb.Left + .Left + 30
                SIndicatorBar(x).Width = 140
                SIndicatorBar(x).Height = .Height - 4
                SIndicatorBar(x).BringToFront()


                SPIndicatorBar(x).Top = Secondarygb.Top + .Top + 21 * x + 2
                SPIndicatorBar(x).Left = Secondarygb.Left + .Left + 30 + 225
                SPIndicatorBar(x).Width = 140
                SPIndicatorBar(x).Height = .Height - 4
                SPIndicatorBar(x).BringToFront()

            End With

            With S1Opn
                SOIndicatorBar(x).Top = Secondarygb.Top + .Top + 21 * x + 2
                SOIndicatorBar(x).Left = Secondarygb.Left + .Left + 165
                SOIndicatorBar(x).Width = 140
                SOIndicatorBar(x).Height = .Height - 4
                SOIndicatorBar(x).BringToFront()
            End With

            AddHandler SIndicatorBar(x).Paint, AddressOf PaintSpb
            AddHandler SPIndicatorBar(x).Paint, AddressOf PaintSPpb
            AddHandler SOIndicatorBar(x).Paint, AddressOf PaintSOpb


            ' Draws the zeroed inputs in Gray, which stays until the first message recolours them
            ' yellow, orange or red.
            UpdatePrimaryIn(x)
            UpdatePrimaryInProcessed(x)
            UpdatePrimaryInColour(x, Color.Gray)
            UpdateSecondaryIn(x)
            UpdateSecondaryInProcessed(x)
            UpdateSecondaryInColour(x, Color.Gray)

            ' Default mappings: primary output x takes sources x and x+16, the secondary output
            ' reverses that pair, failsafe is 0 and the processing parameter is 60.
            PutPOP1(x, x)
            PutPOP2(x, x + 16)
            PutPFS(x, 0)
            PutPIParam(x, 60)
            PutSOP1(x, x + 16)
            PutSOP2(x, x)
            PutSFS(x, 0)
            PutSIParam(x, 60)

        Next

        'create indicator bars on form for PWM inputs & outputs

        'PWM inputs (only 4)
        For x = GlobalDefs.ChannelType.Channel_1 To GlobalDefs.ChannelType.Channel_4   ' (0-3)

            ' Only four PWM inputs get bars, laid out in PWMgb in the same way as the primary
            ' rows.
            Bar = New PictureBox()
            Bar.Parent = Me
            PWMIndicatorBar.Add(Bar)
            PWMIndicatorBar(x).Name = CStr(x)

            Bar = New PictureBox()
            Bar.Parent = Me
            PWMPIndicatorBar.Add(Bar)
            PWMPIndicatorBar(x).Name = CStr(x)

            With pwm1pn
                PWMIndicatorBar(x).Top = PWMgb.Top + .Top + 21 * x + 2
                PWMIndicatorBar(x).Left = PWMgb.Left + .Left + 30
                PWMIndicatorBar(x).Width = 140
                PWMIndicatorBar(x).Height = .Height - 4
                PWMIndicatorBar(x).BringToFront()

                PWMPIndicatorBar(x).Top = PWMgb.Top + .Top + 21 * x + 2
                PWMPIndicatorBar(x).Left = PWMgb.Left + .Left + 30 + 225
                PWMPIndicatorBar(x).Width = 140
                PWMPIndicatorBar(x).Height = .Height - 4
                PWMPIndicatorBar(x).BringToFront()

            End With

            AddHandler PWMIndicatorBar(x).Paint, AddressOf PaintPWMpb
            AddHandler PWMPIndicatorBar(x).Paint, AddressOf PaintPWMPpb

            LastPWMIn(x) = -999
            LastPWMInProcessed(x) = -999

        Next

        'PWM outputs (8)
        For x = GlobalDefs.ChannelType.Channel_1 To GlobalDefs.ChannelType.Channel_8   ' (0-7)

            ' There are eight PWM outputs, so this loop runs beyond the four input rows. Their
            ' defaults repeat the primary pattern: sources x and x+16, failsafe 0, parameter 60.
            Bar = New PictureBox()
            Bar.Parent = Me
            PWMOIndicatorBar.Add(Bar)
            PWMOIndicatorBar(x).Name = CStr(x)


            With PWM1Opn
                PWMOIndicatorBar(x).Top = PWMgb.Top + .Top + 21 * x + 2
                PWMOIndicatorBar(x).Left = PWMgb.Left + .Left + 165
                PWMOIndicatorBar(x).Width = 140
                PWMOIndicatorBar(x).Height = .Height - 4
                PWMOIndicatorBar(x).BringToFront()
            End With

            AddHandler PWMOIndicatorBar(x).Paint, AddressOf PaintPWMOpb

            PutPwmOP1(x, x + 0)
            PutPwmOP2(x, x + 16)
            PutPWMFS(x, 0)
            PutPwmParam(x, 60)
            LastPWMOut(x) = -999
        Next


        DSM2048gb.Visible = True
        ' Both source combos start on their first entry.
        Primarycb.SelectedIndex = 0
        Secondarycb.SelectedIndex = 0
        Statustb.Text = "Welcome"
        KeyPreview = True

        ' Runs after all the default Put* calls, so the form starts unmodified whatever those
        ' calls set.
        SetDataModified(False)

        ' ToolTips
        TipText = "When checked, output will switch to the 2nd source when the RC switch is on."
        ' One tip text is shared by all 16 switch checkboxes.
        ToolTips.SetToolTip(PO1Swcb, TipText)
        ToolTips.SetToolTip(PO2Swcb, TipText)
        ToolTips.SetToolTip(PO3Swcb, TipText)
        ToolTips.SetToolTip(PO4Swcb, TipText)
        ToolTips.SetToolTip(PO5Swcb, TipText)
        ToolTips.SetToolTip(PO6Swcb, TipText)
        ToolTips.SetToolTip(PO7Swcb, TipText)
        ToolTips.SetToolTip(PO8Swcb, TipText)
        ToolTips.SetToolTip(PO9Swcb, TipText)
        ToolTips.SetToolTip(PO10Swcb, TipText)
        ToolTips.SetToolTip(PO11Swcb, TipText)
        ToolTips.SetToolTip(PO12Swcb, TipText)
        ToolTips.SetToolTip(PO13Swcb, TipText)
        ToolTips.SetToolTip(PO14Swcb, TipText)
        ToolTips.SetToolTip(PO15Swcb, TipText)
        ToolTips.SetToolTip(PO16Swcb, TipText)

        ToolTips.SetToolTip(RCSw1IPMaptb, "Select the input for the RC switch channel. <50%=OFF, >50%=ON.")

        TipText = "The input signal to be used. 'P:'=Primary channel, 'S:'=Secondary, 'R:'=RC(PWM), '-P' suffix='processed input'"
        ToolTips.SetToolTip(P1O1tb, TipText)

        TipText = "Processing parameter : 0..63 = slew rate limit (0=fast, 63 = slow)"
        ToolTips.SetToolTip(PI1Ptb, TipText)

        ToolTips.SetToolTip(FSbt, "Selects the channel Failsafe% to be used as the output")

        TipText = "Check for a 760us centre-pulse servo output (eg. BLS251,BLS256,S9251,S9256)"
        ' The six 760us checkboxes share one tip.
        ToolTips.SetToolTip(NullO7601cb, TipText)
        ToolTips.SetToolTip(NullO7602cb, TipText)
        ToolTips.SetToolTip(NullO7603cb, TipText)
        ToolTips.SetToolTip(NullO7604cb, TipText)
        ToolTips.SetToolTip(NullO7605cb, TipText)
        ToolTips.SetToolTip(NullO7606cb, TipText)

        TipText = "Check when a DSM2-2048 Satellite Rx is connected to the Primary Spektrum port. Uncheck for DSM-1024."
        ToolTips.SetToolTip(PDSM2048cb, TipText)

        TipText = "Check when a DSM2-2048 Satellite Rx is connected to the Secondary Spektrum port. Uncheck for DSM-1024."
        ToolTips.SetToolTip(SDSM2048cb, TipText)

        TipText = "The speed setting for Servo 8 is shared with servo 7 (25Hz or 200Hz)."
        ToolTips.SetToolTip(PWMO850rb, TipText)
        ToolTips.SetToolTip(PWMO8400rb, TipText)

        ' Setup is done here, so the covering InitBox is removed.
        InitBox.Visible = False
        InitBox.SendToBack()

        ' PutCyclicMsg indexes the bar lists, so they must be filled before any message is
        ' handled. This call comes after every one of them.
        CommsLink.SelectComPort(PrimInIndex)   ' start searching for com ports here

    End Sub

    ''' <summary>
    ''' Message holds byte values at fixed indices. The two-byte fields are little-endian: for
    ''' example, bytes 5 and 1 give 261, which marks channels 0, 2 and 8 valid. A bar is invalidated
    ''' only when its validity bit changes, which avoids repainting all bars on every message.
    ''' </summary>
    Public Sub PutCyclicMsg(ByVal Message() As Integer)

        Dim x As Integer
        Dim ch As GlobalDefs.ChannelType
        Dim Colr As Color
        Dim Dint As Integer


        ' --- put the input valid flags ---

        Dint = Message(PrimValiditiesIndex) + 256 * Message(PrimValiditiesIndex + 1)

        For x = 0 To (NumServos - 1)
            PrimaryInputValid(x) = BooleanFromBIT(Dint, x)
            If LastPrimaryInputValid(x) <> PrimaryInputValid(x) Then
                PIndicatorBar(x).Invalidate(True)
                PPIndicatorBar(x).Invalidate(True)
                LastPrimaryInputValid(x) = PrimaryInputValid(x)
            End If
        Next

        Dint = Message(SecValiditiesIndex) + 256 * Message(SecValiditiesIndex + 1)

        For x = 0 To (NumServos - 1)
            SecondaryInputValid(x) = BooleanFromBIT(Dint, x)
            If LastSecondaryInputValid(x) <> SecondaryInputValid(x) Then
                SIndicatorBar(x).Invalidate(True)
                SPIndicatorBar(x).Invalidate(True)
                LastSecondaryInputValid(x) = SecondaryInputValid(x)
            End If
        Next

        ' PWM validity fits in a single byte, with bit x standing for PWM input x.
        Dint = Message(PWMValiditiesIndex)
        For x = 0 To (NumPWMIChannels - 1)
            PWMInputValid(x) = BooleanFromBIT(Dint, x)
            If LastPWMInputValid(x) <> PWMInputValid(x) Then
                PWMIndicatorBar(x).Invalidate(True)
                PWMPIndicatorBar(x).Invalidate(True)
                LastPWMInputValid(x) = PWMInputValid(x)
            End If
        Next

        'update RC Switch state
        Dint = Message(7)
        ' Byte 7 carries the RC switch state. It is shown on every message, whether or not it
        ' changed.
        RCSwitchON = ((Dint And MASK_SWITCH_ON) <> 0)
        PutRCSwitchState(RCSwitchON)


        ' --- update in failsafe flags ---
        Dint = Message(InputFailsafeIndex)

        ' In this byte, bit 0 is primary failsafe, bit 1 is secondary failsafe, and bit (x+4) is
        ' PWM input x; for example, input 2 tests 64. The primary and secondary failsafe flags
        ' cover all their channels at once.
        PrimaryInFailsafe = ((Dint And &H1) <> 0)
        SecondaryInFailsafe = ((Dint And &H2) <> 0)

        For x = 0 To (NumPWMIChannels - 1)
            PWMInFailsafe(x) = ((Dint And CLng(2 ^ (x + 4))) <> 0)
        Next

        'Primary in
        ch = CType(Message(ChannelIndex), GlobalDefs.ChannelType)

        ' status of all output signals
        '(b4-7)=output1/5 status, (b0-3)= out2/6 etc

        Dint = Message(OPSignalStatusIndex)

        ' Each message carries values for just the one channel named in Message(ChannelIndex). The
        ' validity and failsafe flags above cover every channel.
        PrimaryIn(ch) = RawToPerc(Message(PrimInIndex), Message(PrimInPerCentIndex))
        ' RawToPerc turns each reading's low/high byte pair into a percentage, for example bytes 0
        ' and 25 give 100.
        PrimaryInProcessed(ch) = RawToPerc(Message(PrimInProcIndex), Message(PrimInProcPerCentIndex))
        PrimaryOut(ch) = RawToPerc(Message(PrimOutIndex), Message(PrimOutPerCentIndex))

        'extract status from masked integer (0..3). 3 = wait mode.
        PrimaryOPSignalStatus(ch) = ((Dint And FSInms4) / 16)

        ' The secondary readings go to the same channel index ch as the primary ones.
        SecondaryIn(ch) = RawToPerc(Message(SecInIndex), Message(SecInPerCentIndex))
        SecondaryInProcessed(ch) = RawToPerc(Message(SecInProcIndex), Message(SecInProcPerCentIndex))
        SecondaryOut(ch) = RawToPerc(Message(SecOutIndex), Message(SecOutPerCentIndex))
        SecondaryOPSignalStatus(ch) = ((Dint And PrimInProcIndex) / 4)


        ' The stored values are pushed to the display only after all six values for ch are
        ' written.
        UpdatePrimaryIn(ch)
        UpdatePrimaryInProcessed(ch)
        UpdatePrimaryOut(ch)
        UpdatePrimOPSigStatus(ch, PrimaryOPSignalStatus(ch))

        UpdateSecondaryIn(ch)
        UpdateSecondaryInProcessed(ch)
        UpdateSecondaryOut(ch)
        UpdateSecOPSigStatus(ch, SecondaryOPSignalStatus(ch))

        ' Failsafe takes priority: orange beats red for an invalid channel, and yellow means a
        ' valid, live input. Only channel ch is recoloured here.
        Colr = Color.Yellow
        If PrimaryInFailsafe = True Then
            Colr = Color.Orange
        ElseIf PrimaryInputValid(ch) = False Then
            Colr = Color.Red
        End If
        UpdatePrimaryInColour(ch, Colr)

        Colr = Color.Yellow
        If SecondaryInFailsafe = True Then
            Colr = Color.Orange
        ElseIf SecondaryInputValid(ch) = False Then
            Colr = Color.Red
        End If
        UpdateSecondaryInColour(ch, Colr)

        'pwm inputs
        For x = 0 To (NumPWMIChannels - 1)
            ' Unlike the primary and secondary colours, all PWM input colours are refreshed on
            ' every message.
            Colr = Color.Yellow
            If PWMInFailsafe(x) = True Then
                Colr = Color.Orange
            ElseIf PWMInputValid(x) = False Then
                Colr = Color.Red
            End If
            UpdatePWMInColour(x, Colr)
        Next

        'PWM in
        ch = CType(Message(PWMChannelIndex), GlobalDefs.ChannelType)

        ' The same PWM channel number feeds both inputs and outputs. Channels up to Channel_4
        ' update an input and an output; for example, channel 2 updates both, while channel 6
        ' updates only its output.
        If ch <= GlobalDefs.ChannelType.Channel_4 Then  'only 4 PWM inputs
            PWMIn(ch) = RawToPerc(Message(PWMInIndex), Message(PWMInPerCentIndex))
            PWMInProcessed(ch) = RawToPerc(Message(PWMInProcIndex), Message(PWMInProcPerCentIndex))

            UpdatePwmIn(ch)
            UpdatePwmInProcessed(ch)
        End If

        'pwm outputs
        If ch <= GlobalDefs.ChannelType.Channel_8 Then  'only 8 PWM outputs
            ' Dint still holds the output-status byte read before the primary values, so its low
            ' two bits give this PWM output's status.
            PWMOut(ch) = RawToPerc(Message(PWMOutIndex), Message(PWMOutPerCentIndex))

            'extract status from masked integer (0..3). 3 = wait mode.
            PWMOPSignalStatus(ch) = (Dint And &H3)

            UpdatePwmOut(ch)
            UpdatePWMOPSigStatus(ch, PWMOPSignalStatus(ch))
        End If


    End Sub

    ''' <summary>
    ''' The comms window was loaded in Main_Load, so this only makes it visible.
    ''' </summary>
    Private Sub CommsLinkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommsLinkToolStripMenuItem.Click
        CommsLink.Visible = True
    End Sub


    Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitToolStripMenuItem.Click

        ' The comms window is closed first, then this form.
        CommsLink.Close()
        Me.Close()

    End Sub

End Class
