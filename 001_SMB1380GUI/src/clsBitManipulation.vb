''' <summary>
''' A field is named by its highest bit (intStartingBit) and its width, and spans bits
''' intStartingBit − width + 1 to intStartingBit. Invalid arguments return −1 to −7, so check
''' for a negative result before using it as a register value.
''' </summary>
Public Class clsBitManipulation

    Public Function ClearValue(ByVal intRegister As Integer, ByVal intStartingBit As Integer, ByVal intNumOfBits As Integer) As Integer
        Dim intMask As Integer

        If intNumOfBits < 1 Then
            Return -1 'If the number of bits is less than 0, this is an error condition
        ElseIf intNumOfBits > 8 Then
            Return -2 'byte and integer values cannot be larger than 1 byte (8 bits)
        ElseIf intStartingBit < 0 Then
            Return -3 'bit values are only 0-7 so cant have a negative start
        ElseIf intStartingBit > 7 Then
            Return -4 'bit values are only 0-7 so cant start past bit 7
        ElseIf intStartingBit - intNumOfBits < -1 Then
            Return -5 'If you cant find the starting bit by subtracting the number of bits from the starting bit, this is an math error
        ElseIf intStartingBit < intNumOfBits - 1 Then
            Return -6 'Invalid Number of bits
        End If


        'Step 2. Use the Mask to Set the value to zero using the value of the set of bits
        '   Intreg = 255 - ((2^n-1)2^(p-n+1)), n = number of bits, p = starting bit
        '   Intreg = 255 - ((2^3-1)2^(7-2))
        '          = 255 - (7 * 32)
        '          = 255 - 224
        '          = 31
        '   Intreg = register & Intreg
        '          = 10101010 & 00011111 = 00 = 00
        intMask = 255 - ((2 ^ intNumOfBits) - 1) * (2 ^ (intStartingBit - (intNumOfBits - 1)))
        intRegister = intRegister And intMask
        Return intRegister

    End Function
    ''' <summary>
    ''' ORs the value in without clearing the field first, so bits already set there stay set;
    ''' UpdateValue replaces the field instead. Example: start 7, width 2, Index 3 sets 3 × 64 =
    ''' 192.
    ''' </summary>
    Public Function SetValue(ByVal intRegister As Integer, ByVal intStartingBit As Integer, ByVal intNumOfBits As Integer, ByVal Index As Integer) As Integer
        Dim intMask As Integer

        If intNumOfBits < 1 Then
            Return -1 'If the number of bits is less than 0, this is an error condition
        ElseIf intNumOfBits > 8 Then
            Return -2 'byte and integer values cannot be larger than 1 byte (8 bits)
        ElseIf intStartingBit < 0 Then
            Return -3 'bit values are only 0-7 so cant have a negative start
        ElseIf intStartingBit > 7 Then
            Return -4 'bit values are only 0-7 so cant start past bit 7
        ElseIf intStartingBit - intNumOfBits < -1 Then
            Return -5 'If you cant find the starting bit by subtracting the number of bits from the starting bit, this is an math error
        ElseIf intStartingBit < intNumOfBits - 1 Then
            Return -6 'Invalid Number of bits
        ElseIf Index > (2 ^ intNumOfBits) - 1 Then
            Return -7
        End If

        '   Intreg = (2 ^ (7 - (2 - 1))) * Index
        '          = 2^6 * Index = 64 * Index
        intMask = 2 ^ (intStartingBit - (intNumOfBits - 1))
        intRegister = intRegister Or (intMask * Index)
        Return intRegister
    End Function
    ''' <summary>
    ''' Clears the field, then sets it. Reversing the two lines would wipe out the new value.
    ''' </summary>
    Public Function UpdateValue(ByVal intRegister As Integer, ByVal intStartingBit As Integer, ByVal intNumOfBits As Integer, ByVal Index As Integer) As Integer
        Dim intMask As Integer
        Dim intSetMask As Integer

        If intNumOfBits < 1 Then
            Return -1 'If the number of bits is less than 0, this is an error condition
        ElseIf intNumOfBits > 8 Then
            Return -2 'byte and integer values cannot be larger than 1 byte (8 bits)
        ElseIf intStartingBit < 0 Then
            Return -3 'bit values are only 0-7 so cant have a negative start
        ElseIf intStartingBit > 7 Then
            Return -4 'bit values are only 0-7 so cant start past bit 7
        ElseIf intStartingBit - intNumOfBits < -1 Then
            Return -5 'If you cant find the starting bit by subtracting the number of bits from the starting bit, this is an math error
        ElseIf intStartingBit < intNumOfBits - 1 Then
            Return -6 'Invalid Number of bits
        ElseIf Index > (2 ^ intNumOfBits) - 1 Then
            Return -7
        End If

        '   Intreg = 255 - ((2^3-1)2^(7-2))
        intMask = 255 - ((2 ^ intNumOfBits) - 1) * (2 ^ (intStartingBit - (intNumOfBits - 1)))

        '   Intreg = (2 ^ (7 - (2 - 1))) * Index
        intSetMask = 2 ^ (intStartingBit - (intNumOfBits - 1)) 'Set the value register to 64
        intRegister = intRegister And intMask 'Set the value to 0
        intRegister = intRegister Or (intSetMask * Index) 'Set the value bits in the register

        Return intRegister
    End Function
    ''' <summary>
    ''' Returns the field's value shifted down to bit 0.
    ''' </summary>
    Public Function GetIndex(ByVal intRegister As Integer, ByVal intStartingBit As Integer, ByVal intNumOfBits As Integer) As Integer

        Dim lngIndex As Integer

        If intNumOfBits < 1 Then
            Return -1 'If the number of bits is less than 0, this is an error condition
        ElseIf intNumOfBits > 8 Then
            Return -2 'byte and integer values cannot be larger than 1 byte (8 bits)
        ElseIf intStartingBit < 0 Then
            Return -3 'bit values are only 0-7 so cant have a negative start
        ElseIf intStartingBit > 7 Then
            Return -4 'bit values are only 0-7 so cant start past bit 7
        ElseIf intStartingBit - intNumOfBits < -1 Then
            Return -5 'If you cant find the starting bit by subtracting the number of bits from the starting bit, this is an math error
        ElseIf intStartingBit < intNumOfBits - 1 Then
            Return -6 'Invalid Number of bits
        End If

        '   Step 1. Get the mask
        '       Intmask = 255 - ((2^3-1)2^(7-2))
        '       Intmask = 224 = 11100000

        '   Step 2. Set the Index using the value
        '       Intlngindex = (11101100 AND 11100000) / 2^(7-2)
        lngIndex = (intRegister And ((2 ^ intNumOfBits) - 1) * (2 ^ (intStartingBit - (intNumOfBits - 1)))) / (2 ^ (intStartingBit - (intNumOfBits - 1)))

        Return lngIndex

    End Function
End Class
