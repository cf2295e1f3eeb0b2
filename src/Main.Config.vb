' Moves the device configuration between the byte array ConfigData and the form's controls.
' UpdateParamsFromConfig unpacks bit flags, nibbles and per-channel bytes into radio buttons,
' checkboxes, combo boxes and the Put* helpers. UpdateConfigFromParams packs the same controls and
' arrays back into the same offsets. It then ends by writing an 8-bit additive checksum, so it
' must run after every other write to ConfigData. The per-channel Put/Get helpers translate a
' channel value into its numbered checkbox or text boxes, and the three *SigStatus routines
' recolour output text boxes to show which source is active.
Imports WindowsApplication1.GlobalDefs.ChannelType
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decodes ConfigData into the UI. It also refills the shared PrimarySwitchEnables,
    ''' SecondarySwitchEnables and PWMSwitchEnables arrays, the Last*SwEnables fields and
    ''' RCSwitchIPSel, which UpdateConfigFromParams and other code read later.
    ''' </summary>
    Private Sub UpdateParamsFromConfig()
        Dim CardConfig1 As Integer
        Dim CardConfig2 As Integer
        Dim tempF As Integer
        ' PWM channels 1 to 4 each take a three-way choice from two bytes: a clear bit in the
        ' first byte selects the input button, otherwise the same bit in the second byte picks the
        ' 50 (clear) or 400 (set) button. For example, first byte 0xFE and second byte 0x02 give
        ' PWMI1rb, PWMO2400rb, PWMO350rb and PWMO450rb.
        CardConfig1 = ConfigData(EEPWMOPConfigOffs)
        CardConfig2 = ConfigData(EEPWMSpeedConfigOffs)
        If (CardConfig1 And &H1) = 0 Then
            PWMI1rb.Checked = True
        ElseIf (CardConfig2 And &H1) = 0 Then
            PWMO150rb.Checked = True
        Else
            PWMO1400rb.Checked = True
        End If
        If (CardConfig1 And &H2) = 0 Then
            PWMI2rb.Checked = True
        ElseIf (CardConfig2 And &H2) = 0 Then
            PWMO250rb.Checked = True
        Else
            PWMO2400rb.Checked = True
        End If
        If (CardConfig1 And &H4) = 0 Then
            PWMI3rb.Checked = True
        ElseIf (CardConfig2 And &H4) = 0 Then
            PWMO350rb.Checked = True
        Else
            PWMO3400rb.Checked = True
        End If
        If (CardConfig1 And &H8) = 0 Then
            PWMI4rb.Checked = True
        ElseIf (CardConfig2 And &H8) = 0 Then
            PWMO450rb.Checked = True
        Else
            PWMO4400rb.Checked = True
        End If
        ' Channels 5 to 8 have no input option, so only bits 4 to 7 of the second byte are
        ' consulted, choosing between the 50 and 400 buttons.
        If (CardConfig2 And &H10) = 0 Then
            PWMO550rb.Checked = True
        Else
            PWMO5400rb.Checked = True
        End If
        If (CardConfig2 And &H20) = 0 Then
            PWMO650rb.Checked = True
        Else
            PWMO6400rb.Checked = True
        End If
        If (CardConfig2 And &H40) = 0 Then
            PWMO750rb.Checked = True
        Else
            PWMO7400rb.Checked = True
        End If
        If (CardConfig2 And &H80) = 0 Then
            PWMO850rb.Checked = True
        Else
            PWMO8400rb.Checked = True
        End If

        ' One bit per PWM output, bit 0 for output 1 up to bit 7 for output 8; a set bit ticks the
        ' matching checkbox.
        CardConfig1 = ConfigData(EEPWMServoNull760usOffs)
        NullO7601cb.Checked = (CardConfig1 And &H1) <> 0
        NullO7602cb.Checked = (CardConfig1 And &H2) <> 0
        NullO7603cb.Checked = (CardConfig1 And &H4) <> 0
        NullO7604cb.Checked = (CardConfig1 And &H8) <> 0
        NullO7605cb.Checked = (CardConfig1 And &H10) <> 0
        NullO7606cb.Checked = (CardConfig1 And &H20) <> 0
        NullO7607cb.Checked = (CardConfig1 And &H40) <> 0
        NullO7608cb.Checked = (CardConfig1 And &H80) <> 0

        CardConfig1 = ConfigData(EEPrimSecConfigOffs)
        ' The low four bits select the primary combo index; only values 1 to 3 map to themselves,
        ' and 0 or 4 to 15 fall back to index 0.
        tempF = CardConfig1 And &HF
        CardConfig2 = ConfigData(EEMiscConfigOffs)
        ' These two flags are stored inverted: a clear bit 0 or bit 1 of the misc byte means the
        ' checkbox is ticked.
        PDSM2048cb.Checked = ((CardConfig2 And &H1) = &H0)
        SDSM2048cb.Checked = ((CardConfig2 And &H2) = &H0)
        Select Case tempF
            Case &H1
                Primarycb.SelectedIndex = 1
            Case &H2
                Primarycb.SelectedIndex = 2
            Case &H3
                Primarycb.SelectedIndex = 3
            Case Else
                Primarycb.SelectedIndex = 0
        End Select
        ' Same mapping as the primary selector, applied to the byte divided by 16 and masked to
        ' four bits, so the upper part of the byte drives Secondarycb.
        tempF = (ConfigData(EEPrimSecConfigOffs) / 16) And &HF
        Select Case tempF
            Case &H1
                Secondarycb.SelectedIndex = 1
            Case &H2
                Secondarycb.SelectedIndex = 2
            Case &H3
                Secondarycb.SelectedIndex = 3
            Case Else
                Secondarycb.SelectedIndex = 0
        End Select

        ' Bit 2 of the misc byte picks pwm1520rb when set and pwm1500rb when clear, so exactly one
        ' of the pair ends up checked.
        If (CardConfig2 And &H4) <> 0 Then
            pwm1520rb.Checked = True
        Else
            pwm1500rb.Checked = True
        End If
        ' Sixteen primary and sixteen secondary parameter bytes are read from consecutive offsets,
        ' one byte per channel.
        For Chnl As Integer = 0 To 15
            PutPIParam(Chnl, ConfigData(Chnl + EEPrimParamOffs))
            PutSIParam(Chnl, ConfigData(Chnl + EESecParamOffs))
        Next
        ' The four PWM input parameters sit at bytes 160 to 163, from EEPWMParamOffs.
        For Chnl As Integer = 0 To 3
            PutPWMIParam(Chnl, ConfigData(Chnl + EEPWMParamOffs))
        Next
        For Chnl As Integer = 0 To 15
            ' The output maps are interleaved, two bytes per channel: channel n uses offsets base
            ' + 2n and base + 2n + 1, so channel 3 reads EEPrimOPMapOffs + 6 and + 7.
            PutPOP1(Chnl, ConfigData(Chnl * 2 + EEPrimOPMapOffs))
            PutPOP2(Chnl, ConfigData(Chnl * 2 + EEPrimOPMapOffs + 1))
            ' Failsafe bytes are one per channel and pass through RawToFS before display; the
            ' write side stores the array values with no conversion.
            PutPFS(Chnl, RawToFS(ConfigData(EEPrimFailsafeOffs + Chnl)))
            PutSOP1(Chnl, ConfigData(Chnl * 2 + EESecOPMapOffs))
            PutSOP2(Chnl, ConfigData(Chnl * 2 + EESecOPMapOffs + 1))
            PutSFS(Chnl, RawToFS(ConfigData(EESecFailsafeOffs + Chnl)))
        Next
        For Chnl As Integer = 0 To 7
            ' The eight PWM outputs use the same two-bytes-per-channel map layout and one failsafe
            ' byte each.
            PutPwmOP1(Chnl, ConfigData(Chnl * 2 + EEPWMOPMapOffs))
            PutPwmOP2(Chnl, ConfigData(Chnl * 2 + EEPWMOPMapOffs + 1))
            PutPWMFS(Chnl, RawToFS(ConfigData(EEPWMFailsafeOffs + Chnl)))
        Next

        ' The 16 primary switch-enable flags are split over two bytes, with channel n in bit n of
        ' the low byte for channels 0 to 7.
        LastPrimSwEnables1 = ConfigData(EEPrimSwEnablesOffs)
        For Chnl As Integer = 0 To 7
            PrimarySwitchEnables(Chnl) = ((LastPrimSwEnables1 And (2 ^ Chnl)) <> 0)
            PutPrimSwitchEnabled(Chnl, PrimarySwitchEnables(Chnl))
        Next
        ' The high byte sits at the fixed index 169; channel 9, for example, tests 2 ^ (9 - 8) =
        ' 2, which is bit 1 of this byte.
        LastPrimSwEnables2 = ConfigData(169)
        For Chnl As Integer = 8 To 15
            PrimarySwitchEnables(Chnl) = ((LastPrimSwEnables2 And (2 ^ (Chnl - 8))) <> 0)
            PutPrimSwitchEnabled(Chnl, PrimarySwitchEnables(Chnl))
        Next
        ' The secondary switch enables follow the same split, with their high byte at the fixed
        ' index 171.
        LastSecSwEnables1 = ConfigData(EESecSwEnablesOffs)
        For Chnl As Integer = 0 To 7
            SecondarySwitchEnables(Chnl) = ((LastSecSwEnables1 And (2 ^ Chnl)) <> 0)
            PutSecSwitchEnabled(Chnl, SecondarySwitchEnables(Chnl))
        Next
        LastSecSwEnables2 = ConfigData(171)
        For Chnl As Integer = 8 To 15
            SecondarySwitchEnables(Chnl) = ((LastSecSwEnables2 And (2 ^ (Chnl - 8))) <> 0)
            PutSecSwitchEnabled(Chnl, SecondarySwitchEnables(Chnl))
        Next
        ' With only eight PWM outputs, a single byte holds all of their switch-enable bits.
        LastPWMSwEnables = ConfigData(EEPWMSwEnablesOffs)
        For Chnl As Integer = 0 To 7
            PWMSwitchEnables(Chnl) = ((LastPWMSwEnables And (2 ^ Chnl)) <> 0)
            PutPWMSwitchEnabled(Chnl, PWMSwitchEnables(Chnl))
        Next
        ' A single byte holds the RC switch input selection; it is stored in RCSwitchIPSel and
        ' shown only through Channel_1.
        RCSwitchIPSel = ConfigData(EESwIPMapOffs)
        PutRCSwIPSource(Channel_1, RCSwitchIPSel)

    End Sub

    ''' <summary>
    ''' Encodes the current UI state and the per-channel arrays back into ConfigData using the
    ''' layout UpdateParamsFromConfig reads, then recomputes the checksum byte last.
    ''' </summary>
    Private Sub UpdateConfigFromParams()
        Dim tempF As Integer
        Dim tempF1 As Integer
        Dim tempF2 As Integer
        ' The byte starts with all bits set and only the input-mode bits of checked channels are
        ' cleared. For example, PWMI2rb alone gives 0xFF And 0xFD = 0xFD, and bits 4 to 7 always
        ' stay set.
        tempF = &HFF
        If PWMI1rb.Checked Then
            tempF = tempF And &HFE
        End If
        If PWMI2rb.Checked Then
            tempF = tempF And &HFD
        End If
        If PWMI3rb.Checked Then
            tempF = tempF And &HFB
        End If
        If PWMI4rb.Checked Then
            tempF = tempF And &HF7
        End If

        ConfigData(EEPWMOPConfigOffs) = tempF
        ' A bit is set only when the matching 400 button is checked, so a channel in input mode or
        ' on its 50 setting writes 0 here.
        tempF = 0
        If PWMO1400rb.Checked Then
            tempF = tempF Or &H1
        End If
        If PWMO2400rb.Checked Then
            tempF = tempF Or &H2
        End If
        If PWMO3400rb.Checked Then
            tempF = tempF Or &H4
        End If
        If PWMO4400rb.Checked Then
            tempF = tempF Or &H8
        End If
        If PWMO5400rb.Checked Then
            tempF = tempF Or &H10
        End If
        If PWMO6400rb.Checked Then
            tempF = tempF Or &H20
        End If
        If PWMO7400rb.Checked Then
            tempF = tempF Or &H40
        End If
        If PWMO8400rb.Checked Then
            tempF = tempF Or &H80
        End If

        ConfigData(EEPWMSpeedConfigOffs) = tempF
        ' Rebuilds the per-output bit mask from the eight checkboxes, bit 0 for output 1 through
        ' bit 7 for output 8.
        tempF = 0
        If NullO7601cb.Checked Then
            tempF = tempF Or &H1
        End If
        If NullO7602cb.Checked Then
            tempF = tempF Or &H2
        End If
        If NullO7603cb.Checked Then
            tempF = tempF Or &H4
        End If
        If NullO7604cb.Checked Then
            tempF = tempF Or &H8
        End If
        If NullO7605cb.Checked Then
            tempF = tempF Or &H10
        End If
        If NullO7606cb.Checked Then
            tempF = tempF Or &H20
        End If
        If NullO7607cb.Checked Then
            tempF = tempF Or &H40
        End If
        If NullO7608cb.Checked Then
            tempF = tempF Or &H80
        End If
        ConfigData(EEPWMServoNull760usOffs) = tempF
        ' The primary combo index becomes the low nibble of the shared selector byte.
        tempF = Primarycb.SelectedIndex
        Select Case tempF
            Case 0
                tempF1 = &H0
            Case 1
                tempF1 = &H1
            Case 2
                tempF1 = &H2
        End Select
        ' The secondary combo index, 0 to 3, becomes the high nibble of the same byte.
        tempF = Secondarycb.SelectedIndex
        Select Case tempF
            Case 0
                tempF2 = 0
            Case 1
                tempF2 = 1
            Case 2
                tempF2 = 2
            Case 3
                tempF2 = 3
        End Select
        ' Packs both selectors into one byte. For example, secondary index 2 and primary index 1
        ' give 2 * 16 + 1 = 0x21, which the read side splits back into 1 and 2.
        tempF = tempF2 * 16 + tempF1
        ConfigData(EEPrimSecConfigOffs) = tempF
        tempF = 0
        ' The bits are written inverted to match the read side: an unticked checkbox sets bit 0 or
        ' bit 1, and a checked pwm1520rb adds bit 2.
        If Not PDSM2048cb.Checked Then
            tempF = tempF + 1
        End If
        If Not SDSM2048cb.Checked Then
            tempF = tempF + 2
        End If

        If pwm1520rb.Checked Then
            tempF = tempF + 4
        End If

        ConfigData(EEMiscConfigOffs) = tempF
        ' Parameter bytes are copied one to one from PrimaryParam, SecondaryParam and PwmParam
        ' into their consecutive offsets.
        For Chnl As Integer = 0 To 15
            ConfigData(Chnl + EEPrimParamOffs) = PrimaryParam(Chnl)
            ConfigData(Chnl + EESecParamOffs) = SecondaryParam(Chnl)
        Next
        For Chnl As Integer = 0 To 3
            ConfigData(Chnl + EEPWMParamOffs) = PwmParam(Chnl)
        Next
        Dim TmpI1 As Integer
        Dim TmpI2 As Integer
        TmpI1 = 0
        TmpI2 = 0
        For Chnl As Integer = 0 To 15
            ' The two output-map bytes per channel go to base + 2n and base + 2n + 1, mirroring
            ' the interleaved read.
            ConfigData(Chnl * 2 + EEPrimOPMapOffs) = PrimaryOPSel1(Chnl)
            ConfigData(Chnl * 2 + EEPrimOPMapOffs + 1) = PrimaryOPSel2(Chnl)
            ConfigData(Chnl + EEPrimFailsafeOffs) = PrimaryOPFS(Chnl)
            ConfigData(Chnl * 2 + EESecOPMapOffs) = SecondaryOPSel1(Chnl)
            ConfigData(Chnl * 2 + EESecOPMapOffs + 1) = SecondaryOPSel2(Chnl)
            ConfigData(Chnl + EESecFailsafeOffs) = SecondaryOPFS(Chnl)
            ' Switch-enable flags for all 16 channels build up in one integer, channel n adding 2
            ' ^ n. Channels 0 and 9 enabled give 1 + 512 = 513 = 0x201.
            If GetPrimSwitchEnabled(Chnl) Then
                TmpI1 = TmpI1 + 2 ^ Chnl
            End If
            If GetSecSwitchEnabled(Chnl) Then
                TmpI2 = TmpI2 + 2 ^ Chnl
            End If
        Next

        ' The 16-bit value is split into a low byte at the named offset and a high byte at index
        ' 169 or 171. For 0x201 that is 0x01 and 0x200 / 0x100 = 2.
        ConfigData(EEPrimSwEnablesOffs) = (TmpI1) And &HFF
        ConfigData(169) = (TmpI1 And &HFF00) / &H100
        ConfigData(EESecSwEnablesOffs) = (TmpI2) And &HFF
        ConfigData(171) = (TmpI2 And &HFF00) / &H100
        ' TmpI1 is reset before it is reused for the eight PWM enable bits, which fit in one byte.
        TmpI1 = 0
        For Chnl As Integer = 0 To 7
            ConfigData(Chnl * 2 + EEPWMOPMapOffs) = PwmOPSel1(Chnl)
            ConfigData(Chnl * 2 + EEPWMOPMapOffs + 1) = PwmOPSel2(Chnl)
            ConfigData(Chnl + EEPWMFailsafeOffs) = PwmOPFS(Chnl)
            If GetPwmSwitchEnabled(Chnl) Then
                TmpI1 = TmpI1 + 2 ^ Chnl
            End If
        Next
        ConfigData(EEPWMSwEnablesOffs) = (TmpI1) And &HFF
        ConfigData(EESwIPMapOffs) = RCSwitchIPSel
        ' The checksum is the sum of bytes 0 to EESize - 1, kept to 8 bits at each step. A total
        ' of 0x1234, for example, leaves 0x34. It has to come after every other write, or the
        ' stored value would not match the data.
        TmpI1 = 0
        For TmpI2 = 0 To EESize - 1
            TmpI1 = (TmpI1 + ConfigData(TmpI2)) And &HFF
        Next
        ConfigData(EEChecksumOffs) = TmpI1
    End Sub

    ''' <summary>
    ''' Shows the RC switch state as the panel's background colour: light green when on, grey when
    ''' off.
    ''' </summary>
    Private Sub PutRCSwitchState(ByVal SwON As Boolean)
        Dim TmpColor As System.Drawing.Color
        If SwON Then
            TmpColor = System.Drawing.Color.LightGreen
        Else
            TmpColor = System.Drawing.Color.Gray
        End If
        RCSwIndpn.BackColor = TmpColor
    End Sub

    ''' <summary>
    ''' Ticks or clears the primary switch-enable checkbox for one of 16 channels; any channel value
    ''' outside Channel_1 to Channel_16 changes nothing.
    ''' </summary>
    Private Sub PutPrimSwitchEnabled(ByVal Channel As ChannelType, ByVal Enabled As Boolean)
        Select Case Channel
            Case Channel_1
                PO1Swcb.Checked = Enabled
            Case Channel_2
                PO2Swcb.Checked = Enabled
            Case Channel_3
                PO3Swcb.Checked = Enabled
            Case Channel_4
                PO4Swcb.Checked = Enabled
            Case Channel_5
                PO5Swcb.Checked = Enabled
            Case Channel_6
                PO6Swcb.Checked = Enabled
            Case Channel_7
                PO7Swcb.Checked = Enabled
            Case Channel_8
                PO8Swcb.Checked = Enabled
            Case Channel_9
                PO9Swcb.Checked = Enabled
            Case Channel_10
                PO10Swcb.Checked = Enabled
            Case Channel_11
                PO11Swcb.Checked = Enabled
            Case Channel_12
                PO12Swcb.Checked = Enabled
            Case Channel_13
                PO13Swcb.Checked = Enabled
            Case Channel_14
                PO14Swcb.Checked = Enabled
            Case Channel_15
                PO15Swcb.Checked = Enabled
            Case Channel_16
                PO16Swcb.Checked = Enabled
        End Select
    End Sub

    ''' <summary>
    ''' Reads the primary switch-enable checkbox for a channel and returns False for any value
    ''' outside the 16 handled cases. UpdateConfigFromParams calls it while packing the enable bits.
    ''' </summary>
    Private Function GetPrimSwitchEnabled(ByVal Channel As ChannelType) As Boolean
        GetPrimSwitchEnabled = False
        Select Case Channel
            Case Channel_1
                GetPrimSwitchEnabled = PO1Swcb.Checked
            Case Channel_2
                GetPrimSwitchEnabled = PO2Swcb.Checked
            Case Channel_3
                GetPrimSwitchEnabled = PO3Swcb.Checked
            Case Channel_4
                GetPrimSwitchEnabled = PO4Swcb.Checked
            Case Channel_5
                GetPrimSwitchEnabled = PO5Swcb.Checked
            Case Channel_6
                GetPrimSwitchEnabled = PO6Swcb.Checked
            Case Channel_7
                GetPrimSwitchEnabled = PO7Swcb.Checked
            Case Channel_8
                GetPrimSwitchEnabled = PO8Swcb.Checked
            Case Channel_9
                GetPrimSwitchEnabled = PO9Swcb.Checked
            Case Channel_10
                GetPrimSwitchEnabled = PO10Swcb.Checked
            Case Channel_11
                GetPrimSwitchEnabled = PO11Swcb.Checked
            Case Channel_12
                GetPrimSwitchEnabled = PO12Swcb.Checked
            Case Channel_13
                GetPrimSwitchEnabled = PO13Swcb.Checked
            Case Channel_14
                GetPrimSwitchEnabled = PO14Swcb.Checked
            Case Channel_15
                GetPrimSwitchEnabled = PO15Swcb.Checked
            Case Channel_16
                GetPrimSwitchEnabled = PO16Swcb.Checked
        End Select
    End Function

    ''' <summary>
    ''' Secondary counterpart of PutPrimSwitchEnabled, driving the SO*Swcb checkboxes.
    ''' </summary>
    Private Sub PutSecSwitchEnabled(ByVal Channel As ChannelType, ByVal Enabled As Boolean)
        Select Case Channel
            Case Channel_1
                SO1Swcb.Checked = Enabled
            Case Channel_2
                SO2Swcb.Checked = Enabled
            Case Channel_3
                SO3Swcb.Checked = Enabled
            Case Channel_4
                SO4Swcb.Checked = Enabled
            Case Channel_5
                SO5Swcb.Checked = Enabled
            Case Channel_6
                SO6Swcb.Checked = Enabled
            Case Channel_7
                SO7Swcb.Checked = Enabled
            Case Channel_8
                SO8Swcb.Checked = Enabled
            Case Channel_9
                SO9Swcb.Checked = Enabled
            Case Channel_10
                SO10Swcb.Checked = Enabled
            Case Channel_11
                SO11Swcb.Checked = Enabled
            Case Channel_12
                SO12Swcb.Checked = Enabled
            Case Channel_13
                SO13Swcb.Checked = Enabled
            Case Channel_14
                SO14Swcb.Checked = Enabled
            Case Channel_15
                SO15Swcb.Checked = Enabled
            Case Channel_16
                SO16Swcb.Checked = Enabled
        End Select
    End Sub

    ''' <summary>
    ''' Secondary counterpart of GetPrimSwitchEnabled, with the same False default for unmatched
    ''' channels.
    ''' </summary>
    Private Function GetSecSwitchEnabled(ByVal Channel As ChannelType) As Boolean
        GetSecSwitchEnabled = False
        Select Case Channel
            Case Channel_1
                GetSecSwitchEnabled = SO1Swcb.Checked
            Case Channel_2
                GetSecSwitchEnabled = SO2Swcb.Checked
            Case Channel_3
                GetSecSwitchEnabled = SO3Swcb.Checked
            Case Channel_4
                GetSecSwitchEnabled = SO4Swcb.Checked
            Case Channel_5
                GetSecSwitchEnabled = SO5Swcb.Checked
            Case Channel_6
                GetSecSwitchEnabled = SO6Swcb.Checked
            Case Channel_7
                GetSecSwitchEnabled = SO7Swcb.Checked
            Case Channel_8
                GetSecSwitchEnabled = SO8Swcb.Checked
            Case Channel_9
                GetSecSwitchEnabled = SO9Swcb.Checked
            Case Channel_10
                GetSecSwitchEnabled = SO10Swcb.Checked
            Case Channel_11
                GetSecSwitchEnabled = SO11Swcb.Checked
            Case Channel_12
                GetSecSwitchEnabled = SO12Swcb.Checked
            Case Channel_13
                GetSecSwitchEnabled = SO13Swcb.Checked
            Case Channel_14
                GetSecSwitchEnabled = SO14Swcb.Checked
            Case Channel_15
                GetSecSwitchEnabled = SO15Swcb.Checked
            Case Channel_16
                GetSecSwitchEnabled = SO16Swcb.Checked
        End Select
    End Function

    ''' <summary>
    ''' Handles only eight PWM channels; Channel_9 and above fall through without effect.
    ''' </summary>
    Private Sub PutPWMSwitchEnabled(ByVal Channel As ChannelType, ByVal Enabled As Boolean)
        Select Case Channel
            Case Channel_1
                Pwm1Swcb.Checked = Enabled
            Case Channel_2
                Pwm2Swcb.Checked = Enabled
            Case Channel_3
                Pwm3Swcb.Checked = Enabled
            Case Channel_4
                Pwm4Swcb.Checked = Enabled
            Case Channel_5
                Pwm5Swcb.Checked = Enabled
            Case Channel_6
                Pwm6Swcb.Checked = Enabled
            Case Channel_7
                Pwm7Swcb.Checked = Enabled
            Case Channel_8
                Pwm8Swcb.Checked = Enabled
        End Select
    End Sub

    ''' <summary>
    ''' Returns False for anything beyond Channel_8, so only eight bits can be set when the PWM
    ''' enables are packed.
    ''' </summary>
    Private Function GetPwmSwitchEnabled(ByVal Channel As ChannelType) As Boolean
        GetPwmSwitchEnabled = False
        Select Case Channel
            Case Channel_1
                GetPwmSwitchEnabled = Pwm1Swcb.Checked
            Case Channel_2
                GetPwmSwitchEnabled = Pwm2Swcb.Checked
            Case Channel_3
                GetPwmSwitchEnabled = Pwm3Swcb.Checked
            Case Channel_4
                GetPwmSwitchEnabled = Pwm4Swcb.Checked
            Case Channel_5
                GetPwmSwitchEnabled = Pwm5Swcb.Checked
            Case Channel_6
                GetPwmSwitchEnabled = Pwm6Swcb.Checked
            Case Channel_7
                GetPwmSwitchEnabled = Pwm7Swcb.Checked
            Case Channel_8
                GetPwmSwitchEnabled = Pwm8Swcb.Checked
        End Select
    End Function

    ''' <summary>
    ''' Highlights which value a primary output is using by colouring the text colour of its three
    ''' text boxes. Status 0 highlights failsafe, 1 the first mapped signal and 2 the second. Any
    ''' other status leaves all three colours at their default Color value.
    ''' </summary>
    Private Sub UpdatePrimOPSigStatus(ByVal Channel As ChannelType, ByVal Status As Integer)
        Dim Sig1Color As System.Drawing.Color
        Dim Sig2Color As System.Drawing.Color
        Dim FSColor As System.Drawing.Color
        Select Case Status
            Case 0
                Sig1Color = System.Drawing.Color.White
                Sig2Color = System.Drawing.Color.White
                FSColor = System.Drawing.Color.LightGreen
            Case 1
                Sig1Color = System.Drawing.Color.LightGreen
                Sig2Color = System.Drawing.Color.White
                FSColor = System.Drawing.Color.White
            Case 2
                Sig1Color = System.Drawing.Color.White
                Sig2Color = System.Drawing.Color.LightGreen
                FSColor = System.Drawing.Color.White
        End Select
        ' The three colours are chosen before the channel switch, so every channel gets the same
        ' status-to-colour rule.
        Select Case Channel
            Case Channel_1
                P1O1tb.ForeColor = Sig1Color
                P1O2tb.ForeColor = Sig2Color
                P1FStb.ForeColor = FSColor
            Case Channel_2
                P2O1tb.ForeColor = Sig1Color
                P2O2tb.ForeColor = Sig2Color
                P2FStb.ForeColor = FSColor
            Case Channel_3
                P3O1tb.ForeColor = Sig1Color
                P3O2tb.ForeColor = Sig2Color
                P3FStb.ForeColor = FSColor
            Case Channel_4
                P4O1tb.ForeColor = Sig1Color
                P4O2tb.ForeColor = Sig2Color
                P4FStb.ForeColor = FSColor
            Case Channel_5
                P5O1tb.ForeColor = Sig1Color
                P5O2tb.ForeColor = Sig2Color
                P5FStb.ForeColor = FSColor
            Case Channel_6
                P6O1tb.ForeColor = Sig1Color
                P6O2tb.ForeColor = Sig2Color
                P6FStb.ForeColor = FSColor
            Case Channel_7
                P7O1tb.ForeColor = Sig1Color
                P7O2tb.ForeColor = Sig2Color
                P7FStb.ForeColor = FSColor
            Case Channel_8
                P8O1tb.ForeColor = Sig1Color
                P8O2tb.ForeColor = Sig2Color
                P8FStb.ForeColor = FSColor
            Case Channel_9
                P9O1tb.ForeColor = Sig1Color
                P9O2tb.ForeColor = Sig2Color
                P9FStb.ForeColor = FSColor
            Case Channel_10
                P10O1tb.ForeColor = Sig1Color
                P10O2tb.ForeColor = Sig2Color
                P10FStb.ForeColor = FSColor
            Case Channel_11
                P11O1tb.ForeColor = Sig1Color
                P11O2tb.ForeColor = Sig2Color
                P11FStb.ForeColor = FSColor
            Case Channel_12
                P12O1tb.ForeColor = Sig1Color
                P12O2tb.ForeColor = Sig2Color
                P12FStb.ForeColor = FSColor
            Case Channel_13
                P13O1tb.ForeColor = Sig1Color
                P13O2tb.ForeColor = Sig2Color
                P13FStb.ForeColor = FSColor
            Case Channel_14
                P14O1tb.ForeColor = Sig1Color
                P14O2tb.ForeColor = Sig2Color
                P14FStb.ForeColor = FSColor
            Case Channel_15
                P15O1tb.ForeColor = Sig1Color
                P15O2tb.ForeColor = Sig2Color
                P15FStb.ForeColor = FSColor
            Case Channel_16
                P16O1tb.ForeColor = Sig1Color
                P16O2tb.ForeColor = Sig2Color
                P16FStb.ForeColor = FSColor
        End Select
    End Sub

    ''' <summary>
    ''' Same status colouring as UpdatePrimOPSigStatus, applied to the S*O1tb, S*O2tb and S*FStb
    ''' boxes of the 16 secondary outputs.
    ''' </summary>
    Private Sub UpdateSecOPSigStatus(ByVal Channel As ChannelType, ByVal Status As Integer)
        Dim Sig1Color As System.Drawing.Color
        Dim Sig2Color As System.Drawing.Color
        Dim FSColor As System.Drawing.Color
        Select Case Status
            Case 0
                Sig1Color = System.Drawing.Color.White
                Sig2Color = System.Drawing.Color.White
                FSColor = System.Drawing.Color.LightGreen
            Case 1
                Sig1Color = System.Drawing.Color.LightGreen
                Sig2Color = System.Drawing.Color.White
                FSColor = System.Drawing.Color.White
            Case 2
                Sig1Color = System.Drawing.Color.White
                Sig2Color = System.Drawing.Color.LightGreen
                FSColor = System.Drawing.Color.White
        End Select
        Select Case Channel
            Case Channel_1
                S1O1tb.ForeColor = Sig1Color
                S1O2tb.ForeColor = Sig2Color
                S1FStb.ForeColor = FSColor
            Case Channel_2
                S2O1tb.ForeColor = Sig1Color
                S2O2tb.ForeColor = Sig2Color
                S2FStb.ForeColor = FSColor
            Case Channel_3
                S3O1tb.ForeColor = Sig1Color
                S3O2tb.ForeColor = Sig2Color
                S3FStb.ForeColor = FSColor
            Case Channel_4
                S4O1tb.ForeColor = Sig1Color
                S4O2tb.ForeColor = Sig2Color
                S4FStb.ForeColor = FSColor
            Case Channel_5
                S5O1tb.ForeColor = Sig1Color
                S5O2tb.ForeColor = Sig2Color
                S5FStb.ForeColor = FSColor
            Case Channel_6
                S6O1tb.ForeColor = Sig1Color
                S6O2tb.ForeColor = Sig2Color
                S6FStb.ForeColor = FSColor
            Case Channel_7
                S7O1tb.ForeColor = Sig1Color
                S7O2tb.ForeColor = Sig2Color
                S7FStb.ForeColor = FSColor
            Case Channel_8
                S8O1tb.ForeColor = Sig1Color
                S8O2tb.ForeColor = Sig2Color
                S8FStb.ForeColor = FSColor
            Case Channel_9
                S9O1tb.ForeColor = Sig1Color
                S9O2tb.ForeColor = Sig2Color
                S9FStb.ForeColor = FSColor
            Case Channel_10
                S10O1tb.ForeColor = Sig1Color
                S10O2tb.ForeColor = Sig2Color
                S10FStb.ForeColor = FSColor
            Case Channel_11
                S11O1tb.ForeColor = Sig1Color
                S11O2tb.ForeColor = Sig2Color
                S11FStb.ForeColor = FSColor
            Case Channel_12
                S12O1tb.ForeColor = Sig1Color
                S12O2tb.ForeColor = Sig2Color
                S12FStb.ForeColor = FSColor
            Case Channel_13
                S13O1tb.ForeColor = Sig1Color
                S13O2tb.ForeColor = Sig2Color
                S13FStb.ForeColor = FSColor
            Case Channel_14
                S14O1tb.ForeColor = Sig1Color
                S14O2tb.ForeColor = Sig2Color
                S14FStb.ForeColor = FSColor
            Case Channel_15
                S15O1tb.ForeColor = Sig1Color
                S15O2tb.ForeColor = Sig2Color
                S15FStb.ForeColor = FSColor
            Case Channel_16
                S16O1tb.ForeColor = Sig1Color
                S16O2tb.ForeColor = Sig2Color
                S16FStb.ForeColor = FSColor
        End Select
    End Sub

    ''' <summary>
    ''' Same status colouring for the eight PWM outputs; channels past Channel_8 leave every text
    ''' box unchanged.
    ''' </summary>
    Private Sub UpdatePWMOPSigStatus(ByVal Channel As ChannelType, ByVal Status As Integer)
        Dim Sig1Color As System.Drawing.Color
        Dim Sig2Color As System.Drawing.Color
        Dim FSColor As System.Drawing.Color
        Select Case Status
            Case 0
                Sig1Color = System.Drawing.Color.White
                Sig2Color = System.Drawing.Color.White
                FSColor = System.Drawing.Color.LightGreen
            Case 1
                Sig1Color = System.Drawing.Color.LightGreen
                Sig2Color = System.Drawing.Color.White
                FSColor = System.Drawing.Color.White
            Case 2
                Sig1Color = System.Drawing.Color.White
                Sig2Color = System.Drawing.Color.LightGreen
                FSColor = System.Drawing.Color.White
        End Select
        Select Case Channel
            Case Channel_1
                pwm1O1tb.ForeColor = Sig1Color
                pwm1O2tb.ForeColor = Sig2Color
                pwm1FStb.ForeColor = FSColor
            Case Channel_2
                pwm2O1tb.ForeColor = Sig1Color
                pwm2O2tb.ForeColor = Sig2Color
                pwm2FStb.ForeColor = FSColor
            Case Channel_3
                pwm3O1tb.ForeColor = Sig1Color
                pwm3O2tb.ForeColor = Sig2Color
                pwm3FStb.ForeColor = FSColor
            Case Channel_4
                pwm4O1tb.ForeColor = Sig1Color
                pwm4O2tb.ForeColor = Sig2Color
                pwm4FStb.ForeColor = FSColor
            Case Channel_5
                pwm5O1tb.ForeColor = Sig1Color
                pwm5O2tb.ForeColor = Sig2Color
                pwm5FStb.ForeColor = FSColor
            Case Channel_6
                pwm6O1tb.ForeColor = Sig1Color
                pwm6O2tb.ForeColor = Sig2Color
                pwm6FStb.ForeColor = FSColor
            Case Channel_7
                pwm7O1tb.ForeColor = Sig1Color
                pwm7O2tb.ForeColor = Sig2Color
                pwm7FStb.ForeColor = FSColor
            Case Channel_8
                pwm8O1tb.ForeColor = Sig1Color
                pwm8O2tb.ForeColor = Sig2Color
                pwm8FStb.ForeColor = FSColor
        End Select
    End Sub


End Class
