Imports SPMIDongle

Public Class DongleInitTests

    <Fact>
    Public Sub InitModuleWithoutDongleReturnsFalse()
        Dim oInit As New clsDongleInit
        Assert.False(oInit.InitModule(clsGlobals.ProtocolType.I2CHW, 1, False))
        Assert.False(oInit.DongleConnected)
    End Sub

End Class
