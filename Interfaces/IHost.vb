' Defines everything a host application exposes to a script: a text box, the script source, the
' last compiled script, logging and error display, plus groups of device-wrapper calls. Scripts
' receive this contract through IScript.Initialize, so every call a script makes into the
' application goes through these members. The wrapper groups follow a shared pattern: setters take
' Byte arguments and return a Byte, and readers are read-only properties that return arrays.
' Changing a signature here breaks every compiled script and every implementing host together.
Option Strict On
Option Explicit On 

Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Drawing
Imports System.Windows.Forms

Public Interface IHost

#Region " Host properties "

    ''' <summary>
    ''' Exposes the host's own TextBox control. Because it is read-only, a script can work with the
    ''' control but cannot swap it for another.
    ''' </summary>
    ReadOnly Property TextBox() As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The source text of the script shown in the host's Scripting tab.
    ''' </summary>
    Property ScriptSource() As String

    ''' <summary>
    ''' The script the host compiled last.
    ''' </summary>
    ReadOnly Property CompiledScript() As IScript

#End Region

#Region " Host functions "

    ''' <summary>
    ''' Takes a single string per call; the interface leaves any formatting or line breaks to the
    ''' caller.
    ''' </summary>
    Sub WriteToLog(ByVal strString As String)

    ''' <summary>
    ''' Copies the recorded calls into the host's script text.
    ''' </summary>
    Sub UpdateScript()

    ''' <summary>
    ''' The code is a Byte, the same type the wrapper setters below return, so a setter's result can
    ''' be passed straight in. The title can be omitted, and the result is a Boolean.
    ''' </summary>
    Function ShowErrorMessage(ByVal bytErrorCode As Byte, Optional ByVal strErrorTitle As String = "") As Boolean

#End Region

#Region " AMIS305xx_Wrapper properties "

    ''' <summary>
    ''' Despite its verb-like name, this is a read/write String property, not a method, so it is
    ''' assigned and read like a field.
    ''' </summary>
    Property SetLogFile() As String

#End Region

#Region " AMIS305xx_Wrapper functions "

    ''' <summary>
    ''' Each setter in this region takes one Byte and returns a Byte. The interface sets no range on
    ''' these arguments, so any value checking is left to the implementing host.
    ''' </summary>
    Function AMIS305xx_SetWR(ByVal bytWRData As Byte) As Byte

    Function AMIS305xx_SetCR0(ByVal bytCR0Data As Byte) As Byte

    Function AMIS305xx_SetCR1(ByVal bytCR1Data As Byte) As Byte

    Function AMIS305xx_SetCR2(ByVal bytCR2Data As Byte) As Byte

    Function AMIS305xx_SetCR3(ByVal bytCR3Data As Byte) As Byte

    Function AMIS305xx_SetWatchdogEnable(ByVal bytWDEN As Byte) As Byte

    Function AMIS305xx_SetWatchdogTimeout(ByVal bytWDT As Byte) As Byte

    Function AMIS305xx_SetSteppingMode(ByVal bytSteppingMode As Byte) As Byte

    Function AMIS305xx_SetCurrent(ByVal bytCurrent As Byte) As Byte

    Function AMIS305xx_SetDirCtrl(ByVal bytDirCtrl As Byte) As Byte

    Function AMIS305xx_SetNXTPolarity(ByVal bytNXTP As Byte) As Byte

    Function AMIS305xx_SetPWMFrequency(ByVal bytPWMF As Byte) As Byte

    Function AMIS305xx_SetPWMJitter(ByVal bytPWMJ As Byte) As Byte

    Function AMIS305xx_SetEMCSlope(ByVal bytEMC As Byte) As Byte

    Function AMIS305xx_SetMotorEnable(ByVal bytMotEn As Byte) As Byte

    Function AMIS305xx_SetSleepMode(ByVal bytSlp As Byte) As Byte

    Function AMIS305xx_SetSLAGain(ByVal bytSLAG As Byte) As Byte

    Function AMIS305xx_SetSLATransparency(ByVal bytSLAT As Byte) As Byte

    Function AMIS305xx_SetModeControl(ByVal bytModeControl As Byte) As Byte

    Function AMIS305xx_SetDonMaskComp(ByVal bytDonMaskComp As Byte) As Byte

    Function AMIS305xx_SetSwitchTimeTopBot(ByVal bytSwitchTimeTopBot As Byte) As Byte

    Function AMIS305xx_SetCompBridgeActTime(ByVal bytCompBridgeActTime As Byte) As Byte

    ''' <summary>
    ''' The readers return Byte arrays whose length the interface does not fix, so callers should
    ''' check the length before indexing.
    ''' </summary>
    ReadOnly Property AMIS305xx_ReadWR() As Byte()

    ReadOnly Property AMIS305xx_ReadCR0() As Byte()

    ReadOnly Property AMIS305xx_ReadCR1() As Byte()

    ReadOnly Property AMIS305xx_ReadCR2() As Byte()

    ReadOnly Property AMIS305xx_ReadCR3() As Byte()

    ReadOnly Property AMIS305xx_ReadSR0() As Byte()

    ReadOnly Property AMIS305xx_ReadSR1() As Byte()

    ReadOnly Property AMIS305xx_ReadSR2() As Byte()

    ReadOnly Property AMIS305xx_ReadSR3() As Byte()

    ''' <summary>
    ''' Nine Byte arguments are passed by position, and the order here is Vmin then Vmax. The I2C
    ''' and LIN SetMotorParam functions list Vmax before Vmin, so call sites cannot be copied
    ''' between them unchanged.
    ''' </summary>
    Function AMIS305xx_SetMotorParamEx(ByVal bytRunCurrent As Byte, ByVal bytHoldCurrent As Byte, _
                                        ByVal bytPWMF As Byte, ByVal bytPWMJ As Byte, ByVal bytEMC As Byte, _
                                        ByVal bytVmin As Byte, ByVal bytVmax As Byte, ByVal bytAcc As Byte, _
                                        ByVal bytStepMode As Byte) As Byte

    ReadOnly Property AMIS305xx_GetMotorParamEx() As Byte()

    ''' <summary>
    ''' Returns Integer() while GetFullStatusEx returns Byte(), so the two results are not
    ''' interchangeable without conversion.
    ''' </summary>
    ReadOnly Property AMIS305xx_GetFullStatus() As Integer()

    ReadOnly Property AMIS305xx_GetFullStatusEx() As Byte()

    ''' <summary>
    ''' Takes an Integer target, unlike the Byte-wide setters, so positions beyond the 0–255 Byte
    ''' range go through this call.
    ''' </summary>
    Function AMIS305xx_SetPosAbs(ByVal intTarPos As Integer) As Byte

    Function AMIS305xx_SetStallParam(ByVal bytAbsThr As Byte, ByVal bytDelThr As Byte, ByVal bytStallCount As Byte) As Byte

    ReadOnly Property AMIS305xx_GetStallParam() As Byte()

    Function AMIS305xx_SoftStop() As Byte

    Function AMIS305xx_HardStop() As Byte

    Function AMIS305xx_ContinuousMotion() As Byte

    Function AMIS305xx_ResetPosition() As Byte

