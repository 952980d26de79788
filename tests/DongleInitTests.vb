Imports SPMIDongle

Public Class DongleInitTests

    <Fact>
    Public Sub InitModuleWithoutDongleReturnsFalse()
        Dim strRegisterFile As String = Environment.GetEnvironmentVariable("SPMIDONGLE_REGISTER_FILE")
        ' With no register file named, no dongle is found, so InitModule returns False and
        ' DongleConnected stays False.
        Environment.SetEnvironmentVariable("SPMIDONGLE_REGISTER_FILE", Nothing)
        Try
            Dim oInit As New clsDongleInit
            Assert.False(oInit.InitModule(clsGlobals.ProtocolType.I2CHW, 1, False))
            Assert.False(oInit.DongleConnected)
        Finally
            ' Plugs the dongle back in for the tests that follow.
            Environment.SetEnvironmentVariable("SPMIDONGLE_REGISTER_FILE", strRegisterFile)
            If strRegisterFile IsNot Nothing Then Call New clsDongleInit().InitModule(clsGlobals.ProtocolType.SPMI, 1, False)
        End Try
    End Sub

End Class
