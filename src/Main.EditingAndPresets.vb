' Edits the form's configuration data and stages presets. Failsafe and parameter values are edited
' through input boxes. A signal is routed to an output slot by clicking an input button while a
' selection is active. Configuration text files are saved and loaded, and channel indicator bars
' are drawn. Edits go through SetDataModified(True), which flags the data as changed and
' highlights the write button. Routing shares state: SelectingSignal and SelectingSignalSource
' describe the slot being edited, a button click puts a source code in ButtonSignalSource, and
' UpdateSelectingSourceFromButton stores it. A file load fills ConfigBuffer and sets
' PresetReadyToApply, and only Applycb_Click passes that buffer on through PutConfigMemMsg.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Variables"


#End Region

#Region "Constants"

#End Region


#Region "Event Sub-Routines"

    ''' <summary>
    ''' Edits one primary output failsafe value through an input box. The stored code -128 means
    ''' hold the last good value, so it is shown to the user and accepted as the word Hold rather
    ''' than as a number.
    ''' </summary>
    Private Sub PFStb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1FStb.Click, P15FStb.Click, P14FStb.Click, P13FStb.Click, P12FStb.Click, P11FStb.Click, P10FStb.Click, P9FStb.Click, P8FStb.Click, P7FStb.Click, P6FStb.Click, P5FStb.Click, P4FStb.Click, P3FStb.Click, P2FStb.Click, P16FStb.Click
        Dim ch As Integer
        Dim NewVal As String
        Dim CurVal As Integer
        Dim CurValStr As String
        ' Val reads the digits after the first character of the control name, so P12FStb gives 12
        ' and ch = 11; the name format is the only link between a button and its channel.
        ch = Val(Mid(sender.Name, 2)) - 1
        CurVal = PrimaryOPFS(ch)
        If CurVal = -128 Then
            CurValStr = "Hold"
        Else
            CurValStr = Str(CurVal)
        End If
        NewVal = InputBox("Enter new Failsafe value for Primary Output channel #" & Str(ch + 1) & " (-127..127)(Enter 'Hold' to hold last good value)", "Primary Channel Failsafe Entry", CurValStr, -1, -1)
        NewVal = UCase(NewVal)
        ' Any reply whose first letter is H after upper-casing selects Hold, so "h" or "help" also
        ' do; an empty reply fails this test and falls through to the cancel check.
        If Mid(NewVal, 1, 1) = "H" Then
            PutPFS(ch, -128)
            SetDataModified(True)
            Exit Sub
        End If
        ' InputBox returns an empty string on Cancel, so both Cancel and a cleared box leave the
        ' value and the modified flag unchanged.
        If NewVal = "" Then Exit Sub
        ' Val returns a Double; clamping it to the Integer range keeps the assignment from
        ' overflowing on entries such as 1e20, text that is not a number gives 0, and fractions
        ' are rounded when stored in CurVal.
        CurVal = Math.Max(Math.Min(Val(NewVal), Integer.MaxValue), Integer.MinValue)
        ' Values outside -127..127 are dropped without a message, so -128 can only be reached
        ' through the Hold path.
        If CurVal > 127 Or CurVal < -127 Then
            Exit Sub
        End If
        PutPFS(ch, CurVal)
        SetDataModified(True)
    End Sub

    ''' <summary>
    ''' Follows the same flow as PFStb_Click, but for the PWM output failsafe table, and stores Hold
    ''' as -128 through PutPWMFS.
    ''' </summary>
    Private Sub PwmFStb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pwm6FStb.Click, pwm5FStb.Click, pwm4FStb.Click, pwm3FStb.Click, pwm2FStb.Click, pwm1FStb.Click, pwm8FStb.Click, pwm7FStb.Click
        Dim ch As Integer
        Dim NewVal As String
        Dim CurVal As Integer
        Dim CurValStr As String
        ' The channel digits start at character 4, after the three-letter prefix, so pwm7FStb
        ' gives ch = 6.
        ch = Val(Mid(sender.Name, 4)) - 1
        CurVal = PwmOPFS(ch)
        If CurVal = -128 Then
            CurValStr = "Hold"
        Else
            CurValStr = Str(CurVal)
        End If
        NewVal = InputBox("Enter new Failsafe value for PWM Output Channel #" & Str(ch + 1) & " (-127..127) (Enter 'Hold' to hold last good value)", "PWM Channel Failsafe Entry", CurValStr, -1, -1)
        NewVal = UCase(NewVal)
        If Mid(NewVal, 1, 1) = "H" Then
            PutPWMFS(ch, -128)
            SetDataModified(True)
            Exit Sub
        End If
        If NewVal = "" Then Exit Sub
        CurVal = Math.Max(Math.Min(Val(NewVal), Integer.MaxValue), Integer.MinValue)
        If CurVal > 127 Or CurVal < -127 Then
            Exit Sub
        End If
        PutPWMFS(ch, CurVal)
        SetDataModified(True)
    End Sub

    ''' <summary>
    ''' Raw primary input buttons act only while a selection is in progress; outside one, a click
    ''' does nothing.
    ''' </summary>
    Private Sub PIRbt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PI1Rbt.Click, PI2Rbt.Click, PI5Rbt.Click, PI4Rbt.Click, PI3Rbt.Click, PI9Rbt.Click, PI8Rbt.Click, PI7Rbt.Click, PI6Rbt.Click, PI11Rbt.Click, PI12Rbt.Click, PI13Rbt.Click, PI14Rbt.Click, PI15Rbt.Click, PI16Rbt.Click, PI10Rbt.Click
        If SelectingSignal Then
            ButtonSelectClicked = True
            Dim Ch As Integer
            Ch = Val(Mid(sender.Name, 3)) - 1
            ' The source code is the channel offset added to the raw primary input group base, so
            ' PI3Rbt gives ch = 2 and source PrimInRawms4 + 2.
            ButtonSignalSource = Ch + PrimInRawms4
            UpdateSelectingSourceFromButton()
        End If

    End Sub

    ''' <summary>
    ''' Unlike the raw buttons, this handler sets the flags without testing SelectingSignal.
    ''' UpdateSelectingSourceFromButton then returns at once when no selection is active, leaving
    ''' only ButtonSelectClicked set.
    ''' </summary>
    Private Sub PIbt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PI1bt.Click, PI2bt.Click, PI5bt.Click, PI4bt.Click, PI3bt.Click, PI9bt.Click, PI8bt.Click, PI7bt.Click, PI6bt.Click, PI11bt.Click, PI12bt.Click, PI13bt.Click, PI14bt.Click, PI15bt.Click, PI16bt.Click, PI10bt.Click
        ButtonSelectClicked = True
        Dim Ch As Integer
        Ch = Val(Mid(sender.Name, 3)) - 1
        ButtonSignalSource = Ch + PrimInms4
        UpdateSelectingSourceFromButton()
    End Sub

    Private Sub SIRbt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SI11Rbt.Click, SI12Rbt.Click, SI13Rbt.Click, SI14Rbt.Click, SI15Rbt.Click, SI16Rbt.Click, SI10Rbt.Click, SI9Rbt.Click, SI8Rbt.Click, SI7Rbt.Click, SI6Rbt.Click, SI5Rbt.Click, SI4Rbt.Click, SI3Rbt.Click, SI2Rbt.Click, SI1Rbt.Click
        If SelectingSignal Then
            ButtonSelectClicked = True
            Dim ch As Integer
            ch = Val(Mid(sender.Name, 3)) - 1
            ' SI5Rbt gives ch = 4 and source SecInRawms4 + 4; as with the primary raw buttons,
            ' nothing happens outside a selection.
            ButtonSignalSource = ch + SecInRawms4
            UpdateSelectingSourceFromButton()
        End If

    End Sub

    ''' <summary>
    ''' Like PIbt_Click, this handler does not test SelectingSignal itself and relies on
    ''' UpdateSelectingSourceFromButton to ignore clicks outside a selection.
    ''' </summary>
    Private Sub SIbt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SI11bt.Click, SI12bt.Click, SI13bt.Click, SI14bt.Click, SI15bt.Click, SI16bt.Click, SI10bt.Click, SI9bt.Click, SI8bt.Click, SI7bt.Click, SI6bt.Click, SI5bt.Click, SI4bt.Click, SI3bt.Click, SI2bt.Click, SI1bt.Click
        ButtonSelectClicked = True
        Dim Ch As Integer
        Ch = Val(Mid(sender.Name, 3)) - 1
        ButtonSignalSource = Ch + SecInms4
        UpdateSelectingSourceFromButton()
    End Sub

    ''' <summary>
    ''' Writes ButtonSignalSource into the output slot being edited. SelectingSignalSource packs
    ''' that slot: the low four bits give the channel and bits 4-7 the group, so &amp;H23 gives
    ''' channel 3 and group &amp;H20.
    ''' </summary>
    Private Sub UpdateSelectingSourceFromButton()
        Dim Channel As Integer
        Dim source As Integer
        If SelectingSignal = False Then Exit Sub
        Channel = SelectingSignalSource And &HF
        source = SelectingSignalSource And &HF0
        ' Selection mode always ends after one button, whether or not a group matched. It ends
        ' first, so that a status message the group sets stays on the status line.
        SetSelectingSignal(False)
        ' Because source keeps only bits 4-7, a group constant can match here only if its low four
        ' bits are zero.
        Select Case source
            Case PrimOut1ms4
                PutPOP1(Channel, ButtonSignalSource)
                SetDataModified(True)
            Case PrimOut2ms4
                PutPOP2(Channel, ButtonSignalSource)
                SetDataModified(True)
            Case SecOut1ms4
                PutSOP1(Channel, ButtonSignalSource)
                SetDataModified(True)
            Case SecOut2ms4
                PutSOP2(Channel, ButtonSignalSource)
                SetDataModified(True)
            Case PWMOut1ms4
                PutPwmOP1(Channel, ButtonSignalSource)
                SetDataModified(True)
            Case PWMOut2ms4
                PutPwmOP2(Channel, ButtonSignalSource)
                SetDataModified(True)
            ' A group not listed here changes nothing, but selection mode has still ended.
            Case Switchms4
                PutRCSwIPSource(Channel, ButtonSignalSource)
                SetDataModified(True)
        End Select
    End Sub

    ''' <summary>
    ''' Saves ConfigData as text: a header line marked by "!" in column 2, then 12 rows of 16 bytes
    ''' as hex between asterisks, then the description text. LoadFile reads the same layout back.
    ''' </summary>
    Private Sub WriteFile(ByVal Filename As String)
        ' Any exception from opening or writing is shown in a message box, and the caller receives
        ' no result.
        Try
            Dim Outfile As New System.IO.StreamWriter(Filename)
            Dim indx As Integer
            Dim Rindx As Integer
            Dim txt As String
            Dim v As Integer
            txt = "*!   Signal Master Config file   *"
            Outfile.WriteLine(txt)
            ' 12 rows of 16 bytes cover ConfigData indices 0 to 191.
            For indx = 0 To 11
                txt = "*"
                For Rindx = 0 To 15
                    v = ConfigData(indx * 16 + Rindx)
                    ' Only the low byte is kept, so a value of -1 is written as FF.
                    v = v And &HFF
                    ' Hex adds no leading zero, so values below 16 are padded (10 becomes "0A").
                    ' Each row is then exactly 32 digits, which puts the closing asterisk at
                    ' column 34, where LoadFile checks for it.
                    If v < 16 Then
                        txt = txt & "0" & Hex(v)
                    Else
                        txt = txt & Hex(v)
                    End If
                Next
                txt = txt & "*"
                Outfile.WriteLine(txt)
            Next
            ' The description follows the data rows with no marker; LoadFile takes everything
            ' after the last data row it reads as the description.
            Outfile.WriteLine(Descriptiontb.Text)
            Outfile.Close()
        Catch ex As Exception
            MsgBox("Error writing file: " & ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "File Write")
        End Try
    End Sub

    ''' <summary>
    ''' Reads a file in the WriteFile layout into ConfigBuffer, one 16-byte row per data line, and
    ''' puts the rest of the file in the description box. It returns True only when 12 well-formed
    ''' rows were read; otherwise it shows one message and returns False, and rows already parsed
    ''' stay in ConfigBuffer.
    ''' </summary>
    Private Function LoadFile(ByVal Filename As String) As Boolean
        Try
            Dim Infile As New System.IO.StreamReader(Filename)
            Dim txt As String
            Dim indx As Integer
            Dim rcd As Integer = 0
            Dim lineCount As Integer = 0
            Dim errtxt As String
            Dim err As Boolean = False
            ' Data is stored from index 2 onward, so 12 rows fill ConfigBuffer(2) through
            ' ConfigBuffer(193).
            Dim bufIndex As Integer = 2
            Dim v As Integer
            Do
                txt = Infile.ReadLine
                rcd = rcd + 1
                ' Lines with "!" as their second character are headers, like the one WriteFile
                ' writes, and are not counted as data; rcd still counts them, so error line
                ' numbers match the file.
                If Mid(txt, 2, 1) = "!" Then Continue Do
                lineCount = lineCount + 1
                ' A data line must begin with "*" and have "*" at column 34. On a mismatch the
                ' error is recorded, but the line's 16 pairs are still parsed before the loop
                ' exits.
                If Mid(txt, 1, 1) <> "*" Or Mid(txt, 34, 1) <> "*" Then
                    errtxt = "Invalid data format on input line " & Format(rcd, "0")
                    err = True
                End If
                ' The pairs are read from columns 2-3, 4-5 and so on up to 32-33, each through Val
                ' with an "&H" prefix.
                For indx = 2 To 32 Step 2
                    v = Val("&H" & Mid(txt, indx, 2))
                    ConfigBuffer(bufIndex) = v
                    bufIndex = bufIndex + 1
                Next
                ' Apart from a format error, the loop ends only when lineCount reaches
                ' PrimInProcIndex; the check after the loop then rejects any count other than 12.
                If err = True Or lineCount = PrimInProcIndex Then
                    Exit Do
                End If
            Loop
            ' Everything after the last data row read, including its line breaks, becomes the
            ' description.
            Descriptiontb.Text = Infile.ReadToEnd
            Infile.Close()
            ' When both errors apply, this message replaces the earlier format message, because
            ' errtxt is overwritten.
            If lineCount <> 12 Then
                errtxt = "Insufficent Config data in input file"
                err = True
            End If
            If err Then
                MsgBox(errtxt, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "File Read")
            End If
            Return Not err
        Catch ex As Exception
            ' Exceptions such as a missing or unreadable file are reported with their own message
            ' and also return False.
            MsgBox("Error reading file: " & ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "File Read")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Handles raw PWM input buttons. The digit follows the four-character prefix, so pwmI3Rbt
    ''' gives ch = 2 and source PWMInRawms4 + 2.
    ''' </summary>
    Private Sub pwmIRbt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pwmI4Rbt.Click, pwmI3Rbt.Click, pwmI2Rbt.Click, pwmI1Rbt.Click
        If SelectingSignal Then
            ButtonSelectClicked = True
            Dim ch As Integer
            ch = Val(Mid(sender.Name, 5)) - 1
            ButtonSignalSource = ch + PWMInRawms4
            UpdateSelectingSourceFromButton()
            ' The message is set after selection mode has ended, so it appears even when the
            ' slot's group matched no case; PutStatusMsg lets it clear itself later.
            PutStatusMsg("Output source signal changed.")
        End If
    End Sub

    ''' <summary>
    ''' Processed PWM input buttons act only during a selection, like the raw ones, but show no
    ''' status message.
    ''' </summary>
    Private Sub pwmIbt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pwmI4bt.Click, pwmI3bt.Click, pwmI2bt.Click, pwmI1bt.Click
        If SelectingSignal Then
            ButtonSelectClicked = True
            Dim ch As Integer
            ch = Val(Mid(sender.Name, 5)) - 1
            ButtonSignalSource = ch + PWMInms4
            UpdateSelectingSourceFromButton()
        End If
    End Sub
#End Region

#Region "Subroutines"


    ''' <summary>
    ''' The read button turns orange and the label warns that the data has not been read since
    ''' communication returned.
    ''' </summary>
    Public Sub PutCommsJustGoneGood()
        ReadConfigBtn.BackColor = Color.Orange
        ConfigAccesslb.Text = "** Data Not Read **"
    End Sub

    ''' <summary>
    ''' Tracks unsaved edits in one place: True highlights the write button and shows the modified
    ''' label, while False greys the button and clears the label.
    ''' </summary>
    Private Sub SetDataModified(ByVal Modified As Boolean)
        If Modified Then
            WriteConfigbtn.BackColor = Color.Orange
            DataModified = True
            ConfigAccesslb.Text = "** Data Modified **"
        Else
            WriteConfigbtn.BackColor = Color.Gray
            DataModified = False
            ConfigAccesslb.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' A change in either combo box marks the data modified. Index 1 or 2 in either box adds the
    ''' channel-count note, which is written directly to Statustb and does not start the status
    ''' timer.
    ''' </summary>
    Private Sub SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Primarycb.SelectedIndexChanged, Secondarycb.SelectedIndexChanged
        SetDataModified(True)
        If (Primarycb.SelectedIndex = 1) Or (Primarycb.SelectedIndex = 2) Or (Secondarycb.SelectedIndex = 1) Or (Secondarycb.SelectedIndex = 2) Then
            Statustb.Text = "Note: only 14 channels transmitted for Spektrum."
        End If
    End Sub

    Private Sub POSwcb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PO1Swcb.CheckedChanged, PO16Swcb.CheckedChanged, PO15Swcb.CheckedChanged, PO14Swcb.CheckedChanged, PO13Swcb.CheckedChanged, PO12Swcb.CheckedChanged, PO11Swcb.CheckedChanged, PO10Swcb.CheckedChanged, PO9Swcb.CheckedChanged, PO8Swcb.CheckedChanged, PO7Swcb.CheckedChanged, PO6Swcb.CheckedChanged, PO5Swcb.CheckedChanged, PO4Swcb.CheckedChanged, PO3Swcb.CheckedChanged, PO2Swcb.CheckedChanged
        SetDataModified(True)
    End Sub
    Private Sub SOSwcb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SO16Swcb.CheckedChanged, SO15Swcb.CheckedChanged, SO14Swcb.CheckedChanged, SO13Swcb.CheckedChanged, SO12Swcb.CheckedChanged, SO11Swcb.CheckedChanged, SO10Swcb.CheckedChanged, SO9Swcb.CheckedChanged, SO8Swcb.CheckedChanged, SO7Swcb.CheckedChanged, SO6Swcb.CheckedChanged, SO5Swcb.CheckedChanged, SO4Swcb.CheckedChanged, SO3Swcb.CheckedChanged, SO2Swcb.CheckedChanged, SO1Swcb.CheckedChanged
        SetDataModified(True)
    End Sub
    Private Sub PWMI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWMO1400rb.CheckedChanged, PWMI1rb.CheckedChanged, PWMO150rb.CheckedChanged, PWMO6400rb.CheckedChanged, PWMO650rb.CheckedChanged, PWMO5400rb.CheckedChanged, PWMO550rb.CheckedChanged, PWMO4400rb.CheckedChanged, PWMI4rb.CheckedChanged, PWMO450rb.CheckedChanged, PWMO3400rb.CheckedChanged, PWMI3rb.CheckedChanged, PWMO350rb.CheckedChanged, PWMO2400rb.CheckedChanged, PWMI2rb.CheckedChanged, PWMO250rb.CheckedChanged, PWMO8400rb.CheckedChanged, PWMO850rb.CheckedChanged, PWMO7400rb.CheckedChanged, PWMO750rb.CheckedChanged
        SetDataModified(True)
    End Sub
    ''' <summary>
    ''' UpdateConfigFromParams is called before WriteFile reads ConfigData, so the file is written
    ''' after the form's parameters have been passed to it.
    ''' </summary>
    Private Sub Savecb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Savecb.Click
        If SaveFile.ShowDialog() <> DialogResult.OK Then Exit Sub
        If SaveFile.FileName = "" Then Exit Sub
        UpdateConfigFromParams()
        WriteFile(SaveFile.FileName)
    End Sub
    ''' <summary>
    ''' Loading only stages the file in ConfigBuffer; nothing is applied until Apply is clicked.
    ''' </summary>
    Private Sub Loadcb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loadcb.Click
        If OpenFile.ShowDialog() <> DialogResult.OK Then Exit Sub
        If OpenFile.FileName = "" Then Exit Sub
        If Not LoadFile(OpenFile.FileName) Then
            ' A failed load has overwritten part of ConfigBuffer, so nothing stays staged.
            Applycb.BackColor = Color.DimGray
            PresetReadyToApply = False
            Statustb.Text = ""
            Exit Sub
        End If
        SetPresetReadyToApply()
        Statustb.Text = "Config loaded - click apply to update display"
    End Sub

    ''' <summary>
    ''' Arms the Apply button; Applycb_Click ignores clicks until this has run.
    ''' </summary>
    Private Sub SetPresetReadyToApply()
        Applycb.BackColor = Color.Orange
        PresetReadyToApply = True
    End Sub

    ''' <summary>
    ''' Hands the staged ConfigBuffer to PutConfigMemMsg, greys the Apply button, and marks the data
    ''' modified, since the applied values have not yet been written.
    ''' </summary>
    Private Sub Applycb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Applycb.Click
        If PresetReadyToApply = False Then Exit Sub
        Applycb.BackColor = Color.DimGray
        PutConfigMemMsg(ConfigBuffer)
        SetDataModified(True)
        Statustb.Text = ""
    End Sub

    ''' <summary>
    ''' Turning the timer off and then on restarts its interval, so each new message gets the full
    ''' display time before StatustbTimer_Tick clears it.
    ''' </summary>
    Private Sub PutStatusMsg(ByVal Msg As String)
        Statustb.Text = Msg
        StatustbTimer.Enabled = False
        StatustbTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Works as a one-shot timer: the tick clears the text and stops the timer until the next
    ''' PutStatusMsg.
    ''' </summary>
    Private Sub StatustbTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatustbTimer.Tick
        Statustb.Text = ""
        StatustbTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Offers the single source FSInms4 to a selection in progress; when no selection is active,
    ''' only ButtonSelectClicked changes.
    ''' </summary>
    Private Sub FSbt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSbt.Click
        ButtonSelectClicked = True
        ButtonSignalSource = FSInms4
        UpdateSelectingSourceFromButton()
    End Sub
    ''' <summary>
    ''' Follows the same flow as PFStb_Click for secondary output failsafes. The prefix is one
    ''' letter, so S9FStb gives ch = 8.
    ''' </summary>
    Private Sub SFStb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S16FStb.Click, S15FStb.Click, S14FStb.Click, S13FStb.Click, S12FStb.Click, S11FStb.Click, S10FStb.Click, S9FStb.Click, S8FStb.Click, S7FStb.Click, S6FStb.Click, S5FStb.Click, S4FStb.Click, S3FStb.Click, S2FStb.Click, S1FStb.Click
        Dim ch As Integer
        Dim NewVal As String
        Dim CurVal As Integer
        Dim CurValStr As String
        ch = Val(Mid(sender.Name, 2)) - 1
        CurVal = SecondaryOPFS(ch)
        If CurVal = -128 Then
            CurValStr = "Hold"
        Else
            CurValStr = Str(CurVal)
        End If
        NewVal = InputBox("Enter new Failsafe value for Secondary Output channel #" & Str(ch + 1) & " (-127..127)(Enter 'Hold' to hold last good value)", "Secondary Channel Failsafe Entry", CurValStr, -1, -1)
        NewVal = UCase(NewVal)
        If Mid(NewVal, 1, 1) = "H" Then
            PutSFS(ch, -128)
            SetDataModified(True)
            Exit Sub
        End If
        If NewVal = "" Then Exit Sub
        CurVal = Math.Max(Math.Min(Val(NewVal), Integer.MaxValue), Integer.MinValue)
        If CurVal > 127 Or CurVal < -127 Then
            Exit Sub
        End If
        PutSFS(ch, CurVal)
        SetDataModified(True)
    End Sub

    ''' <summary>
    ''' Edits a secondary input processing parameter, which must be 0..255. There is no Hold option,
    ''' and Cancel or an empty reply changes nothing.
    ''' </summary>
    Private Sub SIPtb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SI11Ptb.Click, SI12Ptb.Click, SI13Ptb.Click, SI14Ptb.Click, SI15Ptb.Click, SI16Ptb.Click, SI10Ptb.Click, SI9Ptb.Click, SI8Ptb.Click, SI7Ptb.Click, SI6Ptb.Click, SI5Ptb.Click, SI4Ptb.Click, SI3Ptb.Click, SI2Ptb.Click, SI1Ptb.Click
        Dim ch As Integer
        Dim NewVal As String
        Dim CurVal As Integer
        Dim CurValStr As String
        ' The name digits start at character 3, after "SI", so SI10Ptb gives ch = 9.
        ch = Val(Mid(sender.Name, 3)) - 1
        CurVal = SecondaryParam(ch)
        CurValStr = Str(CurVal)
        NewVal = InputBox("Enter new processing parameter for Secondary Input channel #" & Str(ch + 1), "Secondary input channel parameter entry", CurValStr, -1, -1)
        If NewVal = "" Then Exit Sub
        CurVal = Math.Max(Math.Min(Val(NewVal), Integer.MaxValue), Integer.MinValue)
        ' &H100 is 256, so values that do not fit in one byte are discarded without a message.
        If CurVal >= &H100 Or CurVal < 0 Then
            Exit Sub
        End If
        PutSIParam(ch, CurVal)
        SetDataModified(True)
    End Sub

    Private Sub PwmSwcb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pwm6Swcb.CheckedChanged, Pwm5Swcb.CheckedChanged, Pwm4Swcb.CheckedChanged, Pwm3Swcb.CheckedChanged, Pwm2Swcb.CheckedChanged, Pwm1Swcb.CheckedChanged, Pwm8Swcb.CheckedChanged, Pwm7Swcb.CheckedChanged
        SetDataModified(True)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DrawPrimaryIndicatorBar(1, 0)
    End Sub

