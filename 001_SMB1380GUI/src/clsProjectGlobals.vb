Option Explicit On

Public Class clsProjectGlobals
    Public Const gstrPartName As String = "SMB1380"
    Public Const gstrPartNameDisplay As String = "SMB1380"
    Public Const gstrInternalName As String = "BrandsHatch"
    Public Shared gblnSambaMode As Boolean = False
    ''' <summary>
    ''' This initializer runs when the class is first used, so GetController is called before any
    ''' other shared member here is read.
    ''' </summary>
    Public Shared Controller As clsController = clsController.GetController
    Public Enum I2CLevel
        ''' <summary>
        ''' Explicit values keep the stored integers fixed even if members are reordered.
        ''' </summary>
        _5P0 = 0
        _3P3 = 1
        _1P8 = 2
    End Enum
    Public Shared gblnRead As Boolean
    Public Shared gintI2CSpeed As Integer
    Public Shared gintI2CSpeedHW As Integer
    Public Shared gintI2CLevel As I2CLevel
    Public Shared gblnDisableOverRiding As Boolean
    Public Const gintPeripheralSize = 256
    Public Shared gstrPartRevision As String
    Public Shared gstrRevId As String = "XXXXXXXX"
    Public Shared gstrCSIRNum As String = "CSIR:00_00_00"
    Public Shared gblnReadingFromHexFile As Boolean = False
    Public Enum I2CType
        DONGLE = 0
        TF1P5 = 1
        TF3P0 = 2
        ' The bench set-ups whose build folders the CSIR paths name; no bus choice selects them.
        USB_He = 3
        USB_Rio = 4
    End Enum
    ''' <summary>
    ''' Results of Controller.ImportXML: it returns 0 both when no file is chosen and when no
    ''' register matched, -1 for a file without a pmic node and -2 for another part.
    ''' </summary>
    Public Enum eXmlDumpFailure
        REG_NOT_FOUND = 0
        FILE_NOT_SELECTED = 0
        INVALID_FILE = -1
        INVALID_PART_NAME = -2
    End Enum
    Public Shared gI2CType As I2CType
    Public Shared gintTFDIOSelect As Integer
    Public Shared gintTFSeqSelect As Integer
    Public Shared gblnI2CHW As Boolean
    Public Shared oI2C As Object

End Class
