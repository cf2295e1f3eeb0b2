' Shows per-channel values in the form's numbered text boxes and buttons, takes parameter entries
' and output-source clicks, and reads or writes the device configuration block over CommsLink.
' Each Put helper switches on a ChannelType and sets the one matching control; a value outside
' that helper's cases matches nothing and changes no control. A read or write sends a message,
' shows a progress label and starts MemReqTimer. PutConfigMemMsg, given the reply, stops the
' timer, and MemReqTimer_Tick reports a time-out if the timer ticks first. WriteConfig keeps a
' copy of what it sent in ConfigDataWritten so that PutConfigMemMsg can compare the returned block
' with it, and the click handlers recover their channel number from the digits in the clicked
' control's name.
Partial Public Class Main
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Writes T into the second primary-output box of the channel; Channel_1 to Channel_16 each have
   ''' a case, and any other value leaves every box unchanged.
   ''' </summary>
   Private Sub PutPOut2(ByVal channel As ChannelType, ByVal T As String)
      Select Case channel
         Case ChannelType.Channel_1
            P1O2tb.Text = T
         Case ChannelType.Channel_2
            P2O2tb.Text = T
         Case ChannelType.Channel_3
            P3O2tb.Text = T
         Case ChannelType.Channel_4
            P4O2tb.Text = T
         Case ChannelType.Channel_5
            P5O2tb.Text = T
         Case ChannelType.Channel_6
            P6O2tb.Text = T
         Case ChannelType.Channel_7
            P7O2tb.Text = T
         Case ChannelType.Channel_8
            P8O2tb.Text = T
         Case ChannelType.Channel_9
            P9O2tb.Text = T
         Case ChannelType.Channel_10
            P10O2tb.Text = T
         Case ChannelType.Channel_11
            P11O2tb.Text = T
         Case ChannelType.Channel_12
            P12O2tb.Text = T
         Case ChannelType.Channel_13
            P13O2tb.Text = T
         Case ChannelType.Channel_14
            P14O2tb.Text = T
         Case ChannelType.Channel_15
            P15O2tb.Text = T
         Case ChannelType.Channel_16
            P16O2tb.Text = T
      End Select
   End Sub

   ''' <summary>
   ''' Same channel-to-box mapping as PutPOut2, for the second secondary-output boxes.
   ''' </summary>
   Private Sub PutSOut2(ByVal channel As ChannelType, ByVal T As String)
      Select Case channel
         Case ChannelType.Channel_1
            S1O2tb.Text = T
         Case ChannelType.Channel_2
            S2O2tb.Text = T
         Case ChannelType.Channel_3
            S3O2tb.Text = T
         Case ChannelType.Channel_4
            S4O2tb.Text = T
         Case ChannelType.Channel_5
            S5O2tb.Text = T
         Case ChannelType.Channel_6
            S6O2tb.Text = T
         Case ChannelType.Channel_7
            S7O2tb.Text = T
         Case ChannelType.Channel_8
            S8O2tb.Text = T
         Case ChannelType.Channel_9
            S9O2tb.Text = T
         Case ChannelType.Channel_10
            S10O2tb.Text = T
         Case ChannelType.Channel_11
            S11O2tb.Text = T
         Case ChannelType.Channel_12
            S12O2tb.Text = T
         Case ChannelType.Channel_13
            S13O2tb.Text = T
         Case ChannelType.Channel_14
            S14O2tb.Text = T
         Case ChannelType.Channel_15
            S15O2tb.Text = T
         Case ChannelType.Channel_16
            S16O2tb.Text = T
      End Select
   End Sub

   ''' <summary>
   ''' Only Channel_1 to Channel_8 have PWM boxes here, so a higher channel matches no case and
   ''' nothing is written.
   ''' </summary>
   Private Sub PutPwmOutFS(ByVal channel As ChannelType, ByVal T As String)
      Select Case channel
         Case ChannelType.Channel_1
            pwm1FStb.Text = T
         Case ChannelType.Channel_2
            pwm2FStb.Text = T
         Case ChannelType.Channel_3
            pwm3FStb.Text = T
         Case ChannelType.Channel_4
            pwm4FStb.Text = T
         Case ChannelType.Channel_5
            pwm5FStb.Text = T
         Case ChannelType.Channel_6
            pwm6FStb.Text = T
         Case ChannelType.Channel_7
            pwm7FStb.Text = T
         Case ChannelType.Channel_8
            pwm8FStb.Text = T
      End Select
   End Sub

   ''' <summary>
   ''' Sixteen-channel mapping into the primary FS boxes; a value outside Channel_1 to Channel_16 is
   ''' ignored.
   ''' </summary>
   Private Sub PutPOutFS(ByVal channel As ChannelType, ByVal T As String)
      Select Case channel
         Case ChannelType.Channel_1
            P1FStb.Text = T
         Case ChannelType.Channel_2
            P2FStb.Text = T
         Case ChannelType.Channel_3
            P3FStb.Text = T
         Case ChannelType.Channel_4
            P4FStb.Text = T
         Case ChannelType.Channel_5
            P5FStb.Text = T
         Case ChannelType.Channel_6
            P6FStb.Text = T
         Case ChannelType.Channel_7
            P7FStb.Text = T
         Case ChannelType.Channel_8
            P8FStb.Text = T
         Case ChannelType.Channel_9
            P9FStb.Text = T
         Case ChannelType.Channel_10
            P10FStb.Text = T
         Case ChannelType.Channel_11
            P11FStb.Text = T
         Case ChannelType.Channel_12
            P12FStb.Text = T
         Case ChannelType.Channel_13
            P13FStb.Text = T
         Case ChannelType.Channel_14
            P14FStb.Text = T
         Case ChannelType.Channel_15
            P15FStb.Text = T
         Case ChannelType.Channel_16
            P16FStb.Text = T
      End Select
   End Sub

   ''' <summary>
   ''' Sixteen-channel mapping into the secondary FS boxes, with the same silent fall-through for
   ''' other values.
   ''' </summary>
   Private Sub PutSOutFS(ByVal channel As ChannelType, ByVal T As String)
      Select Case channel
         Case ChannelType.Channel_1
            S1FStb.Text = T
         Case ChannelType.Channel_2
            S2FStb.Text = T
         Case ChannelType.Channel_3
            S3FStb.Text = T
         Case ChannelType.Channel_4
            S4FStb.Text = T
         Case ChannelType.Channel_5
            S5FStb.Text = T
         Case ChannelType.Channel_6
            S6FStb.Text = T
         Case ChannelType.Channel_7
            S7FStb.Text = T
         Case ChannelType.Channel_8
            S8FStb.Text = T
         Case ChannelType.Channel_9
            S9FStb.Text = T
         Case ChannelType.Channel_10
            S10FStb.Text = T
         Case ChannelType.Channel_11
            S11FStb.Text = T
         Case ChannelType.Channel_12
            S12FStb.Text = T
         Case ChannelType.Channel_13
            S13FStb.Text = T
         Case ChannelType.Channel_14
            S14FStb.Text = T
         Case ChannelType.Channel_15
            S15FStb.Text = T
         Case ChannelType.Channel_16
            S16FStb.Text = T
      End Select
   End Sub

   ''' <summary>
   ''' Writes T into the primary-output box of the channel; a ChannelType outside the sixteen cases
   ''' changes nothing.
   ''' </summary>
   Private Sub PutPOut(ByVal Channel As ChannelType, ByVal T As String)
      Select Case Channel
         Case ChannelType.Channel_1
            PO1tb.Text = T
         Case ChannelType.Channel_2
            PO2tb.Text = T
         Case ChannelType.Channel_3
            PO3tb.Text = T
         Case ChannelType.Channel_4
            PO4tb.Text = T
         Case ChannelType.Channel_5
            PO5tb.Text = T
         Case ChannelType.Channel_6
            PO6tb.Text = T
         Case ChannelType.Channel_7
            PO7tb.Text = T
         Case ChannelType.Channel_8
            PO8tb.Text = T
         Case ChannelType.Channel_9
            PO9tb.Text = T
         Case ChannelType.Channel_10
            PO10tb.Text = T
         Case ChannelType.Channel_11
            PO11tb.Text = T
         Case ChannelType.Channel_12
            PO12tb.Text = T
         Case ChannelType.Channel_13
            PO13tb.Text = T
         Case ChannelType.Channel_14
            PO14tb.Text = T
         Case ChannelType.Channel_15
            PO15tb.Text = T
         Case ChannelType.Channel_16
            PO16tb.Text = T
      End Select
   End Sub

   ''' <summary>
   ''' Same pattern as PutPOut, for the secondary-output boxes.
   ''' </summary>
   Private Sub PutSOut(ByVal Channel As ChannelType, ByVal T As String)
      Select Case Channel
         Case ChannelType.Channel_1
            SO1tb.Text = T
         Case ChannelType.Channel_2
            SO2tb.Text = T
         Case ChannelType.Channel_3
            SO3tb.Text = T
         Case ChannelType.Channel_4
            SO4tb.Text = T
         Case ChannelType.Channel_5
            SO5tb.Text = T
         Case ChannelType.Channel_6
            SO6tb.Text = T
         Case ChannelType.Channel_7
            SO7tb.Text = T
         Case ChannelType.Channel_8
            SO8tb.Text = T
         Case ChannelType.Channel_9
            SO9tb.Text = T
         Case ChannelType.Channel_10
            SO10tb.Text = T
         Case ChannelType.Channel_11
            SO11tb.Text = T
         Case ChannelType.Channel_12
            SO12tb.Text = T
         Case ChannelType.Channel_13
            SO13tb.Text = T
         Case ChannelType.Channel_14
            SO14tb.Text = T
         Case ChannelType.Channel_15
            SO15tb.Text = T
         Case ChannelType.Channel_16
            SO16tb.Text = T
      End Select
   End Sub

   ''' <summary>
   ''' Eight PWM output boxes only; Channel_9 and above fall through with no effect.
   ''' </summary>
   Private Sub PutPwmOut(ByVal Channel As ChannelType, ByVal T As String)
      Select Case Channel
         Case ChannelType.Channel_1
            pwmO1tb.Text = T
         Case ChannelType.Channel_2
            pwmO2tb.Text = T
         Case ChannelType.Channel_3
            pwmO3tb.Text = T
         Case ChannelType.Channel_4
            pwmO4tb.Text = T
         Case ChannelType.Channel_5
            pwmO5tb.Text = T
         Case ChannelType.Channel_6
            pwmO6tb.Text = T
         Case ChannelType.Channel_7
            pwmO7tb.Text = T
         Case ChannelType.Channel_8
            pwmO8tb.Text = T
      End Select
   End Sub

   ''' <summary>
   ''' Only four PWM input buttons exist here, so any channel past Channel_4 leaves every colour
   ''' unchanged.
   ''' </summary>
   Private Sub PutPwmIRSelectBoxColour(ByVal Index As ChannelType, ByVal Colour As System.Drawing.Color)
      Select Case Index
         Case ChannelType.Channel_1
            pwmI1Rbt.BackColor = Colour
         Case ChannelType.Channel_2
            pwmI2Rbt.BackColor = Colour
         Case ChannelType.Channel_3
            pwmI3Rbt.BackColor = Colour
         Case ChannelType.Channel_4
            pwmI4Rbt.BackColor = Colour
      End Select
   End Sub

   ''' <summary>
   ''' Sets the back colour of the primary input button of the channel, one case for each of the
   ''' sixteen channels.
   ''' </summary>
   Private Sub PutPIRSelectBoxColour(ByVal Index As ChannelType, ByVal Colour As System.Drawing.Color)
      Select Case Index
         Case ChannelType.Channel_1
            PI1Rbt.BackColor = Colour
         Case ChannelType.Channel_2
            PI2Rbt.BackColor = Colour
         Case ChannelType.Channel_3
            PI3Rbt.BackColor = Colour
         Case ChannelType.Channel_4
            PI4Rbt.BackColor = Colour
         Case ChannelType.Channel_5
            PI5Rbt.BackColor = Colour
         Case ChannelType.Channel_6
            PI6Rbt.BackColor = Colour
         Case ChannelType.Channel_7
            PI7Rbt.BackColor = Colour
         Case ChannelType.Channel_8
            PI8Rbt.BackColor = Colour
         Case ChannelType.Channel_9
            PI9Rbt.BackColor = Colour
         Case ChannelType.Channel_10
            PI10Rbt.BackColor = Colour
         Case ChannelType.Channel_11
            PI11Rbt.BackColor = Colour
         Case ChannelType.Channel_12
            PI12Rbt.BackColor = Colour
         Case ChannelType.Channel_13
            PI13Rbt.BackColor = Colour
         Case ChannelType.Channel_14
            PI14Rbt.BackColor = Colour
         Case ChannelType.Channel_15
            PI15Rbt.BackColor = Colour
         Case ChannelType.Channel_16
            PI16Rbt.BackColor = Colour
      End Select
   End Sub

   ''' <summary>
   ''' Same as PutPIRSelectBoxColour, for the secondary input buttons.
   ''' </summary>
   Private Sub PutSIRSelectBoxColour(ByVal Index As ChannelType, ByVal Colour As System.Drawing.Color)
      Select Case Index
         Case ChannelType.Channel_1
            SI1Rbt.BackColor = Colour
         Case ChannelType.Channel_2
            SI2Rbt.BackColor = Colour
         Case ChannelType.Channel_3
            SI3Rbt.BackColor = Colour
         Case ChannelType.Channel_4
            SI4Rbt.BackColor = Colour
         Case ChannelType.Channel_5
            SI5Rbt.BackColor = Colour
         Case ChannelType.Channel_6
            SI6Rbt.BackColor = Colour
         Case ChannelType.Channel_7
            SI7Rbt.BackColor = Colour
         Case ChannelType.Channel_8
            SI8Rbt.BackColor = Colour
         Case ChannelType.Channel_9
            SI9Rbt.BackColor = Colour
         Case ChannelType.Channel_10
            SI10Rbt.BackColor = Colour
         Case ChannelType.Channel_11
            SI11Rbt.BackColor = Colour
         Case ChannelType.Channel_12
            SI12Rbt.BackColor = Colour
         Case ChannelType.Channel_13
            SI13Rbt.BackColor = Colour
         Case ChannelType.Channel_14
            SI14Rbt.BackColor = Colour
         Case ChannelType.Channel_15
            SI15Rbt.BackColor = Colour
         Case ChannelType.Channel_16
            SI16Rbt.BackColor = Colour
      End Select
   End Sub

   ''' <summary>
   ''' Four PWM input buttons only; other channels are ignored.
   ''' </summary>
   Private Sub PutPwmISelectBoxColour(ByVal Index As ChannelType, ByVal Colour As System.Drawing.Color)
      Select Case Index
         Case ChannelType.Channel_1
            pwmI1bt.BackColor = Colour
         Case ChannelType.Channel_2
            pwmI2bt.BackColor = Colour
         Case ChannelType.Channel_3
            pwmI3bt.BackColor = Colour
         Case ChannelType.Channel_4
            pwmI4bt.BackColor = Colour
      End Select
   End Sub

   ''' <summary>
   ''' There is a single FS button, so no channel argument is taken.
   ''' </summary>
   Private Sub PutFSISelectBoxColour(ByVal Colour As System.Drawing.Color)
      FSbt.BackColor = Colour
   End Sub

   ''' <summary>
   ''' Sets the back colour of the primary input select button of the channel, sixteen cases.
   ''' </summary>
   Private Sub PutPISelectBoxColour(ByVal Index As ChannelType, ByVal Colour As System.Drawing.Color)
      Select Case Index
         Case ChannelType.Channel_1
            PI1bt.BackColor = Colour
         Case ChannelType.Channel_2
            PI2bt.BackColor = Colour
         Case ChannelType.Channel_3
            PI3bt.BackColor = Colour
         Case ChannelType.Channel_4
            PI4bt.BackColor = Colour
         Case ChannelType.Channel_5
            PI5bt.BackColor = Colour
         Case ChannelType.Channel_6
            PI6bt.BackColor = Colour
         Case ChannelType.Channel_7
            PI7bt.BackColor = Colour
         Case ChannelType.Channel_8
            PI8bt.BackColor = Colour
         Case ChannelType.Channel_9
            PI9bt.BackColor = Colour
         Case ChannelType.Channel_10
            PI10bt.BackColor = Colour
         Case ChannelType.Channel_11
            PI11bt.BackColor = Colour
         Case ChannelType.Channel_12
            PI12bt.BackColor = Colour
         Case ChannelType.Channel_13
            PI13bt.BackColor = Colour
         Case ChannelType.Channel_14
            PI14bt.BackColor = Colour
         Case ChannelType.Channel_15
            PI15bt.BackColor = Colour
         Case ChannelType.Channel_16
            PI16bt.BackColor = Colour
      End Select
   End Sub

   ''' <summary>
   ''' Same pattern as PutPISelectBoxColour, for the secondary input buttons.
   ''' </summary>
   Private Sub PutSISelectBoxColour(ByVal Index As ChannelType, ByVal Colour As System.Drawing.Color)
      Select Case Index
         Case ChannelType.Channel_1
            SI1bt.BackColor = Colour
         Case ChannelType.Channel_2
            SI2bt.BackColor = Colour
         Case ChannelType.Channel_3
            SI3bt.BackColor = Colour
         Case ChannelType.Channel_4
            SI4bt.BackColor = Colour
         Case ChannelType.Channel_5
            SI5bt.BackColor = Colour
         Case ChannelType.Channel_6
            SI6bt.BackColor = Colour
         Case ChannelType.Channel_7
            SI7bt.BackColor = Colour
         Case ChannelType.Channel_8
            SI8bt.BackColor = Colour
         Case ChannelType.Channel_9
            SI9bt.BackColor = Colour
         Case ChannelType.Channel_10
            SI10bt.BackColor = Colour
         Case ChannelType.Channel_11
            SI11bt.BackColor = Colour
         Case ChannelType.Channel_12
            SI12bt.BackColor = Colour
         Case ChannelType.Channel_13
            SI13bt.BackColor = Colour
         Case ChannelType.Channel_14
            SI14bt.BackColor = Colour
         Case ChannelType.Channel_15
            SI15bt.BackColor = Colour
         Case ChannelType.Channel_16
            SI16bt.BackColor = Colour
      End Select
   End Sub


   ''' <summary>
   ''' Message carries two leading entries before the configuration bytes, so ConfigData(i) comes
   ''' from Message(i + 2); entries 0 through EEChecksumOffs are copied, which is EEChecksumOffs + 1
   ''' values.
   ''' </summary>
   Public Sub PutConfigMemMsg(ByVal Message() As Integer)
      Dim i As Integer
      Dim Error1 As Boolean
      For i = 0 To EEChecksumOffs
         ConfigData(i) = Message(i + 2)
         ' Each returned byte is compared with the low byte of what WriteConfig last sent, and a
         ' single mismatch makes the result Write Error. The flag is also worked out on a plain
         ' read, but only the write branch uses it.
         If (ConfigData(i) <> (ConfigDataWritten(i) And 255)) Then
            Error1 = True
         End If
      Next i
      ' After a write, the parameters and display stay as the user edited them. Only a plain read
      ' reloads them from ConfigData. The controls it sets mark the data modified, so that is
      ' cleared before the result is shown (clearing it empties ConfigAccesslb).
      SetDataModified(False)
      ' WriteConfig sets this flag and a time-out clears it, so a reply that comes after
      ' MemReqTimer_Tick has run takes the read branch and reloads the parameters.
      If ConfigWriteInProgress Then
         If Error1 Then
            ConfigAccesslb.Text = "Write Error"
         Else
            ConfigAccesslb.Text = "Write OK"
         End If
      Else
         UpdateParamsFromConfig()
         UpdateParamDisplay()
         SetDataModified(False)
         ConfigAccesslb.Text = "Read OK"
      End If
      ' Stopping the timer here keeps MemReqTimer_Tick from replacing the shown result with Timed
      ' out. ConfigRead is set after a write reply as well as after a read.
      MemReqTimer.Enabled = False
      ConfigRead = True
      ConfigWriteInProgress = False
      ReadConfigBtn.BackColor = Color.Gray
   End Sub


   Private Sub ReadConfigBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadConfigBtn.Click
      ' Request header: byte 2 is the sum of bytes 0 and 1, the same additive form WriteConfig
      ' uses for its trailing checksum byte.
      CommsMsg(0) = 3
      CommsMsg(1) = SecOutFSms4
      CommsMsg(2) = 3 + CommsMsg(1)
      CommsLink.SendMessage(CommsMsg)
      ConfigAccesslb.Text = "Reading ..."
      ' The reply must reach PutConfigMemMsg before this timer ticks, or MemReqTimer_Tick reports
      ' a time-out.
      MemReqTimer.Enabled = True
   End Sub

   Private Sub MemReqTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemReqTimer.Tick
      ' ConfigRead is left as it was, so a timed-out request does not count as a completed read.
      ConfigAccesslb.Text = "Timed out."
      ConfigWriteInProgress = False
      MemReqTimer.Enabled = False
   End Sub

   Private Sub WriteConfig()
      Dim i As Integer
      Dim Checksum As Integer

      ' The edited parameters are packed into ConfigData first, so the message below carries the
      ' current edits.
      UpdateConfigFromParams()
      ' A separate copy is needed because PutConfigMemMsg overwrites ConfigData with the returned
      ' bytes before it compares them; if both names pointed to one array, every comparison would
      ' match and a bad write would show Write OK.
      ConfigDataWritten = CType(ConfigData.Clone(), Integer())

      CommsMsg(0) = 184
      CommsMsg(1) = &H61

      ' The checksum starts from the two header bytes, 184 + &H61 = 281, and each data value is
      ' added and then cut to its low byte; with a first value of 10, 281 + 10 = 291 and 291 And
      ' 255 = 35. Masking at each step gives the same final byte as masking once at the end.
      Checksum = 184 + CommsMsg(1)
      For i = 0 To EEChecksumOffs
         ' And 255 keeps the value in 0 to 255, so CByte cannot overflow even for a negative
         ' entry; only the low byte of each value is sent.
         CommsMsg(i + 2) = CByte(ConfigData(i) And 255)
         Checksum += ConfigData(i)
         Checksum = Checksum And 255
      Next i
      ' The checksum goes in fixed slot 183 of CommsMsg, after the data bytes that start at slot
      ' 2.
      CommsMsg(183) = CByte(Checksum)
      CommsLink.SendMessage(CommsMsg)
      ConfigAccesslb.Text = "Writing ..."
      MemReqTimer.Enabled = True
      ' PutConfigMemMsg reads this flag to treat the next reply as a check of this write instead
      ' of a plain read.
      ConfigWriteInProgress = True
   End Sub

   Private Sub WriteConfigbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteConfigbtn.Click
      WriteConfig()
   End Sub

   Private Sub PIPtb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PI1Ptb.Click, PI2Ptb.Click, PI3Ptb.Click, PI4Ptb.Click, PI5Ptb.Click, PI6Ptb.Click, PI7Ptb.Click, PI8Ptb.Click, PI9Ptb.Click, PI10Ptb.Click, PI11Ptb.Click, PI12Ptb.Click, PI13Ptb.Click, PI14Ptb.Click, PI15Ptb.Click, PI16Ptb.Click
      Dim chan As Integer
      ' The channel comes from the control name: for PI12Ptb, Mid from position 3 gives "12Ptb",
      ' Val reads the leading 12 and stops at the letter, so chan is 11, zero-based.
      chan = Val(Mid(sender.Name, 3)) - 1
      Dim V As Integer
      Dim Prompt As String = "Enter new processing parameter for Primary Input channel #" + Str(chan + 1)
      Dim Title As String = "Primary input channel parameter entry"
      Dim DefaultV As String
      Dim Value As String
      V = PrimaryParam(chan)
      DefaultV = Str(V)
      ' InputBox returns an empty string when the user cancels or clears the box, and the next
      ' test treats that as no change.
      Value = InputBox(Prompt, Title, DefaultV)
      If Value <> "" Then
         ' Val returns 0 for text that does not start with a number, so such input is stored as 0.
         ' The conversion to Integer rounds fractions, so "3.7" becomes 4.
         V = Math.Max(Math.Min(Val(Value), Integer.MaxValue), Integer.MinValue)
         ' The clamp above keeps the Double from Val within Integer range, so the assignment
         ' cannot overflow; a value outside 0 to 255 is then dropped without any message, and the
         ' old parameter stays.
         If (V < 256) And (V >= 0) Then
            PutPIParam(chan, V)
            SetDataModified(True)
         End If
      End If
   End Sub

   Private Sub PWMPtb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pwmI4Ptb.Click, pwmI3Ptb.Click, pwmI2Ptb.Click, pwmI1Ptb.Click
      Dim chan As Integer
      ' For pwmI3Ptb, Mid from position 5 gives "3Ptb", so chan is 2; the rest follows PIPtb_Click
      ' with the same 0 to 255 limit, but reads and writes PwmParam.
      chan = Val(Mid(sender.Name, 5)) - 1
      Dim V As Integer
      Dim Prompt As String = "Enter new processing parameter for PWM channel #" + Str(chan + 1)
      Dim Title As String = "PWM input channel parameter entry"
      Dim DefaultV As String
      Dim Value As String
      V = PwmParam(chan)
      DefaultV = Str(V)
      Value = InputBox(Prompt, Title, DefaultV)
      If Value <> "" Then
         V = Math.Max(Math.Min(Val(Value), Integer.MaxValue), Integer.MinValue)
         If (V < 256) And (V >= 0) Then
            PutPWMIParam(chan, V)
            SetDataModified(True)
         End If
      End If
   End Sub

   Private Sub PutPIParam(ByVal Index As ChannelType, ByVal Value As Integer)
      ' Index is a ChannelType but is used directly as the array index. The click handlers pass a
      ' zero-based channel number, so the same value picks both the array slot and the display box.
      PrimaryParam(Index) = Value
      PutPParam(Index, Str(Value))
   End Sub

   ''' <summary>
   ''' Same pairing of array slot and display box as PutPIParam, for the secondary inputs.
   ''' </summary>
   Private Sub PutSIParam(ByVal Index As ChannelType, ByVal Value As Integer)
      SecondaryParam(Index) = Value
      PutSParam(Index, Str(Value))
   End Sub

   ''' <summary>
   ''' Same pairing as PutPIParam, storing into PwmParam and the PWM parameter display.
   ''' </summary>
   Private Sub PutPWMIParam(ByVal Index As ChannelType, ByVal Value As Integer)
      PwmParam(Index) = Value
      PutPwmParam(Index, Str(Value))
   End Sub

   Private Sub PwmO1tb_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pwm1O1tb.Click, pwm2O1tb.Click, pwm3O1tb.Click, pwm4O1tb.Click, pwm5O1tb.Click, pwm6O1tb.Click, pwm7O1tb.Click, pwm8O1tb.Click
      ' Each click toggles selection mode and then records which output is being assigned; for
      ' pwm3O1tb, Mid from position 4 gives "3O1tb", so the source is PWMOut1ms4 + 2. The source
      ' is stored even when the click turns selection off.
      SetSelectingSignal(Not SelectingSignal)
      SelectingSignalSource = PWMOut1ms4 + (Val(Mid(sender.Name, 4)) - 1)
   End Sub

   Private Sub PwmO2tb_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pwm1O2tb.Click, pwm2O2tb.Click, pwm3O2tb.Click, pwm4O2tb.Click, pwm5O2tb.Click, pwm6O2tb.Click, pwm7O2tb.Click, pwm8O2tb.Click
      ' Same name parsing as PwmO1tb_Click, offset from PWMOut2ms4 instead.
      SetSelectingSignal(Not SelectingSignal)
      SelectingSignalSource = PWMOut2ms4 + (Val(Mid(sender.Name, 4)) - 1)
   End Sub

   Private Sub PO1tb_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P1O1tb.Click, P2O1tb.Click, P3O1tb.Click, P4O1tb.Click, P5O1tb.Click, P6O1tb.Click, P7O1tb.Click, P8O1tb.Click, P9O1tb.Click, P10O1tb.Click, P11O1tb.Click, P12O1tb.Click, P13O1tb.Click, P14O1tb.Click, P15O1tb.Click, P16O1tb.Click
      SetSelectingSignal(Not SelectingSignal)
      ' For P12O1tb, Mid from position 2 gives "12O1tb", so the source is PrimOut1ms4 + 12 - 1,
      ' which is PrimOut1ms4 + 11.
      SelectingSignalSource = PrimOut1ms4 + Val(Mid(sender.Name, 2)) - 1
   End Sub

   Private Sub PO2tb_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P1O2tb.Click, P2O2tb.Click, P3O2tb.Click, P4O2tb.Click, P5O2tb.Click, P6O2tb.Click, P7O2tb.Click, P8O2tb.Click, P9O2tb.Click, P10O2tb.Click, P11O2tb.Click, P12O2tb.Click, P13O2tb.Click, P14O2tb.Click, P15O2tb.Click, P16O2tb.Click
      SetSelectingSignal(Not SelectingSignal)
      ' Same parsing as PO1tb_Click, offset from PrimOut2ms4.
      SelectingSignalSource = PrimOut2ms4 + Val(Mid(sender.Name, 2)) - 1
   End Sub

   Private Sub SO1tb_Click(ByVal sender As Object, ByVal e As EventArgs) Handles S1O1tb.Click, S2O1tb.Click, S3O1tb.Click, S4O1tb.Click, S5O1tb.Click, S6O1tb.Click, S7O1tb.Click, S8O1tb.Click, S9O1tb.Click, S10O1tb.Click, S11O1tb.Click, S12O1tb.Click, S13O1tb.Click, S14O1tb.Click, S15O1tb.Click, S16O1tb.Click
      SetSelectingSignal(Not SelectingSignal)
      ' For S5O1tb, Mid from position 2 gives "5O1tb", so the source is SecOut1ms4 + 4.
      SelectingSignalSource = SecOut1ms4 + (Val(Mid(sender.Name, 2)) - 1)

      ' This prompt is set on every click, including one that turns selection mode off.
      Statustb.Text = "Select the signal you want to use as the source"
   End Sub

   Private Sub SO2tb_Click(ByVal sender As Object, ByVal e As EventArgs) Handles S1O2tb.Click, S2O2tb.Click, S3O2tb.Click, S4O2tb.Click, S5O2tb.Click, S6O2tb.Click, S7O2tb.Click, S8O2tb.Click, S9O2tb.Click, S10O2tb.Click, S11O2tb.Click, S12O2tb.Click, S13O2tb.Click, S14O2tb.Click, S15O2tb.Click, S16O2tb.Click
      SetSelectingSignal(Not SelectingSignal)
      ' Same parsing as SO1tb_Click, offset from SecOut2ms4, with no status prompt.
      SelectingSignalSource = SecOut2ms4 + (Val(Mid(sender.Name, 2)) - 1)
   End Sub

   Private Sub RCSwIPMaptb_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RCSw1IPMaptb.Click
      SetSelectingSignal(Not SelectingSignal)
      ' Only RCSw1IPMaptb is wired to this handler; Mid from position 5 of its name gives
      ' "1IPMaptb", so the source is Switchms4 + 0.
      SelectingSignalSource = Switchms4 + (Val(Mid(sender.Name, 5)) - 1)
   End Sub

End Class
