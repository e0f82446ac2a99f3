''' <summary>
''' Calls the SPI register commands of modSPICommands directly, after connecting on the SPI channel,
''' and checks how each setter packs its fields into one register byte. A read returns the result
''' code in element 0, the raw register byte in element 1 and the unpacked fields after that. A
''' value too wide for its field makes the setter return &amp;HFF and leaves the register as it was.
''' </summary>
Public Class SPICommandTests

    <Fact>
    Public Sub WritesAControlRegisterAndReadsItBack()
        ConnectAdapter(modEcuSimMkII.Channel.SPI)
        Assert.Equal(0, CInt(modSPICommands.SetCR0_500(3, 17)))
        Dim bytCR0 As Byte() = modSPICommands.ReadCR0_500()
        Assert.Equal(0, CInt(bytCR0(0)))
        Assert.Equal(3, CInt(bytCR0(2)))
        Assert.Equal(17, CInt(bytCR0(3)))
    End Sub

    <Fact>
    Public Sub PacksEachFieldAtItsBits()
        ConnectAdapter(modEcuSimMkII.Channel.SPI)
        modSPICommands.SetWR_500(1, 10)
        ' &HD0 is 1 in bit 7 with 10 (binary 1010) in bits 6 to 3.
        Assert.Equal(New Byte() {0, &HD0, 1, 10}, modSPICommands.ReadWR_500())
        modSPICommands.SetCR1_500(1, 0, 1, 1, 2)
        Assert.Equal(New Byte() {0, &H8E, 1, 0, 1, 1, 2}, modSPICommands.ReadCR1_500())
        modSPICommands.SetCR2_500(0, 1, 1, 0)
        Assert.Equal(New Byte() {0, &H60, 0, 1, 1, 0}, modSPICommands.ReadCR2_500())
        modSPICommands.SetCR3_500(2, 1, 1, 3)
        Assert.Equal(New Byte() {0, &H97, 2, 1, 1, 3}, modSPICommands.ReadCR3_500())
    End Sub

    <Fact>
    Public Sub RefusesAValueThatDoesNotFitItsField()
        ConnectAdapter(modEcuSimMkII.Channel.SPI)
        modSPICommands.SetCR0_500(0, 5)
        ' 17 fits the five low bits but 32 needs a sixth, so the 5 written above must survive.
        Assert.Equal(&HFF, CInt(modSPICommands.SetCR0_500(0, 32)))
        Assert.Equal(5, CInt(modSPICommands.ReadCR0_500()(3)))
    End Sub

    <Fact>
    Public Sub AFieldSetterKeepsTheOtherFieldsOfItsRegister()
        ConnectAdapter(modEcuSimMkII.Channel.SPI)
        modSPICommands.SetCR1_500(1, 1, 0, 1, 3)
        Assert.Equal(0, CInt(modSPICommands.SetPWMFrequency_500(1)))
        Assert.Equal(&HFF, CInt(modSPICommands.SetPWMFrequency_500(2)))
        ' The earlier write packs to &HC7. PWM frequency 1 adds bit 3 (&H08) to give &HCF, the
        ' other fields stay, and the refused 2 changes nothing.
        Assert.Equal(New Byte() {0, &HCF, 1, 1, 1, 1, 3}, modSPICommands.ReadCR1_500())
    End Sub

    <Fact>
    Public Sub StatusRegistersReportNoFaultAndStepsMoveSR3()
        ConnectAdapter(modEcuSimMkII.Channel.SPI)
        For Each bytStatus As Byte() In {modSPICommands.ReadSR0_500(), modSPICommands.ReadSR1_500(), modSPICommands.ReadSR2_500()}
            Assert.All(bytStatus, Sub(b) Assert.Equal(0, CInt(b)))
        Next
        modSPICommands.SetCR2_500(1, 0, 0, 0)
        Dim bytFirst As Byte = modSPICommands.ReadSR3_500()(2)
        Threading.Thread.Sleep(60)
        Dim bytSR3 As Byte() = modSPICommands.ReadSR3_500()
        Assert.Equal(0, CInt(bytSR3(0)))
        Assert.NotEqual(bytFirst, bytSR3(2))
        modSPICommands.SetCR2_500(0, 0, 0, 0)
    End Sub

    <Fact>
    Public Sub AFailedReadKeepsItsFullLengthWithTheCode()
        ConnectAdapter(modEcuSimMkII.Channel.SPI)
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 7
        Try
            ' Even on failure the array keeps all six elements, with the code in element 0 and
            ' zeros elsewhere, so indexing a field cannot run past its end.
            Assert.Equal(New Byte() {7, 0, 0, 0, 0, 0}, modSPICommands.ReadCR2_500())
            Assert.Equal(7, CInt(modSPICommands.SetCR2_500(1, 0, 0, 0)))
        Finally
            AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 0
        End Try
    End Sub

End Class
