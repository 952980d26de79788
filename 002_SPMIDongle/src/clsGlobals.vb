''' <summary>
''' Types shared by the dongle library and its callers.
''' </summary>
Public Class clsGlobals

    ''' <summary>
    ''' The bus the dongle drives, chosen at clsDongleInit.InitModule.
    ''' </summary>
    Public Enum ProtocolType
        SPMI = 0
        I2CSW = 1
        I2CHW = 2
    End Enum

End Class