#Region "Drawing Routines"
    Private Sub DrawPrimaryIndicatorBar(ByVal Channel As Integer, ByVal Perc As Single)
        Dim PP As Pen = New Pen(Color.White)
    End Sub

    ''' <summary>
    ''' The paint handlers take the channel from the whole control name through Val, so the name
    ''' must begin with the channel index digits; a name that begins with a letter gives channel 0.
    ''' </summary>
    Private Sub PaintPpb(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim Ch As Integer
        Ch = Val(sender.Name)
        DrawIndicatorBar(e.Graphics, PrimaryIn(Ch), sender.width, sender.Height, PrimaryInputValid(Ch))
    End Sub

    Private Sub PaintPPpb(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim Ch As Integer
        Ch = Val(sender.Name)
        DrawIndicatorBar(e.Graphics, PrimaryInProcessed(Ch), sender.width, sender.Height, PrimaryInputValid(Ch))
    End Sub

    ''' <summary>
    ''' Output bars are always drawn as valid, so they get range colours and are never grey.
    ''' </summary>
    Private Sub PaintPOpb(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim Ch As Integer
        Ch = Val(sender.Name)
        DrawIndicatorBar(e.Graphics, PrimaryOut(Ch), sender.width, sender.Height, True)

    End Sub
    Private Sub PaintSpb(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim Ch As Integer
        Ch = Val(sender.Name)
        DrawIndicatorBar(e.Graphics, SecondaryIn(Ch), sender.width, sender.Height, SecondaryInputValid(Ch))
    End Sub
    Private Sub PaintSPpb(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim Ch As Integer
        Ch = Val(sender.Name)
        DrawIndicatorBar(e.Graphics, SecondaryInProcessed(Ch), sender.width, sender.Height, SecondaryInputValid(Ch))
    End Sub
    Private Sub PaintSOpb(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim Ch As Integer
        Ch = Val(sender.Name)
        DrawIndicatorBar(e.Graphics, SecondaryOut(Ch), sender.width, sender.Height, True)

    End Sub
    Private Sub PaintPWMpb(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim Ch As Integer
        Ch = Val(sender.Name)
        DrawIndicatorBar(e.Graphics, PWMIn(Ch), sender.width, sender.Height, PWMInputValid(Ch))
    End Sub
    Private Sub PaintPWMPpb(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim Ch As Integer
        Ch = Val(sender.Name)
        DrawIndicatorBar(e.Graphics, PWMInProcessed(Ch), sender.width, sender.Height, PWMInputValid(Ch))
    End Sub
    Private Sub PaintPWMOpb(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim Ch As Integer
        Ch = Val(sender.Name)
        DrawIndicatorBar(e.Graphics, PWMOut(Ch), sender.width, sender.Height, True)

    End Sub

    ''' <summary>
    ''' Draws a horizontal track with a centre tick and two side ticks, then an arrow pointer placed
    ''' Percent of the way from the centre to a side tick. In a box 100 pixels wide, BaseLine is 50
    ''' and delta is 40, so 100% lands on the right tick at x = 90 and -50% at x = 30.
    ''' </summary>
    Private Sub DrawIndicatorBar(ByVal Box As Graphics, ByVal Percent As Single, ByVal Width As Integer, ByVal Height As Integer, ByVal Valid As Boolean)
        Dim X As Integer
        Dim PP As New Pen(Color.LightGray)
        Dim LC As New System.Drawing.Drawing2D.AdjustableArrowCap(25, 25, True)
        Dim BaseLine As Integer = (Width / 2)
        Dim delta As Single = Width / 2.5
        Dim vert As Single = delta / 4
        Dim S0 As Integer = 0
        Dim startline As Integer = Height / 2
        Dim endline As Integer = Width
        Dim lineY As Integer = Height / 2
        Box.DrawLine(PP, S0, startline, endline, lineY)
        PP.Color = Color.YellowGreen
        Box.DrawLine(PP, BaseLine, startline - 5, BaseLine, lineY + 5)
        PP.Color = Color.Orange
        Box.DrawLine(PP, BaseLine - delta, startline - 5, BaseLine - delta, lineY + 5)
        Box.DrawLine(PP, BaseLine + delta, startline - 5, BaseLine + delta, lineY + 5)
        ' Green means within ±100, orange up to ±125, and red beyond that. In the red case the
        ' pointer is pinned at ±120, which is 98% of the width at most, so it stays inside the
        ' box; invalid inputs are grey whatever their value.
        If Valid Then
            If Percent > 125.0 Then
                Percent = 120.0
                PP.Color = Color.Red
            ElseIf Percent < -125.0 Then
                Percent = -120.0
                PP.Color = Color.Red
            ElseIf Percent < -100.0 Then
                PP.Color = Color.Orange
            ElseIf Percent > 100.0 Then
                PP.Color = Color.Orange
            Else
                PP.Color = Color.LightGreen
            End If
        Else
            PP.Color = Color.Gray
        End If
        PP.Width = 5.0
        ' The Single result is rounded when it is stored in the Integer X.
        X = BaseLine + delta * Percent * 0.01
        PP.EndCap = Drawing2D.LineCap.ArrowAnchor
        PP.CustomEndCap = LC
        Box.DrawLine(PP, X, startline - 12, X, startline + 2)
        ' The pen and the arrow cap are created on each call, so both are disposed here.
        PP.Dispose()
        LC.Dispose()

    End Sub
#End Region


    Private Sub P1Rpb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' These rate radio buttons only mark the data modified; their state is not read in these
    ''' handlers.
    ''' </summary>
    Private Sub pwm1500rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pwm1520rb.CheckedChanged, pwm1500rb.CheckedChanged
        SetDataModified(True)
    End Sub

    Private Sub NullO760cb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NullO7606cb.CheckedChanged, NullO7605cb.CheckedChanged, NullO7604cb.CheckedChanged, NullO7603cb.CheckedChanged, NullO7602cb.CheckedChanged, NullO7601cb.CheckedChanged, NullO7608cb.CheckedChanged, NullO7607cb.CheckedChanged
        SetDataModified(True)

    End Sub

    Private Sub DSMcb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SDSM2048cb.CheckedChanged, PDSM2048cb.CheckedChanged
        SetDataModified(True)
    End Sub

#End Region

    Private Sub ReadConfigBtn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadConfigBtn.Click

    End Sub
End Class
