''' <summary>
''' Sends motor and stall parameters to I2C and LIN slaves through an adapter connected on the
''' matching channel, then reads them back with the full-status call for the same address. Setters
''' return a result byte that is zero on success. Status arrays carry that code in element 0 and the
''' fields from element 2 on. Setting the adapter library's static FailCode makes sends return that
''' code, and each test clears it before asserting so that a failed check cannot leave it set.
''' </summary>
Public Class I2CLINCommandTests

    <Fact>
    Public Sub SetsI2CMotorParametersPerAddress()
        ConnectAdapter(modEcuSimMkII.Channel.I2C)
        ' Extended addressing takes a ten-bit address.
        Assert.Equal(0, CInt(modEcuSimMkII.I2CConfig(200000, 1, &H2A5, 0)))
        Assert.Equal(0, CInt(modI2CLINCommands.I2CSetMotorParam(&H60, 5, 3, 9, 2, 0, 1, 4, 0, 1, 2, 0)))
        Dim bytStatus As Byte() = modI2CLINCommands.I2CGetFullStatus1(&H60)
        Assert.Equal(0, CInt(bytStatus(0)))
        ' Irun, Ihold, Vmax, Vmin, AccShape, StepMode, Shaft, Acc.
        Assert.Equal(New Byte() {5, 3, 9, 2, 1, 2, 1, 4}, bytStatus.Skip(2).Take(8).ToArray())
        ' Nothing was written to &H61, so its byte 2 reads zero: the values are held per address.
        Assert.Equal(0, CInt(modI2CLINCommands.I2CGetFullStatus1(&H61)(2)))
        ' A send that fails is reported, not taken as done.
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 7
        Dim bytResult As Byte = modI2CLINCommands.I2CSetMotorParam(&H60, 5, 3, 9, 2, 0, 1, 4, 0, 1, 2, 0)
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 0
        Assert.Equal(7, CInt(bytResult))
    End Sub

    <Fact>
    Public Sub SetsLINStallParametersAndResetsWithAnAssignedID()
        ConnectAdapter(modEcuSimMkII.Channel.LIN)
        Assert.Equal(0, CInt(modI2CLINCommands.LINSetStallParam(&H12, 4, 2, 8, 1, 3, 0, 5, 6, 9, 0, 0, 1, 0, 0)))
        Dim bytStatus As Byte() = modI2CLINCommands.LINGetFullStatus1(&H12)
        Assert.Equal(0, CInt(bytStatus(0)))
        Assert.Equal(4, CInt(bytStatus(2)))
        Assert.Equal(6, CInt(bytStatus(23)))
        Assert.Equal(9, CInt(bytStatus(24)))
        Assert.Equal(0, CInt(modI2CLINCommands.LINAssignID(&H12, 7, 0, 8, 1, 9, 2, 10, 3)))
        Assert.Equal(0, CInt(modI2CLINCommands.LINResetPosition(&H12)))
        ' Motor parameters reach the slave at the same address, and a failed send is reported.
        Assert.Equal(0, CInt(modI2CLINCommands.LINSetMotorParam(&H12, 7, 1, 9, 2, 0, 1, 4, 0, 1, 2, 0)))
        ' Byte 2 held 4 from the stall write and now holds the new Irun 7, even after the ID
        ' assignment and the position reset.
        Assert.Equal(7, CInt(modI2CLINCommands.LINGetFullStatus1(&H12)(2)))
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 7
        Dim bytResult As Byte = modI2CLINCommands.LINSetMotorParam(&H12, 7, 1, 9, 2, 0, 1, 4, 0, 1, 2, 0)
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 0
        Assert.Equal(7, CInt(bytResult))
    End Sub

End Class
