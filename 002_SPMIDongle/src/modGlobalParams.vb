''' <summary>
''' Holds program-wide flags, the USB packet size and the command codes for the dongle, grouped by
''' bus.
''' </summary>
Module modGlobalParams
    Public gblnIsFormLoaded As Boolean
    Public gblnRead As Boolean
    Public gintI2CDelay As Integer
    Public AL As New ArrayList
    ''' <summary>
    ''' Used as the array bound in New Byte(USBIOBUFFERSIZE), so packet buffers hold 65 bytes.
    ''' </summary>
    Public Const USBIOBUFFERSIZE As Integer = 64

#Region "I2C Commands"
    ''' <summary>
    ''' The low nibble picks the operation in both the hardware (0x9_) and software (0x7_) I2C sets:
    ''' 0 is init, 1/2 read a byte/page, 8/9 write a byte/page, 3/4 and A/B are the 16-bit forms,
    ''' and F checks for ack. For example, 0x91 and 0x71 both read one byte.
    ''' </summary>
    Public Const HWI2C_INIT As Integer = &H90
    Public Const HWI2C_READ_ONE_BYTE As Integer = &H91
    Public Const HWI2C_WRITE_ONE_BYTE As Integer = &H98
    Public Const HWI2C_READ_PAGE As Integer = &H92
    Public Const HWI2C_WRITE_PAGE As Integer = &H99
    Public Const HWI2C_CHECK_FOR_ACK As Integer = &H9F
    Public Const HWI2C_READ_ONE_BYTE_16BIT As Integer = &H93
    Public Const HWI2C_WRITE_ONE_BYTE_16BIT As Integer = &H9A
    Public Const HWI2C_READ_PAGE_16BIT As Integer = &H94
    Public Const HWI2C_WRITE_PAGE_16BIT As Integer = &H9B

    Public Const SWI2C_INIT As Integer = &H70
    Public Const SWI2C_READ_ONE_BYTE As Integer = &H71
    Public Const SWI2C_WRITE_ONE_BYTE As Integer = &H78
    Public Const SWI2C_READ_ONE_BYTE_16BIT As Integer = &H73
    Public Const SWI2C_WRITE_ONE_BYTE_16BIT As Integer = &H7A
    Public Const SWI2C_READ_PAGE As Integer = &H72
    Public Const SWI2C_WRITE_PAGE As Integer = &H79
    Public Const SWI2C_CHECK_FOR_ACK As Integer = &H7F
    Public Const SWI2C_READ_PAGE_16BIT As Integer = &H74
    Public Const SWI2C_WRITE_PAGE_16BIT As Integer = &H7B

#End Region

#Region "SPMI Commands"
    ''' <summary>
    ''' These codes use the same low-nibble scheme under 0xA_, except SPMI_BUS_PARK at 0x10.
    ''' </summary>
    Public Const SPMI_INIT As Integer = &HA0
    Public Const SPMI_READ As Integer = &HA1
    Public Const SPMI_WRITE As Integer = &HA8
    Public Const SPMI_BUS_PARK As Integer = &H10
    Public Const SPMI_GET_LAST_ARB_READ As Integer = &HAF
#End Region

#Region "General Commands"
    Public Const VERSION_NUMBER As Integer = &H60
    Public Const SWNVPULSE As Integer = &H20
    Public Const HWNVPULSE As Integer = &H21
    Public Const TOGGLEPIN As Integer = &H22
    Public Const TOGGLEPIN2 As Integer = &H23
#End Region

End Module