#End Region

#Region " EcuSimMkII_Wrapper functions "

    ''' <summary>
    ''' Takes three Byte selectors. The status, configuration and speed members below are separate
    ''' calls, and the interface requires no particular order among them.
    ''' </summary>
    Function EcuSimMkII_SelectChannel(ByVal bytChannel As Byte, ByVal bytChannelMode As Byte, _
                                       ByVal bytListener As Byte) As Byte

    ReadOnly Property EcuSimMkII_GetStatus() As Integer()

    ''' <summary>
    ''' Each Config function takes its rate as an Integer and its remaining settings as Bytes, so
    ''' only the rate can exceed 255.
    ''' </summary>
    Function EcuSimMkII_SPIConfig(ByVal intBaudrate As Integer, ByVal bytWordLength As Byte, ByVal bytClkPhase As Byte, _
                                    ByVal bytClkPolarity As Byte) As Byte

    Function EcuSimMkII_CANConfig(ByVal intBaudrate As Integer, ByVal bytSJW As Byte, ByVal bytTSEG1 As Byte, _
                                   ByVal bytTSEG2 As Byte, ByVal bytIDType As Byte, ByVal bytFilterLow As Byte, _
                                   ByVal bytFilterHigh As Byte) As Byte

    Function EcuSimMkII_I2CConfig(ByVal intBaudrate As Integer, ByVal bytAddressMode As Byte, ByVal intAddress As Integer, _
                                   ByVal bytIgnoreGenCalls As Byte) As Byte

    Function EcuSimMkII_LINConfig(ByVal intBaudrate As Integer, ByVal bytCRCType As Byte) As Byte


    ''' <summary>
    ''' The speed getters return Integer arrays rather than a single value, and the interface leaves
    ''' the element count open.
    ''' </summary>
    ReadOnly Property EcuSimMkII_GetSPISpeed() As Integer()

    ReadOnly Property EcuSimMkII_GetCANSpeed() As Integer()

    ReadOnly Property EcuSimMkII_GetI2CSpeed() As Integer()

    ReadOnly Property EcuSimMkII_GetLINSpeed() As Integer()

