Imports Interfaces

Partial Public Class frm30624_Pro
    Inherits System.Windows.Forms.Form
    Implements IHost

    ''' <summary>
    ''' Implements the scripting host interface by forwarding each member to a module routine, so a
    ''' compiled script can drive the evaluation hardware through this form. Script text lives in
    ''' txtScript, and ScriptSource and TextBox both read that same control. Register setters unpack
    ''' a packed byte into fields with integer division and Mod before calling the SPI routines,
    ''' while the CAN, EcuSimMkII, I2C and LIN members pass their arguments through unchanged.
    ''' SetLogFile must be assigned before WriteToLog is called, because WriteToLog reads the path
    ''' back through that property. Status bytes and arrays from the modules are returned as
    ''' received, with no checking in this file.
    ''' </summary>
    Public Property ScriptSource() As String Implements Interfaces.IHost.ScriptSource
        Get
            Return txtScript.Text
        End Get
        Set(ByVal Value As String)
            ' Writing Text replaces the whole script, so anything typed in the box before this is
            ' lost.
            txtScript.Text = Value
            ' Clearing the selection after the replacement leaves no range highlighted in the
            ' script box.
            txtScript.SelectionLength = 0
        End Set
    End Property

    ''' <summary>
    ''' No compiling happens here; the getter hands back the Script member as it stands.
    ''' </summary>
    Public ReadOnly Property CompiledScript() As IScript Implements Interfaces.IHost.CompiledScript
        Get
            Return Script
        End Get
    End Property

    ''' <summary>
    ''' This form records no scripts, so there is nothing to copy into the script text.
    ''' </summary>
    Public Sub UpdateScript() Implements Interfaces.IHost.UpdateScript
    End Sub

    ''' <summary>
    ''' Exposes the script box itself, so edits made through it are seen by ScriptSource, since both
    ''' use txtScript.
    ''' </summary>
    Public ReadOnly Property TextBox() As System.Windows.Forms.TextBox Implements Interfaces.IHost.TextBox
        Get
            Return txtScript
        End Get
    End Property

    Public Property SetLogFile() As String Implements Interfaces.IHost.SetLogFile
        Get
            Return strLogFile
        End Get
        Set(ByVal strFile As String)
            ' Any exception below is caught and shown, so an assignment to this property never
            ' throws to the caller.
            Try
                ' The folder is created if it is missing, so the first assignment also sets up the
                ' LogFiles directory under the user's documents.
                If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\EvlaNix\Stepper Motor Driver GUI\LogFiles") = False Then
                    My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\EvlaNix\Stepper Motor Driver GUI\LogFiles")
                End If
                ' The name is appended after a backslash, so it is expected to be a bare file
                ' name; "run1.log" becomes the documents folder plus \EvlaNix\Stepper Motor Driver
                ' GUI\LogFiles\run1.log. The path is stored only after the directory step
                ' succeeds, so a failure keeps the previous path.
                strLogFile = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\EvlaNix\Stepper Motor Driver GUI\LogFiles\" & strFile
            Catch ex As System.IO.DirectoryNotFoundException
                ' Shown when the directory cannot be created; strLogFile is left as it was.
                MessageBox.Show("Can't create a new directory! Log file is always saved in directory LogFiles.", "Can't create directory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Catch ex As Exception
                ' Any other failure shows its message, source and stack trace and also leaves
                ' strLogFile unchanged.
                MessageBox.Show(ex.Message & vbCrLf & ex.Source & ex.StackTrace, "SetLogFile Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Each call appends one line and adds the line break itself, so callers pass text without a
    ''' trailing newline.
    ''' </summary>
    Public Sub WriteToLog(ByVal strString As String) Implements Interfaces.IHost.WriteToLog
        ' The True argument appends instead of overwriting, and the file is created on the first
        ' write. Exceptions from the write are not caught here and reach the caller.
        My.Computer.FileSystem.WriteAllText(SetLogFile, strString & vbCrLf, True)
    End Sub

    Public Function ShowErrorMessage(ByVal bytErrorCode As Byte, Optional ByVal strErrorTitle As String = "") As Boolean Implements Interfaces.IHost.ShowErrorMessage
        ' The Boolean from ShowError is returned as is; the If only passes it through.
        If modErrorTranslation.ShowError(bytErrorCode, strErrorTitle, False) = True Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function AMIS305xx_SetWR(ByVal bytWRData As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetWR
        ' The top bit goes in the first argument and bits 6 to 3 in the second, with bits 2 to 0
        ' dropped. Because \ binds tighter than Mod, the second is (value \ 8) Mod 16. For 184
        ' (0xB8): 184 \ 128 = 1, and 184 \ 8 = 23, 23 Mod 16 = 7.
        Return modSPICommands.SetWR_500(CType(bytWRData \ 128, Byte), CType(bytWRData \ 8 Mod 16, Byte))
    End Function

    Public Function AMIS305xx_SetWatchdogEnable(ByVal bytWDEN As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetWatchdogEnable
        ' Single-field setters pass the value on without masking or range checks; it reaches
        ' modSPICommands as given.
        Return modSPICommands.SetWatchdogEnable_500(bytWDEN)
    End Function

    Public Function AMIS305xx_SetWatchdogTimeout(ByVal bytWDT As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetWatchdogTimeout
        Return modSPICommands.SetWatchdogTimeout_500(bytWDT)
    End Function

    Public ReadOnly Property AMIS305xx_ReadWR() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadWR
        Get
            ' Each access of a read property calls the module routine again, so reading it twice
            ' performs two reads.
            Return modSPICommands.ReadWR_500
        End Get
    End Property

    Public Function AMIS305xx_SetCR0(ByVal bytCR0Data As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetCR0
        ' Splits the byte into its top three bits (0 to 7) and its low five bits (0 to 31). For
        ' 106 (0x6A): 106 \ 32 = 3, and 106 Mod 32 = 10.
        Return modSPICommands.SetCR0_500(CType(bytCR0Data \ 32, Byte), CType(bytCR0Data Mod 32, Byte))
    End Function

    Public Function AMIS305xx_SetSteppingMode(ByVal bytSteppingMode As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetSteppingMode
        Return modSPICommands.SetSteppingMode_500(bytSteppingMode)
    End Function

    Public Function AMIS305xx_SetCurrent(ByVal bytCurrent As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetCurrent
        Return modSPICommands.SetCurrent_500(bytCurrent)
    End Function

    Public ReadOnly Property AMIS305xx_ReadCR0() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadCR0
        Get
            Return modSPICommands.ReadCR0_500()
        End Get
    End Property

    Public Function AMIS305xx_SetCR1(ByVal bytCR1Data As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetCR1
        ' Takes bit 7, bit 6, bit 3, bit 2 and bits 1 to 0, and drops bits 5 and 4. For 138
        ' (0x8A): 138 \ 128 = 1; 138 \ 64 = 2, Mod 2 = 0; 138 \ 8 = 17, Mod 2 = 1; 138 \ 4 = 34,
        ' Mod 2 = 0; and 138 Mod 4 = 2.
        Return modSPICommands.SetCR1_500(CType(bytCR1Data \ 128, Byte), CType(bytCR1Data \ 64 Mod 2, Byte), CType(bytCR1Data \ 8 Mod 2, Byte), CType(bytCR1Data \ 4 Mod 2, Byte), CType(bytCR1Data Mod 4, Byte))
    End Function

    Public Function AMIS305xx_SetDirCtrl(ByVal bytDirCtrl As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetDirCtrl
        Return modSPICommands.SetDirCtrl_500(bytDirCtrl)
    End Function

    Public Function AMIS305xx_SetNXTPolarity(ByVal bytNXTP As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetNXTPolarity
        Return modSPICommands.SetNXTPolarity_500(bytNXTP)
    End Function

    Public Function AMIS305xx_SetPWMFrequency(ByVal bytPWMF As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetPWMFrequency
        Return modSPICommands.SetPWMFrequency_500(bytPWMF)
    End Function

    Public Function AMIS305xx_SetPWMJitter(ByVal bytPWMJ As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetPWMJitter
        Return modSPICommands.SetPWMJitter_500(bytPWMJ)
    End Function

    Public Function AMIS305xx_SetEMCSlope(ByVal bytEMC As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetEMCSlope
        Return modSPICommands.SetEMCSlope_500(bytEMC)
    End Function

    Public ReadOnly Property AMIS305xx_ReadCR1() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadCR1
        Get
            Return modSPICommands.ReadCR1_500
        End Get
    End Property

    Public Function AMIS305xx_SetCR2(ByVal bytCR2Data As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetCR2
        ' Takes bits 7, 6, 5 and 4 as single flags and drops the low nibble. For 160 (0xA0): 160 \
        ' 128 = 1; 160 \ 64 = 2, Mod 2 = 0; 160 \ 32 = 5, Mod 2 = 1; 160 \ 16 = 10, Mod 2 = 0.
        Return modSPICommands.SetCR2_500(CType(bytCR2Data \ 128, Byte), CType(bytCR2Data \ 64 Mod 2, Byte), CType(bytCR2Data \ 32 Mod 2, Byte), CType(bytCR2Data \ 16 Mod 2, Byte))
    End Function

    Public Function AMIS305xx_SetMotorEnable(ByVal bytMotEn As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetMotorEnable
        Return modSPICommands.SetMotorEnable_500(bytMotEn)
    End Function

    Public Function AMIS305xx_SetSleepMode(ByVal bytSlp As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetSleepMode
        Return modSPICommands.SetSleepMode_500(bytSlp)
    End Function

    Public Function AMIS305xx_SetSLAGain(ByVal bytSLAG As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetSLAGain
        Return modSPICommands.SetSLAGain_500(bytSLAG)
    End Function

    Public Function AMIS305xx_SetSLATransparency(ByVal bytSLAT As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetSLATransparency
        Return modSPICommands.SetSLATransparency_500(bytSLAT)
    End Function

    Public ReadOnly Property AMIS305xx_ReadCR2() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadCR2
        Get
            Return modSPICommands.ReadCR2_500
        End Get
    End Property

    Public Function AMIS305xx_SetCR3(ByVal bytCR3Data As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetCR3
        ' Takes bits 7 to 6, bits 5 to 4, bit 2 and bits 1 to 0, and drops bit 3. For 214 (0xD6):
        ' 214 \ 64 = 3; 214 \ 16 = 13, Mod 4 = 1; 214 \ 4 = 53, Mod 2 = 1; and 214 Mod 4 = 2.
        Return modSPICommands.SetCR3_500(CType(bytCR3Data \ 64, Byte), CType(bytCR3Data \ 16 Mod 4, Byte), CType(bytCR3Data \ 4 Mod 2, Byte), CType(bytCR3Data Mod 4, Byte))
    End Function

    Public Function AMIS305xx_SetModeControl(ByVal bytModeControl As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetModeControl
        Return modSPICommands.SetModeControl_500(bytModeControl)
    End Function

    Public Function AMIS305xx_SetDonMaskComp(ByVal bytDonMaskComp As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetDonMaskComp
        Return modSPICommands.SetDonMaskComp_500(bytDonMaskComp)
    End Function

    Public Function AMIS305xx_SetSwitchTimeTopBot(ByVal bytSwitchTimeTopBot As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetSwitchTimeTopBot
        Return modSPICommands.SetSwitchTimeTopBot_500(bytSwitchTimeTopBot)
    End Function

    Public Function AMIS305xx_SetCompBridgeActTime(ByVal bytCompBridgeActTime As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetCompBridgeActTime
        Return modSPICommands.SetCompBridgeActTime_500(bytCompBridgeActTime)
    End Function

    Public ReadOnly Property AMIS305xx_ReadCR3() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadCR3
        Get
            Return modSPICommands.ReadCR3_500
        End Get
    End Property

    Public ReadOnly Property AMIS305xx_ReadSR0() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadSR0
        Get
            ' The status register reads follow the same pattern: every access performs a fresh
            ' read and returns the module's array unchanged.
            Return modSPICommands.ReadSR0_500
        End Get
    End Property

    Public ReadOnly Property AMIS305xx_ReadSR1() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadSR1
        Get
            Return modSPICommands.ReadSR1_500
        End Get
    End Property

    Public ReadOnly Property AMIS305xx_ReadSR2() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadSR2
        Get
            Return modSPICommands.ReadSR2_500
        End Get
    End Property

    Public ReadOnly Property AMIS305xx_ReadSR3() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadSR3
        Get
            Return modSPICommands.ReadSR3_500
        End Get
    End Property

    Public Function AMIS305xx_SetMotorParamEx(ByVal bytRunCurrent As Byte, ByVal bytHoldCurrent As Byte, ByVal bytPWMF As Byte, ByVal bytPWMJ As Byte, ByVal bytEMC As Byte, ByVal bytVmin As Byte, ByVal bytVmax As Byte, ByVal bytAcc As Byte, ByVal bytStepMode As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetMotorParamEx
        ' The nine values are forwarded in the order received: run current, hold current, PWM
        ' frequency, PWM jitter, EMC slope, Vmin, Vmax, acceleration, then step mode.
        Return modCANCommands.SetMotorParamEx(bytRunCurrent, bytHoldCurrent, bytPWMF, bytPWMJ, bytEMC, bytVmin, bytVmax, bytAcc, bytStepMode)
    End Function

    Public ReadOnly Property AMIS305xx_GetMotorParamEx() As Byte() Implements Interfaces.IHost.AMIS305xx_GetMotorParamEx
        Get
            Return modCANCommands.GetMotorParamEx()
        End Get
    End Property

    Public ReadOnly Property AMIS305xx_GetFullStatus() As Integer() Implements Interfaces.IHost.AMIS305xx_GetFullStatus
        Get
            ' Unlike the extended status just below, this one returns an Integer array.
            Return modCANCommands.GetFullStatus()
        End Get
    End Property

    Public ReadOnly Property AMIS305xx_GetFullStatusEx() As Byte() Implements Interfaces.IHost.AMIS305xx_GetFullStatusEx
        Get
            Return modCANCommands.GetFullStatusEx()
        End Get
    End Property

    Public Function AMIS305xx_SetPosAbs(ByVal intTarPos As Integer) As Byte Implements Interfaces.IHost.AMIS305xx_SetPosAbs
        ' The target position is a full Integer, not a byte like most other arguments, and is
        ' forwarded unchanged.
        Return modCANCommands.SetPosAbs(intTarPos)
    End Function

    Public Function AMIS305xx_SetStallParam(ByVal bytAbsThr As Byte, ByVal bytDelThr As Byte, ByVal bytStallCount As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetStallParam
        ' The two thresholds and the stall count are forwarded in the same order they are
        ' received.
        Return modCANCommands.SetStallParam(bytAbsThr, bytDelThr, bytStallCount)
    End Function

    Public ReadOnly Property AMIS305xx_GetStallParam() As Byte() Implements Interfaces.IHost.AMIS305xx_GetStallParam
        Get
            Return modCANCommands.GetStallParam()
        End Get
    End Property

    Public Function AMIS305xx_SoftStop() As Byte Implements Interfaces.IHost.AMIS305xx_SoftStop
        ' The motion commands take no arguments and return the module's status byte.
        Return modCANCommands.SoftStop()
    End Function

    Public Function AMIS305xx_HardStop() As Byte Implements Interfaces.IHost.AMIS305xx_HardStop
        Return modCANCommands.HardStop()
    End Function

    Public Function AMIS305xx_ContinuousMotion() As Byte Implements Interfaces.IHost.AMIS305xx_ContinuousMotion
        Return modCANCommands.ContinuousMotion()
    End Function

    Public Function AMIS305xx_ResetPosition() As Byte Implements Interfaces.IHost.AMIS305xx_ResetPosition
        Return modCANCommands.ResetPosition()
    End Function

    Public Function EcuSimMkII_SelectChannel(ByVal bytChannel As Byte, ByVal bytChannelMode As Byte, ByVal bytListener As Byte) As Byte Implements Interfaces.IHost.EcuSimMkII_SelectChannel
        ' Channel, mode and listener flag are forwarded in that order to the interface-board
        ' module.
        Return modEcuSimMkII.SelectChannel(bytChannel, bytChannelMode, bytListener)
    End Function

    Public ReadOnly Property EcuSimMkII_GetStatus() As Integer() Implements Interfaces.IHost.EcuSimMkII_GetStatus
        Get
            ' The speed and status getters each call the module on every access and return its
            ' Integer array.
            Return modEcuSimMkII.ReadEcuSimStatus
        End Get
    End Property

    Public ReadOnly Property EcuSimMkII_GetSPISpeed() As Integer() Implements Interfaces.IHost.EcuSimMkII_GetSPISpeed
        Get
            Return modEcuSimMkII.GetSPISpeed
        End Get
    End Property

    Public ReadOnly Property EcuSimMkII_GetCANSpeed() As Integer() Implements Interfaces.IHost.EcuSimMkII_GetCANSpeed
        Get
            Return modEcuSimMkII.GetCANSpeed
        End Get
    End Property

    Public ReadOnly Property EcuSimMkII_GetI2CSpeed() As Integer() Implements Interfaces.IHost.EcuSimMkII_GetI2CSpeed
        Get
            Return modEcuSimMkII.GetI2CSpeed
        End Get
    End Property

    Public ReadOnly Property EcuSimMkII_GetLINSpeed() As Integer() Implements Interfaces.IHost.EcuSimMkII_GetLINSpeed
        Get
            Return modEcuSimMkII.GetLINSpeed
        End Get
    End Property

    Public Function EcuSimMkII_SPIConfig(ByVal intBaudrate As Integer, ByVal bytWordLength As Byte, ByVal bytClkPhase As Byte, ByVal bytClkPolarity As Byte) As Byte Implements Interfaces.IHost.EcuSimMkII_SPIConfig
        ' The baud rate is an Integer, while the word length and clock settings are bytes.
        Return modEcuSimMkII.SPIConfig(intBaudrate, bytWordLength, bytClkPhase, bytClkPolarity)
    End Function

    Public Function EcuSimMkII_CANConfig(ByVal intBaudrate As Integer, ByVal bytSJW As Byte, ByVal bytTSEG1 As Byte, ByVal bytTSEG2 As Byte, ByVal bytIDType As Byte, ByVal intFilterLow As Byte, ByVal intFilterHigh As Byte) As Byte Implements Interfaces.IHost.EcuSimMkII_CANConfig
        ' Both filter parameters are typed Byte, so each is limited to 0 to 255 at this boundary.
        Return modEcuSimMkII.CANConfig(intBaudrate, bytSJW, bytTSEG1, bytTSEG2, bytIDType, intFilterLow, intFilterHigh)
    End Function

    Public Function EcuSimMkII_I2CConfig(ByVal intBaudrate As Integer, ByVal bytAddressingMode As Byte, ByVal intAddress As Integer, ByVal bytIgnoreGenCalls As Byte) As Byte Implements Interfaces.IHost.EcuSimMkII_I2CConfig
        ' The address is an Integer, so it is not limited to a byte here.
        Return modEcuSimMkII.I2CConfig(intBaudrate, bytAddressingMode, intAddress, bytIgnoreGenCalls)
    End Function

    Public Function EcuSimMkII_LINConfig(ByVal intBaudrate As Integer, ByVal bytCRCType As Byte) As Byte Implements Interfaces.IHost.EcuSimMkII_LINConfig
        Return modEcuSimMkII.LINConfig(intBaudrate, bytCRCType)
    End Function

    Public Function I2C_SetMotorParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, _
    ByVal bytVmin As Byte, ByVal intSecPos As Integer, ByVal bytShaft As Byte, ByVal bytAcc As Byte, _
    ByVal bytPWMFreq As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytPWMJEn As Byte) As Byte Implements Interfaces.IHost.I2C_SetMotorParam
        ' The I2C and LIN motor-parameter members share one parameter list and differ only in the
        ' module routine they call. The device address always comes first.
        Return modI2CLINCommands.I2CSetMotorParam(bytAddress, bytIrun, bytIhold, bytVmax, bytVmin, intSecPos, _
                                bytShaft, bytAcc, bytPWMFreq, bytAccShape, bytStepMode, bytPWMJEn)
    End Function

    Public Function I2C_GetFullStatus1(ByVal bytAddress As Byte) As Byte() Implements Interfaces.IHost.I2C_GetFullStatus1
        ' Returns the module's byte array for the addressed device, as received.
        Return modI2CLINCommands.I2CGetFullStatus1(bytAddress)
    End Function

    Public Function I2C_SetPosition(ByVal bytAddress As Byte, ByVal intPosition As Integer) As Byte Implements Interfaces.IHost.I2C_SetPosition
        ' The position is an Integer, forwarded with the device address.
        Return modI2CLINCommands.I2CSetPosition(bytAddress, intPosition)
    End Function

    Public Function I2C_SetStallParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, _
    ByVal bytVmin As Byte, ByVal bytMinSamples As Byte, ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytAbsThr As Byte, _
    ByVal bytDelThr As Byte, ByVal bytFS2StallEn As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytDC100En As Byte, _
    ByVal bytPWMJen As Byte) As Byte Implements Interfaces.IHost.I2C_SetStallParam
        ' Fifteen values are forwarded in declaration order; a new field must be added at the same
        ' position in both this member and its LIN twin.
        Return modI2CLINCommands.I2CSetStallParam(bytAddress, bytIrun, bytIhold, bytVmax, bytVmin, bytMinSamples, bytShaft, bytAcc, _
                                bytAbsThr, bytDelThr, bytFS2StallEn, bytAccShape, bytStepMode, bytDC100En, bytPWMJen)
    End Function

    Public Function I2C_ResetPosition(ByVal bytAddress As Byte) As Byte Implements Interfaces.IHost.I2C_ResetPosition
        ' The reset for one device takes only its address.
        Return modI2CLINCommands.I2CResetPosition(bytAddress)
    End Function

    Public Function LIN_SetMotorParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, _
    ByVal bytVmin As Byte, ByVal intSecPos As Integer, ByVal bytShaft As Byte, ByVal bytAcc As Byte, _
    ByVal bytPWMFreq As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytPWMJEn As Byte) As Byte Implements Interfaces.IHost.LIN_SetMotorParam
        ' Mirrors I2C_SetMotorParam, with the same argument order sent through the LIN routine.
        Return modI2CLINCommands.LINSetMotorParam(bytAddress, bytIrun, bytIhold, bytVmax, bytVmin, intSecPos, _
                                bytShaft, bytAcc, bytPWMFreq, bytAccShape, bytStepMode, bytPWMJEn)
    End Function

    Public Function LIN_GetFullStatus1(ByVal bytAddress As Byte) As Byte() Implements Interfaces.IHost.LIN_GetFullStatus1
        ' Same shape as the I2C full-status read, routed through the LIN routine.
        Return modI2CLINCommands.LINGetFullStatus1(bytAddress)
    End Function

    Public Function LIN_SetPosition(ByVal bytAddress As Byte, ByVal intPosition As Integer) As Byte Implements Interfaces.IHost.LIN_SetPosition
        ' Same as the I2C position setter, over LIN.
        Return modI2CLINCommands.LINSetPosition(bytAddress, intPosition)
    End Function

    Public Function LIN_SetStallParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, _
    ByVal bytVmin As Byte, ByVal bytMinSamples As Byte, ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytAbsThr As Byte, _
    ByVal bytDelThr As Byte, ByVal bytFS2StallEn As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytDC100En As Byte, _
    ByVal bytPWMJen As Byte) As Byte Implements Interfaces.IHost.LIN_SetStallParam
        ' Same fifteen arguments in the same order as the I2C stall setter.
        Return modI2CLINCommands.LINSetStallParam(bytAddress, bytIrun, bytIhold, bytVmax, bytVmin, bytMinSamples, bytShaft, bytAcc, _
                                bytAbsThr, bytDelThr, bytFS2StallEn, bytAccShape, bytStepMode, bytDC100En, bytPWMJen)
    End Function

    Public Function LIN_AssignID(ByVal bytAddress As Byte, ByVal bytDynID1 As Byte, ByVal bytROMP1 As Byte, ByVal bytDynID2 As Byte, _
    ByVal bytROMP2 As Byte, ByVal bytDynID3 As Byte, ByVal bytROMP3 As Byte, ByVal bytDynID4 As Byte, _
    ByVal bytROMP4 As Byte) As Byte Implements Interfaces.IHost.LIN_AssignID
        ' The four dynamic ID and ROMP pairs are forwarded in pairs, first through fourth, after
        ' the address.
        Return modI2CLINCommands.LINAssignID(bytAddress, bytDynID1, bytROMP1, bytDynID2, bytROMP2, bytDynID3, bytROMP3, bytDynID4, bytROMP4)
    End Function

    Public Function LIN_ResetPosition(ByVal bytAddress As Byte) As Byte Implements Interfaces.IHost.LIN_ResetPosition
        ' Same as the I2C position reset, over LIN.
        Return modI2CLINCommands.LINResetPosition(bytAddress)
    End Function

End Class
