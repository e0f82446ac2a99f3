Option Strict On
Option Explicit On

''' <summary>
''' SPI register commands for the AMIS-305xx ("500 family") and AMIS-30421 ("400 family") drivers.
'''
''' SPI frame: two bytes.
'''   Byte 1: bit 7 = 1 for WRITE, 0 for READ; bits 6..5 = 0; bits 4..0 = register address.
'''   Byte 2: WRITE: the data written. READ: sent as 0, the register content comes back here.
''' A WRITE goes out with SendData (nothing is read back); a READ goes through SendReadData, which
''' returns the device code at index 0 followed by the two returned frame bytes, so index 2 holds
''' the register's data byte.
'''
''' Setters return the status Byte: 0 = OK, otherwise the code of SendData (device code, &amp;HFC,
''' a connect code or &amp;HFF), &amp;HFF when an argument does not fit its field (nothing is sent
''' then, as frmSPI_Pro.7.vb does for out-of-range values) and 255 after an exception.
'''
''' Readers return a Byte() that always has its full length, also on an error:
'''   (0) status: 0 = OK, else the code of SendReadData, &amp;HFF when no data byte came back,
'''       &amp;HFD on a parity error of a 500-family status register, 255 after an exception;
'''   (1) the raw register byte (0 when nothing was read);
'''   (2).. the register's fields, in the order the matching setter takes them (0 on an error).
''' The OTP readers read three registers: (1)..(3) hold their raw bytes, the fields follow from (4).
'''
''' Status register parity (AMIS-305xx): D7 is 1 when D6..D0 hold an odd number of ones. A read
''' whose D7 does not match returns status &amp;HFD (PARITY_ERROR), fields 0, raw byte in (1).
''' &amp;HFD is used by no other code in this project (modEcuSimMkII returns &amp;HFF, &amp;HFE and
''' &amp;HFC). For the 400 family the parity is not checked (the data sheet only gives it for the
''' AMIS-305xx); D7 of its status registers is left out of every field.
''' </summary>
Module modSPICommands

#Region "Constants"
    ' Frame command bit
    Private Const SPI_WRITE As Byte = &H80
    Private Const SPI_ADDRESS_MASK As Byte = &H1F

    ' Register addresses, both families (the 400 family has no CR3)
    Private Const ADDR_WR As Byte = &H0
    Private Const ADDR_CR0 As Byte = &H1
    Private Const ADDR_CR1 As Byte = &H2
    Private Const ADDR_CR2 As Byte = &H3
    Private Const ADDR_SR0 As Byte = &H4
    Private Const ADDR_SR1 As Byte = &H5
    Private Const ADDR_SR2 As Byte = &H6
    Private Const ADDR_SR3 As Byte = &H7
    Private Const ADDR_CR3 As Byte = &H9

    ' 400 family only: PWMCR &H08 and PDRV0..PDRV7 &H09..&H10, as the form's read groups show them
    ' (PDRV0 shares &H09 with the 500 family's CR3: the two live in different chips)
    Private Const ADDR_PWMCR As Byte = &H8
    Private Const ADDR_PDRV0 As Byte = &H9

    ' OTP data registers 0..2 (&H11..&H13) of both families, and the 400 family's zap register:
    ' writing OTP_ZAP to it programs the OTP data registers for good
    Private Const ADDR_OTP0 As Byte = &H11
    Private Const ADDR_OTP1 As Byte = &H12
    Private Const ADDR_OTP2 As Byte = &H13
    Private Const ADDR_OTP_ZAP As Byte = &H14
    Private Const OTP_ZAP As Byte = &H1

    ''' <summary>Status of a status-register read whose parity bit (D7) does not match D6..D0.</summary>
    Public Const PARITY_ERROR As Byte = &HFD
    ' Status for an argument that does not fit its field, or a reply without a data byte.
    Private Const ERR_GENERAL As Byte = &HFF
#End Region

#Region "Helpers"
    ' Writes one register: frame {&H80 Or address, data} through SendData.
    Private Function WriteRegister(ByVal bytAddress As Byte, ByVal bytData As Byte) As Byte
        Dim SendArray(1) As Byte
        SendArray(0) = SPI_WRITE Or (bytAddress And SPI_ADDRESS_MASK)
        SendArray(1) = bytData
        Return SendData(SendArray)
    End Function

    ' Reads one register: frame {address, 0} through SendReadData. Returns the status and puts the
    ' register byte (index 2 of the reply) in bytData; bytData is 0 when the status is not 0.
    Private Function ReadRegister(ByVal bytAddress As Byte, ByRef bytData As Byte) As Byte
        Dim SendArray(1) As Byte
        Dim ReceiveArray() As Byte

        bytData = 0
        SendArray(0) = bytAddress And SPI_ADDRESS_MASK
        SendArray(1) = 0
        ReceiveArray = SendReadData(SendArray)

        If ReceiveArray Is Nothing OrElse ReceiveArray.Length = 0 Then Return ERR_GENERAL
        If ReceiveArray(0) <> 0 Then Return ReceiveArray(0)
        If ReceiveArray.Length < 3 Then Return ERR_GENERAL

        bytData = ReceiveArray(2)
        Return 0
    End Function

    ' True when D7 equals the parity of D6..D0 (1 for an odd number of ones).
    Private Function ParityOK(ByVal bytData As Byte) As Boolean
        Dim intOnes As Integer = 0
        Dim intBit As Integer
        For intBit = 0 To 6
            If ((bytData >> intBit) And 1) = 1 Then intOnes += 1
        Next
        Return ((bytData >> 7) And 1) = (intOnes Mod 2)
    End Function

    ' Field of intWidth bits whose lowest bit is intShift.
    Private Function GetField(ByVal bytData As Byte, ByVal intShift As Integer, ByVal intWidth As Integer) As Byte
        Return CByte((CInt(bytData) >> intShift) And ((1 << intWidth) - 1))
    End Function

    ' Places a value in a field of intWidth bits at intShift. blnOK is cleared when the value
    ' does not fit the field (the caller then sends nothing).
    Private Function PutField(ByVal bytValue As Byte, ByVal intShift As Integer, ByVal intWidth As Integer, ByRef blnOK As Boolean) As Integer
        If CInt(bytValue) > (1 << intWidth) - 1 Then
            blnOK = False
            Return 0
        End If
        Return CInt(bytValue) << intShift
    End Function

    ' Result array of a Read function: status, raw byte, then intFieldCount fields, all 0.
    Private Function NewResult(ByVal intFieldCount As Integer) As Byte()
        Dim bytResult(intFieldCount + 1) As Byte
        Return bytResult
    End Function

    ' Reads a register into a new result array. Returns True when the fields may be filled in:
    ' the read succeeded and, with blnCheckParity, the parity matched. Otherwise the status is in
    ' element 0 (PARITY_ERROR for a parity mismatch, the raw byte then stays in element 1).
    Private Function ReadInto(ByVal bytAddress As Byte, ByVal bytResult() As Byte, ByVal blnCheckParity As Boolean) As Boolean
        Dim bytData As Byte
        bytResult(0) = ReadRegister(bytAddress, bytData)
        If bytResult(0) <> 0 Then Return False
        bytResult(1) = bytData
        If blnCheckParity AndAlso Not ParityOK(bytData) Then
            bytResult(0) = PARITY_ERROR
            Return False
        End If
        Return True
    End Function

    ' Result for a Read that threw: status 255, the rest 0, full length.
    Private Function ErrorResult(ByVal intFieldCount As Integer) As Byte()
        Dim bytResult() As Byte = NewResult(intFieldCount)
        bytResult(0) = ERR_GENERAL
        Return bytResult
    End Function

    ' Writes the three OTP data registers, stopping at the first error.
    Private Function WriteOTP(ByVal bytOTP0 As Byte, ByVal bytOTP1 As Byte, ByVal bytOTP2 As Byte) As Byte
        Dim bytResult As Byte = WriteRegister(ADDR_OTP0, bytOTP0)
        If bytResult = 0 Then bytResult = WriteRegister(ADDR_OTP1, bytOTP1)
        If bytResult = 0 Then bytResult = WriteRegister(ADDR_OTP2, bytOTP2)
        Return bytResult
    End Function

    ' Reads the three OTP data registers into elements 1..3. False with the status in element 0
    ' (and 1..3 cleared) when a read fails.
    Private Function ReadOTPInto(ByVal bytResult() As Byte) As Boolean
        Dim bytData As Byte
        Dim bytAddress As Byte

        For bytAddress = ADDR_OTP0 To ADDR_OTP2
            bytResult(0) = ReadRegister(bytAddress, bytData)
            If bytResult(0) <> 0 Then
                Array.Clear(bytResult, 1, 3)
                Return False
            End If
            bytResult(bytAddress - ADDR_OTP0 + 1) = bytData
        Next
        Return True
    End Function

#End Region

#Region "AMIS-305xx (500 family)"

    ' WR, Watchdog Register, address &H00
    ' D7 WDEN (watchdog enable), D6..D3 WDT (watchdog time-out), D2..D0 0
    ' ReadWR_500: (2) WDEN, (3) WDT
    Public Function SetWR_500(ByVal bytWDEN As Byte, ByVal bytWDT As Byte) As Byte
        Dim blnOK As Boolean = True
        Dim intData As Integer

        Try
            intData = PutField(bytWDEN, 7, 1, blnOK) Or PutField(bytWDT, 3, 4, blnOK)
            If Not blnOK Then Return ERR_GENERAL
            Return WriteRegister(ADDR_WR, CByte(intData))
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "SetWR_500 Error")
            Return ERR_GENERAL
        End Try
    End Function

    Public Function ReadWR_500() As Byte()
        Dim bytResult() As Byte = NewResult(2)

        Try
            If ReadInto(ADDR_WR, bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), 7, 1) 'WDEN
                bytResult(3) = GetField(bytResult(1), 3, 4) 'WDT
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadWR_500 Error")
            Return ErrorResult(2)
        End Try
    End Function

    ' CR0, Control Register 0, address &H01
    ' D7..D5 SM (stepping mode), D4..D0 CUR (peak coil current)
    ' ReadCR0_500: (2) SM, (3) CUR
    Public Function SetCR0_500(ByVal bytStepMode As Byte, ByVal bytCurrent As Byte) As Byte
        Dim blnOK As Boolean = True
        Dim intData As Integer

        Try
            intData = PutField(bytStepMode, 5, 3, blnOK) Or PutField(bytCurrent, 0, 5, blnOK)
            If Not blnOK Then Return ERR_GENERAL
            Return WriteRegister(ADDR_CR0, CByte(intData))
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "SetCR0_500 Error")
            Return ERR_GENERAL
        End Try
    End Function

    Public Function ReadCR0_500() As Byte()
        Dim bytResult() As Byte = NewResult(2)

        Try
            If ReadInto(ADDR_CR0, bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), 5, 3) 'SM
                bytResult(3) = GetField(bytResult(1), 0, 5) 'CUR
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadCR0_500 Error")
            Return ErrorResult(2)
        End Try
    End Function

    ' CR1, Control Register 1, address &H02
    ' D7 DIRCTRL (direction), D6 NXTP (NXT polarity), D5..D4 0, D3 PWMF (PWM frequency),
    ' D2 PWMJ (PWM jitter), D1..D0 EMC (slope)
    ' ReadCR1_500: (2) DIRCTRL, (3) NXTP, (4) PWMF, (5) PWMJ, (6) EMC
    Public Function SetCR1_500(ByVal bytDirCtrl As Byte, ByVal bytNXTP As Byte, ByVal bytPWMF As Byte, ByVal bytPWMJ As Byte, ByVal bytEMC As Byte) As Byte
        Dim blnOK As Boolean = True
        Dim intData As Integer

        Try
            intData = PutField(bytDirCtrl, 7, 1, blnOK) Or PutField(bytNXTP, 6, 1, blnOK) Or _
                      PutField(bytPWMF, 3, 1, blnOK) Or PutField(bytPWMJ, 2, 1, blnOK) Or _
                      PutField(bytEMC, 0, 2, blnOK)
            If Not blnOK Then Return ERR_GENERAL
            Return WriteRegister(ADDR_CR1, CByte(intData))
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "SetCR1_500 Error")
            Return ERR_GENERAL
        End Try
    End Function

    Public Function ReadCR1_500() As Byte()
        Dim bytResult() As Byte = NewResult(5)

        Try
            If ReadInto(ADDR_CR1, bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), 7, 1) 'DIRCTRL
                bytResult(3) = GetField(bytResult(1), 6, 1) 'NXTP
                bytResult(4) = GetField(bytResult(1), 3, 1) 'PWMF
                bytResult(5) = GetField(bytResult(1), 2, 1) 'PWMJ
                bytResult(6) = GetField(bytResult(1), 0, 2) 'EMC
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadCR1_500 Error")
            Return ErrorResult(5)
        End Try
    End Function

    ' CR2, Control Register 2, address &H03
    ' D7 MOTEN (motor enable), D6 SLP (sleep), D5 SLAG (SLA gain), D4 SLAT (SLA transparency),
    ' D3..D0 0
    ' ReadCR2_500: (2) MOTEN, (3) SLP, (4) SLAG, (5) SLAT
    Public Function SetCR2_500(ByVal bytMotEn As Byte, ByVal bytSlp As Byte, ByVal bytSLAG As Byte, ByVal bytSLAT As Byte) As Byte
        Dim blnOK As Boolean = True
        Dim intData As Integer

        Try
            intData = PutField(bytMotEn, 7, 1, blnOK) Or PutField(bytSlp, 6, 1, blnOK) Or _
                      PutField(bytSLAG, 5, 1, blnOK) Or PutField(bytSLAT, 4, 1, blnOK)
            If Not blnOK Then Return ERR_GENERAL
            Return WriteRegister(ADDR_CR2, CByte(intData))
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "SetCR2_500 Error")
            Return ERR_GENERAL
        End Try
    End Function

    Public Function ReadCR2_500() As Byte()
        Dim bytResult() As Byte = NewResult(4)

        Try
            If ReadInto(ADDR_CR2, bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), 7, 1) 'MOTEN
                bytResult(3) = GetField(bytResult(1), 6, 1) 'SLP
                bytResult(4) = GetField(bytResult(1), 5, 1) 'SLAG
                bytResult(5) = GetField(bytResult(1), 4, 1) 'SLAT
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadCR2_500 Error")
            Return ErrorResult(4)
        End Try
    End Function

    ' CR3, Control Register 3, address &H09
    ' D7..D6 mode control, D5..D4 Don mask comparator (mask compensation), D3 0,
    ' D2 switch time top/bottom regulation, D1..D0 compensation bridge active time
    ' ReadCR3_500: (2) mode control, (3) mask comp., (4) switch time top/bottom, (5) bridge act. time
    Public Function SetCR3_500(ByVal bytModeCtrl As Byte, ByVal bytDonMaskComp As Byte, ByVal bytSwTimeTopBot As Byte, ByVal bytCompBridgeActTime As Byte) As Byte
        Dim blnOK As Boolean = True
        Dim intData As Integer

        Try
            intData = PutField(bytModeCtrl, 6, 2, blnOK) Or PutField(bytDonMaskComp, 4, 2, blnOK) Or _
                      PutField(bytSwTimeTopBot, 2, 1, blnOK) Or PutField(bytCompBridgeActTime, 0, 2, blnOK)
            If Not blnOK Then Return ERR_GENERAL
            Return WriteRegister(ADDR_CR3, CByte(intData))
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "SetCR3_500 Error")
            Return ERR_GENERAL
        End Try
    End Function

    Public Function ReadCR3_500() As Byte()
        Dim bytResult() As Byte = NewResult(4)

        Try
            If ReadInto(ADDR_CR3, bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), 6, 2) 'mode control
                bytResult(3) = GetField(bytResult(1), 4, 2) 'Don mask comparator
                bytResult(4) = GetField(bytResult(1), 2, 1) 'switch time top/bottom
                bytResult(5) = GetField(bytResult(1), 0, 2) 'compensation bridge active time
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadCR3_500 Error")
            Return ErrorResult(4)
        End Try
    End Function

    ' SR0, Status Register 0, address &H04 (read only, parity checked)
    ' D7 parity, D6 TW (thermal warning), D5 CPFAIL (charge pump failure), D4 not used here (the
    ' form's SR0 group shows a "Watchdog Event" label at this place), D3 OPENX (open coil X),
    ' D2 OPENY (open coil Y), D1..D0 not used
    ' ReadSR0_500: (2) TW, (3) CPFAIL, (4) D4, (5) OPENX, (6) OPENY
    Public Function ReadSR0_500() As Byte()
        Dim bytResult() As Byte = NewResult(5)

        Try
            If ReadInto(ADDR_SR0, bytResult, True) Then
                bytResult(2) = GetField(bytResult(1), 6, 1) 'TW
                bytResult(3) = GetField(bytResult(1), 5, 1) 'CPFAIL
                bytResult(4) = GetField(bytResult(1), 4, 1) 'D4
                bytResult(5) = GetField(bytResult(1), 3, 1) 'OPENX
                bytResult(6) = GetField(bytResult(1), 2, 1) 'OPENY
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadSR0_500 Error")
            Return ErrorResult(5)
        End Try
    End Function

    ' SR1, Status Register 1, address &H05 (read only, parity checked)
    ' D7 parity, over-current X H-bridge: D6 OVCXPT (MOTXP top), D5 OVCXPB (MOTXP bottom),
    ' D4 OVCXNT (MOTXN top), D3 OVCXNB (MOTXN bottom), D2..D0 not used
    ' ReadSR1_500: (2) OVCXPT, (3) OVCXPB, (4) OVCXNT, (5) OVCXNB
    Public Function ReadSR1_500() As Byte()
        Dim bytResult() As Byte = NewResult(4)

        Try
            If ReadInto(ADDR_SR1, bytResult, True) Then
                bytResult(2) = GetField(bytResult(1), 6, 1) 'OVCXPT
                bytResult(3) = GetField(bytResult(1), 5, 1) 'OVCXPB
                bytResult(4) = GetField(bytResult(1), 4, 1) 'OVCXNT
                bytResult(5) = GetField(bytResult(1), 3, 1) 'OVCXNB
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadSR1_500 Error")
            Return ErrorResult(4)
        End Try
    End Function

    ' SR2, Status Register 2, address &H06 (read only, parity checked)
    ' D7 parity, over-current Y H-bridge: D6 OVCYPT (MOTYP top), D5 OVCYPB (MOTYP bottom),
    ' D4 OVCYNT (MOTYN top), D3 OVCYNB (MOTYN bottom), D2 TSD (thermal shutdown), D1..D0 not used
    ' ReadSR2_500: (2) OVCYPT, (3) OVCYPB, (4) OVCYNT, (5) OVCYNB, (6) TSD
    Public Function ReadSR2_500() As Byte()
        Dim bytResult() As Byte = NewResult(5)

        Try
            If ReadInto(ADDR_SR2, bytResult, True) Then
                bytResult(2) = GetField(bytResult(1), 6, 1) 'OVCYPT
                bytResult(3) = GetField(bytResult(1), 5, 1) 'OVCYPB
                bytResult(4) = GetField(bytResult(1), 4, 1) 'OVCYNT
                bytResult(5) = GetField(bytResult(1), 3, 1) 'OVCYNB
                bytResult(6) = GetField(bytResult(1), 2, 1) 'TSD
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadSR2_500 Error")
            Return ErrorResult(5)
        End Try
    End Function

    ' SR3, Status Register 3, address &H07 (read only, parity checked)
    ' D7 parity, D6..D0 MSP (microstepping position; moves as NXT steps come in)
    ' ReadSR3_500: (2) MSP
    Public Function ReadSR3_500() As Byte()
        Dim bytResult() As Byte = NewResult(1)

        Try
            If ReadInto(ADDR_SR3, bytResult, True) Then
                bytResult(2) = GetField(bytResult(1), 0, 7) 'MSP
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadSR3_500 Error")
            Return ErrorResult(1)
        End Try
    End Function

    ' OTP data registers 0..2, addresses &H11..&H13
    ' OTP0: D7..D4 IREF[3:0], D3..D0 OSC[3:0]
    ' OTP1: D7..D4 BG[3:0], D3..D1 TSD[2:0], D0 VREGEN
    ' OTP2: D7..D1 0, D0 LOCK
    ' Loading writes the three registers (the form offers no zapping for this family).
    ' ReadOTP_500: (1)..(3) OTP0..OTP2, (4) OSC, (5) IREF, (6) VREGEN, (7) TSD, (8) BG, (9) LOCK
    Public Function LoadOTP_500(ByVal bytOSC As Byte, ByVal bytIREF As Byte, ByVal bytVREGEN As Byte, ByVal bytTSD As Byte, ByVal bytBG As Byte, ByVal bytLOCK As Byte) As Byte
        Dim blnOK As Boolean = True
        Dim intOTP0 As Integer
        Dim intOTP1 As Integer
        Dim intOTP2 As Integer

        Try
            intOTP0 = PutField(bytIREF, 4, 4, blnOK) Or PutField(bytOSC, 0, 4, blnOK)
            intOTP1 = PutField(bytBG, 4, 4, blnOK) Or PutField(bytTSD, 1, 3, blnOK) Or PutField(bytVREGEN, 0, 1, blnOK)
            intOTP2 = PutField(bytLOCK, 0, 1, blnOK)
            If Not blnOK Then Return ERR_GENERAL
            Return WriteOTP(CByte(intOTP0), CByte(intOTP1), CByte(intOTP2))
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "LoadOTP_500 Error")
            Return ERR_GENERAL
        End Try
    End Function

    Public Function ReadOTP_500() As Byte()
        Dim bytResult(9) As Byte

        Try
            If ReadOTPInto(bytResult) Then
                bytResult(4) = GetField(bytResult(1), 0, 4) 'OSC
                bytResult(5) = GetField(bytResult(1), 4, 4) 'IREF
                bytResult(6) = GetField(bytResult(2), 0, 1) 'VREGEN
                bytResult(7) = GetField(bytResult(2), 1, 3) 'TSD
                bytResult(8) = GetField(bytResult(2), 4, 4) 'BG
                bytResult(9) = GetField(bytResult(3), 0, 1) 'LOCK
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadOTP_500 Error")
            Return ErrorResult(8)
        End Try
    End Function

    ' Field setters of the 500 family as IHost offers them to scripts: each reads the register,
    ' replaces its one field and writes the register back (read-modify-write). A value that does
    ' not fit the field returns &HFF and nothing is read or written; a failed read returns its own
    ' status and nothing is written.

    Public Function SetWatchdogEnable_500(ByVal bytWDEN As Byte) As Byte
        Dim bytResult() As Byte

        If bytWDEN > 1 Then 'Check value WDEN (if value is to high --> return error.
            ' A one-element array is enough because only element 0 is returned. &HFF marks an
            ' out-of-range argument, and in that case no register is read or written.
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadWR_500()
            ' If the read fails, its own status is returned and nothing is written.
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetWR_500(bytWDEN, bytResult(3))
        End If

        Return bytResult(0)
    End Function

    Public Function SetWatchdogTimeout_500(ByVal bytWDT As Byte) As Byte
        Dim bytResult() As Byte

        If bytWDT > 15 Then 'Check value WDT (if value is to high --> return error.
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadWR_500()
            ' Keeps the WDEN read at element 2 and replaces only the timeout, which is a 4-bit
            ' field, so 0 to 15.
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetWR_500(bytResult(2), bytWDT)
        End If

        Return bytResult(0)
    End Function

    Public Function SetSteppingMode_500(ByVal bytSteppingMode As Byte) As Byte
        Dim bytResult() As Byte

        If bytSteppingMode > 6 Then 'Check value stepping mode (max = 6)
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR0_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR0_500(bytSteppingMode, bytResult(3))
        End If
        Return bytResult(0)
    End Function

    Public Function SetCurrent_500(ByVal bytCurrent As Byte) As Byte
        Dim bytResult() As Byte

        If bytCurrent > 31 Then 'Check value current (max = 31)
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR0_500
            ' Keeps the stepping mode read at element 2 and replaces only the 5-bit current, 0 to
            ' 31.
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR0_500(bytResult(2), bytCurrent)
        End If

        Return bytResult(0)
    End Function

    Public Function SetDirCtrl_500(ByVal bytDirCtrl As Byte) As Byte
        Dim bytResult() As Byte

        If bytDirCtrl > 1 Then 'Check value (max = 1)
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR1_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR1_500(bytDirCtrl, bytResult(3), bytResult(4), bytResult(5), bytResult(6))
        End If
        Return bytResult(0)
    End Function

    Public Function SetNXTPolarity_500(ByVal bytNXTP As Byte) As Byte
        Dim bytResult() As Byte

        If bytNXTP > 1 Then 'Check value (max = 1)
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR1_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR1_500(bytResult(2), bytNXTP, bytResult(4), bytResult(5), bytResult(6))
        End If
        Return bytResult(0)
    End Function

    Public Function SetPWMFrequency_500(ByVal bytPWMF As Byte) As Byte
        Dim bytResult() As Byte

        If bytPWMF > 1 Then 'Check value PWMF (max = 1)
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR1_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR1_500(bytResult(2), bytResult(3), bytPWMF, bytResult(5), bytResult(6))
        End If
        Return bytResult(0)
    End Function

    Public Function SetPWMJitter_500(ByVal bytPWMJ As Byte) As Byte
        Dim bytResult() As Byte

        If bytPWMJ > 1 Then 'Check value PWMJ (max = 1)
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR1_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR1_500(bytResult(2), bytResult(3), bytResult(4), bytPWMJ, bytResult(6))
        End If
        Return bytResult(0)
    End Function

    Public Function SetEMCSlope_500(ByVal bytEMC As Byte) As Byte
        Dim bytResult() As Byte

        If bytEMC > 3 Then 'Check value EMC (max = 3)
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR1_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR1_500(bytResult(2), bytResult(3), bytResult(4), bytResult(5), bytEMC)
        End If
        Return bytResult(0)
    End Function

    Public Function SetMotorEnable_500(ByVal bytMotEn As Byte) As Byte
        Dim bytResult() As Byte

        If bytMotEn > 1 Then 'Check value mot_en
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR2_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR2_500(bytMotEn, bytResult(3), bytResult(4), bytResult(5))
        End If
        Return bytResult(0)
    End Function

    Public Function SetSleepMode_500(ByVal bytSlp As Byte) As Byte
        Dim bytResult() As Byte

        If bytSlp > 1 Then 'Check value slp
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR2_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR2_500(bytResult(2), bytSlp, bytResult(4), bytResult(5))
        End If
        Return bytResult(0)
    End Function

    Public Function SetSLAGain_500(ByVal bytSLAG As Byte) As Byte
        Dim bytResult() As Byte

        If bytSLAG > 1 Then 'Check value SLA gain
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR2_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR2_500(bytResult(2), bytResult(3), bytSLAG, bytResult(5))
        End If
        Return bytResult(0)
    End Function

    Public Function SetSLATransparency_500(ByVal bytSLAT As Byte) As Byte
        Dim bytResult() As Byte

        If bytSLAT > 1 Then 'Check value SLA transparency
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR2_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR2_500(bytResult(2), bytResult(3), bytResult(4), bytSLAT)
        End If
        Return bytResult(0)
    End Function

    Public Function SetModeControl_500(ByVal bytModeControl As Byte) As Byte
        Dim bytResult() As Byte

        If bytModeControl > 3 Then 'Check Mode Control DATA (max = 3)
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR3_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR3_500(bytModeControl, bytResult(3), bytResult(4), bytResult(5))
        End If
        Return bytResult(0)
    End Function

    Public Function SetDonMaskComp_500(ByVal bytDonMaskComp As Byte) As Byte
        Dim bytResult() As Byte

        If bytDonMaskComp > 3 Then 'Check Mask Compensation value (max = 3)
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR3_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR3_500(bytResult(2), bytDonMaskComp, bytResult(4), bytResult(5))
        End If
        Return bytResult(0)
    End Function

    Public Function SetSwitchTimeTopBot_500(ByVal bytSwitchTimeTopBot As Byte) As Byte
        Dim bytResult() As Byte

        If bytSwitchTimeTopBot > 1 Then 'Check Switch Time Top/Bottom value (max = 1)
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR3_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR3_500(bytResult(2), bytResult(3), bytSwitchTimeTopBot, bytResult(5))
        End If
        Return bytResult(0)
    End Function

    Public Function SetCompBridgeActTime_500(ByVal bytCompBridgeActTime As Byte) As Byte
        Dim bytResult() As Byte

        If bytCompBridgeActTime > 3 Then 'Check Comp Bridge Act Time value (max = 3)
            ReDim bytResult(0)
            bytResult(0) = ERR_GENERAL
        Else
            bytResult = modSPICommands.ReadCR3_500
            If bytResult(0) = 0 Then bytResult(0) = modSPICommands.SetCR3_500(bytResult(2), bytResult(3), bytResult(4), bytCompBridgeActTime)
        End If
        Return bytResult(0)
    End Function

