''' <summary>
''' Drives the CAN command module directly, with no form, after each test connects the adapter on
''' the CAN channel. Setters return 0 on success. Getters return the stored values behind a leading
''' status byte of 0, so each set-then-get pair checks a round trip. In GetFullStatus, element 10
''' follows the target position, and element 1 is 1 while moving and 0 once stopped.
''' </summary>
Public Class CANCommandTests

    <Fact>
    Public Sub SetsMotorParametersAndReadsThemBack()
        ConnectAdapter(modEcuSimMkII.Channel.CAN)
        Assert.Equal(0, CInt(modCANCommands.SetMotorParamEx(12, 3, 1, 1, 2, 4, 9, 6, 2)))
        ' Status, run and hold current, PWMF, PWMJ, EMC, Vmin, Vmax, Acc, step mode.
        Assert.Equal(New Byte() {0, 12, 3, 1, 1, 2, 4, 9, 6, 2}, modCANCommands.GetMotorParamEx())
    End Sub

    <Fact>
    Public Sub MovesToATargetPositionAndStops()
        ConnectAdapter(modEcuSimMkII.Channel.CAN)
        Assert.Equal(0, CInt(modCANCommands.ResetPosition()))
        Assert.Equal(0, CInt(modCANCommands.SetPosAbs(1500)))
        Dim intStatus As Integer() = modCANCommands.GetFullStatus()
        Assert.Equal(0, intStatus(0))
        Assert.Equal(1500, intStatus(10))
        Assert.Equal(1, intStatus(1))
        Assert.Equal(0, CInt(modCANCommands.HardStop()))
        intStatus = modCANCommands.GetFullStatus()
        Assert.Equal(intStatus(11), intStatus(10))
        Assert.Equal(0, intStatus(1))
    End Sub

    <Fact>
    Public Sub KeepsStallParametersAndRegisters()
        ConnectAdapter(modEcuSimMkII.Channel.CAN)
        Assert.Equal(0, CInt(modCANCommands.SetStallParam(5, 7, 3)))
        Assert.Equal(New Byte() {0, 5, 7, 3}, modCANCommands.GetStallParam())
        Assert.Equal(0, CInt(modCANCommands.SetReg(&H21, &H5A)))
        Assert.Equal(&H5A, CInt(modCANCommands.GetReg(&H21)(4)))
    End Sub

    <Fact>
    Public Sub APositionOutsideSixteenBitsIsRefused()
        ConnectAdapter(modEcuSimMkII.Channel.CAN)
        modCANCommands.SetPosAbs(200)
        ' -5 is outside the 16-bit range, so SetPosAbs returns 255 after exactly one message, and
        ' the target read back stays at the 200 set just before.
        Dim shown = CloseMessageBoxes(Sub() Assert.Equal(255, CInt(modCANCommands.SetPosAbs(-5))))
        Assert.Single(shown)
        Assert.Equal(200, modCANCommands.GetFullStatus()(10))
    End Sub

End Class
