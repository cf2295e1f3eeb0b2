' Turns the form's per-channel state into what the user sees. Setter routines store a value in a
' per-channel array, format it, and pass the text to a dispatcher that maps a ChannelType to one
' named control. The Update routines compare a current reading with a cached last value. Only when
' the reading has changed do they rewrite the text, repaint the indicator bar and refresh the
' cache. OPDriveToString decodes a packed source value into the short labels that every source
' setter displays. SetSelectingSignal toggles an input-selection mode and recolours every input
' select box. The dispatchers do nothing for channels that have no control.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "LineEntry"

    ''' <summary>
    ''' Records the first source selection for a PWM output channel, then shows its decoded label.
    ''' The array is written before the text, so the stored value and the display stay paired even
    ''' when the label is "*Undef*". PutPwmOut1 has boxes only for channels 1 to 8, so for higher
    ''' channels the selection is stored but nothing is shown.
    ''' </summary>
    Private Sub PutPwmOP1(ByVal Channel As ChannelType, ByVal Source As Integer)
        Dim s As String
        s = OPDriveToString(Source)
        PwmOPSel1(Channel) = Source
        PutPwmOut1(Channel, s)
    End Sub

    ''' <summary>
    ''' Same store-then-show order as the first-source routine, but it writes PwmOPSel2 and the
    ''' second output box, which also exists only for channels 1 to 8.
    ''' </summary>
    Private Sub PutPwmOP2(ByVal Channel As ChannelType, ByVal Source As Integer)
        Dim s As String
        s = OPDriveToString(Source)
        PwmOPSel2(Channel) = Source
        PutPwmOut2(Channel, s)
    End Sub

    ''' <summary>
    ''' Sets the RC switch input source. RCSwitchIPSel is a single value rather than a per-channel
    ''' array, and PutRCSwIP writes one box, so the channel passed in does not select anything.
    ''' </summary>
    Private Sub PutRCSwIPSource(ByVal Channel As ChannelType, ByVal Source As Integer)
        ' Keeps only the source-type bits and compares them with the failsafe code. A failsafe
        ' source is refused with a status message, and RCSwitchIPSel and the display both keep
        ' their previous values.
        If ((Source And Switchms4) <> FSInms4) Then
            Dim s As String
            s = OPDriveToString(Source)
            RCSwitchIPSel = Source
            PutRCSwIP(Channel, s)
        Else
            ' Only the status line changes on this path, so the caller gets no other sign that the
            ' request was refused.
            PutStatusMsg("Failsafe cannot be a source for the switch.")
        End If
    End Sub

    ''' <summary>
    ''' Primary-output counterpart of the PWM source routine, storing into PrimaryOPSel1 and writing
    ''' a box that exists for all sixteen channels.
    ''' </summary>
    Private Sub PutPOP1(ByVal Channel As ChannelType, ByVal Source As Integer)
        Dim s As String
        s = OPDriveToString(Source)
        PrimaryOPSel1(Channel) = Source
        PutPOut1(Channel, s)
    End Sub
    ''' <summary>
    ''' Second primary source, stored in PrimaryOPSel2 and shown through PutPOut2, following the
    ''' same store-then-show order.
    ''' </summary>
    Private Sub PutPOP2(ByVal Channel As ChannelType, ByVal Source As Integer)
        Dim s As String
        s = OPDriveToString(Source)
        PrimaryOPSel2(Channel) = Source
        PutPOut2(Channel, s)
    End Sub
    ''' <summary>
    ''' Stores and shows the primary output failsafe value. -128 is a sentinel that displays "Hold".
    ''' Any other value is shown as a whole percentage: 50 gives "50%", 0 gives "0%" because the
    ''' final 0 in the format forces a digit, and -25 gives "-25%".
    ''' </summary>
    Private Sub PutPFS(ByVal Channel As ChannelType, ByVal FSVal As Integer)
        Dim s As String

        If FSVal = -128 Then
            s = "Hold"
        Else
            s = Format(FSVal, "##0") & "%"
        End If
        ' The raw number, including -128, goes into the array, so code that reads PrimaryOPFS sees
        ' the sentinel rather than the displayed text.
        PrimaryOPFS(Channel) = FSVal
        PutPOutFS(Channel, s)
    End Sub

    ''' <summary>
    ''' Secondary-output version of the source setter, storing into SecondaryOPSel1 before writing
    ''' the first secondary output box.
    ''' </summary>
    Private Sub PutSOP1(ByVal Channel As ChannelType, ByVal Source As Integer)
        Dim s As String
        s = OPDriveToString(Source)
        SecondaryOPSel1(Channel) = Source
        PutSOut1(Channel, s)
    End Sub
    ''' <summary>
    ''' Second secondary source, stored in SecondaryOPSel2 and written to the second secondary
    ''' output box.
    ''' </summary>
    Private Sub PutSOP2(ByVal Channel As ChannelType, ByVal Source As Integer)
        Dim s As String
        s = OPDriveToString(Source)
        SecondaryOPSel2(Channel) = Source
        PutSOut2(Channel, s)
    End Sub
    ''' <summary>
    ''' Same -128 "Hold" sentinel and percentage formatting as the primary failsafe, stored in
    ''' SecondaryOPFS.
    ''' </summary>
    Private Sub PutSFS(ByVal Channel As ChannelType, ByVal FSVal As Integer)
        Dim s As String

        If FSVal = -128 Then
            s = "Hold"
        Else
            s = Format(FSVal, "##0") & "%"
        End If
        SecondaryOPFS(Channel) = FSVal
        PutSOutFS(Channel, s)
    End Sub
    ''' <summary>
    ''' PWM-output failsafe with the same sentinel rule. For example 100 shows "100%", and -128 is
    ''' kept in PwmOPFS as is.
    ''' </summary>
    Private Sub PutPWMFS(ByVal Channel As ChannelType, ByVal FSVal As Integer)
        Dim s As String

        If FSVal = -128 Then
            s = "Hold"
        Else
            s = Format(FSVal, "##0") & "%"
        End If
        PwmOPFS(Channel) = FSVal
        PutPwmOutFS(Channel, s)
    End Sub

    ''' <summary>
    ''' Decodes a packed output-drive value into a label: a source type from the bits kept by
    ''' Switchms4, and a channel from the low four bits. Types 0, 1 and 2 give "P:", "S:" and "R:"
    ''' plus the channel, and 3 gives "F/Safe" with no channel. Types 8 to 10 repeat the first three
    ''' with a "-P" suffix, and any other type returns "*Undef*".
    ''' </summary>
    Private Function OPDriveToString(ByVal OPDrive As Integer) As String
        Dim Source As Integer
        Dim Channel As Integer
        Dim r As String

        ' Dividing the masked bits by &H10 moves them down four places, so a masked value of &H20
        ' gives 2 and &H90 gives 9. In VB, / is floating-point division, and the result is
        ' converted when stored in the Integer.
        Source = (OPDrive And Switchms4) / &H10
        ' Turns the low nibble 0 to 15 into a one-based channel 1 to 16. For example, a nibble of
        ' 4 gives 5, which the two-digit format shows as "05".
        Channel = (OPDrive And &HF) + 1
        ' This default survives whenever Source matches none of the cases below.
        r = "*Undef*"
        Select Case Source
            Case 0
                r = "P:" + Format(Channel, "00")
            Case 1
                r = "S:" + Format(Channel, "00")
            Case 2
                r = "R:" + Format(Channel, "00")
            ' The failsafe label carries no channel number, so the low nibble has no effect on it.
            Case 3
                r = "F/Safe"
            ' Example: masked bits &H80 with a low nibble of 2 give Source 8 and Channel 3, so the
            ' label is "P:03-P".
            Case 8
                r = "P:" + Format(Channel, "00") + "-P"
            Case 9
                r = "S:" + Format(Channel, "00") + "-P"
            Case 10
                r = "R:" + Format(Channel, "00") + "-P"
        End Select
        OPDriveToString = r
    End Function

    Private Sub UpdateParamDisplay()
    End Sub

    ''' <summary>
    ''' Refreshes a raw PWM input reading only when it differs from the cached LastPWMIn value, so
    ''' repeated calls with an unchanged reading cause no text write or repaint. The text is the
    ''' reading as a whole percentage, so 73 shows "73%".
    ''' </summary>
    Private Sub UpdatePwmIn(ByVal Channel As ChannelType)
        If LastPWMIn(Channel) <> PWMIn(Channel) Then
            PutPwmInRaw(Channel, Format(PWMIn(Channel), "##0") & "%")
            ' Invalidate(True) marks the bar and its child controls for repainting rather than
            ' drawing them at once.
            PWMIndicatorBar(Channel).Invalidate(True)
            ' The cache is updated last. Without this step every later call would see a difference
            ' and redraw even when the value is steady.
            LastPWMIn(Channel) = PWMIn(Channel)
        End If
    End Sub

    ''' <summary>
    ''' Primary-input version of the change-detection pattern, using PrimaryIn, LastPrimaryIn,
    ''' PutPInRaw and PIndicatorBar.
    ''' </summary>
    Private Sub UpdatePrimaryIn(ByVal Channel As ChannelType)
        If LastPrimaryIn(Channel) <> PrimaryIn(Channel) Then
            PutPInRaw(Channel, Format(PrimaryIn(Channel), "##0") & "%")
            PIndicatorBar(Channel).Invalidate(True)
            LastPrimaryIn(Channel) = PrimaryIn(Channel)
        End If
    End Sub

    ''' <summary>
    ''' Secondary-input version of the same pattern, covering all sixteen secondary raw boxes and
    ''' their bars.
    ''' </summary>
    Private Sub UpdateSecondaryIn(ByVal Channel As ChannelType)
        If LastSecondaryIn(Channel) <> SecondaryIn(Channel) Then
            PutSInRaw(Channel, Format(SecondaryIn(Channel), "##0") & "%")
            SIndicatorBar(Channel).Invalidate(True)
            LastSecondaryIn(Channel) = SecondaryIn(Channel)
        End If
    End Sub

    ''' <summary>
    ''' Output-side version: it writes PWMOut as a percentage through PutPwmOut and repaints
    ''' PWMOIndicatorBar only when LastPWMOut differs.
    ''' </summary>
    Private Sub UpdatePwmOut(ByVal Channel As ChannelType)
        If LastPWMOut(Channel) <> PWMOut(Channel) Then
            PutPwmOut(Channel, Format(PWMOut(Channel), "##0") & "%")
            PWMOIndicatorBar(Channel).Invalidate(True)
            LastPWMOut(Channel) = PWMOut(Channel)
        End If
    End Sub
    ''' <summary>
    ''' Primary output reading, refreshed and cached in LastPrimaryOut by the same
    ''' compare-then-update rule.
    ''' </summary>
    Private Sub UpdatePrimaryOut(ByVal Channel As ChannelType)
        If LastPrimaryOut(Channel) <> PrimaryOut(Channel) Then
            PutPOut(Channel, Format(PrimaryOut(Channel), "##0") & "%")
            POIndicatorBar(Channel).Invalidate(True)
            LastPrimaryOut(Channel) = PrimaryOut(Channel)
        End If
    End Sub

    ''' <summary>
    ''' Secondary output reading, refreshed and cached in LastSecondaryOut by the same
    ''' compare-then-update rule.
    ''' </summary>
    Private Sub UpdateSecondaryOut(ByVal Channel As ChannelType)
        If LastSecondaryOut(Channel) <> SecondaryOut(Channel) Then
            PutSOut(Channel, Format(SecondaryOut(Channel), "##0") & "%")
            SOIndicatorBar(Channel).Invalidate(True)
            LastSecondaryOut(Channel) = SecondaryOut(Channel)
        End If
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
#End Region

