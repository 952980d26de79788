''' <summary>
''' Two helpers: one writes a number in a base from 2 to 36, and the other computes a 16-bit
''' rotate-and-XOR checksum over an integer array and returns it as hex.
''' </summary>
Public Class clsCommonFunctions
    ''' <summary>
    ''' Drops the sign. An out-of-range base gives an empty string and 0 gives "0"; for example, 255
    ''' in base 16 gives "FF".
    ''' </summary>
    Public Function ConvertDecToBaseN(ByVal dValue As Double, Optional ByVal byBase As Byte = 16) As String

        On Error GoTo ERROR_HANDLER
        Dim sReturn As String = ""  'string that gets returned to the user
        Dim dCalc As Double

        If (byBase < 2) Or (byBase > 36) Then
            'Do Nothing
        Else
            dValue = Math.Abs(dValue)      'Cant deal with negative numbers

            Do
                dCalc = dValue - byBase * Int(dValue / byBase)
                sReturn = Mid("0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ", dCalc + 1, 1) & sReturn
                dValue = Int(dValue / byBase)

            Loop Until dValue <= 0
        End If

        Return sReturn
ERROR_HANDLER:
        Err.Raise(Err.Number, "ConvertDecToBaseN", Err.Description)
    End Function
    ''' <summary>
    ''' For each element, the checksum rotates left one bit, with bit 15 wrapping to bit 0, and the
    ''' element is XORed in. An empty array gives "0".
    ''' </summary>
    Public Function SemiCRC(ByRef Source() As Integer) As String
        Dim Crc16 As Integer
        Dim TM As Long
        Dim F4 As Integer
        Dim C1 As Long

        C1 = 0
        TM = UBound(Source)
        For C1 = C1 To TM
            F4 = 0

            If Crc16 \ 32768 Then F4 = 1
            Crc16 = ((Crc16 * 2) And 65535) + F4 Xor Source(C1)
        Next C1

        SemiCRC = Hex(Crc16)
    End Function

End Class
