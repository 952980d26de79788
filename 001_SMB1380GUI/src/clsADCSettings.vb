''' <summary>
''' Low address bytes of the six status registers, REVISION1 to PERPH_SUBTYPE, that the ADC
''' checksum counts as zero.
''' </summary>
Public Class clsADCSettings
    Public ReadOnly Property Status1Address As Integer = &H0
    Public ReadOnly Property Status2 As Integer = &H1
    Public ReadOnly Property Status3Address As Integer = &H2
    Public ReadOnly Property Status4Address As Integer = &H3
    Public ReadOnly Property Status5 As Integer = &H4
    Public ReadOnly Property Status6 As Integer = &H5
End Class
