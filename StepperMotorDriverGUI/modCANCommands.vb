' Builds fixed-layout command frames for a stepper motor driver reached over CAN and passes them
' to SendData, when only a single result byte comes back, or to SendReadData, when a reply must be
' decoded. Every frame starts with 2 and 0, then a count of the bytes that follow it (the command
' code plus its payload), then the command code. For example, SetPosAbs sends 2, 0, 3, 155, hi,
' lo. Query replies are read with a four-byte header: element 0 is kept as a status, data begins
' at index 4, and each getter shifts that data down to index 1 and drops the tail. Every function
' catches its own exceptions, reports them through ShowError and signals failure with 255.
Option Strict On
Option Explicit On

Module modCANCommands
#Region "CAN Commands"

    ' Sets Register with specified Address
    ' CANSetReg
    ' 00000010, 00000000, 00000011, 00000001, Address, Data 
    ' OK:   00001010,00000001,00000000,00000001,00000110
    ' ERR:  00001010,00000001,00000000,00000000,CE
    Public Function SetReg(ByVal bytAddress As Byte, ByVal bytData As Byte) As Byte
        ' Frame is 2, 0, 3, 1, Address, Data: three bytes follow the length byte.
        Dim SendArray(5) As Byte
        Dim bytReturnByte As Byte

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 3
            SendArray(3) = 1
            SendArray(4) = bytAddress
            SendArray(5) = bytData
            bytReturnByte = SendData(SendArray)
        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "SetReg Error")
            ' 255 marks failure to the caller in place of whatever SendData would have returned.
            bytReturnByte = 255
        End Try

        Return bytReturnByte

    End Function

    ' Sends GetRegister Command with an Address
    ' CANReadReg
    ' 00000010, 00000000, 00000010, 00000010, Address
    ' OK:   00001010,00000011, 00000000, 00000010, Data, xor
    ' ERR:  00001010,00000001, 00000000, 00000000, CE
    ' CAN Version 2
    Public Function GetReg(ByVal bytAddress As Byte) As Byte()
        ' Frame is 2, 0, 2, 2, Address: the length byte counts the command code and the address.
        Dim SendArray(4) As Byte
        Dim ReceiveArray() As Byte = Nothing

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 2
            SendArray(3) = 2
            SendArray(4) = bytAddress
            ' The reply is returned without trimming, so unlike the other getters the register
            ' value stays at index 4, as in the reply layout above.
            ReceiveArray = SendReadData(SendArray, True, 1, False)
        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "GetReg Error")
            ' On failure the caller gets a one-element array holding only the 255 marker.
            ReceiveArray = New Byte() {255}
        End Try

        Return ReceiveArray

    End Function

    '' CAN Version 2.17
    ' CANGetFirmwareVersion
    ' 00000010, 00000000, 00000001, 00010000
    ' OK : 00001010,11111111,00000000,00010000,01001101,45,0,2
    Public Function GetCANFirmware() As Byte()
        Dim SendArray(3) As Byte
        ' Preallocated so that, if SendReadData throws, the trimming below still runs on zeros
        ' with the 255 marker in element 0.
        Dim ReceiveArray(7) As Byte
        Dim i As Integer

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 1
            SendArray(3) = 16 '10000
            ' The third argument is 4, matching the four data bytes at indices 4 to 7 that the
            ' loop below moves.
            ReceiveArray = SendReadData(SendArray, True, 4, False)
        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "GetFirmware Error")
            ReceiveArray(0) = 255
        End Try
        ' Copies reply bytes 4 to 7 into elements 1 to 4, leaving element 0 as the status byte.
        For i = 1 To 4
            ReceiveArray(i) = ReceiveArray(i + 3) 'Trimming the header

        Next

        ReDim Preserve ReceiveArray(4) 'To remove the CRC byte
        Return ReceiveArray

    End Function

    ' Set a number of pulses at a specified frequency
    ' Options: Ramp up, down, cont.
    ' rectangular pulses
    ' 0000010,00000000,00000100,00000011, Frequency, tOnH, tOnL


    Public Function SetNXTPulses(ByVal bytFrequency As Byte, ByVal ushtPulseCount As UInt16) As Byte
        ' Payload is the frequency byte and the pulse count split into two bytes, giving a length
        ' byte of 4.
        Dim SendArray(6) As Byte
        Dim bytReturnByte As Byte

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 4
            SendArray(3) = 3
            SendArray(4) = bytFrequency
            ' The split is by 255, not 256: 1000 gives 3 and 235, since 3 * 255 + 235 = 1000.
            ' Counts of 65280 or more give a quotient above 255, so CByte throws and the function
            ' returns 255.
            SendArray(5) = CByte(ushtPulseCount \ 255) 'number of Full Registers
            SendArray(6) = CByte(ushtPulseCount Mod 255) 'reminder
            bytReturnByte = SendData(SendArray)
        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "SetReg Error")
            bytReturnByte = 255
        End Try

        Return bytReturnByte

    End Function


    Public Function ToggleCLR() As Byte
        ' Frame has no payload: the length byte 1 counts only the command code 5.
        Dim SendArray(3) As Byte
        Dim bytReturnByte As Byte

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 1
            SendArray(3) = 5

            bytReturnByte = SendData(SendArray)
        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "SetReg Error")
            bytReturnByte = 255
        End Try

        Return bytReturnByte

    End Function

    Public Function ToggleDIR() As Byte
        ' Same single-code frame as ToggleCLR, with command code 4.
        Dim SendArray(3) As Byte
        Dim bytReturnByte As Byte

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 1
            SendArray(3) = 4

            bytReturnByte = SendData(SendArray)
        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "SetReg Error")
            bytReturnByte = 255
        End Try

        Return bytReturnByte

    End Function


    Public Function SetMotorParamEx(ByVal bytRunCurrent As Byte, _
                                    ByVal bytHoldCurrent As Byte, _
                                    ByVal bytPWMF As Byte, _
                                    ByVal bytPWMJ As Byte, _
                                    ByVal bytEMC As Byte, _
                                    ByVal bytVmin As Byte, _
                                    ByVal bytVmax As Byte, _
                                    ByVal bytAcc As Byte, _
                                    ByVal bytStepMode As Byte) As Byte

        ' Frame is the header, command code 145 and seven payload bytes. PWM frequency, jitter and
        ' EMC share one byte, so the length byte is 8, not 10.
        Dim SendArray(10) As Byte
        Dim bytReturnByte As Byte

        Try
            'PWMF : Frequency 0,1,2,3
            'PWMj : Jitter on/off
            'EMC-EMC threshold

            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 8
            SendArray(3) = 145
            SendArray(4) = bytRunCurrent
            SendArray(5) = bytHoldCurrent
            ' Packs the three values as bits: 8 * frequency + 4 * jitter + EMC. For example, 2, 1
            ' and 3 give 16 + 4 + 3 = 23. EMC must stay below 4 so it does not reach the jitter
            ' bit. A sum above 255 makes CByte throw, and the function returns 255.
            SendArray(6) = CByte(8 * bytPWMF + 4 * bytPWMJ + bytEMC)
            SendArray(7) = bytVmin
            SendArray(8) = bytVmax
            SendArray(9) = bytAcc
            SendArray(10) = bytStepMode

            bytReturnByte = SendData(SendArray)
        Catch myException As Exception
            ShowError(myException.Message, _
                            myException.Source, _
                            myException.StackTrace, _
                            "", _
                            "SetMotorParamEx Error")
            bytReturnByte = 255
        End Try

        Return bytReturnByte
    End Function

    Public Function GetMotorParamEx() As Byte()
        Dim SendArray(3) As Byte
        ' Zero-filled so a failed read still decodes to zeros with 255 in element 0.
        Dim ReceiveArray(10) As Byte
        Dim i As Integer

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 1
            SendArray(3) = 146 '10010010
            ' Seven data bytes, at indices 4 to 10, are read: run current, hold current, the
            ' packed PWM/EMC byte, Vmin, Vmax, acceleration and step mode.
            ReceiveArray = SendReadData(SendArray, True, 7, False)
        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "GetMotorParamEx Error")
            ReceiveArray(0) = 255
        End Try

        ' Moves run and hold current into elements 1 and 2. Elements 4 and 5 must be read here
        ' before the unpacking below overwrites them.
        For i = 1 To 2
            ReceiveArray(i) = ReceiveArray(i + 3) 'Trimming the header
        Next

        ' Unpacks the shared byte before the next loop overwrites index 6. For example, 23 gives
        ' 23 \ 8 = 2, (23 \ 4) Mod 2 = 1 and 23 Mod 4 = 3, the reverse of the packing in
        ' SetMotorParamEx.
        ReceiveArray(3) = CByte(ReceiveArray(6) \ 8)
        ReceiveArray(4) = CByte((ReceiveArray(6) \ 4) Mod 2)
        ReceiveArray(5) = CByte(ReceiveArray(6) Mod 4)

        ' Shifts Vmin, Vmax, acceleration and step mode from indices 7 to 10 down to 6 to 9.
        For i = 6 To 9
            ReceiveArray(i) = ReceiveArray(i + 1)  ' Trimming the common byte for two variables
        Next

        ' Keeps ten elements: the status, then the nine values in the same order as the
        ' SetMotorParamEx arguments.
        ReDim Preserve ReceiveArray(9) 'To remove the CRC byte
        Return ReceiveArray

    End Function

    ''' <summary>
    ''' Decodes the eight data bytes of the status reply into twelve Int32 fields, so callers can
    ''' compare values directly and positions above 255 fit.
    ''' </summary>
    Public Function GetFullStatus() As Int32()
        Dim SendArray(3) As Byte
        Dim ReceiveArray(11) As Byte
        ' Element 0 carries the reply status, or 255 after an exception. The remaining elements
        ' hold one field each.
        Dim IntReceiveArray(11) As Int32

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 1
            SendArray(3) = 129 '10000001
            ReceiveArray = SendReadData(SendArray, True, 8, False)
        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "GetFullStatus Error")
            ReceiveArray(0) = 255
        End Try

        'Changed the function to an intiger for checking.

        'General Status
        IntReceiveArray(0) = CInt(ReceiveArray(0))

        'Currently moving
        IntReceiveArray(1) = CInt((ReceiveArray(4) \ 64) Mod 2)

        'Encoder Count Error
        IntReceiveArray(2) = CInt((ReceiveArray(4) \ 32) Mod 2)

        'Motor Missing FLAG
        IntReceiveArray(3) = CInt((ReceiveArray(4) \ 16) Mod 2)

        'External Step FLAGS
        IntReceiveArray(4) = CInt((ReceiveArray(4) \ 8) Mod 2)

        'Dir Polarity Changed PWM Flag
        IntReceiveArray(5) = CInt((ReceiveArray(4) \ 4) Mod 2)

        'Stall Flag
        IntReceiveArray(6) = CInt(IIf(ReceiveArray(5) > 0, 1, 0))

        'HW errors
        IntReceiveArray(7) = CInt(IIf((ReceiveArray(6) \ 8) Mod 16 > 0, 1, 0))

        'PWM Active
        IntReceiveArray(8) = CInt((ReceiveArray(6) \ 4) Mod 2)

        'Stall Threshold
        IntReceiveArray(9) = CInt(ReceiveArray(7) Mod 128)

        'Target Position
        IntReceiveArray(10) = CInt(ReceiveArray(8) * 256 + ReceiveArray(9))

        'Current Position
        IntReceiveArray(11) = CInt(ReceiveArray(10) * 256 + ReceiveArray(11))

        'End of modifications

        Return IntReceiveArray

    End Function


    Public Function GetFullStatusEx() As Byte()
        Dim SendArray(3) As Byte
        ' Zero-filled so a failed read still decodes with 255 in element 0.
        Dim ReceiveArray(10) As Byte
        Dim i As Integer

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 1
            SendArray(3) = 130 '10000010
            ReceiveArray = SendReadData(SendArray, True, 7, False)

        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "GetFullStatusEx Error")
            ReceiveArray(0) = 255
        End Try
        ' Moves data bytes 4 to 9 into elements 1 to 6. Each source index is read before it is
        ' overwritten, because writes trail reads by three positions.
        For i = 1 To 6
            ReceiveArray(i) = ReceiveArray(i + 3) 'Trimming the header
        Next
        ' Byte 10 packs three flags in its low bits: bit 2 CLR, bit 1 direction, bit 0 rotation.
        ' They are extracted before the ReDim drops index 10.
        ReceiveArray(7) = CByte((ReceiveArray(10) \ 4) Mod 2) 'CLR
        ReceiveArray(8) = CByte((ReceiveArray(10) \ 2) Mod 2) 'Dir
        ReceiveArray(9) = CByte(ReceiveArray(10) Mod 2) 'Rotation
        ReDim Preserve ReceiveArray(9) 'Removing the CRC

        Return ReceiveArray
    End Function

    ''' <summary>
    ''' Payload is the target position split high byte first, the same layout that GetFullStatus
    ''' decodes.
    ''' </summary>
    Public Function SetPosAbs(ByVal intTarPos As Integer) As Byte
        Dim SendArray(5) As Byte
        Dim bytReturnByte As Byte

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 3
            SendArray(3) = 155 '10011011
            ' For example, 1000 becomes 3 and 232. Values below 0 or above 65535 make CByte throw,
            ' and the function returns 255.
            SendArray(4) = CByte(intTarPos \ 256)
            SendArray(5) = CByte(intTarPos Mod 256)
            bytReturnByte = SendData(SendArray)
        Catch myException As Exception
            ShowError(myException.Message, _
                            myException.Source, _
                            myException.StackTrace, _
                            "", _
                            "SetPosAbs Error")
            bytReturnByte = 255
        End Try
        Return bytReturnByte
    End Function

    Public Function SetStallParam(ByVal bytAbsThr As Byte, ByVal bytDelthr As Byte, ByVal bytStallCount As Byte) As Byte
        ' Frame is the header, command code 150 and three threshold/count bytes, so the length
        ' byte is 4.
        Dim SendArray(6) As Byte
        Dim bytReturnByte As Byte

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 4
            SendArray(3) = 150 '10010110
            SendArray(4) = bytAbsThr
            SendArray(5) = bytDelthr
            SendArray(6) = bytStallCount
            bytReturnByte = SendData(SendArray)
        Catch myException As Exception
            ShowError(myException.Message, _
                            myException.Source, _
                            myException.StackTrace, _
                            "", _
                            "SetstallParam Error")
            bytReturnByte = 255
        End Try
        Return bytReturnByte
    End Function

    Public Function GetStallParam() As Byte()
        Dim SendArray(3) As Byte
        Dim ReceiveArray(6) As Byte
        Dim i As Integer

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 1
            SendArray(3) = 135 '10000111
            ' Three data bytes, at indices 4 to 6, are read and moved to elements 1 to 3 below.
            ReceiveArray = SendReadData(SendArray, True, 3, False)
        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "GetStallParam Error")
            ReceiveArray(0) = 255
        End Try

        For i = 1 To 3
            ReceiveArray(i) = ReceiveArray(i + 3) 'Trimming the header
        Next

        ReDim Preserve ReceiveArray(3) 'To remove the CRC byte
        Return ReceiveArray
    End Function

    Public Function SoftStop() As Byte
        ' Single-code frame with command code 159 and no payload.
        Dim SendArray(3) As Byte
        Dim bytReturnByte As Byte

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 1
            SendArray(3) = 159 '10011111
            bytReturnByte = SendData(SendArray)
        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "SoftStop Error")
            bytReturnByte = 255
        End Try

        Return bytReturnByte
    End Function

    Public Function HardStop() As Byte
        ' Single-code frame with command code 133 and no payload.
        Dim SendArray(3) As Byte
        Dim bytReturnByte As Byte

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 1
            SendArray(3) = 133 '10000101
            bytReturnByte = SendData(SendArray)
        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "HardStop Error")
            bytReturnByte = 255
        End Try

        Return bytReturnByte
    End Function

    Public Function ContinuousMotion() As Byte
        ' CANStartTracking
        ' 00000010, 00000000, 00000001, 10010111
        Dim SendArray(3) As Byte
        ' Same single-code frame as SoftStop and HardStop, here with code 151.
        Dim bytReturnByte As Byte

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 1
            SendArray(3) = 151 '10010111
            bytReturnByte = SendData(SendArray)
        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "Continuous Motion Error")
            bytReturnByte = 255
        End Try

        Return bytReturnByte
    End Function

    Public Function ResetPosition() As Byte
        ' Single-code frame with command code 134 and no payload.
        Dim SendArray(3) As Byte
        Dim bytReturnByte As Byte

        Try
            SendArray(0) = 2
            SendArray(1) = 0
            SendArray(2) = 1
            SendArray(3) = 134 '10000110
            bytReturnByte = SendData(SendArray)
        Catch myException As Exception
            ShowError(myException.Message, _
                        myException.Source, _
                        myException.StackTrace, _
                        "", _
                        "Reset Position Error")
            bytReturnByte = 255
        End Try

        Return bytReturnByte
    End Function



#End Region

End Module