#End Region

#Region "AMIS-30421 (400 family)"
    ' Same frame and addresses as the 500 family: CR0 &H01, CR1 &H02, CR2 &H03, SR0..SR3
    ' &H04..&H07; no WR and no CR3, but PWMCR &H08, PDRV0..PDRV7 &H09..&H10, OTP data registers
    ' &H11..&H13 and the OTP zap register &H14. Field layouts chosen from the fields the SPI
    ' form's groups show for this family. D7 of the status registers is not part of any field and
    ' not checked.

    ' CR0, Control Register 0, address &H01
    ' D7..D6 MINSLA (min SLA time, duration of the zero-current step: 40/120/200/360),
    ' D5..D3 CUR (peak coil current), D2..D0 PSG (current sensing pre-scaler gain:
    ' 100/135/200/270/335/400/500/600 mV)
    ' ReadCR0_400: (2) MINSLA, (3) CUR, (4) PSG
    Public Function SetCR0_400(ByVal bytMinSLATime As Byte, ByVal bytCurrent As Byte, ByVal bytPSG As Byte) As Byte
        Dim blnOK As Boolean = True
        Dim intData As Integer

        Try
            intData = PutField(bytMinSLATime, 6, 2, blnOK) Or PutField(bytCurrent, 3, 3, blnOK) Or _
                      PutField(bytPSG, 0, 3, blnOK)
            If Not blnOK Then Return ERR_GENERAL
            Return WriteRegister(ADDR_CR0, CByte(intData))
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "SetCR0_400 Error")
            Return ERR_GENERAL
        End Try
    End Function

    Public Function ReadCR0_400() As Byte()
        Dim bytResult() As Byte = NewResult(3)

        Try
            If ReadInto(ADDR_CR0, bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), 6, 2) 'MINSLA
                bytResult(3) = GetField(bytResult(1), 3, 3) 'CUR
                bytResult(4) = GetField(bytResult(1), 0, 3) 'PSG
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadCR0_400 Error")
            Return ErrorResult(3)
        End Try
    End Function

    ' CR2, Control Register 2, address &H03
    ' D7 MOTEN (motor enable), D6 SLP (sleep), D5 SLAG (SLA gain), D4 SLAT (SLA transparency),
    ' D3 SLAOFF (SLA offset: 0.6/1.2), D2..D0 0
    ' ReadCR2_400: (2) MOTEN, (3) SLP, (4) SLAG, (5) SLAT, (6) SLAOFF
    Public Function SetCR2_400(ByVal bytMotEn As Byte, ByVal bytSlp As Byte, ByVal bytSLAG As Byte, ByVal bytSLAT As Byte, ByVal bytSLAOFF As Byte) As Byte
        Dim blnOK As Boolean = True
        Dim intData As Integer

        Try
            intData = PutField(bytMotEn, 7, 1, blnOK) Or PutField(bytSlp, 6, 1, blnOK) Or _
                      PutField(bytSLAG, 5, 1, blnOK) Or PutField(bytSLAT, 4, 1, blnOK) Or _
                      PutField(bytSLAOFF, 3, 1, blnOK)
            If Not blnOK Then Return ERR_GENERAL
            Return WriteRegister(ADDR_CR2, CByte(intData))
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "SetCR2_400 Error")
            Return ERR_GENERAL
        End Try
    End Function

    Public Function ReadCR2_400() As Byte()
        Dim bytResult() As Byte = NewResult(5)

        Try
            If ReadInto(ADDR_CR2, bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), 7, 1) 'MOTEN
                bytResult(3) = GetField(bytResult(1), 6, 1) 'SLP
                bytResult(4) = GetField(bytResult(1), 5, 1) 'SLAG
                bytResult(5) = GetField(bytResult(1), 4, 1) 'SLAT
                bytResult(6) = GetField(bytResult(1), 3, 1) 'SLAOFF
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadCR2_400 Error")
            Return ErrorResult(5)
        End Try
    End Function

    ' SR0, Status Register 0, address &H04 (read only)
    ' D7 not checked, D6 WD (watchdog event), D5..D4 TR (thermal range; 3 = thermal warning),
    ' D3..D0 not used
    ' ReadSR0_400: (2) WD, (3) TR
    Public Function ReadSR0_400() As Byte()
        Dim bytResult() As Byte = NewResult(2)

        Try
            If ReadInto(ADDR_SR0, bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), 6, 1) 'WD
                bytResult(3) = GetField(bytResult(1), 4, 2) 'TR
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadSR0_400 Error")
            Return ErrorResult(2)
        End Try
    End Function

    ' SR1, Status Register 1, address &H05 (read only)
    ' D7 not checked, over-current X: D6 OVCXPT, D5 OVCXPB, D4 OVCXNT, D3 OVCXNB,
    ' D2 CPFAIL (charge pump failure), D1 SHORTX (short or open coil X), D0 not used
    ' ReadSR1_400: (2) OVCXPT, (3) OVCXPB, (4) OVCXNT, (5) OVCXNB, (6) CPFAIL, (7) SHORTX
    Public Function ReadSR1_400() As Byte()
        Dim bytResult() As Byte = NewResult(6)

        Try
            If ReadInto(ADDR_SR1, bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), 6, 1) 'OVCXPT
                bytResult(3) = GetField(bytResult(1), 5, 1) 'OVCXPB
                bytResult(4) = GetField(bytResult(1), 4, 1) 'OVCXNT
                bytResult(5) = GetField(bytResult(1), 3, 1) 'OVCXNB
                bytResult(6) = GetField(bytResult(1), 2, 1) 'CPFAIL
                bytResult(7) = GetField(bytResult(1), 1, 1) 'SHORTX
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadSR1_400 Error")
            Return ErrorResult(6)
        End Try
    End Function

    ' SR2, Status Register 2, address &H06 (read only)
    ' D7 not checked, over-current Y: D6 OVCYPT, D5 OVCYPB, D4 OVCYNT, D3 OVCYNB,
    ' D2 TSD (thermal shutdown), D1 SHORTY (short or open coil Y), D0 not used
    ' ReadSR2_400: (2) OVCYPT, (3) OVCYPB, (4) OVCYNT, (5) OVCYNB, (6) TSD, (7) SHORTY
    Public Function ReadSR2_400() As Byte()
        Dim bytResult() As Byte = NewResult(6)

        Try
            If ReadInto(ADDR_SR2, bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), 6, 1) 'OVCYPT
                bytResult(3) = GetField(bytResult(1), 5, 1) 'OVCYPB
                bytResult(4) = GetField(bytResult(1), 4, 1) 'OVCYNT
                bytResult(5) = GetField(bytResult(1), 3, 1) 'OVCYNB
                bytResult(6) = GetField(bytResult(1), 2, 1) 'TSD
                bytResult(7) = GetField(bytResult(1), 1, 1) 'SHORTY
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadSR2_400 Error")
            Return ErrorResult(6)
        End Try
    End Function

    ' SR3, Status Register 3, address &H07 (read only)
    ' D7 not checked, D6..D0 MSP (microstepping position; moves as NXT steps come in)
    ' ReadSR3_400: (2) MSP
    Public Function ReadSR3_400() As Byte()
        Dim bytResult() As Byte = NewResult(1)

        Try
            If ReadInto(ADDR_SR3, bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), 0, 7) 'MSP
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadSR3_400 Error")
            Return ErrorResult(1)
        End Try
    End Function

    ' CR1, Control Register 1, address &H02
    ' D7 DIRCTRL (direction), D6 NXTP (NXT trigger), D5 SMPR (BEMF sampling: normal/internal
    ' strobe), D4 ERROD (IO output: push-pull/open-drain), D3 PWMF (PWM frequency), D2 PWMJ (PWM
    ' jitter), D1..D0 NOCROSS (non-overlapping time of top/bottom switching: 0/250/500/1000 ns)
    ' ReadCR1_400: (2) DIRCTRL, (3) NXTP, (4) PWMF, (5) PWMJ, (6) SMPR, (7) ERROD, (8) NOCROSS
    Public Function SetCR1_400(ByVal bytDirCtrl As Byte, ByVal bytNXTP As Byte, ByVal bytPWMF As Byte, ByVal bytPWMJ As Byte, ByVal bytSMPR As Byte, ByVal bytERROD As Byte, ByVal bytNoCross As Byte) As Byte
        Dim blnOK As Boolean = True
        Dim intData As Integer

        Try
            intData = PutField(bytDirCtrl, 7, 1, blnOK) Or PutField(bytNXTP, 6, 1, blnOK) Or _
                      PutField(bytSMPR, 5, 1, blnOK) Or PutField(bytERROD, 4, 1, blnOK) Or _
                      PutField(bytPWMF, 3, 1, blnOK) Or PutField(bytPWMJ, 2, 1, blnOK) Or _
                      PutField(bytNoCross, 0, 2, blnOK)
            If Not blnOK Then Return ERR_GENERAL
            Return WriteRegister(ADDR_CR1, CByte(intData))
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "SetCR1_400 Error")
            Return ERR_GENERAL
        End Try
    End Function

    Public Function ReadCR1_400() As Byte()
        Dim bytResult() As Byte = NewResult(7)

        Try
            If ReadInto(ADDR_CR1, bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), 7, 1) 'DIRCTRL
                bytResult(3) = GetField(bytResult(1), 6, 1) 'NXTP
                bytResult(4) = GetField(bytResult(1), 3, 1) 'PWMF
                bytResult(5) = GetField(bytResult(1), 2, 1) 'PWMJ
                bytResult(6) = GetField(bytResult(1), 5, 1) 'SMPR
                bytResult(7) = GetField(bytResult(1), 4, 1) 'ERROD
                bytResult(8) = GetField(bytResult(1), 0, 2) 'NOCROSS
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadCR1_400 Error")
            Return ErrorResult(7)
        End Try
    End Function

    ' PWMCR, PWM Control Register, address &H08
    ' D7 0, D6 regulation mode (normal/modified), D5..D4 DC_MIN compensation duration
    ' (20/16/24/0 clk), D3 top/bottom switching (0 enabled, 1 disabled), D2 DC_MIN compensation
    ' (0 enabled, 1 disabled), D1..D0 descending compensation delay (32/40/48/64 clk)
    ' ReadPWMCR_400: (2) regulation mode, (3) DC_MIN, (4) top/bottom, (5) DC_MIN en., (6) delay
    Public Function SetPWMCR_400(ByVal bytRegulationMode As Byte, ByVal bytDCMin As Byte, ByVal bytTopBottomEn As Byte, ByVal bytDCMinEn As Byte, ByVal bytCompensationDelay As Byte) As Byte
        Dim blnOK As Boolean = True
        Dim intData As Integer

        Try
            intData = PutField(bytRegulationMode, 6, 1, blnOK) Or PutField(bytDCMin, 4, 2, blnOK) Or _
                      PutField(bytTopBottomEn, 3, 1, blnOK) Or PutField(bytDCMinEn, 2, 1, blnOK) Or _
                      PutField(bytCompensationDelay, 0, 2, blnOK)
            If Not blnOK Then Return ERR_GENERAL
            Return WriteRegister(ADDR_PWMCR, CByte(intData))
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "SetPWMCR_400 Error")
            Return ERR_GENERAL
        End Try
    End Function

    Public Function ReadPWMCR_400() As Byte()
        Dim bytResult() As Byte = NewResult(5)

        Try
            If ReadInto(ADDR_PWMCR, bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), 6, 1) 'regulation mode
                bytResult(3) = GetField(bytResult(1), 4, 2) 'DC_MIN
                bytResult(4) = GetField(bytResult(1), 3, 1) 'top/bottom switching
                bytResult(5) = GetField(bytResult(1), 2, 1) 'DC_MIN compensation
                bytResult(6) = GetField(bytResult(1), 0, 2) 'descending compensation delay
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadPWMCR_400 Error")
            Return ErrorResult(5)
        End Try
    End Function

    ' PDRV0..PDRV7, Pre-Driver Control Registers, addresses &H09..&H10, two fields each
    ' PDRV0 TOP_ION1, PDRV1 TOP_ION2, PDRV2 BOT_ION1, PDRV3 BOT_ION2 (current sources charging the
    '   external MOSFETs during t1/t2): D7 0, D6..D3 ION[6:3] (field 1), D2..D0 ION[2:0] (field 2)
    ' PDRV4: D7..D4 TOP_IOFF (field 1), D3..D0 BOT_IOFF (field 2) (discharge current sources)
    ' PDRV5 TOP_t2/BOT_t2, PDRV6 TOP_toff/BOT_toff, PDRV7 TOP_t1/BOT_t1: D7 0, D6..D4 top
    '   (field 1), D3 0, D2..D0 bottom (field 2)
    ' SetPDRV_400(n, field 1, field 2) for PDRVn, n = 0..7; ReadPDRV_400(n): (2) field 1, (3) field 2
    Private ReadOnly PDRV_SHIFT1() As Integer = {3, 3, 3, 3, 4, 4, 4, 4}
    Private ReadOnly PDRV_WIDTH1() As Integer = {4, 4, 4, 4, 4, 3, 3, 3}
    Private ReadOnly PDRV_WIDTH2() As Integer = {3, 3, 3, 3, 4, 3, 3, 3}

    Public Function SetPDRV_400(ByVal bytPDRV As Byte, ByVal bytField1 As Byte, ByVal bytField2 As Byte) As Byte
        Dim blnOK As Boolean = True
        Dim intData As Integer

        Try
            If bytPDRV > 7 Then Return ERR_GENERAL
            intData = PutField(bytField1, PDRV_SHIFT1(bytPDRV), PDRV_WIDTH1(bytPDRV), blnOK) Or _
                      PutField(bytField2, 0, PDRV_WIDTH2(bytPDRV), blnOK)
            If Not blnOK Then Return ERR_GENERAL
            Return WriteRegister(CByte(ADDR_PDRV0 + bytPDRV), CByte(intData))
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "SetPDRV_400 Error")
            Return ERR_GENERAL
        End Try
    End Function

    Public Function ReadPDRV_400(ByVal bytPDRV As Byte) As Byte()
        Dim bytResult() As Byte = NewResult(2)

        Try
            If bytPDRV > 7 Then
                bytResult(0) = ERR_GENERAL
            ElseIf ReadInto(CByte(ADDR_PDRV0 + bytPDRV), bytResult, False) Then
                bytResult(2) = GetField(bytResult(1), PDRV_SHIFT1(bytPDRV), PDRV_WIDTH1(bytPDRV))
                bytResult(3) = GetField(bytResult(1), 0, PDRV_WIDTH2(bytPDRV))
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadPDRV_400 Error")
            Return ErrorResult(2)
        End Try
    End Function

    ' OTP data registers 0..2, addresses &H11..&H13
    ' OTP0: D7 0, D6..D5 TSD[1:0], D4..D0 OSC[4:0]
    ' OTP1: D7..D6 0, D5..D0 BG[5:0]
    ' OTP2: D7..D5 0, D4 LOCKBT, D3..D0 VREG[3:0]
    ' Loading writes the three registers; zapping loads them and then writes OTP_ZAP to the zap
    ' register &H14, which programs them for good.
    ' ReadOTP_400: (1)..(3) OTP0..OTP2, (4) OSC, (5) TSD, (6) BG, (7) VREG, (8) LOCKBT
    Public Function LoadOTP_400(ByVal bytOSC As Byte, ByVal bytTSD As Byte, ByVal bytBG As Byte, ByVal bytVREG As Byte, ByVal bytLOCKBT As Byte) As Byte
        Dim blnOK As Boolean = True
        Dim intOTP0 As Integer
        Dim intOTP1 As Integer
        Dim intOTP2 As Integer

        Try
            intOTP0 = PutField(bytTSD, 5, 2, blnOK) Or PutField(bytOSC, 0, 5, blnOK)
            intOTP1 = PutField(bytBG, 0, 6, blnOK)
            intOTP2 = PutField(bytLOCKBT, 4, 1, blnOK) Or PutField(bytVREG, 0, 4, blnOK)
            If Not blnOK Then Return ERR_GENERAL
            Return WriteOTP(CByte(intOTP0), CByte(intOTP1), CByte(intOTP2))
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "LoadOTP_400 Error")
            Return ERR_GENERAL
        End Try
    End Function

    Public Function ZapOTP_400(ByVal bytOSC As Byte, ByVal bytTSD As Byte, ByVal bytBG As Byte, ByVal bytVREG As Byte, ByVal bytLOCKBT As Byte) As Byte
        Dim bytResult As Byte

        Try
            bytResult = LoadOTP_400(bytOSC, bytTSD, bytBG, bytVREG, bytLOCKBT)
            If bytResult <> 0 Then Return bytResult
            Return WriteRegister(ADDR_OTP_ZAP, OTP_ZAP)
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ZapOTP_400 Error")
            Return ERR_GENERAL
        End Try
    End Function

    Public Function ReadOTP_400() As Byte()
        Dim bytResult(8) As Byte

        Try
            If ReadOTPInto(bytResult) Then
                bytResult(4) = GetField(bytResult(1), 0, 5) 'OSC
                bytResult(5) = GetField(bytResult(1), 5, 2) 'TSD
                bytResult(6) = GetField(bytResult(2), 0, 6) 'BG
                bytResult(7) = GetField(bytResult(3), 0, 4) 'VREG
                bytResult(8) = GetField(bytResult(3), 4, 1) 'LOCKBT
            End If
            Return bytResult
        Catch ex As Exception
            ShowError(ex.Message, ex.Source, ex.StackTrace, "", "ReadOTP_400 Error")
            Return ErrorResult(7)
        End Try
    End Function

#End Region

End Module
