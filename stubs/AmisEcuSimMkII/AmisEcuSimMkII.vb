' Stand-in for the COM library of the EcuSim MkII USB bus adapter (ProgId
' "AmisEcuSimMkIILibrary.AmisEcuSimMkII"). The adapter can't be had here, so this class plays the
' bus peers in memory: the AMIS-305xx SPI register file, the AMIS-30624 look-alike motor module on
' CAN, and motor drivers on I2C and LIN (one per slave address). It lets the program run and be
' tested without the device. It has only the members modEcuSimMkII.vb calls; the frames are the
' ones built in modCANCommands.vb and modI2CLINCommands.vb.
'
' Return codes (ret, the last argument of every call). Nothing here throws for wrong input.
'   &H00  done
'   &H01  not connected: EcuSim_Connect not called yet, or EcuSim_Disconnect called since
'   &H02  frame not understood: unknown command, wrong length, no peer on the selected channel,
'         a LIN address byte without bit 7, or a LIN response asked for when no slave has one ready
'   &H03  LIN frame with a wrong checksum
'   &H04  EcuSim_Select_Channel with a channel number above 5
'   FailCode (below) when it is nonzero.

Option Strict On
Option Explicit On

Imports System.Collections.Generic

Namespace AmisEcuSimMKIILib
    <System.Runtime.InteropServices.ProgId("AmisEcuSimMkIILibrary.AmisEcuSimMkII")>
    Public Class AmisEcuSimMkII
        Public Event OnConnected()
        Public Event OnDisconnected()

        ''' <summary>
        ''' Test hook only: when nonzero, every call answers this code instead of working (the
        ''' device reporting an error). Nothing in the program sets it.
        ''' </summary>
        Public Shared FailCode As Byte = 0

        Private Const RET_OK As Byte = &H0
        Private Const RET_NOT_CONNECTED As Byte = &H1
        Private Const RET_BAD_FRAME As Byte = &H2
        Private Const RET_BAD_CHECKSUM As Byte = &H3
        Private Const RET_BAD_ARGUMENT As Byte = &H4

        Private Const FIRMWARE_VERSION As Byte = &H21

        ' Channel numbers as in modEcuSimMkII.Channel.
        Private Const CH_LIN As Byte = 1
        Private Const CH_I2C As Byte = 2
        Private Const CH_SPI As Byte = 3
        Private Const CH_CAN As Byte = 4

#Region " Adapter state "
        Private mblnConnected As Boolean
        Private mbytChannel As Byte
        Private mbytChannelMode As Byte
        Private mbytListener As Byte
        ' Defaults match modEcuSimMkII's.
        Private mintLINBaudrate As Integer = 19200
        Private mintI2CBaudrate As Integer = 200000
        Private mintSPIBaudrate As Integer = 1000
        Private mintCANBaudrate As Integer = 500
        Private mintW2Baudrate As Integer = 100
        Private mbytSpiWordLength As Byte = 1
        Private mbytSpiClkPhase As Byte
        Private mbytSpiClkPolarity As Byte
        Private mbytCanSjw As Byte = 1
        Private mbytCanTseg1 As Byte = 5
        Private mbytCanTseg2 As Byte = 2
        Private mbytCanIdType As Byte
        Private mintCanFilterLow As Integer
        Private mintCanFilterHigh As Integer = 1023
        Private mbytI2CAddressMode As Byte
        Private mintI2CAddress As Integer
        Private mbytI2CIgnoreGenCalls As Byte
        Private mbytLinCrcType As Byte
#End Region

#Region " Adapter calls "
        Public Sub EcuSim_Connect(ByRef ret As Byte)
            If FailCode <> 0 Then ret = FailCode : Return
            mblnConnected = True
            ret = RET_OK
            ' The program's handler calls back into Get_Status/Select/Config: connected already.
            RaiseEvent OnConnected()
        End Sub

        ' Accepted in any state: disconnected is where it ends either way.
        Public Sub EcuSim_Disconnect(ByRef ret As Byte)
            If FailCode <> 0 Then ret = FailCode : Return
            mblnConnected = False
            ret = RET_OK
            RaiseEvent OnDisconnected()
        End Sub

        Public Sub EcuSim_Get_Status(ByRef version As Byte, ByRef flags As Byte, ByRef lin As Integer, ByRef i2c As Integer, ByRef spi As Integer, ByRef can As Integer, ByRef w2 As Integer, ByRef channel As Byte, ByRef listener As Byte, ByRef ret As Byte)
            ret = CheckReady()
            If ret <> RET_OK Then Return
            version = FIRMWARE_VERSION
            flags = 1 ' configured (nonzero whenever connected)
            lin = mintLINBaudrate
            i2c = mintI2CBaudrate
            spi = mintSPIBaudrate
            can = mintCANBaudrate
            w2 = mintW2Baudrate
            channel = mbytChannel
            listener = mbytListener
        End Sub

        Public Sub EcuSim_Select_Channel(ByVal channel As Byte, ByVal mode As Byte, ByVal listener As Byte, ByRef ret As Byte)
            ret = CheckReady()
            If ret <> RET_OK Then Return
            If channel > 5 Then ret = RET_BAD_ARGUMENT : Return
            mbytChannel = channel
            mbytChannelMode = mode
            mbytListener = listener
        End Sub

        Public Sub EcuSim_Spi_Config(ByVal baud As Integer, ByVal wordLen As Byte, ByVal clkPhase As Byte, ByVal clkPol As Byte, ByRef ret As Byte)
            ret = CheckReady()
            If ret <> RET_OK Then Return
            mintSPIBaudrate = baud
            mbytSpiWordLength = wordLen
            mbytSpiClkPhase = clkPhase
            mbytSpiClkPolarity = clkPol
        End Sub

        Public Sub EcuSim_Can_Config(ByVal baud As Integer, ByVal sjw As Byte, ByVal tseg1 As Byte, ByVal tseg2 As Byte, ByVal idType As Byte, ByVal filterLow As Integer, ByVal filterHigh As Integer, ByRef ret As Byte)
            ret = CheckReady()
            If ret <> RET_OK Then Return
            mintCANBaudrate = baud
            mbytCanSjw = sjw
            mbytCanTseg1 = tseg1
            mbytCanTseg2 = tseg2
            mbytCanIdType = idType
            mintCanFilterLow = filterLow
            mintCanFilterHigh = filterHigh
        End Sub

        Public Sub EcuSim_I2c_Config(ByVal baud As Integer, ByVal addrMode As Byte, ByVal addr As Integer, ByVal ignoreGenCalls As Byte, ByRef ret As Byte)
            ret = CheckReady()
            If ret <> RET_OK Then Return
            mintI2CBaudrate = baud
            mbytI2CAddressMode = addrMode
            mintI2CAddress = addr
            mbytI2CIgnoreGenCalls = ignoreGenCalls
        End Sub

        Public Sub EcuSim_Lin_Config(ByVal baud As Integer, ByVal crcType As Byte, ByRef ret As Byte)
            ret = CheckReady()
            If ret <> RET_OK Then Return
            mintLINBaudrate = baud
            mbytLinCrcType = crcType
        End Sub

        ''' <summary>
        ''' Sends dataIn on the selected channel and fills dataOut (sized by the caller, never
        ''' resized) with the peer's answer.
        ''' </summary>
        Public Sub EcuSim_Master_Request_Byte_Transfer(ByVal dataIn() As Byte, ByRef dataOut() As Byte, ByRef ret As Byte)
            ret = CheckReady()
            If ret <> RET_OK Then Return
            If dataOut Is Nothing Then
                ret = Exchange(dataIn, New Byte() {})
            Else
                Array.Clear(dataOut, 0, dataOut.Length)
                ret = Exchange(dataIn, dataOut)
            End If
        End Sub

        Public Sub EcuSim_Master_Request_Byte_Transmit(ByVal dataIn() As Byte, ByRef ret As Byte)
            ret = CheckReady()
            If ret <> RET_OK Then Return
            ret = Exchange(dataIn, New Byte() {})
        End Sub

        Private Function CheckReady() As Byte
            If FailCode <> 0 Then Return FailCode
            If Not mblnConnected Then Return RET_NOT_CONNECTED
            Return RET_OK
        End Function

        Private Function Exchange(ByVal dataIn() As Byte, ByVal dataOut() As Byte) As Byte
            If dataIn Is Nothing OrElse dataIn.Length = 0 Then Return RET_BAD_FRAME
            Select Case mbytChannel
                Case CH_SPI : Return SpiExchange(dataIn, dataOut)
                Case CH_CAN : Return CanExchange(dataIn, dataOut)
                Case CH_I2C : Return I2CExchange(dataIn, dataOut)
                Case CH_LIN : Return LinExchange(dataIn, dataOut)
                Case Else : Return RET_BAD_FRAME ' nothing answers on NONE or W2
            End Select
        End Function

        ' Writes into the caller's buffer where it has room.
        Private Shared Sub Put(ByVal dataOut() As Byte, ByVal index As Integer, ByVal value As Integer)
            If index < dataOut.Length Then dataOut(index) = CByte(value And &HFF)
        End Sub
#End Region

#Region " SPI: AMIS-305xx register file "
        ' Frame of 2 bytes: byte 1 bit 7 = 1 WRITE / 0 READ, bits 4..0 the address; byte 2 the
        ' data. Answer: 0, then for READ the register content (0 for WRITE). Longer frames are
        ' taken as consecutive 2-byte frames.
        ' Status registers SR0..SR2 (4..6) read back what is stored (0 = no fault; writing them
        ' is how a fault can be shown). SR3 (7) is the 7-bit microstep position: while MOTEN
        ' (CR2 = address 3, bit 7) is set, NXT pulses at about 1 kHz are assumed, so it advances
        ' one step per millisecond, modulo 128, and stands still while the motor is disabled.
        ' On every status read D7 is the parity bit: 1 when D6..D0 hold an odd number of ones.
        Private Const SPI_CR2 As Integer = 3
        Private Const SPI_SR0 As Integer = 4
        Private Const SPI_SR3 As Integer = 7
        Private ReadOnly mbytSpiReg(31) As Byte
        Private ReadOnly mswNxt As New Diagnostics.Stopwatch() ' runs while MOTEN is set
        Private mlngMicroStepBase As Long

        Private Function SpiExchange(ByVal dataIn() As Byte, ByVal dataOut() As Byte) As Byte
            If dataIn.Length Mod 2 <> 0 Then Return RET_BAD_FRAME
            For i As Integer = 0 To dataIn.Length - 2 Step 2
                Dim intAddress As Integer = dataIn(i) And &H1F
                Dim intAnswer As Integer = 0
                If (dataIn(i) And &H80) <> 0 Then
                    SpiWrite(intAddress, dataIn(i + 1))
                Else
                    intAnswer = SpiRead(intAddress)
                End If
                Put(dataOut, i, 0)
                Put(dataOut, i + 1, intAnswer)
            Next
            Return RET_OK
        End Function

        Private Sub SpiWrite(ByVal intAddress As Integer, ByVal bytValue As Byte)
            Select Case intAddress
                Case SPI_SR3
                    mlngMicroStepBase = bytValue And &H7F
                    If mswNxt.IsRunning Then mswNxt.Restart() Else mswNxt.Reset()
                Case SPI_CR2
                    Dim blnWasOn As Boolean = (mbytSpiReg(SPI_CR2) And &H80) <> 0
                    Dim blnIsOn As Boolean = (bytValue And &H80) <> 0
                    mbytSpiReg(SPI_CR2) = bytValue
                    If blnIsOn And Not blnWasOn Then
                        mswNxt.Start()
                    ElseIf blnWasOn And Not blnIsOn Then
                        mlngMicroStepBase = MicroStepPosition()
                        mswNxt.Reset() ' stops and zeroes
                    End If
                Case Else
                    mbytSpiReg(intAddress) = bytValue
            End Select
        End Sub

        Private Function SpiRead(ByVal intAddress As Integer) As Integer
            If intAddress = SPI_SR3 Then Return WithParity(CInt(MicroStepPosition()))
            If intAddress >= SPI_SR0 AndAlso intAddress < SPI_SR3 Then Return WithParity(mbytSpiReg(intAddress))
            Return mbytSpiReg(intAddress)
        End Function

        Private Function MicroStepPosition() As Long
            Return (mlngMicroStepBase + mswNxt.ElapsedMilliseconds) Mod 128
        End Function

        Private Shared Function WithParity(ByVal intValue As Integer) As Integer
            Dim intData As Integer = intValue And &H7F
            Dim intOnes As Integer = 0
            For intBit As Integer = 0 To 6
                If (intData And (1 << intBit)) <> 0 Then intOnes += 1
            Next
            If intOnes Mod 2 = 1 Then intData = intData Or &H80
            Return intData
        End Function
#End Region

#Region " CAN: AMIS-30624 look-alike motor module "
        ' Request: 2, 0, count of bytes from the command on, command, data.
        ' Answer in dataOut (the caller sees it from index 1, after the ret code):
        '   (0) kind: 1 acknowledge, 3 data answer, &HFF firmware answer (the OK comments'
        '       second byte), (1) 0, (2) the command code, (3..) the data bytes, then the xor of
        '   the data bytes if the caller's buffer has room for it.
        ' Positions are 16 bit. The actual position moves toward the target by up to
        ' CAN_STEPS_PER_READ at every status read (GetFullStatus, GetFullStatusEx); after
        ' ContinuousMotion it runs on by that much per read (down when DIR is toggled) until a
        ' stop, SetPosAbs or ResetPosition.
        Private Const CAN_STEPS_PER_READ As Integer = 1000
        Private Const CAN_ACK As Byte = 1
        Private Const CAN_DATA As Byte = 3
        Private Const CAN_FIRMWARE As Byte = &HFF
        Private Shared ReadOnly CanFirmware() As Byte = {&H4D, 45, 0, 2} ' as in GetCANFirmware's comment
        Private ReadOnly mbytCanReg(255) As Byte
        ' SetMotorParamEx bytes as sent: run current, hold current, PWMF*8+PWMJ*4+EMC, Vmin,
        ' Vmax, Acc, step mode. GetMotorParamEx returns them in this order.
        Private ReadOnly mbytMotorParamEx(6) As Byte
        Private ReadOnly mbytStallParam(2) As Byte ' AbsThr, DelThr, StallCount
        Private mintTargetPos As Integer
        Private mintActualPos As Integer
        Private mblnContinuous As Boolean
        Private mblnClr As Boolean ' level after ToggleCLR calls
        Private mblnDir As Boolean ' level after ToggleDIR calls
        Private mblnExtSteps As Boolean ' NXT pulses came since the last GetFullStatus
        Private mblnDirChanged As Boolean ' DIR toggled since the last GetFullStatus
        Private mintNxtFrequency As Integer
        Private mintNxtPulseCount As Integer

        Private Function CanExchange(ByVal dataIn() As Byte, ByVal dataOut() As Byte) As Byte
            If dataIn.Length < 4 OrElse dataIn(0) <> 2 OrElse dataIn(1) <> 0 OrElse dataIn(2) <> dataIn.Length - 3 Then Return RET_BAD_FRAME
            Dim bytCommand As Byte = dataIn(3)
            Dim intDataCount As Integer = dataIn.Length - 4
            Dim intNeeded As Integer = 0
            Dim bytKind As Byte = CAN_ACK
            Dim bytReply() As Byte = New Byte() {}

            ' Data bytes each command carries after its code.
            Select Case bytCommand
                Case 1, 155 : intNeeded = 2 ' SetReg, SetPosAbs
                Case 2 : intNeeded = 1 ' GetReg
                Case 3, 150 : intNeeded = 3 ' SetNXTPulses, SetStallParam
                Case 145 : intNeeded = 7 ' SetMotorParamEx
                Case 16, 4, 5, 146, 129, 130, 135, 159, 133, 151, 134 : intNeeded = 0
                Case Else : Return RET_BAD_FRAME
            End Select
            If intDataCount <> intNeeded Then Return RET_BAD_FRAME

            Select Case bytCommand
                Case 1 ' SetReg: address, data
                    mbytCanReg(dataIn(4)) = dataIn(5)
                Case 2 ' GetReg: address
                    bytKind = CAN_DATA
                    bytReply = New Byte() {mbytCanReg(dataIn(4))}
                Case 16 ' GetCANFirmware
                    bytKind = CAN_FIRMWARE
                    bytReply = CType(CanFirmware.Clone(), Byte())
                Case 3 ' SetNXTPulses: frequency, count \ 255, count Mod 255
                    mintNxtFrequency = dataIn(4)
                    mintNxtPulseCount = dataIn(5) * 255 + dataIn(6)
                    mblnExtSteps = True
                Case 4 ' ToggleDIR
                    mblnDir = Not mblnDir
                    mblnDirChanged = True
                Case 5 ' ToggleCLR
                    mblnClr = Not mblnClr
                Case 145 ' SetMotorParamEx
                    Array.Copy(dataIn, 4, mbytMotorParamEx, 0, 7)
                Case 146 ' GetMotorParamEx
                    bytKind = CAN_DATA
                    bytReply = CType(mbytMotorParamEx.Clone(), Byte())
                Case 129 ' GetFullStatus
                    CanMove()
                    Dim intFlags As Integer = CanStatusFlags()
                    bytKind = CAN_DATA
                    ' (0) flags: bit 6 moving, 5 encoder error, 4 motor missing, 3 external steps,
                    ' 2 DIR changed; (1) stall (0 = none); (2) bits 6..3 hardware errors, bit 2 PWM
                    ' active; (3) stall threshold; (4,5) target and (6,7) actual position, high
                    ' byte first.
                    bytReply = New Byte() {CByte(intFlags), 0, CByte(If(CanMoving(), 4, 0)), CByte(mbytStallParam(0) And &H7F), _
                                           CByte(mintTargetPos \ 256), CByte(mintTargetPos Mod 256), _
                                           CByte(mintActualPos \ 256), CByte(mintActualPos Mod 256)}
                    mblnExtSteps = False
                    mblnDirChanged = False
                Case 130 ' GetFullStatusEx
                    CanMove()
                    bytKind = CAN_DATA
                    ' (0) run current, (1) hold current, (2) step mode, (3) flags as in GetFullStatus
                    ' (not cleared here), (4,5) actual position high byte first, (6) bit 2 CLR,
                    ' bit 1 DIR, bit 0 rotating.
                    bytReply = New Byte() {mbytMotorParamEx(0), mbytMotorParamEx(1), mbytMotorParamEx(6), CByte(CanStatusFlags()), _
                                           CByte(mintActualPos \ 256), CByte(mintActualPos Mod 256), _
                                           CByte(If(mblnClr, 4, 0) Or If(mblnDir, 2, 0) Or If(CanMoving(), 1, 0))}
                Case 155 ' SetPosAbs: target high, low
                    mblnContinuous = False
                    mintTargetPos = dataIn(4) * 256 + dataIn(5)
                Case 150 ' SetStallParam: AbsThr, DelThr, StallCount
                    Array.Copy(dataIn, 4, mbytStallParam, 0, 3)
                Case 135 ' GetStallParam
                    bytKind = CAN_DATA
                    bytReply = CType(mbytStallParam.Clone(), Byte())
                Case 159, 133 ' SoftStop, HardStop: stay where it is
                    mblnContinuous = False
                    mintTargetPos = mintActualPos
                Case 151 ' ContinuousMotion
                    mblnContinuous = True
                Case 134 ' ResetPosition
                    mblnContinuous = False
                    mintActualPos = 0
                    mintTargetPos = 0
            End Select

            Put(dataOut, 0, bytKind)
            Put(dataOut, 1, 0)
            Put(dataOut, 2, bytCommand)
            Dim intXor As Integer = 0
            For i As Integer = 0 To bytReply.Length - 1
                Put(dataOut, 3 + i, bytReply(i))
                intXor = intXor Xor bytReply(i)
            Next
            If bytReply.Length > 0 Then Put(dataOut, 3 + bytReply.Length, intXor)
            Return RET_OK
        End Function

        Private Function CanMoving() As Boolean
            Return mblnContinuous OrElse mintActualPos <> mintTargetPos
        End Function

        Private Function CanStatusFlags() As Integer
            Return If(CanMoving(), &H40, 0) Or If(mblnExtSteps, &H8, 0) Or If(mblnDirChanged, &H4, 0)
        End Function

        Private Sub CanMove()
            If mblnContinuous Then
                mintActualPos = (mintActualPos + If(mblnDir, 65536 - CAN_STEPS_PER_READ, CAN_STEPS_PER_READ)) Mod 65536
                mintTargetPos = mintActualPos
            ElseIf mintActualPos < mintTargetPos Then
                mintActualPos = Math.Min(mintTargetPos, mintActualPos + CAN_STEPS_PER_READ)
            ElseIf mintActualPos > mintTargetPos Then
                mintActualPos = Math.Max(mintTargetPos, mintActualPos - CAN_STEPS_PER_READ)
            End If
        End Sub
#End Region

#Region " I2C and LIN: motor drivers, one per slave address "
        ' Write frames (data bytes 4..8 are the same on both buses):
        '   I2C: address, command, &HFF, &HFF, data (SetMotorParam/SetStallParam 9 bytes,
        '        SetPosition 6), or address, command (GetFullStatus1 &H81, ResetPosition &H86).
        '   LIN: &H3C, &H80, command, &H80 + address, 5 data bytes (&HFF where unused), checksum.
        ' Commands: &H89 SetMotorParam, &H81 GetFullStatus1, &H8B SetPosition, &H96 SetStallParam,
        '   &H86 ResetPosition, &H91 AssignID (LIN). LIN ResetPosition is the 4-byte frame
        '   dynamic ID (the one assigned to ROM pointer 0), &H86, &H80 + address, checksum.
        ' LIN checksums are checked the way modI2CLINCommands.LINChecksum makes them.
        ' Status read: I2C a 1-byte frame (the address); LIN the 1-byte frame &H7D, answered by
        '   the slave last sent GetFullStatus1. Answer (9 bytes, LIN 10):
        '   (0) I2C the address / LIN &H7D, (1) the address as the request carried it,
        '   (2) Irun*16+Ihold, (3) Vmax*16+Vmin, (4) AccShape bit 7, StepMode bits 6-5, Shaft bit 4,
        '   Acc bits 3-0, (5) status flags (0: no fault), (6) motion bits 7-5 and flags 4-0 (0:
        '   standing, no fault), (7) &HFF (not read), (8) AbsThr*16+DelThr,
        '   LIN (9) checksum over (1)..(8).
        ' SetPosition moves the (unreported) actual position to the target at once.
        Private Class Slave
            Public Irun, Ihold, Vmax, Vmin, SecPos, Shaft, Acc, PWMFreq, AccShape, StepMode, PWMJEn As Integer
            Public MinSamples, AbsThr, DelThr, FS2StallEn, DC100En As Integer
            Public TargetPos, ActualPos As Integer
            Public ReadOnly DynID(15) As Integer ' LIN dynamic ID per ROM pointer, -1 = none
            Public Sub New()
                For i As Integer = 0 To 15
                    DynID(i) = -1
                Next
            End Sub
        End Class

        Private ReadOnly mI2CSlaves As New Dictionary(Of Integer, Slave)
        Private ReadOnly mLINSlaves As New Dictionary(Of Integer, Slave)
        Private mintLinPendingAddress As Integer = -1 ' LIN slave with a GetFullStatus1 answer ready

        Private Shared Function GetSlave(ByVal slaves As Dictionary(Of Integer, Slave), ByVal intAddress As Integer) As Slave
            Dim s As Slave = Nothing
            If Not slaves.TryGetValue(intAddress, s) Then
                s = New Slave()
                slaves(intAddress) = s
            End If
            Return s
        End Function

        Private Function I2CExchange(ByVal dataIn() As Byte, ByVal dataOut() As Byte) As Byte
            Dim s As Slave = GetSlave(mI2CSlaves, dataIn(0))
            If dataIn.Length = 1 Then
                FillStatus1(s, dataIn(0), dataIn(0), dataOut, False)
                Return RET_OK
            End If
            Select Case dataIn(1)
                Case &H81 : If dataIn.Length <> 2 Then Return RET_BAD_FRAME
                Case &H86
                    If dataIn.Length <> 2 Then Return RET_BAD_FRAME
                    s.ActualPos = 0 : s.TargetPos = 0
                Case &H89
                    If dataIn.Length <> 9 Then Return RET_BAD_FRAME
                    ApplyMotorParam(s, dataIn)
                Case &H8B
                    If dataIn.Length <> 6 Then Return RET_BAD_FRAME
                    ApplyPosition(s, dataIn)
                Case &H96
                    If dataIn.Length <> 9 Then Return RET_BAD_FRAME
                    ApplyStallParam(s, dataIn)
                Case Else
                    Return RET_BAD_FRAME
            End Select
            Return RET_OK
        End Function

        Private Function LinExchange(ByVal dataIn() As Byte, ByVal dataOut() As Byte) As Byte
            If dataIn(0) = &H7D AndAlso dataIn.Length = 1 Then ' slave response frame
                If mintLinPendingAddress < 0 Then Return RET_BAD_FRAME
                FillStatus1(GetSlave(mLINSlaves, mintLinPendingAddress), &H7D, &H80 Or mintLinPendingAddress, dataOut, True)
                mintLinPendingAddress = -1
                Return RET_OK
            End If

            If dataIn(0) = &H3C Then ' master request frame
                If dataIn.Length <> 10 OrElse dataIn(1) <> &H80 Then Return RET_BAD_FRAME
                If dataIn(9) <> LinChecksum(dataIn) Then Return RET_BAD_CHECKSUM
                If (dataIn(3) And &H80) = 0 Then Return RET_BAD_FRAME ' the address byte carries bit 7
                Dim intAddress As Integer = dataIn(3) And &H7F
                Dim s As Slave = GetSlave(mLINSlaves, intAddress)
                Select Case dataIn(2)
                    Case &H81 : mintLinPendingAddress = intAddress
                    Case &H89 : ApplyMotorParam(s, dataIn)
                    Case &H8B : ApplyPosition(s, dataIn)
                    Case &H96 : ApplyStallParam(s, dataIn)
                    Case &H91 ' AssignID: four 6-bit IDs and 4-bit ROM pointers packed in bytes 4..8
                        Dim b4 As Integer = dataIn(4), b5 As Integer = dataIn(5), b6 As Integer = dataIn(6)
                        Dim b7 As Integer = dataIn(7), b8 As Integer = dataIn(8)
                        s.DynID(b4 And &HF) = ((b5 And 3) << 4) Or (b4 >> 4)
                        s.DynID((b5 >> 2) And &HF) = ((b6 And &HF) << 2) Or (b5 >> 6)
                        s.DynID(b6 >> 4) = b7 And &H3F
                        s.DynID(((b8 And 3) << 2) Or (b7 >> 6)) = b8 >> 2
                    Case Else
                        Return RET_BAD_FRAME
                End Select
                Return RET_OK
            End If

            ' ResetPosition on the dynamic ID assigned to ROM pointer 0 of the addressed slave.
            If dataIn.Length = 4 AndAlso dataIn(1) = &H86 AndAlso mLINSlaves.ContainsKey(dataIn(2) And &H7F) Then
                Dim s As Slave = mLINSlaves(dataIn(2) And &H7F)
                If s.DynID(0) = dataIn(0) Then
                    If dataIn(3) <> LinChecksum(dataIn) Then Return RET_BAD_CHECKSUM
                    s.ActualPos = 0 : s.TargetPos = 0
                    Return RET_OK
                End If
            End If
            Return RET_BAD_FRAME
        End Function

        ' As modI2CLINCommands.LINChecksum: bytes 1 to UBound - 1 summed with end-around carry,
        ' then inverted.
        Private Shared Function LinChecksum(ByVal bytFrame() As Byte) As Integer
            Dim intSum As Integer = 0
            For i As Integer = 1 To bytFrame.Length - 2
                intSum += bytFrame(i)
                If intSum > 255 Then intSum -= 255
            Next
            Return 255 - intSum
        End Function

        Private Shared Sub ApplyMotorParam(ByVal s As Slave, ByVal d() As Byte)
            s.Irun = d(4) >> 4 : s.Ihold = d(4) And &HF
            s.Vmax = d(5) >> 4 : s.Vmin = d(5) And &HF
            s.SecPos = (d(6) >> 5) * 256 + d(7)
            s.Shaft = (d(6) >> 4) And 1 : s.Acc = d(6) And &HF
            ' &HA2 + PWMFreq*64 + AccShape*16 + StepMode*4 + PWMJEn
            s.PWMFreq = (d(8) >> 6) And 1 : s.AccShape = (d(8) >> 4) And 1
            s.StepMode = (d(8) >> 2) And 3 : s.PWMJEn = d(8) And 1
        End Sub

        Private Shared Sub ApplyStallParam(ByVal s As Slave, ByVal d() As Byte)
            s.Irun = d(4) >> 4 : s.Ihold = d(4) And &HF
            s.Vmax = d(5) >> 4 : s.Vmin = d(5) And &HF
            s.MinSamples = d(6) >> 5 : s.Shaft = (d(6) >> 4) And 1 : s.Acc = d(6) And &HF
            s.AbsThr = d(7) >> 4 : s.DelThr = d(7) And &HF
            ' FS2StallEn*32 + AccShape*16 + StepMode*4 + DC100En*2 + PWMJEn
            s.FS2StallEn = (d(8) >> 5) And 1 : s.AccShape = (d(8) >> 4) And 1
            s.StepMode = (d(8) >> 2) And 3 : s.DC100En = (d(8) >> 1) And 1 : s.PWMJEn = d(8) And 1
        End Sub

        Private Shared Sub ApplyPosition(ByVal s As Slave, ByVal d() As Byte)
            s.TargetPos = d(4) * 256 + d(5)
            s.ActualPos = s.TargetPos
        End Sub

        Private Shared Sub FillStatus1(ByVal s As Slave, ByVal intHeader As Integer, ByVal intAddress As Integer, ByVal dataOut() As Byte, ByVal blnLin As Boolean)
            Dim bytFrame() As Byte = New Byte(If(blnLin, 9, 8)) {}
            bytFrame(0) = CByte(intHeader And &HFF)
            bytFrame(1) = CByte(intAddress And &HFF)
            bytFrame(2) = CByte(s.Irun * 16 + s.Ihold)
            bytFrame(3) = CByte(s.Vmax * 16 + s.Vmin)
            bytFrame(4) = CByte(s.AccShape * 128 + s.StepMode * 32 + s.Shaft * 16 + s.Acc)
            bytFrame(5) = 0
            bytFrame(6) = 0
            bytFrame(7) = &HFF
            bytFrame(8) = CByte(s.AbsThr * 16 + s.DelThr)
            If blnLin Then bytFrame(9) = CByte(LinChecksum(bytFrame))
            For i As Integer = 0 To bytFrame.Length - 1
                Put(dataOut, i, bytFrame(i))
            Next
        End Sub
#End Region

    End Class
End Namespace
