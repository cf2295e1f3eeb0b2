Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control declared WithEvents keeps its Handles-clause handlers when the field is
    ''' assigned a new control: VB unhooks them from the old instance and hooks them to the new one.
    ''' Replacing a control by any other route leaves its handlers behind.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents WindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommsLinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Primarygb As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each primary input row uses the same name pattern: PIn#ID, PI#tb, PI#Rtb, PI#Rbt, PI#bt and
    ''' PI#Ptb, with # the channel from 1 to 16. Code that finds a row by channel should go by that
    ''' number, not by the Panel name, which follows a separate sequence.
    ''' </summary>
    Friend WithEvents P1pn As System.Windows.Forms.Panel
    Friend WithEvents PI1tb As System.Windows.Forms.Label
    Friend WithEvents PI1Rtb As System.Windows.Forms.Label
    Friend WithEvents PI1Rbt As System.Windows.Forms.Button
    Friend WithEvents PI1bt As System.Windows.Forms.Button
    Friend WithEvents PI1Ptb As System.Windows.Forms.Label
    Friend WithEvents PIn1ID As System.Windows.Forms.Label
    Friend WithEvents P2pn As System.Windows.Forms.Panel
    Friend WithEvents PIn2ID As System.Windows.Forms.Label
    Friend WithEvents PI2Ptb As System.Windows.Forms.Label
    Friend WithEvents PI2bt As System.Windows.Forms.Button
    Friend WithEvents PI2Rbt As System.Windows.Forms.Button
    Friend WithEvents PI2tb As System.Windows.Forms.Label
    Friend WithEvents PI2Rtb As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents PIn5ID As System.Windows.Forms.Label
    Friend WithEvents PI5Ptb As System.Windows.Forms.Label
    Friend WithEvents PI5bt As System.Windows.Forms.Button
    Friend WithEvents PI5Rbt As System.Windows.Forms.Button
    Friend WithEvents PI5tb As System.Windows.Forms.Label
    Friend WithEvents PI5Rtb As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PIn4ID As System.Windows.Forms.Label
    Friend WithEvents PI4Ptb As System.Windows.Forms.Label
    Friend WithEvents PI4bt As System.Windows.Forms.Button
    Friend WithEvents PI4Rbt As System.Windows.Forms.Button
    Friend WithEvents PI4tb As System.Windows.Forms.Label
    Friend WithEvents PI4Rtb As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PIn3ID As System.Windows.Forms.Label
    Friend WithEvents PI3Ptb As System.Windows.Forms.Label
    Friend WithEvents PI3bt As System.Windows.Forms.Button
    Friend WithEvents PI3Rbt As System.Windows.Forms.Button
    Friend WithEvents PI3tb As System.Windows.Forms.Label
    Friend WithEvents PI3Rtb As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents PIn9ID As System.Windows.Forms.Label
    Friend WithEvents PI9Ptb As System.Windows.Forms.Label
    Friend WithEvents PI9bt As System.Windows.Forms.Button
    Friend WithEvents PI9Rbt As System.Windows.Forms.Button
    Friend WithEvents PI9tb As System.Windows.Forms.Label
    Friend WithEvents PI9Rtb As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents PIn8ID As System.Windows.Forms.Label
    Friend WithEvents PI8Ptb As System.Windows.Forms.Label
    Friend WithEvents PI8bt As System.Windows.Forms.Button
    Friend WithEvents PI8Rbt As System.Windows.Forms.Button
    Friend WithEvents PI8tb As System.Windows.Forms.Label
    Friend WithEvents PI8Rtb As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PIn7ID As System.Windows.Forms.Label
    Friend WithEvents PI7Ptb As System.Windows.Forms.Label
    Friend WithEvents PI7bt As System.Windows.Forms.Button
    Friend WithEvents PI7Rbt As System.Windows.Forms.Button
    Friend WithEvents PI7tb As System.Windows.Forms.Label
    Friend WithEvents P4O2tb As System.Windows.Forms.Label
    Friend WithEvents P4O1tb As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents PO3tb As System.Windows.Forms.Label
    Friend WithEvents P3FStb As System.Windows.Forms.Label
    Friend WithEvents P3O2tb As System.Windows.Forms.Label
    Friend WithEvents P3O1tb As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents PO2tb As System.Windows.Forms.Label
    Friend WithEvents P2FStb As System.Windows.Forms.Label
    Friend WithEvents P2O2tb As System.Windows.Forms.Label
    Friend WithEvents P2O1tb As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents PO16tb As System.Windows.Forms.Label
    Friend WithEvents P16FStb As System.Windows.Forms.Label
    Friend WithEvents P16O2tb As System.Windows.Forms.Label
    Friend WithEvents P16O1tb As System.Windows.Forms.Label
    Friend WithEvents MemReqTimer As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Primarycb As System.Windows.Forms.ComboBox
    Friend WithEvents Secondarycb As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Only PWM channels 1 to 4 have a PWMI radio button, which matches the four pwmI input rows.
    ''' Channels 5 to 8 have only the two PWMO choices, so a loop over eight channels must not
    ''' expect a PWMI button beyond channel 4.
    ''' </summary>
    Friend WithEvents PWMO1400rb As System.Windows.Forms.RadioButton
    Friend WithEvents PWMI1rb As System.Windows.Forms.RadioButton
    Friend WithEvents PWMO150rb As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents PWMO6400rb As System.Windows.Forms.RadioButton
    Friend WithEvents PWMO650rb As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents PWMO5400rb As System.Windows.Forms.RadioButton
    Friend WithEvents PWMO550rb As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents PWMO4400rb As System.Windows.Forms.RadioButton
    Friend WithEvents PWMI4rb As System.Windows.Forms.RadioButton
    Friend WithEvents PWMO450rb As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents PWMO3400rb As System.Windows.Forms.RadioButton
    Friend WithEvents PWMI3rb As System.Windows.Forms.RadioButton
    Friend WithEvents PWMO350rb As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents PWMO2400rb As System.Windows.Forms.RadioButton
    Friend WithEvents PWMI2rb As System.Windows.Forms.RadioButton
    Friend WithEvents PWMO250rb As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PWMO7400rb As System.Windows.Forms.RadioButton
    Friend WithEvents PWMO750rb As System.Windows.Forms.RadioButton
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents Pwm8Swcb As System.Windows.Forms.CheckBox
    Friend WithEvents pwmO8tb As System.Windows.Forms.Label
    Friend WithEvents pwm8FStb As System.Windows.Forms.Label
    Friend WithEvents pwm8O2tb As System.Windows.Forms.Label
    Friend WithEvents pwm8O1tb As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Pwm7Swcb As System.Windows.Forms.CheckBox
    Friend WithEvents pwmO7tb As System.Windows.Forms.Label
    Friend WithEvents pwm7FStb As System.Windows.Forms.Label
    Friend WithEvents pwm7O2tb As System.Windows.Forms.Label
    Friend WithEvents pwm7O1tb As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label

    ' Create Primary and Secondary Signal Arrays
    Dim ConfigRead As Boolean
    Dim SelectingSignal As Boolean
    ' The following dictates which input signal to IP Map set we are configuring, 0 for Primary, 1 for Secondary, 2 For PWM
    Dim SelectingSignalSource As Integer
    ' The following indicates that one of the pressbutton switches has been pressed
    Dim ButtonSelectClicked As Boolean
    ' The following is the source of the input we are Mapping to
    Dim ButtonSignalSource As Integer
    ''' <summary>
    ''' PrimaryInFailsafe and SecondaryInFailsafe are single flags, one per input set, while
    ''' PWMInFailsafe is an array. Code handling all three sources cannot treat them the same way.
    ''' </summary>
    Dim PrimaryInFailsafe As Boolean
    Dim SecondaryInFailsafe As Boolean
    Dim RCSwitchON As Boolean
    Dim PresetReadyToApply As Boolean
    ''' <summary>
    ''' These streams are kept as class fields rather than locals, so whichever code opens one must
    ''' also close it. Otherwise the file handle stays held after the load or save finishes.
    ''' </summary>
    Dim InFile As Stream
    Dim OutFile As Stream
    ' Create variable to indicate which input the RC Sw is Mapped to
    Dim RCSwitchIPSel As Integer
    ' Create boolean to indicate that configuration has been updated
    Dim ConfigModified As Boolean
    ' We create a Comms Message byte array to store comms byte data sent and received from serial port
    ' EEPROM Size in Bytes is a constant
    Const EESize As Integer = 180

    'Using a global variable to indicate if information has been modified
    Dim ConfigWriteInProgress As Boolean
    ''' <summary>
    ''' DataModified is separate from ConfigModified and ConfigWriteInProgress. Clearing one flag
    ''' does not clear the others.
    ''' </summary>
    Dim DataModified As Boolean

    ' Create local variables that capture the received data from the Main Unit, recevied by runtime comms in Modulecomms
    ''' <summary>
    ''' The primary and secondary switch enables are each held as two Integers, matching the two
    ''' bytes reserved for each at EEPrimSwEnablesOffs and EESecSwEnablesOffs. PWM uses one.
    ''' </summary>
    Dim LastPrimSwEnables1 As Integer
    Dim LastPrimSwEnables2 As Integer
    Dim LastSecSwEnables1 As Integer
    Dim LastSecSwEnables2 As Integer
    Dim LastPWMSwEnables As Integer
    'The 16 PI (prime input) indicators which show the input servo values gets defined here
    'This is the 16 PI (prime input) indicators which show the pre-processed input values gets defined here
    'This is the 16 PO (prime output) indicators which show the input servo values gets defined here (at the moment the outputs are only on indicators)
    'The SI (secondary input) indicators which show the input servo values gets defined here
    'This is the SI (secondary input) indicators which show the pre-processed input values gets defined here
    'This is the SO (secondary output) indicators which show the input servo values gets defined here (at the moment the outputs are only on indicators)
    'The PWM Input indicators which show the input servo values gets defined here
    'This is the PWM input indicators which show the pr-processed input values gets defined here
    'This is the PWM output indicators which show the input servo values gets defined here (at the moment the outputs are only on indicators)
    'This const is needed for the primary calibration SM
    Const PrimValiditiesIndex As Integer = 2
    ''' <summary>
    ''' Primary and secondary validities each take two bytes (offsets 2 and 4, 16 bits for 16
    ''' inputs). PWM validity takes a single byte at 6, followed directly by InputValiditiesIndex at
    ''' 7.
    ''' </summary>
    Const SecValiditiesIndex As Integer = 4
    Const PWMValiditiesIndex As Integer = 6
    Const InputValiditiesIndex As Integer = 7
    Const InputFailsafeIndex As Integer = 8
    Const ChannelIndex As Integer = 9
    'As all of the servo input data is managed in byte + LSB arrays due to the fact that the 180 byte array write is used as default, these const's are needed to separate the offset within these byte arrays
    Const PrimInIndex As Integer = 10
    Const PrimInPerCentIndex As Integer = 11
    ''' <summary>
    ''' Each value field is two bytes, value then LSB, which is why the primary and secondary
    ''' offsets step by 2. For example, PrimInIndex 10 covers bytes 10 and 11, and PrimInProcIndex
    ''' starts at 12.
    ''' </summary>
    Const PrimInProcIndex As Integer = 12
    Const PrimInProcPerCentIndex As Integer = 13
    Const SecInIndex As Integer = 14
    Const SecInPerCentIndex As Integer = 15
    Const SecInProcIndex As Integer = 16
    Const SecInProcPerCentIndex As Integer = 17
    Const PrimOutIndex As Integer = 18
    Const PrimOutPerCentIndex As Integer = 19
    Const SecOutIndex As Integer = 20
    Const SecOutPerCentIndex As Integer = 21
    ''' <summary>
    ''' PWMChannelIndex is a single byte at 22. That shifts the PWM value fields onto odd offsets
    ''' (23, 25, 27), so they cannot be computed from the even-step pattern above.
    ''' </summary>
    Const PWMChannelIndex As Integer = 22
    Const PWMInIndex As Integer = 23
    Const PWMInPerCentIndex As Integer = 24
    Const PWMInProcIndex As Integer = 25
    Const PWMInProcPerCentIndex As Integer = 26
    Const PWMOutIndex As Integer = 27
    Const PWMOutPerCentIndex As Integer = 28
    ''' <summary>
    ''' OPSignalStatusIndex is the highest offset declared here. Any CommsMsg buffer parsed with
    ''' these constants must reach at least index 29.
    ''' </summary>
    Const OPSignalStatusIndex As Integer = 29
    ' Channel counts and the RC switch bit of status byte 7, as PutCyclicMsg reads them.
    Const NumServos As Integer = 16
    Const NumPWMIChannels As Integer = 4
    Const MASK_SWITCH_ON As Integer = &H1

    'Const variable that defines percentage sign LSB display in form
    Const PercLSB As Integer = 64
    ' Create constants for the EEPROM array indeces
    Const EEDebugIDOffs As Integer = 0
    ''' <summary>
    ''' These offsets index the 180-byte EEPROM image and must stay ascending and non-overlapping.
    ''' Each block's width is the gap to the next offset: for example, EEPWMSpeedConfigOffs at 2
    ''' spans bytes 2 and 3 because EEPrimSecConfigOffs starts at 4.
    ''' </summary>
    Const EEPWMOPConfigOffs As Integer = 1
    Const EEPWMSpeedConfigOffs As Integer = 2
    Const EEPrimSecConfigOffs As Integer = 4
    ''' <summary>
    ''' EEtOffs, EEMiscConfigOffs and EEPWMServoNull760usOffs are one byte each, at 5, 6 and 7, just
    ''' before the primary output map at 8.
    ''' </summary>
    Const EEtOffs As Integer = 5
    Const EEMiscConfigOffs As Integer = 6
    Const EEPWMServoNull760usOffs As Integer = 7
    ''' <summary>
    ''' The output maps are 32 bytes for primary (8 to 39) and 32 for secondary (40 to 71), that is
    ''' two bytes per each of 16 outputs.
    ''' </summary>
    Const EEPrimOPMapOffs As Integer = 8
    Const EESecOPMapOffs As Integer = 40
    ''' <summary>
    ''' The parameter and failsafe blocks are 16 bytes each. Primary parameters run 72 to 87,
    ''' secondary parameters 88 to 103, primary failsafes 104 to 119 and secondary failsafes 120 to
    ''' 135.
    ''' </summary>
    Const EEPrimParamOffs As Integer = 72
    Const EESecParamOffs As Integer = 88
    Const EEPrimFailsafeOffs As Integer = 104
    Const EESecFailsafeOffs As Integer = 120
    ''' <summary>
    ''' The PWM blocks are smaller: the output map is 16 bytes (136 to 151, two per each of eight
    ''' outputs), failsafes are 8 (152 to 159) and parameters are 4 (160 to 163, one per PWM input).
    ''' </summary>
    Const EEPWMOPMapOffs As Integer = 136
    Const EEPWMFailsafeOffs As Integer = 152
    Const EEPWMParamOffs As Integer = 160
    ''' <summary>
    ''' EEPulseNullOffs and EESwIPMapOffs are two bytes each, 164 to 165 and 166 to 167. The primary
    ''' and secondary switch enables are also two bytes each, 168 to 169 and 170 to 171.
    ''' </summary>
    Const EEPulseNullOffs As Integer = 164
    Const EESwIPMapOffs As Integer = 166
    Const EEPrimSwEnablesOffs As Integer = 168
    Const EESecSwEnablesOffs As Integer = 170
    ''' <summary>
    ''' EEPWMSwEnablesOffs is the last declared block and starts at 172. No other offset is declared
    ''' between it and EEChecksumOffs, so bytes 172 to 179 are all after it.
    ''' </summary>
    Const EEPWMSwEnablesOffs As Integer = 172
    ''' <summary>
    ''' This equals EESize, so the checksum sits at the first index after the 180 configuration
    ''' bytes. An array indexed with it needs at least 181 entries, and a loop over 0 to EESize - 1
    ''' never reaches it.
    ''' </summary>
    Const EEChecksumOffs As Integer = 180
    'Create constants for all the different Servo Output Indexes within the ConfigData array

    Const PrimInRawms4 As Integer = 0
    ''' <summary>
    ''' The input codes are grouped in blocks 16 apart, one slot per channel: raw inputs at 0, 16
    ''' and 32, failsafe at 48, and processed inputs at 128, 144 and 160. Blocks must not be moved
    ''' closer than 16, or channels from adjacent blocks would share a value.
    ''' </summary>
    Const PrimInms4 As Integer = 128
    Const SecInRawms4 As Integer = 16
    Const SecInms4 As Integer = 144
    Const PWMInRawms4 As Integer = 32
    Const PWMInms4 As Integer = 160
    Const FSInms4 As Integer = 48

    ''' <summary>
    ''' The output codes reuse the same numbers as the input codes (0, 16, 128, 144 and 160 appear
    ''' in both). An input code and an output code can only be told apart by which set the caller is
    ''' working with.
    ''' </summary>
    Const PrimOut1ms4 As Integer = 0
    Const PrimOut2ms4 As Integer = 16
    Const PrimOutFSms4 As Integer = 32
    Const SecOut1ms4 As Integer = 64
    Const SecOut2ms4 As Integer = 80
    Const SecOutFSms4 As Integer = 96
    Const PWMOut1ms4 As Integer = 128
    Const PWMOut2ms4 As Integer = 144
    Const PWMOutFSms4 As Integer = 160
    ''' <summary>
    ''' Switchms4 at 240 sits above every other output block, including PWMOutFSms4 at 160 with its
    ''' 16 slots up to 175, so it cannot collide with a channel code in this set.
    ''' </summary>
    Const Switchms4 As Integer = 240


End Class
