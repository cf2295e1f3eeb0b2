Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Port Description"

    '  COM6  *******************************************************Computer communicaiton ports**************************************************+
    '    FROM THE COMPUTER TO THE 6xOUT-R CARDS
    '    PIN 1:              n/c
    '    PIN 2:              TXD6xOUT
    '    PIN 3:              RXD6xOUT
    '    PIN 4:              DTR6xOUT
    '    PIN 5:              GND
    '    PIN 6:              n/c
    '    PIN 7:              XDTRcomputer            (XDTR = not DTR)
    '    PIN 8:              n/c
    '    PIN 9:              n/c
    '    PIN 10:             Ha1

    '    FROM THE COMPUTER TO THE CONTROL PANEL
    '    PIN 1:              n/c
    '    PIN 2:              TXDcomputer
    '    PIN 3:              RXDcontrolpanel
    '    PIN 4:              DTRcontrolpanel
    '    PIN 5:              GND
    '    PIN 6:              n/c
    '    PIN 7:              XDTRcabinet
    '    PIN 8:              n/c
    '    PIN 9:              RTScabinet
    '    PIN 10:             n/c


    '    FROM COMPUTER TO DMX-USB
    '    PIN 1:              n/c
    '    PIN 2:              TXDcomputer
    '    PIN 3:              RXDDMX4
    '    PIN 4:              XRTSdmx

    '    PIN 5:              GND
    '    PIN 6:              n/c
    '    PIN 7:              n/c
    '    PIN 8:              CTSdmx          (CTS = not used)
    '    PIN 9:              n/c
    '    PIN 10:             n/c


    '  *******************************************************Digital Output Board pinout****************************************************+

    '    PIN 1:              +48
    '    PIN 2:              +48
    '    PIN 3:              P1O1
    '    PIN 4:              P1O2
    '    PIN 5:              P1O3
    '    PIN 6:              P1O4
    '    PIN 7:              P1O5
    '    PIN 8:              P1O6
    '    PIN 9:              P1O7
    '    PIN 10:             P1O8
    '    PIN 11:             P2O1
    '    PIN 12:             P2O2
    '    PIN 13:             P2O3
    '    PIN 14:             P2O4
    '    PIN 15:             P2O5
    '    PIN 16:             P2O6
    '    PIN 17:             P2O7
    '    PIN 18:             P2O8
    '    PIN 19:             GND
    '    PIN 20:             GND

    '#########################################################################################################
#End Region

#Region "Input Sleector settings"
    '    To create input selection:
    '    Create Input I1, I2, I3,.... I5, I6

    '    To select what output attaches, 
    '    set PWMI_# to 0 and PWMO_# to available output port
    '    when I#'s value is 99, output is turned on (if on) or when its 0, output is turned off (if on)

    '    PWMO_1 >attaches<  PWMI1 
    '    PWMO_2 >attaches<  PWMI2 
    '    PWMO_3 >attaches<  PWMI3 
    '    PWMO_4 >attaches<  PWMI3 
    '    PWMO_5 >attaches<  PWMI3 

    '    PWMO_1 > ON if value is 99 < when I1 PWM is c
    '    PWMO_2 > ON if value is 99 < when I2 PWM is c
    '    PWMO_3 > ON if value is 99 < when I3 PWM is c
    '    PWMO_4 > ON if value is 99 < when I3 PWM is c
    '    PWMO_5 > ON if value is 99 < when I3 PWM is c


    'NOTES: 
    '   PWMI#1 should be variable ending with '1' so on and so forth
    '   There are only 6 I variable sets

    '#########################################################################################################
#End Region

#Region "Input Declarations"

#End Region

End Class
