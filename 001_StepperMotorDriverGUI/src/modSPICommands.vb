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
'''
''' Status register parity (AMIS-305xx): D7 is 1 when D6..D0 hold an odd number of ones. A read
''' whose D7 does not match returns status &amp;HFD (PARITY_ERROR), fields 0, raw byte in (1).
''' &amp;HFD is used by no other code in this project (modEcuSimMkII returns &amp;HFF, &amp;HFE and
''' &amp;HFC). For the 400 family the parity is not checked (the notes only give it for the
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
        bytResult(0) = 255
        Return bytResult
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
            Return 255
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
            Return 255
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
            Return 255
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
            Return 255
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
            Return 255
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

#End Region

#Region "AMIS-30421 (400 family)"
    ' Same frame and addresses as the 500 family: CR0 &H01, CR1 &H02, CR2 &H03, SR0..SR3
    ' &H04..&H07. Field layouts chosen from the fields the SPI form's CR0/CR2/SR groups show for
    ' this family. D7 of the status registers is not part of any field and not checked.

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
            Return 255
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
            Return 255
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

#End Region

End Module
