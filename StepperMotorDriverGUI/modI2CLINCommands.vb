' Builds stepper-driver command frames for either an I2C or a LIN bus and sends them through
' SendData, or through SendReadData when reading status. The public I2C and LIN wrappers only pass
' an interface string to shared routines. Those routines lay out the frame header, pack parameter
' fields into bytes with multiply and integer-divide arithmetic, and append a LIN checksum where
' needed. Errors caught inside a routine are reported through ShowError and returned as &HFF.
' LINAssignID stores dynamic IDs in module-level slots, and the LIN branch of ResetPosition reads
' slot 0, so an ID with ROM pointer 0 must be assigned first.
#Region " Imports "

Option Strict On
Option Explicit On

#End Region

#Region " modI2CLINCommands "

Module modI2CLINCommands

#Region " Global Declarations "

    'GLobal variables to hold assigned IDs
    Private gbytDynID0 As Byte
    ''' <summary>
    ''' Slots 0 to 9 are indexed by ROM pointer 0 to 9. Only LINAssignID writes them, and only after
    ''' SendData returns 0. They keep their values for the life of the module. ResetPosition reads
    ''' only slot 0 and treats a value of 0 as unassigned.
    ''' </summary>
    Private gbytDynID1 As Byte
    Private gbytDynID2 As Byte
    Private gbytDynID3 As Byte
    Private gbytDynID4 As Byte
    Private gbytDynID5 As Byte
    Private gbytDynID6 As Byte
    Private gbytDynID7 As Byte
    Private gbytDynID8 As Byte
    Private gbytDynID9 As Byte

#End Region

#Region " I2C Command Declarations "

#Region " I2CSetMotorParam "

    ''' <summary>
    ''' Passing "I2C" makes SetMotorParam build the 9-byte frame with the raw address in byte 0. The
    ''' result is SendData's value, or &amp;HFF if packing or sending threw.
    ''' </summary>
    Public Function I2CSetMotorParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, ByVal bytVmin As Byte, ByVal intSecPos As Integer, ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytPWMFreq As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytPWMJEn As Byte) As Byte

        Return SetMotorParam("I2C", bytAddress, bytIrun, bytIhold, bytVmax, bytVmin, intSecPos, bytShaft, bytAcc, bytPWMFreq, bytAccShape, bytStepMode, bytPWMJEn)

    End Function

#End Region

#Region " I2CGetFullStatus1 "

    ''' <summary>
    ''' The result always has 25 entries, whether the read works or fails. Entry 0 is &amp;HFF when
    ''' GetFullStatus1 caught an exception.
    ''' </summary>
    Public Function I2CGetFullStatus1(ByVal bytAddress As Byte) As Byte()

        I2CGetFullStatus1 = GetFullStatus1("I2C", bytAddress)

    End Function

#End Region

#Region " I2CSetPosition "

    Public Function I2CSetPosition(ByVal bytAddress As Byte, ByVal intPosition As Integer) As Byte

        I2CSetPosition = SetPosition("I2C", bytAddress, intPosition)

    End Function

    ''' <summary>
    ''' Same stall fields as LINSetStallParam. Only the I2C frame header differs, with the raw
    ''' address first and &amp;HFF in bytes 2 and 3.
    ''' </summary>
    Public Function I2CSetStallParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, ByVal bytVmin As Byte, ByVal bytMinSamples As Byte, ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytAbsThr As Byte, ByVal bytDelThr As Byte, ByVal bytFS2StallEn As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytDC100En As Byte, ByVal bytPWMJEn As Byte) As Byte

        I2CSetStallParam = SetStallParam("I2C", bytAddress, bytIrun, bytIhold, bytVmax, bytVmin, bytMinSamples, bytShaft, bytAcc, bytAbsThr, bytDelThr, bytFS2StallEn, bytAccShape, bytStepMode, bytDC100En, bytPWMJEn)

    End Function

#End Region

#Region " I2CResetPosition "

    Public Function I2CResetPosition(ByVal bytAddress As Byte) As Byte

        I2CResetPosition = ResetPosition("I2C", bytAddress)

    End Function

#End Region

#End Region

#Region " LIN Command Declarations "

#Region " LINSetMotorParam "

    ''' <summary>
    ''' The LIN frame carries &amp;H80 + bytAddress in one byte. An address above 127 makes CByte
    ''' overflow, and the call then returns &amp;HFF.
    ''' </summary>
    Public Function LINSetMotorParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, ByVal bytVmin As Byte, ByVal intSecPos As Integer, ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytPWMFreq As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytPWMJEn As Byte) As Byte

        Return SetMotorParam("LIN", bytAddress, bytIrun, bytIhold, bytVmax, bytVmin, intSecPos, bytShaft, bytAcc, bytPWMFreq, bytAccShape, bytStepMode, bytPWMJEn)

    End Function

#End Region

#Region " LINGetFullStatus1 "

    Public Function LINGetFullStatus1(ByVal bytAddress As Byte) As Byte()

        LINGetFullStatus1 = GetFullStatus1("LIN", bytAddress)

    End Function

#End Region

#Region " LINSetPosition "

    Public Function LINSetPosition(ByVal bytAddress As Byte, ByVal intPosition As Integer) As Byte

        LINSetPosition = SetPosition("LIN", bytAddress, intPosition)

    End Function

    Public Function LINSetStallParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, ByVal bytVmin As Byte, ByVal bytMinSamples As Byte, ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytAbsThr As Byte, ByVal bytDelThr As Byte, ByVal bytFS2StallEn As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytDC100En As Byte, ByVal bytPWMJEn As Byte) As Byte

        LINSetStallParam = SetStallParam("LIN", bytAddress, bytIrun, bytIhold, bytVmax, bytVmin, bytMinSamples, bytShaft, bytAcc, bytAbsThr, bytDelThr, bytFS2StallEn, bytAccShape, bytStepMode, bytDC100En, bytPWMJEn)

    End Function

#End Region

#Region " LINAssignID "

    ''' <summary>
    ''' Packs four ID and pointer pairs into frame bytes 4 to 8. Each ROM pointer takes a 4-bit
    ''' field and each ID a 6-bit field, so IDs fit in 0 to 63 and pointers in 0 to 15. ID1, ID2 and
    ''' pointer 4 are split across byte boundaries. After a successful send, each ID is copied into
    ''' the slot named by its pointer.
    ''' </summary>
    Public Function LINAssignID(ByVal bytAddress As Byte, ByVal bytDynID1 As Byte, ByVal bytROMp1 As Byte, ByVal bytDynID2 As Byte, ByVal bytROMp2 As Byte, ByVal bytDynID3 As Byte, ByVal bytROMp3 As Byte, ByVal bytDynID4 As Byte, ByVal bytROMp4 As Byte) As Byte

        'Purpose    :   allows assignment of 4 dynamic ID's to a specific communication type
        'Inputs     :   bytAddress -----> LIN address of the device
        '               bytDynID1 ----->  Dynamic ID1
        '               bytROMp1 ------>  ROM Pointer for Dynamic ID1
        '               bytDynID2 ----->  Dynamic ID2
        '               bytROMp2 ------>  ROM Pointer for Dynamic ID2
        '               bytDynID3 ----->  Dynamic ID3
        '               bytROMp3 ------>  ROM Pointer for Dynamic ID3
        '               bytDynID4 ----->  Dynamic ID4
        '               bytROMp4 ------>  ROM Pointer for Dynamic ID4

        'Dim instance variables
        Dim bytData(9) As Byte          'Array to hold Data to be sent
        Dim bytResult As Byte           'Variable to hold result of send command

        Dim bytLopid As Byte            'Loop Counter
        Dim bytTempID As Byte           'ID to store in global ID variable
        Dim bytTempROM As Byte          'ROM Pointer value to store

        Try

            'Set up data array
            bytData(0) = &H3C
            bytData(1) = &H80
            bytData(2) = &H91
            ' bytAddress must be at most 127, or CByte throws and the catch returns &HFF before
            ' anything is sent.
            bytData(3) = CByte(&H80 + bytAddress)
            bytData(4) = CByte((bytDynID1 Mod 16) * 16 + bytROMp1)
            ' Worked example: with DynID1 = 37 and ROMp1 = 1, byte 4 gets (37 Mod 16) * 16 + 1 =
            ' 81, and the remaining 37 \ 16 = 2 lands in the two low bits of byte 5.
            bytData(5) = CByte((bytDynID2 Mod 4) * 64 + bytROMp2 * 4 + bytDynID1 \ 16)
            bytData(6) = CByte(bytROMp3 * 16 + bytDynID2 \ 4)
            bytData(7) = CByte((bytROMp4 Mod 4) * 64 + bytDynID3)
            bytData(8) = CByte(bytDynID4 * 4 + bytROMp4 \ 4)
            ' The checksum is taken last, after bytes 1 to 8 hold their final values, because
            ' LINChecksum sums exactly those positions.
            bytData(9) = CByte(LINChecksum(bytData))

            'Send data
            bytResult = SendData(bytData)

            'Check whether send succeeded
            If bytResult = 0 Then

                'Store assigned ID's in global variable
                For bytLopid = 0 To 3

                    'Set temporary values for ID and ROM Pointer based on loop counter
                    Select Case bytLopid
                        ' The loop counter picks the argument pair, so pairs are handled in order
                        ' 1 to 4.
                        Case 0
                            bytTempID = bytDynID1
                            bytTempROM = bytROMp1
                        Case 1
                            bytTempID = bytDynID2
                            bytTempROM = bytROMp2
                        Case 2
                            bytTempID = bytDynID3
                            bytTempROM = bytROMp3
                        Case 3
                            bytTempID = bytDynID4
                            bytTempROM = bytROMp4
                    End Select

                    'Evaluate case with respect to ROM Pointer
                    Select Case bytTempROM
                        ' The pointer value chooses the slot. If two pairs share a pointer, the
                        ' later pair in the loop overwrites the earlier one's ID.
                        Case 0
                            gbytDynID0 = bytTempID
                        Case 1
                            gbytDynID1 = bytTempID
                        Case 2
                            gbytDynID2 = bytTempID
                        Case 3
                            gbytDynID3 = bytTempID
                        Case 4
                            gbytDynID4 = bytTempID
                        Case 5
                            gbytDynID5 = bytTempID
                        Case 6
                            gbytDynID6 = bytTempID
                        Case 7
                            gbytDynID7 = bytTempID
                        Case 8
                            gbytDynID8 = bytTempID
                        Case 9
                            gbytDynID9 = bytTempID
                        ' A pointer above 9 still fits the frame and has already been sent. It
                        ' only triggers a message, no slot changes, and the loop and the returned
                        ' SendData result carry on.
                        Case Else
                            MsgBox("Incorrect ROM Pointer", MsgBoxStyle.Exclamation, "Incorrect ROM Pointer")
                    End Select

                Next bytLopid

            End If

        Catch Except As Exception

            Call ShowError(Except.Message, Except.Source, Except.StackTrace, "", "LINAssignID Error")
            ' Any field out of range makes CByte throw before SendData is reached. In that case
            ' nothing is sent, no slot is updated and &HFF is returned.
            bytResult = &HFF

        End Try

        Return bytResult

    End Function

#End Region

#Region " LINResetPosition "

    Public Function LINResetPosition(ByVal bytAddress As Byte) As Byte

        LINResetPosition = ResetPosition("LIN", bytAddress)

    End Function

#End Region

#End Region

#Region " Common Code "

    ''' <summary>
    ''' The I2C frame is 9 bytes: address, command and two &amp;HFF. The LIN frame is 10 bytes:
    ''' &amp;H3C, &amp;H80, command, &amp;H80 + address, five data bytes and checksum. Bytes 4 to 8 are
    ''' built the same way for both.
    ''' </summary>
    Public Function SetMotorParam(ByVal strInterface As String, ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, ByVal bytVmin As Byte, ByVal intSecPos As Integer, ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytPWMFreq As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytPWMJEn As Byte) As Byte

        'Purpose:   Send Data to Set Motor Parameters according to interface type

        'Dim instance variables
        Dim bytData(8) As Byte         'Data to send
        Dim bytResult As Byte           'Result of send operation

        Try

            If strInterface = "I2C" Then
                bytData(0) = bytAddress
                bytData(1) = &H89
                bytData(2) = &HFF
                bytData(3) = &HFF
            ElseIf strInterface = "LIN" Then
                ' Preserve keeps the zero-filled 9-byte array and adds index 9 so the LIN checksum
                ' has a place.
                ReDim Preserve bytData(9)
                bytData(0) = &H3C
                bytData(1) = &H80
                bytData(2) = &H89
                bytData(3) = CByte(&H80 + bytAddress)
            Else
                Return CByte(bytResult = &HFF)
            End If

            ' Irun goes in the high nibble and Ihold in the low one, so each must be 0 to 15. For
            ' example, Irun = 12 and Ihold = 3 give 195, while Irun = 16 overflows CByte and the
            ' call returns &HFF.
            bytData(4) = CByte(bytIrun * 16 + bytIhold)
            bytData(5) = CByte(bytVmax * 16 + bytVmin)
            ' The bits of intSecPos above the low byte go to bits 7 to 5, Shaft to bit 4 and Acc
            ' to the low nibble, so intSecPos must be 0 to 2047. For example, intSecPos = 1000,
            ' Shaft = 1 and Acc = 5 give 3 * 32 + 16 + 5 = 117 here and 1000 Mod 256 = 232 in byte
            ' 7. A negative position makes CByte throw.
            bytData(6) = CByte((intSecPos \ 256) * 32 + bytShaft * 16 + bytAcc)
            bytData(7) = CByte(intSecPos Mod 256)
            ' The fixed &HA2 plus all the shifted fields must stay at or below 255. For example,
            ' PWMFreq = 1 alone already brings the byte to 226.
            bytData(8) = CByte(&HA2 + bytPWMFreq * 64 + bytAccShape * 16 + bytStepMode * 4 + bytPWMJEn)
            If strInterface = "LIN" Then
                ' This runs after bytes 4 to 8 are filled. Computing it earlier would leave the
                ' data bytes out of the checksum.
                bytData(9) = CByte(LINChecksum(bytData))
            End If

            ' I2C sends 9 bytes and LIN sends 10.
            bytResult = SendData(bytData)

        Catch Except As Exception

            Call ShowError(Except.Message, Except.Source, Except.StackTrace, "", "SetMotorParam Error")
            bytResult = &HFF

        End Try

        Return bytResult

    End Function

    ''' <summary>
    ''' Reading status takes two steps. First a write of command &amp;H81 to the device, then a read
    ''' of the reply, which is unpacked field by field into a 25-entry array.
    ''' </summary>
    Public Function GetFullStatus1(ByVal strInterface As String, ByVal bytAddress As Byte) As Byte()

        'Purpose:   Obtain Full Status 1 from Stepper Motor Driver based on specific interface and address
        'Inputs:    strInterface ---> Interface type
        '           bytAddress -----> LIN address
        'Returns:   GetFullStatus1 -> Byte array containing values for all parameter

        'Dim instance variables
        Dim bytTargetAddress(1) As Byte    'Target slave address
        Dim bytDataIn(0), bytData(24) As Byte

        Try

            If strInterface = "I2C" Then
                bytTargetAddress(0) = bytAddress
                bytTargetAddress(1) = &H81
                bytDataIn(0) = SendData(bytTargetAddress)

                'Trigger a SendReadData to obtain data
                ReDim bytTargetAddress(0)

                bytTargetAddress(0) = bytAddress

                ReDim bytDataIn(9)
                ' The read goes to the bare device address and asks SendReadData for 8 bytes.
                bytDataIn = SendReadData(bytTargetAddress, False, 8, True)

            ElseIf strInterface = "LIN" Then
                ReDim bytTargetAddress(9)
                bytTargetAddress(0) = &H3C
                bytTargetAddress(1) = &H80
                bytTargetAddress(2) = &H81
                bytTargetAddress(3) = CByte(&H80 + bytAddress)
                bytTargetAddress(4) = &HFF
                bytTargetAddress(5) = &HFF
                bytTargetAddress(6) = &HFF
                bytTargetAddress(7) = &HFF
                bytTargetAddress(8) = &HFF
                ' Bytes 4 to 8 carry no data for this request and are filled with &HFF before the
                ' checksum is computed over them.
                bytTargetAddress(9) = CByte(LINChecksum(bytTargetAddress))
                bytDataIn(0) = SendData(bytTargetAddress)

                'Trigger a SendReadData to obtain data
                ReDim bytTargetAddress(0)

                bytTargetAddress(0) = &H7D

                ReDim bytDataIn(9)
                ' The LIN reply is read with the single header byte &H7D and a requested length of
                ' 9.
                bytDataIn = SendReadData(bytTargetAddress, False, 9, True)

            Else

                ' An unknown interface returns the 25-entry array with &HFF in entry 0 and zeros
                ' elsewhere, the same shape a caller checks after an error.
                bytData(0) = &HFF
                Return bytData

            End If

            ' The reply must have at least 10 entries, since index 9 is read. A shorter array
            ' throws here, and the catch below marks entry 0 with &HFF. Reply bytes 1 and 8 are
            ' not copied.
            bytData(0) = bytDataIn(0)
            bytData(1) = bytDataIn(2)
            ' Byte 3 and byte 4 are each split into high and low nibbles.
            bytData(2) = CByte(bytDataIn(3) \ 16)
            bytData(3) = CByte(bytDataIn(3) Mod 16)
            bytData(4) = CByte(bytDataIn(4) \ 16)
            bytData(5) = CByte(bytDataIn(4) Mod 16)
            ' Byte 5 splits into bit 7, bits 6 to 5, bit 4 and the low nibble. Bit 4 therefore
            ' appears both in entry 8 and inside entry 9.
            bytData(6) = CByte(bytDataIn(5) \ 128)
            bytData(7) = CByte((bytDataIn(5) \ 32) Mod 4)
            bytData(8) = CByte((bytDataIn(5) \ 16) Mod 2)
            bytData(9) = CByte(bytDataIn(5) Mod 16)
            ' Byte 6 is split into single bits 7 to 2 plus the low two bits. For example, &HB5 =
            ' 181 gives 1, 0, 1, 1, 0, 1 and then 181 Mod 4 = 1.
            bytData(10) = CByte(bytDataIn(6) \ 128)
            bytData(11) = CByte((bytDataIn(6) \ 64) Mod 2)
            bytData(12) = CByte((bytDataIn(6) \ 32) Mod 2)
            bytData(13) = CByte((bytDataIn(6) \ 16) Mod 2)
            bytData(14) = CByte((bytDataIn(6) \ 8) Mod 2)
            bytData(15) = CByte((bytDataIn(6) \ 4) Mod 2)
            bytData(16) = CByte(bytDataIn(6) Mod 4)
            ' Byte 7 gives its top three bits as one value (0 to 7) and then bits 4 to 0 one at a
            ' time.
            bytData(17) = CByte(bytDataIn(7) \ 32)
            bytData(18) = CByte((bytDataIn(7) \ 16) Mod 2)
            bytData(19) = CByte((bytDataIn(7) \ 8) Mod 2)
            bytData(20) = CByte((bytDataIn(7) \ 4) Mod 2)
            bytData(21) = CByte((bytDataIn(7) \ 2) Mod 2)
            bytData(22) = CByte(bytDataIn(7) Mod 2)
            bytData(23) = CByte(bytDataIn(9) \ 16)
            bytData(24) = CByte(bytDataIn(9) Mod 16)

            GetFullStatus1 = bytData

        Catch Except As Exception

            Call ShowError(Except.Message, Except.Source, Except.StackTrace, "", "GetFullStatus1 Error")
            ' On an exception, entries already unpacked keep their values, and only entry 0
            ' signals the failure.
            bytData(0) = &HFF
            GetFullStatus1 = bytData

        End Try

    End Function

    ''' <summary>
    ''' The I2C frame is 6 bytes: address, &amp;H8B, two &amp;HFF and the 16-bit position. The LIN
    ''' frame is 10 bytes with &amp;HFF padding in bytes 6 to 8 and a checksum.
    ''' </summary>
    Public Function SetPosition(ByVal strInterface As String, ByVal bytAddress As Byte, ByVal intPosition As Integer) As Byte

        'Purpose    :   sends set position command based on interface
        'Inputs     :   strInterface ---> name of interface
        '               bytAddress   ---> I2C address/ LIN slave address
        '               intposition  ---> Desired position

        Dim bytData(5) As Byte          'Array to hold Byte Data
        Dim bytResult As Byte           'Variable to hold result of send

        Try

            If strInterface = "I2C" Then
                bytData(0) = bytAddress
                bytData(1) = &H8B
                bytData(2) = &HFF
                bytData(3) = &HFF
            ElseIf strInterface = "LIN" Then
                ' Preserve grows the 6-byte array to 10, keeping nothing of value since only
                ' defaults are present yet.
                ReDim Preserve bytData(9)
                bytData(0) = &H3C
                bytData(1) = &H80
                bytData(2) = &H8B
                bytData(3) = CByte(&H80 + bytAddress)
                bytData(6) = &HFF
                bytData(7) = &HFF
                bytData(8) = &HFF
            Else
                Return &HFF
            End If

            ' The position is sent high byte first. For example, 1000 gives 3 and 232. Valid
            ' positions are 0 to 65535. For -1, the Mod gives -1, CByte throws and &HFF is
            ' returned.
            bytData(4) = CByte(intPosition \ 256)
            bytData(5) = CByte(intPosition Mod 256)

            If strInterface = "LIN" Then
                bytData(9) = CByte(LINChecksum(bytData))
            End If

            'Send Data
            bytResult = SendData(bytData)

        Catch Except As Exception

            Call ShowError(Except.Message, Except.Source, Except.StackTrace, "", "I2CSetPosition Error")
            bytResult = &HFF

        End Try

        Return bytResult

    End Function

    ''' <summary>
    ''' The frame layout matches SetMotorParam, with command &amp;H96. Bytes 4 and 5 pack current
    ''' and speed nibbles the same way, and bytes 6 to 8 carry the stall fields.
    ''' </summary>
    Public Function SetStallParam(ByVal strInterface As String, ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, ByVal bytVmin As Byte, ByVal bytMinSamples As Byte, ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytAbsThr As Byte, ByVal bytDelThr As Byte, ByVal bytFS2StallEn As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytDC100En As Byte, ByVal bytPWMJEn As Byte) As Byte

        'Purpose    :   sends set stall parameters command based on interface
        'Inputs     :   strInterface ---> name of interface
        '               bytAddress   ---> I2C address/ LIN slave address

        Dim bytData(8) As Byte          'Array to hold Byte Data
        Dim bytResult As Byte           'Variable to hold result of send

        Try

            If strInterface = "I2C" Then
                bytData(0) = bytAddress
                bytData(1) = &H96
                bytData(2) = &HFF
                bytData(3) = &HFF
            ElseIf strInterface = "LIN" Then
                ReDim Preserve bytData(9)
                bytData(0) = &H3C
                bytData(1) = &H80
                bytData(2) = &H96
                bytData(3) = CByte(&H80 + bytAddress)
            Else
                Return &HFF
            End If

            bytData(4) = CByte(bytIrun * 16 + bytIhold)
            bytData(5) = CByte(bytVmax * 16 + bytVmin)
            ' MinSamples takes bits 7 to 5 (0 to 7), Shaft bit 4 and Acc the low nibble.
            bytData(6) = CByte(bytMinSamples * 32 + bytShaft * 16 + bytAcc)
            ' AbsThr and DelThr are nibbles, each 0 to 15.
            bytData(7) = CByte(bytAbsThr * 16 + bytDelThr)
            ' The flags are packed from bit 5 down. StepMode takes bits 3 to 2, DC100En bit 1 and
            ' PWMJEn bit 0. Unlike SetMotorParam, no fixed base value is added.
            bytData(8) = CByte(bytFS2StallEn * 32 + bytAccShape * 16 + bytStepMode * 4 + bytDC100En * 2 + bytPWMJEn)

            If strInterface = "LIN" Then
                bytData(9) = CByte(LINChecksum(bytData))
            End If

            'Send Data
            bytResult = SendData(bytData)

        Catch Except As Exception

            Call ShowError(Except.Message, Except.Source, Except.StackTrace, "", "SetStallParam Error")
            bytResult = &HFF

        End Try

        Return bytResult

    End Function

    ''' <summary>
    ''' The I2C frame is just the address and &amp;H86. The LIN frame is 4 bytes and starts with the
    ''' dynamic ID stored in slot 0, not with &amp;H3C.
    ''' </summary>
    Public Function ResetPosition(ByVal strInterface As String, ByVal bytAddress As Byte) As Byte


        Dim bytData(1) As Byte          'array to hold Byte Data
        Dim bytResult As Byte           'result of SendData

        Try

            If strInterface = "I2C" Then
                bytData(0) = bytAddress
                bytData(1) = &H86
            ElseIf strInterface = "LIN" Then

                ' Slot 0 is filled only when LINAssignID succeeded with a ROM pointer of 0 and a
                ' non-zero ID. Until then, no LIN frame is sent.
                If gbytDynID0 = 0 Then
                    MsgBox("No ID assigned for General Purpose 2 Bytes! Please assign ID first.", MsgBoxStyle.Exclamation, "No ID assigned!")
                    Return &HFF
                End If

                ReDim bytData(3)
                bytData(0) = gbytDynID0
                bytData(1) = &H86
                bytData(2) = CByte(&H80 + bytAddress)
                ' Given LINChecksum's loop bounds, this checksum covers only bytes 1 and 2 (the
                ' command and &H80 + address). The dynamic ID in byte 0 is excluded.
                bytData(3) = CByte(LINChecksum(bytData))
            Else
                Return &HFF
            End If

            'Send Data
            bytResult = SendData(bytData)

        Catch Except As Exception

            Call ShowError(Except.Message, Except.Source, Except.StackTrace, "", "LINResetPosition Error")
            bytResult = &HFF

        End Try

        Return bytResult

    End Function

    ''' <summary>
    ''' Sums from index 1 up to the second-to-last index, so index 0 and the checksum slot at the
    ''' end are excluded. Arrays with fewer than 3 entries skip the loop and yield 255. For example,
    ''' bytes 200 and 100 sum to 300, which wraps to 45, and the result is 255 - 45 = 210.
    ''' </summary>
    Public Function LINChecksum(ByVal bytDataIn() As Byte) As Integer

        'Purpose:   Calculate LIN Checksum
        'Inputs:    bytDataIn -----> Byte array to enter data
        'Returns:   LIN Checksum

        'Dim instance variables
        Dim bytLoop As Integer

        'Zero return checksum
        LINChecksum = 0

        'Sum all the entries in the array
        For bytLoop = 1 To UBound(bytDataIn) - 1
            ' The running value stays at or below 255 after each wrap, so the final result is
            ' always 0 to 255 and callers can apply CByte without overflow.
            LINChecksum += bytDataIn(bytLoop)

            'Substract 255 if greater to add the carry back in
            If LINChecksum > 255 Then LINChecksum -= 255
        Next bytLoop

        'Take bitwise NOT of checksum
        LINChecksum = 255 - LINChecksum

    End Function


#End Region

End Module

#End Region 'modI2CLINCommands
