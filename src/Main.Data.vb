' Partial Windows Forms class that holds per-channel state: 16 primary and 16 secondary channels,
' 4 PWM inputs and 8 PWM outputs, each with raw, processed and output values, validity flags,
' enables, signal status and selector settings. Matching "Last" arrays, configuration buffers and
' lists of indicator PictureBoxes sit beside them. The constructor builds the designer controls,
' and Dispose releases the designer components before the base form.
Partial Public Class Main
    Inherits Form

#Region " Private Class Member Variables "
    ''' <summary>
    ''' A VB array bound of 15 gives indices 0 to 15, so each of these arrays holds 16 entries.
    ''' </summary>
    Private PrimaryIn(15) As Single
    Private PrimaryInProcessed(15) As Single
    Private PrimaryOut(15) As Single
    Private SecondaryIn(15) As Single
    Private SecondaryOut(15) As Single
    Private SecondaryInProcessed(15) As Single
    ''' <summary>
    ''' Bound 3 gives 4 PWM input entries, while the PWM output arrays (bound 7) hold 8.
    ''' </summary>
    Private PWMIn(3) As Single
    Private PWMInProcessed(3) As Single
    Private PWMOut(7) As Single
    Private PrimaryInputValid(15) As Boolean
    Private SecondaryInputValid(15) As Boolean
    Private PWMInputValid(3) As Boolean
    Private PrimarySwitchEnables(15) As Boolean
    Private SecondarySwitchEnables(15) As Boolean
    Private PWMSwitchEnables(7) As Boolean
    Private PrimaryOPSignalStatus(15) As Integer
    Private SecondaryOPSignalStatus(15) As Integer
    Private PWMOPSignalStatus(7) As Integer
    Private PWMInFailsafe(7) As Boolean
    Private PrimaryParam(15) As Integer
    Private PrimaryOPSel1(15) As Integer
    Private PrimaryOPSel2(15) As Integer
    Private PrimaryOPFS(15) As Integer
    Private SecondaryParam(15) As Integer
    Private SecondaryOPSel1(15) As Integer
    Private SecondaryOPSel2(15) As Integer
    Private SecondaryOPFS(15) As Integer
    Private PwmParam(7) As Integer
    Private PwmOPSel1(7) As Integer
    Private PwmOPSel2(7) As Integer
    Private PwmOPFS(7) As Integer
    ''' <summary>
    ''' Bound 200 gives a 201-byte message buffer.
    ''' </summary>
    Private CommsMsg(200) As Byte 'Byte

    ''' <summary>
    ''' Both integer arrays hold 513 entries, indices 0 to 512.
    ''' </summary>
    Private ConfigData(512) As Integer
    Private ConfigBuffer(512) As Integer
    Private ConfigDataWritten(180) As Integer

    ''' <summary>
    ''' Each "Last" array has the same bound as its current-value counterpart above.
    ''' </summary>
    Private LastPrimaryIn(15) As Single
    Private LastPrimaryInProcessed(15) As Single
    Private LastPrimaryOut(15) As Single
    Private LastPrimaryColour(15) As Color
    Private LastSecondaryIn(15) As Single
    Private LastSecondaryOut(15) As Single
    Private LastSecondaryColour(15) As Color
    Private LastSecondaryInProcessed(15) As Single
    Private LastPWMIn(3) As Single
    Private LastPWMInProcessed(3) As Single
    Private LastPWMOut(7) As Single
    Private LastPWMColour(7) As Color
    Private LastPrimaryInputValid(15) As Boolean
    Private LastSecondaryInputValid(15) As Boolean
    Private LastPWMInputValid(3) As Boolean

    ''' <summary>
    ''' The lists are created empty with the form.
    ''' </summary>
    Dim PIndicatorBar As New List(Of PictureBox)
    Dim PPIndicatorBar As New List(Of PictureBox)
    Dim POIndicatorBar As New List(Of PictureBox)
    Dim SIndicatorBar As New List(Of PictureBox)
    Dim SPIndicatorBar As New List(Of PictureBox)
    Dim SOIndicatorBar As New List(Of PictureBox)
    Dim PWMIndicatorBar As New List(Of PictureBox)
    Dim PWMPIndicatorBar As New List(Of PictureBox)
    Dim PWMOIndicatorBar As New List(Of PictureBox)


#End Region

#Region " Public Class Delegate Code "
#End Region

#Region " Public Class Event Code "
#End Region

#Region " Public Class Member Variables "
#End Region

#Region " Constructor/Destructor Methods "
    Public Sub New()
        ' The base Form is constructed before InitializeComponent creates the designer controls on
        ' it.
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs the base Dispose even if disposing the components throws.
        Try
            ' Components are released only on an explicit dispose, not from a finalizer, and are
            ' skipped when none were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
#End Region

#Region " Public Static Methods "
#End Region

#Region " Class Private Code "
#End Region

#Region " Class Public Code "
#End Region

End Class
