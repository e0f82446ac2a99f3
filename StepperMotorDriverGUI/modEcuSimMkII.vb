''' <summary>
''' Wraps a COM EcuSim MkII interface object for the GUI and reports the result of each call as a
''' byte status code, where 0 means success and &amp;HFF means an exception was caught and shown.
''' LoadComObject must run first to create the object. ConnectEcuSim then records a minimum firmware
''' version, connects and checks the device's version. The speed, configuration and transfer methods
''' reconnect on demand, using that stored minimum, whenever the OnConnected/OnDisconnected events
''' have left the module marked disconnected. Successful configuration calls cache their settings in
''' module fields, which OnConnected can send back to the device after a reconnect.
''' </summary>
Module modEcuSimMkII
    ''' <summary>
    ''' Stays Nothing until LoadComObject succeeds. Until then every call through it throws, and the
    ''' method's catch returns &amp;HFF.
    ''' </summary>
    Private WithEvents MotorController As AmisEcuSimMKIILib.AmisEcuSimMkII
    ''' <summary>
    ''' Only the OnConnected and OnDisconnected event handlers change this flag; the other methods
    ''' read it to decide whether to reconnect first.
    ''' </summary>
    Private mblnConnected As Boolean = False

    'Default Values
    Public mintLINBaudrate As Integer = 19200
    Public mintI2CBaudrate As Integer = 200000
    Public mintSPIBaudrate As Integer = 1000
    Public mintCANBaudrate As Integer = 500
    Public mintW2Baudrate As Integer = 100
    ''' <summary>
    ''' Values follow the WordLength enum below, so 1 selects SPI_08. OnConnected sends this field
    ''' back to the device together with the other SPI fields.
    ''' </summary>
    Private mbytWordLength As Byte = 1 ' 8bit
    Private mbytClkPhase As Byte = 0 'First Phase
    Private mbytClkPolarity As Byte = 0
    ''' <summary>
    ''' The CAN timing and filter fields below hold the last settings the device accepted.
    ''' OnConnected passes them to CANConfig when it restores settings.
    ''' </summary>
    Private mbytSyncJumpWidth As Byte = 1
    Private mbytTimeSegment1 As Byte = 5
    Private mbytTimeSegment2 As Byte = 2
    Private mbytIDType As Byte = 0
    Private mintFilterLow As Integer = 0
    Private mintFilterHigh As Integer = 1023
    ''' <summary>
    ''' The I2C and LIN fields are written only after a successful I2CConfig or LINConfig;
    ''' OnConnected never sends them back.
    ''' </summary>
    Private mbytAddressMode As Byte = 0
    Private mintAddress As Integer = 0
    Private mbytIgnoreGenCalls As Byte = 0
    Private mbytCRCType As Byte = 0

    'Public Vars
    Public mbytMinEcuSimVersion As Byte 'Minimum Version which is required of the EcuSim (set by ConnectECuSim)
    Private mbytEcuSimVersion As Byte
    ''' <summary>
    ''' DisconnectEcuSim resets this to 0, and GetEcuSimStatus refills it. OnConnected uses 0 to
    ''' decide between reading status and restoring cached settings.
    ''' </summary>
    Public mbytEcuSimFlags As Byte
    ''' <summary>
    ''' Updated only by a successful SelectChannel or by GetEcuSimStatus, so it tracks the channel
    ''' last confirmed by the device.
    ''' </summary>
    Public mbytChannel As Byte
    Public mbytChannelMode As Byte
    Public mbytListener As Byte

#Region "Enums"
    Enum Channel
        NONE = 0
        LIN = 1
        I2C = 2
        SPI = 3
        CAN = 4
        W2 = 5
    End Enum

    Enum Listener
        NONE = 0
        LIN = 1
        I2C = 2
        SPI = 3
        CAN = 4
        W2 = 5
    End Enum

    ''' <summary>
    ''' MASTER is the only mode defined here, so callers of SelectChannel are limited to master
    ''' operation unless a raw byte is passed.
    ''' </summary>
    Enum ChannelMode
        MASTER = 0
    End Enum

    Enum WordLength
        SPI_16 = 0 '16Bit
        SPI_08 = 1 '8Bit
    End Enum

    Enum ClkPhase
        First = 0
        Second = 1
    End Enum

    Enum ClkPolarity
        Low = 0
        High = 1
    End Enum

    Enum IDType
        Standard = 0
        Extended = 1
    End Enum

    Enum AddressingMode
        Standard = 0
        Extended = 1
    End Enum

    Enum GeneralCallHandling
        Process = 0
        Ignore = 1
    End Enum

    Enum CRCType
        Standard = 0
        Enhanced = 1
    End Enum
#End Region

    ''' <summary>
    ''' Creates the COM object from its ProgID. It returns False after showing an error if the
    ''' component cannot be created, and True otherwise.
    ''' </summary>
    Public Function LoadComObject() As Boolean
        Try
            'Create EcuSim object
            MotorController = CreateObject("AmisEcuSimMkIILibrary.AmisEcuSimMkII")
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "Please, make sure that COM-object is installed. Software will be closed.", "Error EcuSim MkII COM-object!")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Returns 0 on success. Otherwise it returns the device's connect code, a nonzero code from
    ''' the version read, &amp;HFF on an exception, or &amp;HFE if the firmware is older than the
    ''' minimum. Example: minimum 3 and device version 2 give a disconnect and &amp;HFE.
    ''' </summary>
    Public Function ConnectEcuSim(ByVal bytMinEcuSimVersion As Byte) As Byte
        Dim bytReturn As Byte

        ' Stored before connecting so that later on-demand reconnects in the other methods reuse
        ' the same minimum, even if this connect attempt fails.
        mbytMinEcuSimVersion = bytMinEcuSimVersion

        Try
            'Connect to EcuSim
            MotorController.EcuSim_Connect(bytReturn)
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ConnectEcuSim Error")
            Return &HFF
        End Try

        If bytReturn <> &H0 Then
            Return bytReturn
        End If

        ' GetEcuSimVersion fills mbytEcuSimVersion, which the comparison below depends on.
        bytReturn = GetEcuSimVersion() ' see how things currently stand

        'see if we are still good to go
        If bytReturn <> &H0 Then
            'not happy
            DisconnectEcuSim()
            Return bytReturn
        Else
            If mbytEcuSimVersion < mbytMinEcuSimVersion Then
                'Version outdated
                DisconnectEcuSim()
                Return &HFE
            End If
        End If

        Return bytReturn
    End Function

    ''' <summary>
    ''' Returns the device's disconnect code, or &amp;HFF if the call throws. The flags are cleared
    ''' only when the disconnect call does not throw.
    ''' </summary>
    Public Function DisconnectEcuSim() As Byte
        Dim bytReturn As Byte

        Try
            MotorController.EcuSim_Disconnect(bytReturn)
            mbytEcuSimFlags = &H0
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "DisconnectEcuSim Error")
            bytReturn = &HFF
        End Try

        Return bytReturn
    End Function

    ''' <summary>
    ''' Runs when the device reports a connection. It either reads the device status into the module
    ''' fields or, if flags are already set, sends back the cached channel, SPI and CAN settings.
    ''' </summary>
    Private Sub MotorController_OnConnected() Handles MotorController.OnConnected
        Dim bytReturn As Byte

        ' Set before the calls below because SelectChannel, SPIConfig and CANConfig check this
        ' flag. Setting it afterwards would make them start a second ConnectEcuSim from inside the
        ' event.
        mblnConnected = True

        ' Flags are 0 after DisconnectEcuSim or at startup, so a fresh connection takes the
        ' device's own settings instead of pushing the defaults held in this module.
        If mbytEcuSimFlags = 0 Then
            bytReturn = GetEcuSimStatus()
            ShowError(bytReturn, "MotorController_OnConnected Error", True)
        Else
            ' The result of SelectChannel is ignored, unlike the SPI and CAN results that follow.
            Call SelectChannel(mbytChannel, mbytChannelMode, mbytListener)
            bytReturn = SPIConfig(mintSPIBaudrate, mbytWordLength, mbytClkPhase, mbytClkPolarity)
            ShowError(bytReturn, "MotorController_OnConnected Error", True)
            bytReturn = CANConfig(mintCANBaudrate, mbytSyncJumpWidth, mbytTimeSegment1, mbytTimeSegment2, mbytIDType, mintFilterLow, mintFilterHigh)
            ShowError(bytReturn, "MotorController_OnConnected Error", True)
        End If
    End Sub

    Private Sub MotorController_OnDisconnected() Handles MotorController.OnDisconnected
        mblnConnected = False
    End Sub

    ''' <summary>
    ''' Writes the version, flags, all five baud rates, channel and listener straight into the
    ''' module fields, replacing any cached or default values.
    ''' </summary>
    Private Function GetEcuSimStatus() As Byte
        Dim bytReturn As Byte

        Try
            MotorController.EcuSim_Get_Status(mbytEcuSimVersion, mbytEcuSimFlags, mintLINBaudrate, mintI2CBaudrate, mintSPIBaudrate, mintCANBaudrate, mintW2Baudrate, mbytChannel, mbytListener, bytReturn)
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "GetEcuSimStatus Error")
            Return &HFF
        End Try

        Return bytReturn
    End Function

    ''' <summary>
    ''' Result layout: [0] return code, [1] version, [2] flags, [3] LIN, [4] I2C, [5] SPI, [6] CAN,
    ''' [7] W2 baud rate, [8] channel, [9] listener. It neither connects on demand nor touches
    ''' module state.
    ''' </summary>
    Public Function ReadEcuSimStatus() As Integer()
        Dim bytEcuSimFlags As Byte
        Dim intLINBaudrate As Integer
        Dim intI2CBaudrate As Integer
        Dim intSPIBaudrate As Integer
        Dim intCANBaudrate As Integer
        Dim intW2Baudrate As Integer
        Dim bytChannel As Byte
        Dim bytListener As Byte
        Dim bytVersion As Byte
        Dim bytReturn As Byte
        Dim savInfo() As Integer

        Try
            MotorController.EcuSim_Get_Status(bytVersion, bytEcuSimFlags, intLINBaudrate, intI2CBaudrate, intSPIBaudrate, intCANBaudrate, intW2Baudrate, bytChannel, bytListener, bytReturn)
            ReDim savInfo(0 To 9)
            savInfo(0) = bytReturn 'function return value
            savInfo(1) = bytVersion
            savInfo(2) = bytEcuSimFlags
            savInfo(3) = intLINBaudrate
            savInfo(4) = intI2CBaudrate
            savInfo(5) = intSPIBaudrate
            savInfo(6) = intCANBaudrate
            savInfo(7) = intW2Baudrate
            savInfo(8) = bytChannel
            savInfo(9) = bytListener
            Return savInfo
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadEcuSimStatus Error")
            ' On an exception the array has only the &HFF code, so callers that index past 0 will
            ' throw.
            ReDim savInfo(0 To 0)
            savInfo(0) = &HFF
            Return savInfo
        End Try
    End Function

    ''' <summary>
    ''' Unlike GetEcuSimStatus, only the version lands in a module field; the other outputs go to
    ''' locals and are discarded.
    ''' </summary>
    Private Function GetEcuSimVersion() As Byte
        Dim bytReturn As Byte

        Dim bytEcuSimFlags As Byte
        Dim intLINBaudrate As Integer
        Dim intI2CBaudrate As Integer
        Dim intSPIBaudrate As Integer
        Dim intCANBaudrate As Integer
        Dim intW2Baudrate As Integer
        Dim bytChannel As Byte
        Dim bytListener As Byte

        Try
            MotorController.EcuSim_Get_Status(mbytEcuSimVersion, bytEcuSimFlags, intLINBaudrate, intI2CBaudrate, intSPIBaudrate, intCANBaudrate, intW2Baudrate, bytChannel, bytListener, bytReturn)
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "GetEcuSimVersion Error")
            Return &HFF
        End Try

        Return bytReturn
    End Function

    ''' <summary>
    ''' Returns [return code, version] on success, or the single byte &amp;HFF if the call throws.
    ''' It does not connect on demand.
    ''' </summary>
    Public Function GetFirmwareVersion() As Byte()
        Dim bytEcuSimFlags As Byte
        Dim intLINBaudrate As Integer
        Dim intI2CBaudrate As Integer
        Dim intSPIBaudrate As Integer
        Dim intCANBaudrate As Integer
        Dim intW2Baudrate As Integer
        Dim bytChannel As Byte
        Dim bytListener As Byte
        Dim bytVersion As Byte
        Dim bytReturn As Byte
        Dim bytErrReturn() As Byte

        Try
            MotorController.EcuSim_Get_Status(bytVersion, bytEcuSimFlags, intLINBaudrate, intI2CBaudrate, intSPIBaudrate, intCANBaudrate, intW2Baudrate, bytChannel, bytListener, bytReturn)
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "GetFirmwareVersion Error")
            ReDim bytErrReturn(0)
            bytErrReturn(0) = &HFF
            Return bytErrReturn
        End Try

        Dim bytVersionTemp() As Byte
        ReDim bytVersionTemp(1)
        bytVersionTemp(0) = bytReturn
        bytVersionTemp(1) = bytVersion
        Return bytVersionTemp
    End Function

    ''' <summary>
    ''' Returns [code, SPI baud rate]. A connect failure gives a one-element array holding &amp;HFC
    ''' or the connect code.
    ''' </summary>
    Public Function GetSPISpeed() As Integer()
        Dim intStatus() As Integer
        Dim bytReturn As Byte

        If Not mblnConnected Then
            ' The same reconnect block appears in every method below. &HFC means ConnectEcuSim was
            ' never given a nonzero minimum, and any other nonzero value is passed back from
            ' ConnectEcuSim.
            If mbytMinEcuSimVersion = Nothing Then
                ReDim intStatus(0 To 0)
                intStatus(0) = &HFC
                Return intStatus
            Else
                bytReturn = ConnectEcuSim(mbytMinEcuSimVersion)
                If bytReturn <> &H0 Then
                    ReDim intStatus(0 To 0)
                    intStatus(0) = bytReturn
                    Return intStatus
                End If
            End If
        End If

        Try
            intStatus = ReadEcuSimStatus()

            ' Moves the SPI rate from index 5 into slot 1, then shrinks the array to two elements.
            ' If ReadEcuSimStatus failed, its one-element array makes this index throw, and the
            ' catch below returns &HFF.
            intStatus(1) = intStatus(5)
            ReDim Preserve intStatus(0 To 1)

            Return intStatus
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "GetSPISpeed Error")
            ReDim intStatus(0 To 0)
            intStatus(0) = &HFF
            Return intStatus
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as GetSPISpeed, taking the CAN rate from index 6 of the status array.
    ''' </summary>
    Public Function GetCANSpeed() As Integer()
        Dim intStatus() As Integer
        Dim bytReturn As Byte

        If Not mblnConnected Then
            If mbytMinEcuSimVersion = Nothing Then
                ReDim intStatus(0 To 0)
                intStatus(0) = &HFC
                Return intStatus
            Else
                bytReturn = ConnectEcuSim(mbytMinEcuSimVersion)
                If bytReturn <> &H0 Then
                    ReDim intStatus(0 To 0)
                    intStatus(0) = bytReturn
                    Return intStatus
                End If
            End If
        End If

        Try
            intStatus = ReadEcuSimStatus()

            intStatus(1) = intStatus(6)
            ReDim Preserve intStatus(0 To 1)

            Return intStatus
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "GetCANSpeed Error")
            ReDim intStatus(0 To 0)
            intStatus(0) = &HFF
            Return intStatus
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as GetSPISpeed, taking the I2C rate from index 4 of the status array.
    ''' </summary>
    Public Function GetI2CSpeed() As Integer()
        Dim intStatus() As Integer
        Dim bytReturn As Byte

        If Not mblnConnected Then
            If mbytMinEcuSimVersion = Nothing Then
                ReDim intStatus(0 To 0)
                intStatus(0) = &HFC
                Return intStatus
            Else
                bytReturn = ConnectEcuSim(mbytMinEcuSimVersion)
                If bytReturn <> &H0 Then
                    ReDim intStatus(0 To 0)
                    intStatus(0) = bytReturn
                    Return intStatus
                End If
            End If
        End If

        Try
            intStatus = ReadEcuSimStatus()

            intStatus(1) = intStatus(4)
            ReDim Preserve intStatus(0 To 1)

            Return intStatus
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "GetI2CSpeed Error")
            ReDim intStatus(0 To 0)
            intStatus(0) = &HFF
            Return intStatus
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as GetSPISpeed, taking the LIN rate from index 3 of the status array.
    ''' </summary>
    Public Function GetLINSpeed() As Integer()
        Dim intStatus() As Integer
        Dim bytReturn As Byte

        If Not mblnConnected Then
            If mbytMinEcuSimVersion = Nothing Then
                ReDim intStatus(0 To 0)
                intStatus(0) = &HFC
                Return intStatus
            Else
                bytReturn = ConnectEcuSim(mbytMinEcuSimVersion)
                If bytReturn <> &H0 Then
                    ReDim intStatus(0 To 0)
                    intStatus(0) = bytReturn
                    Return intStatus
                End If
            End If
        End If

        Try
            intStatus = ReadEcuSimStatus()

            intStatus(1) = intStatus(3)
            ReDim Preserve intStatus(0 To 1)

            Return intStatus
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "GetLINSpeed Error")
            ReDim intStatus(0 To 0)
            intStatus(0) = &HFF
            Return intStatus
        End Try
    End Function

    ''' <summary>
    ''' Values follow the Channel, ChannelMode and Listener enums. They are cached only when the
    ''' device returns 0, so the module fields keep the last accepted selection.
    ''' </summary>
    Public Function SelectChannel(ByVal bytChannel As Byte, ByVal bytChannelMode As Byte, ByVal bytListener As Byte) As Byte
        Dim bytReturn As Byte

        If Not mblnConnected Then
            If mbytMinEcuSimVersion = Nothing Then
                Return &HFC
            Else
                bytReturn = ConnectEcuSim(mbytMinEcuSimVersion)
                If bytReturn <> &H0 Then
                    Return bytReturn
                End If
            End If
        End If

        Try
            MotorController.EcuSim_Select_Channel(bytChannel, bytChannelMode, bytListener, bytReturn)
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "SelectChannel Error")
            Return &HFF
        End Try

        If bytReturn = &H0 Then
            mbytChannel = bytChannel
            mbytChannelMode = bytChannelMode
            mbytListener = bytListener
        End If

        Return bytReturn
    End Function

    ''' <summary>
    ''' WordLength, ClkPhase and ClkPolarity take values from the enums of the same names. The
    ''' cached fields change only when the device returns 0, and OnConnected sends them back after a
    ''' reconnect.
    ''' </summary>
    Public Function SPIConfig(ByVal intBaudrate As Integer, ByVal bytWordLength As Byte, ByVal bytClkPhase As Byte, ByVal bytClkPolarity As Byte) As Byte
        Dim bytReturn As Byte

        If Not mblnConnected Then
            If mbytMinEcuSimVersion = Nothing Then
                Return &HFC
            Else
                bytReturn = ConnectEcuSim(mbytMinEcuSimVersion)
                If bytReturn <> &H0 Then
                    Return bytReturn
                End If
            End If
        End If

        Try
            MotorController.EcuSim_Spi_Config(intBaudrate, bytWordLength, bytClkPhase, bytClkPolarity, bytReturn)
        Catch exThread As Threading.ThreadAbortException 'Prevent ThreadAbortException
            'Do Nothing
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "SPIConfig Error")
            Return &HFF
        End Try

        If bytReturn = &H0 Then
            mintSPIBaudrate = intBaudrate
            mbytWordLength = bytWordLength
            mbytClkPhase = bytClkPhase
            mbytClkPolarity = bytClkPolarity
        End If

        Return bytReturn
    End Function

    ''' <summary>
    ''' IDType takes values from the IDType enum. All seven settings are cached together only on a 0
    ''' return, so the cache never mixes old and new CAN settings.
    ''' </summary>
    Public Function CANConfig(ByVal intBaudrate As Integer, ByVal bytSyncJumpWidth As Byte, ByVal bytTimeSegment1 As Byte, ByVal bytTimeSegment2 As Byte, ByVal bytIDType As Byte, ByVal intFilterLow As Integer, ByVal intFilterHigh As Integer) As Byte
        Dim bytReturn As Byte

        If Not mblnConnected Then
            If mbytMinEcuSimVersion = Nothing Then
                Return &HFC
            Else
                bytReturn = ConnectEcuSim(mbytMinEcuSimVersion)
                If bytReturn <> &H0 Then
                    Return bytReturn
                End If
            End If
        End If

        Try
            MotorController.EcuSim_Can_Config(intBaudrate, bytSyncJumpWidth, bytTimeSegment1, bytTimeSegment2, bytIDType, intFilterLow, intFilterHigh, bytReturn)
        Catch exThread As Threading.ThreadAbortException 'Prevent ThreadAbortException
            'Do Nothing
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "CANConfig Error")
            Return &HFF
        End Try

        If bytReturn = &H0 Then
            mintCANBaudrate = intBaudrate
            mbytSyncJumpWidth = bytSyncJumpWidth
            mbytTimeSegment1 = bytTimeSegment1
            mbytTimeSegment2 = bytTimeSegment2
            mbytIDType = bytIDType
            mintFilterLow = intFilterLow
            mintFilterHigh = intFilterHigh
        End If

        Return bytReturn
    End Function

    ''' <summary>
    ''' AddressMode and IgnoreGenCalls take values from the AddressingMode and GeneralCallHandling
    ''' enums. The settings are cached only on a 0 return.
    ''' </summary>
    Public Function I2CConfig(ByVal intBaudrate As Integer, ByVal bytAddressMode As Byte, ByVal intAddress As Integer, ByVal bytIgnoreGenCalls As Byte) As Byte
        Dim bytReturn As Byte

        If Not mblnConnected Then
            If mbytMinEcuSimVersion = Nothing Then
                Return &HFC
            Else
                bytReturn = ConnectEcuSim(mbytMinEcuSimVersion)
                If bytReturn <> &H0 Then
                    Return bytReturn
                End If
            End If
        End If

        Try
            MotorController.EcuSim_I2c_Config(intBaudrate, bytAddressMode, intAddress, bytIgnoreGenCalls, bytReturn)
        Catch exThread As Threading.ThreadAbortException 'Prevent ThreadAbortException
            'Do Nothing
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "I²CConfig Error")
            Return &HFF
        End Try

        If bytReturn = &H0 Then
            mintI2CBaudrate = intBaudrate
            mbytAddressMode = bytAddressMode
            mintAddress = intAddress
            mbytIgnoreGenCalls = bytIgnoreGenCalls
        End If

        Return bytReturn
    End Function

    ''' <summary>
    ''' CRCType takes values from the CRCType enum. The baud rate and CRC type are cached together
    ''' only on a 0 return.
    ''' </summary>
    Public Function LINConfig(ByVal intBaudrate As Integer, ByVal bytCRCType As Byte) As Byte
        Dim bytReturn As Byte

        If Not mblnConnected Then
            If mbytMinEcuSimVersion = Nothing Then
                Return &HFC
            Else
                bytReturn = ConnectEcuSim(mbytMinEcuSimVersion)
                If bytReturn <> &H0 Then
                    Return bytReturn
                End If
            End If
        End If

        Try
            MotorController.EcuSim_Lin_Config(intBaudrate, bytCRCType, bytReturn)
        Catch exThread As Threading.ThreadAbortException 'Prevent ThreadAbortException
            'Do Nothing
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "LINConfig Error")
            Return &HFF
        End Try

        If bytReturn = &H0 Then
            mintLINBaudrate = intBaudrate
            mbytCRCType = bytCRCType
        End If

        Return bytReturn
    End Function

    ''' <summary>
    ''' Sends bytDataIn and returns the device's return code followed by the received buffer. The
    ''' receive size depends on the message kind. Connect failures and exceptions return a single
    ''' status byte.
    ''' </summary>
    Public Function SendReadData(ByVal bytDataIn() As Byte, Optional ByVal CANMessage As Boolean = False, Optional ByVal bytLength As Byte = Nothing, Optional ByVal I2CLINMessage As Boolean = False) As Byte()
        Dim bytReturn As Byte
        Dim bytDataOut As Byte()
        Dim bytArrayOut() As Byte
        Dim bytErrorReturn() As Byte
        Dim n As Integer

        If Not mblnConnected Then
            ' Same reconnect rule as the other methods, but the status goes into a one-byte array
            ' because this function returns the data buffer.
            If mbytMinEcuSimVersion = Nothing Then
                ReDim bytErrorReturn(0 To 0)
                bytErrorReturn(0) = &HFC
                Return bytErrorReturn
            Else
                ReDim bytErrorReturn(0 To 0)
                bytErrorReturn(0) = ConnectEcuSim(mbytMinEcuSimVersion)
                If bytErrorReturn(0) <> &H0 Then
                    Return bytErrorReturn
                End If
            End If
        End If

        If CANMessage Then
            ' Example: bytLength 8 gives indices 0..10, which is 11 receive bytes. Because
            ' bytLength defaults to 0, a CAN call without a length gets 3 bytes.
            ReDim bytDataOut(0 To (bytLength + 2)) 'ONLY length byte, not the id bytes and not the return byte
        ElseIf I2CLINMessage Then
            ' Allocates bytLength + 1 bytes, for example 5 bytes when bytLength is 4.
            ReDim bytDataOut(0 To (bytLength))
        Else
            ' For other messages the receive buffer is the same size as the sent data.
            ReDim bytDataOut(0 To UBound(bytDataIn))
        End If

        Try
            MotorController.EcuSim_Master_Request_Byte_Transfer(bytDataIn, bytDataOut, bytReturn)
        Catch exThread As Threading.ThreadAbortException 'Prevent ThreadAbortException
            'Do Nothing
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadSendData Error")
            ReDim bytErrorReturn(0 To 0)
            bytErrorReturn(0) = &HFF
            Return bytErrorReturn
        End Try

        'return code as first byte
        ReDim bytArrayOut(0 To (UBound(bytDataOut) + 1))
        bytArrayOut(0) = bytReturn

        ' Shifts each received byte up by one index, so bytDataOut(0) ends up at bytArrayOut(1).
        For n = 1 To (UBound(bytDataOut) + 1)
            bytArrayOut(n) = bytDataOut(n - 1)
        Next

        Return bytArrayOut 'This should give the complete array containing all data, including initial control flag(s)
    End Function

    ''' <summary>
    ''' Transmit-only counterpart of SendReadData: no receive buffer is allocated, and only the
    ''' device's return code, &amp;HFC, a connect code or &amp;HFF comes back.
    ''' </summary>
    Public Function SendData(ByVal bytDataIn() As Byte) As Byte
        Dim bytReturn As Byte

        If Not mblnConnected Then
            If mbytMinEcuSimVersion = Nothing Then
                Return &HFC
            Else
                Dim bytTemp() As Byte
                ReDim bytTemp(0)
                bytTemp(0) = ConnectEcuSim(mbytMinEcuSimVersion)
                If bytTemp(0) <> &H0 Then
                    Return bytTemp(0)
                End If
            End If
        End If

        Try
            MotorController.EcuSim_Master_Request_Byte_Transmit(bytDataIn, bytReturn)
        Catch exThread As Threading.ThreadAbortException 'Prevent ThreadAbortException
            'Do Nothing
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadSendData Error")
            Return &HFF
        End Try

        Return bytReturn
    End Function
End Module
