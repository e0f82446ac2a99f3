''' <summary>
''' Checks the adapter module's connection cycle: connecting, picking the SPI or CAN channel, and
''' setting bus speeds and reading them back. A return of 0 means success, and speed getters return
''' that code followed by the speed. After a disconnect, the next call reconnects using the stored
''' minimum version. That call returns &amp;HFE when the adapter is older than the minimum, and
''' &amp;HFC after ConnectEcuSim(0).
''' </summary>
Public Class EcuSimTests

    <Fact>
    Public Sub ConnectsAndConfiguresSpiAndCan()
        ConnectAdapter(modEcuSimMkII.Channel.SPI)
        Assert.Equal(0, CInt(modEcuSimMkII.SPIConfig(500, 1, 0, 0)))
        Assert.Equal(New Integer() {0, 500}, modEcuSimMkII.GetSPISpeed())
        Assert.Equal(0, CInt(modEcuSimMkII.SelectChannel(modEcuSimMkII.Channel.CAN, 0, 0)))
        Assert.Equal(0, CInt(modEcuSimMkII.CANConfig(250, 1, 5, 2, 0, 0, &H3FF)))
        Assert.Equal(New Integer() {0, 250}, modEcuSimMkII.GetCANSpeed())
        Dim status As Integer() = modEcuSimMkII.ReadEcuSimStatus()
        ' Element 8 of the status array holds the selected channel.
        Assert.Equal(modEcuSimMkII.Channel.CAN, CType(status(8), modEcuSimMkII.Channel))
    End Sub

    <Fact>
    Public Sub ReconnectsOnItsOwnAfterADisconnect()
        ConnectAdapter(modEcuSimMkII.Channel.SPI)
        modEcuSimMkII.SPIConfig(750, 1, 0, 0)
        Assert.Equal(0, CInt(modEcuSimMkII.DisconnectEcuSim()))
        ' The next call connects again with the stored minimum version.
        Assert.Equal(0, CInt(modEcuSimMkII.SelectChannel(modEcuSimMkII.Channel.SPI, 0, 0)))
        ' The SPI speed set before the disconnect survives the automatic reconnect.
        Assert.Equal(New Integer() {0, 750}, modEcuSimMkII.GetSPISpeed())
    End Sub

    <Fact>
    Public Sub RefusesAnAdapterOlderThanTheMinimum()
        ConnectAdapter(modEcuSimMkII.Channel.SPI)
        Assert.Equal(&HFE, CInt(modEcuSimMkII.ConnectEcuSim(&HFF)))
        ' The link was closed, and reconnecting keeps failing on the version.
        Assert.Equal(&HFE, CInt(modEcuSimMkII.SelectChannel(modEcuSimMkII.Channel.SPI, 0, 0)))
        ' SendReadData reports the failure as a one-byte array holding the code.
        Assert.Equal(New Byte() {&HFE}, modEcuSimMkII.SendReadData(New Byte() {1, 0}))
    End Sub

    <Fact>
    Public Sub WithoutAMinimumVersionNothingReconnects()
        ConnectAdapter(modEcuSimMkII.Channel.SPI)
        Assert.Equal(0, CInt(modEcuSimMkII.ConnectEcuSim(0)))
        modEcuSimMkII.DisconnectEcuSim()
        Assert.Equal(&HFC, CInt(modEcuSimMkII.SelectChannel(modEcuSimMkII.Channel.SPI, 0, 0)))
        Assert.Equal(&HFC, CInt(modEcuSimMkII.SendData(New Byte() {&H81, 0})))
        Assert.Equal(New Integer() {&HFC}, modEcuSimMkII.GetCANSpeed())
    End Sub

End Class