#Region "ReadingsDisplay"
    ''' <summary>
    ''' Enters or leaves input-selection mode. It sets the SelectingSignal flag and the status
    ''' prompt, and colours every input select box GreenYellow while selecting and Gray otherwise.
    ''' Both branches walk channels 1 to 16. PutFSISelectBoxColour takes no channel, so the one
    ''' failsafe box is given the same colour on each pass.
    ''' </summary>
    Private Sub SetSelectingSignal(ByVal Selecting As Boolean)
        If Selecting Then
            Dim i As ChannelType
            Dim NewColour As System.Drawing.Color

            SelectingSignal = True
            NewColour = Color.GreenYellow
            Statustb.Text = "Select input signal to use"
            ' The loop visits all sixteen channels for every box type, including the PWM boxes.
            For i = ChannelType.Channel_1 To ChannelType.Channel_16
                PutPIRSelectBoxColour(i, NewColour)
                PutPISelectBoxColour(i, NewColour)
                PutSIRSelectBoxColour(i, NewColour)
                PutSISelectBoxColour(i, NewColour)
                PutPwmIRSelectBoxColour(i, NewColour)
                PutPwmISelectBoxColour(i, NewColour)
                PutFSISelectBoxColour(NewColour)
            Next
        Else
            Dim i As ChannelType
            Dim NewColour As System.Drawing.Color
            ' Leaving the mode resets the flag first, then restores the neutral colour on the same
            ' set of boxes that were highlighted.
            SelectingSignal = False
            NewColour = Color.Gray
            ' Clearing the status text removes the selection prompt set on entry.
            Statustb.Text = ""
            For i = ChannelType.Channel_1 To ChannelType.Channel_16
                PutPIRSelectBoxColour(i, NewColour)
                PutPISelectBoxColour(i, NewColour)
                PutSIRSelectBoxColour(i, NewColour)
                PutSISelectBoxColour(i, NewColour)
                PutPwmIRSelectBoxColour(i, NewColour)
                PutPwmISelectBoxColour(i, NewColour)
                PutFSISelectBoxColour(NewColour)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Changes a primary input label's colour only when it differs from LastPrimaryColour, so
    ''' repeated calls with the same colour make no ForeColor writes.
    ''' </summary>
    Private Sub UpdatePrimaryInColour(ByVal Channel As ChannelType, ByVal Colour As System.Drawing.Color)
        If LastPrimaryColour(Channel) <> Colour Then
            PutPInColour(Channel, Colour)
            LastPrimaryColour(Channel) = Colour
        End If
    End Sub

    ''' <summary>
    ''' Secondary-input version, cached in LastSecondaryColour, for all sixteen secondary labels.
    ''' </summary>
    Private Sub UpdateSecondaryInColour(ByVal Channel As ChannelType, ByVal Colour As System.Drawing.Color)
        If LastSecondaryColour(Channel) <> Colour Then
            PutSInColour(Channel, Colour)
            LastSecondaryColour(Channel) = Colour
        End If
    End Sub

    ''' <summary>
    ''' PWM-input version. PutPwmInColour has labels only for channels 1 to 4, but the cache entry
    ''' is still updated for any channel passed.
    ''' </summary>
    Private Sub UpdatePWMInColour(ByVal Channel As ChannelType, ByVal Colour As System.Drawing.Color)
        If LastPWMColour(Channel) <> Colour Then
            PutPwmInColour(Channel, Colour)
            LastPWMColour(Channel) = Colour
        End If
    End Sub

    ''' <summary>
    ''' Processed PWM input: writes PWMInProcessed through PutPwmIn and repaints PWMPIndicatorBar
    ''' only when LastPWMInProcessed differs, then refreshes the cache.
    ''' </summary>
    Private Sub UpdatePwmInProcessed(ByVal Channel As ChannelType)
        If LastPWMInProcessed(Channel) <> PWMInProcessed(Channel) Then
            PutPwmIn(Channel, Format(PWMInProcessed(Channel), "##0") & "%")
            PWMPIndicatorBar(Channel).Invalidate(True)
            LastPWMInProcessed(Channel) = PWMInProcessed(Channel)
        End If
    End Sub
    ''' <summary>
    ''' Processed primary input, cached in LastPrimaryInProcessed and repainting PPIndicatorBar on
    ''' change.
    ''' </summary>
    Private Sub UpdatePrimaryInProcessed(ByVal Channel As ChannelType)
        If LastPrimaryInProcessed(Channel) <> PrimaryInProcessed(Channel) Then
            PutPIn(Channel, Format(PrimaryInProcessed(Channel), "##0") & "%")
            PPIndicatorBar(Channel).Invalidate(True)
            LastPrimaryInProcessed(Channel) = PrimaryInProcessed(Channel)
        End If
    End Sub

    ''' <summary>
    ''' Processed secondary input, cached in LastSecondaryInProcessed and repainting SPIndicatorBar
    ''' on change.
    ''' </summary>
    Private Sub UpdateSecondaryInProcessed(ByVal Channel As ChannelType)
        If LastSecondaryInProcessed(Channel) <> SecondaryInProcessed(Channel) Then
            PutSIn(Channel, Format(SecondaryInProcessed(Channel), "##0") & "%")
            SPIndicatorBar(Channel).Invalidate(True)
            LastSecondaryInProcessed(Channel) = SecondaryInProcessed(Channel)
        End If
    End Sub
    '****************************************************************************
    Private Sub PutPwmInColour(ByVal Channel As ChannelType, ByVal Colour As System.Drawing.Color)
        ' Maps a channel to its PWM input label. Only channels 1 to 4 have one, so any other
        ' channel matches no case and nothing changes.
        Select Case Channel
            Case ChannelType.Channel_1
                pwmIn1ID.ForeColor = Colour
            Case ChannelType.Channel_2
                pwmIn2ID.ForeColor = Colour
            Case ChannelType.Channel_3
                pwmIn3ID.ForeColor = Colour
            Case ChannelType.Channel_4
                pwmIn4ID.ForeColor = Colour
        End Select
    End Sub

    Private Sub PutPInColour(ByVal Channel As ChannelType, ByVal Colour As System.Drawing.Color)
        ' Maps each of the sixteen channels to its primary input label. A value outside Channel_1
        ' to Channel_16 matches no case and is ignored.
        Select Case Channel
            Case ChannelType.Channel_1
                PIn1ID.ForeColor = Colour
            Case ChannelType.Channel_2
                PIn2ID.ForeColor = Colour
            Case ChannelType.Channel_3
                PIn3ID.ForeColor = Colour
            Case ChannelType.Channel_4
                PIn4ID.ForeColor = Colour
            Case ChannelType.Channel_5
                PIn5ID.ForeColor = Colour
            Case ChannelType.Channel_6
                PIn6ID.ForeColor = Colour
            Case ChannelType.Channel_7
                PIn7ID.ForeColor = Colour
            Case ChannelType.Channel_8
                PIn8ID.ForeColor = Colour
            Case ChannelType.Channel_9
                PIn9ID.ForeColor = Colour
            Case ChannelType.Channel_10
                PIn10ID.ForeColor = Colour
            Case ChannelType.Channel_11
                PIn11ID.ForeColor = Colour
            Case ChannelType.Channel_12
                PIn12ID.ForeColor = Colour
            Case ChannelType.Channel_13
                PIn13ID.ForeColor = Colour
            Case ChannelType.Channel_14
                PIn14ID.ForeColor = Colour
            Case ChannelType.Channel_15
                PIn15ID.ForeColor = Colour
            Case ChannelType.Channel_16
                PIn16ID.ForeColor = Colour
        End Select
    End Sub

    Private Sub PutSInColour(ByVal Channel As ChannelType, ByVal Colour As System.Drawing.Color)
        ' Sixteen-way dispatch to the secondary input labels, with the same silent skip for
        ' unmatched values.
        Select Case Channel
            Case ChannelType.Channel_1
                SIn1ID.ForeColor = Colour
            Case ChannelType.Channel_2
                SIn2ID.ForeColor = Colour
            Case ChannelType.Channel_3
                SIn3ID.ForeColor = Colour
            Case ChannelType.Channel_4
                SIn4ID.ForeColor = Colour
            Case ChannelType.Channel_5
                SIn5ID.ForeColor = Colour
            Case ChannelType.Channel_6
                SIn6ID.ForeColor = Colour
            Case ChannelType.Channel_7
                SIn7ID.ForeColor = Colour
            Case ChannelType.Channel_8
                SIn8ID.ForeColor = Colour
            Case ChannelType.Channel_9
                SIn9ID.ForeColor = Colour
            Case ChannelType.Channel_10
                SIn10ID.ForeColor = Colour
            Case ChannelType.Channel_11
                SIn11ID.ForeColor = Colour
            Case ChannelType.Channel_12
                SIn12ID.ForeColor = Colour
            Case ChannelType.Channel_13
                SIn13ID.ForeColor = Colour
            Case ChannelType.Channel_14
                SIn14ID.ForeColor = Colour
            Case ChannelType.Channel_15
                SIn15ID.ForeColor = Colour
            Case ChannelType.Channel_16
                SIn16ID.ForeColor = Colour
        End Select
    End Sub
    '****************************************************************************
    Private Sub PutPwmInRaw(ByVal Channel As ChannelType, ByVal T As String)
        ' Raw PWM input boxes exist for channels 1 to 4 only, and other channels leave every box
        ' untouched.
        Select Case Channel
            Case ChannelType.Channel_1
                pwmI1Rtb.Text = T
            Case ChannelType.Channel_2
                pwmI2Rtb.Text = T
            Case ChannelType.Channel_3
                pwmI3Rtb.Text = T
            Case ChannelType.Channel_4
                pwmI4Rtb.Text = T
        End Select
    End Sub

    Private Sub PutPInRaw(ByVal Channel As ChannelType, ByVal T As String)
        ' Raw primary input text for all sixteen channels, written by UpdatePrimaryIn.
        Select Case Channel
            Case ChannelType.Channel_1
                PI1Rtb.Text = T
            Case ChannelType.Channel_2
                PI2Rtb.Text = T
            Case ChannelType.Channel_3
                PI3Rtb.Text = T
            Case ChannelType.Channel_4
                PI4Rtb.Text = T
            Case ChannelType.Channel_5
                PI5Rtb.Text = T
            Case ChannelType.Channel_6
                PI6Rtb.Text = T
            Case ChannelType.Channel_7
                PI7Rtb.Text = T
            Case ChannelType.Channel_8
                PI8Rtb.Text = T
            Case ChannelType.Channel_9
                PI9Rtb.Text = T
            Case ChannelType.Channel_10
                PI10Rtb.Text = T
            Case ChannelType.Channel_11
                PI11Rtb.Text = T
            Case ChannelType.Channel_12
                PI12Rtb.Text = T
            Case ChannelType.Channel_13
                PI13Rtb.Text = T
            Case ChannelType.Channel_14
                PI14Rtb.Text = T
            Case ChannelType.Channel_15
                PI15Rtb.Text = T
            Case ChannelType.Channel_16
                PI16Rtb.Text = T
        End Select
    End Sub

    Private Sub PutSInRaw(ByVal Channel As ChannelType, ByVal T As String)
        ' Raw secondary input text for all sixteen channels, written by UpdateSecondaryIn.
        Select Case Channel
            Case ChannelType.Channel_1
                SI1Rtb.Text = T
            Case ChannelType.Channel_2
                SI2Rtb.Text = T
            Case ChannelType.Channel_3
                SI3Rtb.Text = T
            Case ChannelType.Channel_4
                SI4Rtb.Text = T
            Case ChannelType.Channel_5
                SI5Rtb.Text = T
            Case ChannelType.Channel_6
                SI6Rtb.Text = T
            Case ChannelType.Channel_7
                SI7Rtb.Text = T
            Case ChannelType.Channel_8
                SI8Rtb.Text = T
            Case ChannelType.Channel_9
                SI9Rtb.Text = T
            Case ChannelType.Channel_10
                SI10Rtb.Text = T
            Case ChannelType.Channel_11
                SI11Rtb.Text = T
            Case ChannelType.Channel_12
                SI12Rtb.Text = T
            Case ChannelType.Channel_13
                SI13Rtb.Text = T
            Case ChannelType.Channel_14
                SI14Rtb.Text = T
            Case ChannelType.Channel_15
                SI15Rtb.Text = T
            Case ChannelType.Channel_16
                SI16Rtb.Text = T
        End Select
    End Sub
    '******************************************************************************
    Private Sub PutPwmIn(ByVal Channel As ChannelType, ByVal T As String)
        ' Processed PWM input boxes, channels 1 to 4 only, written by UpdatePwmInProcessed.
        Select Case Channel
            Case ChannelType.Channel_1
                pwmI1tb.Text = T
            Case ChannelType.Channel_2
                pwmI2tb.Text = T
            Case ChannelType.Channel_3
                pwmI3tb.Text = T
            Case ChannelType.Channel_4
                pwmI4tb.Text = T
        End Select
    End Sub

    Private Sub PutPIn(ByVal Channel As ChannelType, ByVal T As String)
        ' Processed primary input text for sixteen channels, written by UpdatePrimaryInProcessed.
        Select Case Channel
            Case ChannelType.Channel_1
                PI1tb.Text = T
            Case ChannelType.Channel_2
                PI2tb.Text = T
            Case ChannelType.Channel_3
                PI3tb.Text = T
            Case ChannelType.Channel_4
                PI4tb.Text = T
            Case ChannelType.Channel_5
                PI5tb.Text = T
            Case ChannelType.Channel_6
                PI6tb.Text = T
            Case ChannelType.Channel_7
                PI7tb.Text = T
            Case ChannelType.Channel_8
                PI8tb.Text = T
            Case ChannelType.Channel_9
                PI9tb.Text = T
            Case ChannelType.Channel_10
                PI10tb.Text = T
            Case ChannelType.Channel_11
                PI11tb.Text = T
            Case ChannelType.Channel_12
                PI12tb.Text = T
            Case ChannelType.Channel_13
                PI13tb.Text = T
            Case ChannelType.Channel_14
                PI14tb.Text = T
            Case ChannelType.Channel_15
                PI15tb.Text = T
            Case ChannelType.Channel_16
                PI16tb.Text = T
        End Select
    End Sub

    Private Sub PutSIn(ByVal Channel As ChannelType, ByVal T As String)
        ' Processed secondary input text for sixteen channels, written by
        ' UpdateSecondaryInProcessed.
        Select Case Channel
            Case ChannelType.Channel_1
                SI1tb.Text = T
            Case ChannelType.Channel_2
                SI2tb.Text = T
            Case ChannelType.Channel_3
                SI3tb.Text = T
            Case ChannelType.Channel_4
                SI4tb.Text = T
            Case ChannelType.Channel_5
                SI5tb.Text = T
            Case ChannelType.Channel_6
                SI6tb.Text = T
            Case ChannelType.Channel_7
                SI7tb.Text = T
            Case ChannelType.Channel_8
                SI8tb.Text = T
            Case ChannelType.Channel_9
                SI9tb.Text = T
            Case ChannelType.Channel_10
                SI10tb.Text = T
            Case ChannelType.Channel_11
                SI11tb.Text = T
            Case ChannelType.Channel_12
                SI12tb.Text = T
            Case ChannelType.Channel_13
                SI13tb.Text = T
            Case ChannelType.Channel_14
                SI14tb.Text = T
            Case ChannelType.Channel_15
                SI15tb.Text = T
            Case ChannelType.Channel_16
                SI16tb.Text = T
        End Select
    End Sub
    '********************************************************************************************
    Private Sub PutPwmParam(ByVal Channel As ChannelType, ByVal T As String)
        ' PWM parameter boxes, channels 1 to 4 only. Other channels leave the form unchanged.
        Select Case Channel
            Case ChannelType.Channel_1
                pwmI1Ptb.Text = T
            Case ChannelType.Channel_2
                pwmI2Ptb.Text = T
            Case ChannelType.Channel_3
                pwmI3Ptb.Text = T
            Case ChannelType.Channel_4
                pwmI4Ptb.Text = T
        End Select
    End Sub

    Private Sub PutPParam(ByVal Channel As ChannelType, ByVal T As String)
        ' Primary input parameter boxes for all sixteen channels.
        Select Case Channel
            Case ChannelType.Channel_1
                PI1Ptb.Text = T
            Case ChannelType.Channel_2
                PI2Ptb.Text = T
            Case ChannelType.Channel_3
                PI3Ptb.Text = T
            Case ChannelType.Channel_4
                PI4Ptb.Text = T
            Case ChannelType.Channel_5
                PI5Ptb.Text = T
            Case ChannelType.Channel_6
                PI6Ptb.Text = T
            Case ChannelType.Channel_7
                PI7Ptb.Text = T
            Case ChannelType.Channel_8
                PI8Ptb.Text = T
            Case ChannelType.Channel_9
                PI9Ptb.Text = T
            Case ChannelType.Channel_10
                PI10Ptb.Text = T
            Case ChannelType.Channel_11
                PI11Ptb.Text = T
            Case ChannelType.Channel_12
                PI12Ptb.Text = T
            Case ChannelType.Channel_13
                PI13Ptb.Text = T
            Case ChannelType.Channel_14
                PI14Ptb.Text = T
            Case ChannelType.Channel_15
                PI15Ptb.Text = T
            Case ChannelType.Channel_16
                PI16Ptb.Text = T
        End Select
    End Sub

    Private Sub PutSParam(ByVal Channel As ChannelType, ByVal T As String)
        ' Secondary input parameter boxes for all sixteen channels.
        Select Case Channel
            Case ChannelType.Channel_1
                SI1Ptb.Text = T
            Case ChannelType.Channel_2
                SI2Ptb.Text = T
            Case ChannelType.Channel_3
                SI3Ptb.Text = T
            Case ChannelType.Channel_4
                SI4Ptb.Text = T
            Case ChannelType.Channel_5
                SI5Ptb.Text = T
            Case ChannelType.Channel_6
                SI6Ptb.Text = T
            Case ChannelType.Channel_7
                SI7Ptb.Text = T
            Case ChannelType.Channel_8
                SI8Ptb.Text = T
            Case ChannelType.Channel_9
                SI9Ptb.Text = T
            Case ChannelType.Channel_10
                SI10Ptb.Text = T
            Case ChannelType.Channel_11
                SI11Ptb.Text = T
            Case ChannelType.Channel_12
                SI12Ptb.Text = T
            Case ChannelType.Channel_13
                SI13Ptb.Text = T
            Case ChannelType.Channel_14
                SI14Ptb.Text = T
            Case ChannelType.Channel_15
                SI15Ptb.Text = T
            Case ChannelType.Channel_16
                SI16Ptb.Text = T
        End Select
    End Sub
    '********************************************************************************************
    Private Sub PutPwmOut1(ByVal channel As ChannelType, ByVal T As String)
        ' First PWM output source boxes, which exist for channels 1 to 8. Labels sent for channels
        ' 9 to 16 are dropped here, although PutPwmOP1 has already stored the selection.
        Select Case channel
            Case ChannelType.Channel_1
                pwm1O1tb.Text = T
            Case ChannelType.Channel_2
                pwm2O1tb.Text = T
            Case ChannelType.Channel_3
                pwm3O1tb.Text = T
            Case ChannelType.Channel_4
                pwm4O1tb.Text = T
            Case ChannelType.Channel_5
                pwm5O1tb.Text = T
            Case ChannelType.Channel_6
                pwm6O1tb.Text = T
            Case ChannelType.Channel_7
                pwm7O1tb.Text = T
            Case ChannelType.Channel_8
                pwm8O1tb.Text = T
        End Select
    End Sub


    Private Sub PutPOut1(ByVal channel As ChannelType, ByVal T As String)
        ' First primary output source boxes for all sixteen channels, fed by PutPOP1.
        Select Case channel
            Case ChannelType.Channel_1
                P1O1tb.Text = T
            Case ChannelType.Channel_2
                P2O1tb.Text = T
            Case ChannelType.Channel_3
                P3O1tb.Text = T
            Case ChannelType.Channel_4
                P4O1tb.Text = T
            Case ChannelType.Channel_5
                P5O1tb.Text = T
            Case ChannelType.Channel_6
                P6O1tb.Text = T
            Case ChannelType.Channel_7
                P7O1tb.Text = T
            Case ChannelType.Channel_8
                P8O1tb.Text = T
            Case ChannelType.Channel_9
                P9O1tb.Text = T
            Case ChannelType.Channel_10
                P10O1tb.Text = T
            Case ChannelType.Channel_11
                P11O1tb.Text = T
            Case ChannelType.Channel_12
                P12O1tb.Text = T
            Case ChannelType.Channel_13
                P13O1tb.Text = T
            Case ChannelType.Channel_14
                P14O1tb.Text = T
            Case ChannelType.Channel_15
                P15O1tb.Text = T
            Case ChannelType.Channel_16
                P16O1tb.Text = T
        End Select
    End Sub

    Private Sub PutSOut1(ByVal channel As ChannelType, ByVal T As String)
        ' First secondary output source boxes for all sixteen channels, fed by PutSOP1.
        Select Case channel
            Case ChannelType.Channel_1
                S1O1tb.Text = T
            Case ChannelType.Channel_2
                S2O1tb.Text = T
            Case ChannelType.Channel_3
                S3O1tb.Text = T
            Case ChannelType.Channel_4
                S4O1tb.Text = T
            Case ChannelType.Channel_5
                S5O1tb.Text = T
            Case ChannelType.Channel_6
                S6O1tb.Text = T
            Case ChannelType.Channel_7
                S7O1tb.Text = T
            Case ChannelType.Channel_8
                S8O1tb.Text = T
            Case ChannelType.Channel_9
                S9O1tb.Text = T
            Case ChannelType.Channel_10
                S10O1tb.Text = T
            Case ChannelType.Channel_11
                S11O1tb.Text = T
            Case ChannelType.Channel_12
                S12O1tb.Text = T
            Case ChannelType.Channel_13
                S13O1tb.Text = T
            Case ChannelType.Channel_14
                S14O1tb.Text = T
            Case ChannelType.Channel_15
                S15O1tb.Text = T
            Case ChannelType.Channel_16
                S16O1tb.Text = T
        End Select
    End Sub
    '********************************************************************************************
    Private Sub PutPwmOut2(ByVal channel As ChannelType, ByVal T As String)
        ' Second PWM output source boxes, channels 1 to 8 only, fed by PutPwmOP2.
        Select Case channel
            Case ChannelType.Channel_1
                pwm1O2tb.Text = T
            Case ChannelType.Channel_2
                pwm2O2tb.Text = T
            Case ChannelType.Channel_3
                pwm3O2tb.Text = T
            Case ChannelType.Channel_4
                pwm4O2tb.Text = T
            Case ChannelType.Channel_5
                pwm5O2tb.Text = T
            Case ChannelType.Channel_6
                pwm6O2tb.Text = T
            Case ChannelType.Channel_7
                pwm7O2tb.Text = T
            Case ChannelType.Channel_8
                pwm8O2tb.Text = T
        End Select
    End Sub
    '********************************************************************************************
    Private Sub PutRCSwIP(ByVal channel As ChannelType, ByVal T As String)
        ' There is one RC switch input box, so every call overwrites the same text whatever
        ' channel is passed.
        RCSw1IPMaptb.Text = T
    End Sub

#End Region


End Class