#End Region

#Region " AMIS305xx over I2C functions "

    ''' <summary>
    ''' The I2C and LIN regions mirror each other with identical parameter lists. Each function
    ''' takes a per-call bytAddress first, so one host can address several devices on the same bus.
    ''' The Integer intSecPos is the only argument here wider than a Byte.
    ''' </summary>
    Function I2C_SetMotorParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, _
                                ByVal bytVmax As Byte, ByVal bytVmin As Byte, ByVal intSecPos As Integer, _
                                ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytPWMFreq As Byte, _
                                ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytPWMJEn As Byte) As Byte

    ''' <summary>
    ''' Unlike the property readers above, this is a function because it needs the address argument.
    ''' </summary>
    Function I2C_GetFullStatus1(ByVal bytAddress As Byte) As Byte()

    Function I2C_SetPosition(ByVal bytAddress As Byte, ByVal intPosition As Integer) As Byte

    ''' <summary>
    ''' Repeats the run, hold and speed arguments from SetMotorParam alongside the stall thresholds,
    ''' so a caller must supply both sets of arguments together.
    ''' </summary>
    Function I2C_SetStallParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, _
                                ByVal bytVmax As Byte, ByVal bytVmin As Byte, ByVal bytMinSamples As Byte, _
                                ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytAbsThr As Byte, _
                                ByVal bytDelThr As Byte, ByVal bytFS2StallEn As Byte, ByVal bytAccShape As Byte, _
                                ByVal bytStepMode As Byte, ByVal bytDC100En As Byte, ByVal bytPWMJen As Byte) As Byte

    Function I2C_ResetPosition(ByVal bytAddress As Byte) As Byte

#End Region

#Region " AMIS305xx over LIN functions "

    Function LIN_SetMotorParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, _
                                ByVal bytVmax As Byte, ByVal bytVmin As Byte, ByVal intSecPos As Integer, _
                                ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytPWMFreq As Byte, _
                                ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytPWMJEn As Byte) As Byte

    Function LIN_GetFullStatus1(ByVal bytAddress As Byte) As Byte()

    Function LIN_SetPosition(ByVal bytAddress As Byte, ByVal intPosition As Integer) As Byte

    Function LIN_SetStallParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, _
                                ByVal bytVmax As Byte, ByVal bytVmin As Byte, ByVal bytMinSamples As Byte, _
                                ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytAbsThr As Byte, _
                                ByVal bytDelThr As Byte, ByVal bytFS2StallEn As Byte, ByVal bytAccShape As Byte, _
                                ByVal bytStepMode As Byte, ByVal bytDC100En As Byte, ByVal bytPWMJen As Byte) As Byte

    ''' <summary>
    ''' Takes the address followed by four (bytDynID, bytROMP) pairs, which are passed positionally
    ''' in that alternating order.
    ''' </summary>
    Function LIN_AssignID(ByVal bytAddress As Byte, ByVal bytDynID1 As Byte, ByVal bytROMP1 As Byte, _
                           ByVal bytDynID2 As Byte, ByVal bytROMP2 As Byte, ByVal bytDynID3 As Byte, _
                           ByVal bytROMP3 As Byte, ByVal bytDynID4 As Byte, ByVal bytROMP4 As Byte) As Byte

    Function LIN_ResetPosition(ByVal bytAddress As Byte) As Byte

#End Region

End Interface
