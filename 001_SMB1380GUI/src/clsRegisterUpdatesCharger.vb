''' <summary>
''' Holds the charger's register values in one list shared by the whole program. Provides lookup and
''' update by full address, default loading, unused-bit clearing, trim masks and the GUI checksum.
''' </summary>
Public Class clsRegisterUpdatesCharger

    ''' <summary>
    ''' Used by UpdateRegister to rewrite a bit field within a register value.
    ''' </summary>
    Private objBitMan As clsBitManipulation
    ''' <summary>
    ''' The shared instance handed out by GetRegUpdates.
    ''' </summary>
    Private Shared _RegUpdates As clsRegisterUpdatesCharger
    Private _lstModuleRegisters As List(Of BadgerRegister)

    ''' <summary>
    ''' Returns the one shared instance, creating it on the first call. Every caller reads and
    ''' writes the same register list.
    ''' </summary>
    Public Shared Function GetRegUpdates() As clsRegisterUpdatesCharger

        If _RegUpdates Is Nothing Then
            _RegUpdates = New clsRegisterUpdatesCharger
        End If

        Return _RegUpdates
    End Function

    ''' <summary>
    ''' Private, so the only instance comes from GetRegUpdates. The register list is built once here
    ''' from clsChargerRegisters.
    ''' </summary>
    Private Sub New()
        Dim objCharReg As clsChargerRegisters

        objBitMan = New clsBitManipulation
        objCharReg = New clsChargerRegisters
        _lstModuleRegisters = objCharReg.GetRegisters()

    End Sub


    ''' <summary>
    ''' Returns the live list, not a copy, so changes made through it are seen by every user of
    ''' GetRegUpdates.
    ''' </summary>
    Public ReadOnly Property Registers() As List(Of BadgerRegister)
        Get
            Return _lstModuleRegisters
        End Get
    End Property

    ''' <summary>
    ''' Returns the first register whose FullAddress matches, or Nothing when none does.
    ''' </summary>
    Public Function GetBadgerRegisterFromAddress(ByVal lngAddress As Long) As BadgerRegister
        Return _lstModuleRegisters.Find(Function(breg) breg.FullAddress = lngAddress)
    End Function

    ''' <summary>
    ''' An address not in the list raises an exception here instead of returning a value. Use
    ''' GetBadgerRegisterFromAddress first when the address may be absent.
    ''' </summary>
    Public Function GetBadgerRegisterValueFromAddress(ByVal lngAddress As Long) As Integer
        Return _lstModuleRegisters.Find(Function(breg) breg.FullAddress = lngAddress).RegisterValue
    End Function

    ''' <summary>
    ''' Stores intValue as given, with no masking or range check. Returns 0 on success. Returns -1
    ''' when no register has this address, leaving the list unchanged.
    ''' </summary>
    Public Function UpdateBadgerRegister(ByVal lngAddress As Long, ByVal intValue As Integer) As Integer
        Dim objTemp As BadgerRegister

        objTemp = _lstModuleRegisters.Find(Function(breg) breg.FullAddress = lngAddress)
        If IsNothing(objTemp) Then
            Return -1
        Else
            objTemp.RegisterValue = intValue
            Return 0
        End If

    End Function

    ''' <summary>
    ''' Builds the checksum string over the current trim register values. Undocumented registers are
    ''' zeroed outside Samba mode, each listed address is masked to its used bits, and the &amp;HF0
    ''' to &amp;HFF low-byte range is zeroed. No register value in the list is changed here.
    ''' </summary>
    Public Function FindGUIChecksum() As String

        Dim intTemp As Integer
        Dim arrintRegvalues() As Integer
        Dim lngTempAddress As Long
        Dim intCount As Integer
        Dim objTemp As BadgerRegister
        Dim lstRegsIn As List(Of BadgerRegister)
        Dim objSCRC As clsCommonFunctions
        Dim strCheckSum As String
        Dim clsCSettings As clsChargerSettings

        clsCSettings = New clsChargerSettings

        ' Only registers with FTrim = 1 are included, in the order they sit in the shared list,
        ' and the array below follows that order. Reordering the list built by clsChargerRegisters
        ' changes the checksum even when every value is the same.
        lstRegsIn = _lstModuleRegisters.FindAll(Function(br) br.FTrim = 1)
        ' With no flagged registers, Count - 1 is -1 and this gives an empty array.
        ReDim arrintRegvalues(lstRegsIn.Count - 1)

        For intCount = 0 To lstRegsIn.Count - 1
            objTemp = lstRegsIn(intCount)

            ' In Samba mode every trim register is used as stored. Otherwise a register flagged
            ' No_Doc contributes 0 before any mask is applied.
            If gblnSambaMode Then
                intTemp = objTemp.RegisterValue
            Else
                If objTemp.No_Doc = 1 Then  ' We should set the non-documented bits to zero
                    intTemp = 0
                Else
                    intTemp = objTemp.RegisterValue
                End If
            End If

            lngTempAddress = objTemp.FullAddress()

            'look at guischedule for orig locations
            Select Case lngTempAddress
                ' Case values are decimal full addresses, e.g. 4176 = &H1050 and 4192 = &H1060. A
                ' register not listed here passes its whole value through unmasked. Each mask
                ' keeps only the bits that count toward the checksum, so a value of &HAB at 4178
                ' contributes &HAB And &H77 = &H23. A mask of &HFF also strips any bits above bit
                ' 7 of the Integer.
                Case 4176 '&H1050 dacctrl1 address &h10A0 dacctrl6         'No DAC has a '0' bit, so dacb_timer_clr, dacb_rnd_arm, & dacb_coef_load  don't exist, they were not assigned this trim value
                    intTemp = intTemp And &HFF '11111111
                Case 4177 '&H1050 dacctrl2 address &h10A0 dacctrl7         'No DAC has a '0' bit, so dacb_reset, dacb_rnd_arm, & dacb_random  don't exist, they were not assigned this trim value
                    intTemp = intTemp And &HFF '11111111
                Case 4178 '&H1050 dacctrl3 address &h10A0 dacctrl8         'No DAC has a '0' bit , so dacb_dither_on doesn’t exist, it was not assigned this trim value. bit 4 is not used either
                    intTemp = intTemp And &H77 '  01110111
                Case 4179 '&H1050 dacctrl4 address &h10A0 dacctrl9
                    intTemp = intTemp And &HDF '11011111
                Case 4180 '&H1050 dacctrl5 address &h10A0 dacctrl10
                    intTemp = intTemp And &H7F '01111111
                Case 4192 '&H1054 dacctrl1 address &h10A4 dacctrl6
                    intTemp = intTemp And &H3F '00111111
                Case 4193 '&H1054 dacctrl2 address &h10A4 dacctrl7
                    intTemp = intTemp And &HFF '11111111
                Case 4194 '&H1054 dacctrl3 address &h10A4 dacctrl8
                    intTemp = intTemp And &H7 '00000111
                Case 4195 '&H1054 dacctrl4 address &h10A4 dacctrl9
                    intTemp = intTemp And &HF '00001111
                Case 4196 '&H1054 dacctrl5 address &h10A4 dacctrl10
                    intTemp = intTemp And &H3 '00000011
                Case 4208 '&H1058 dacctrl1 address &h10A8 dacctrl6
                    intTemp = intTemp And &HFF '11111111
                Case 4209 '&H1058 dacctrl2 address &h10A8 dacctrl7
                    intTemp = intTemp And &H7 '00000111
                Case 4210 '&H1058 dacctrl3 address &h10A8 dacctrl8
                    intTemp = intTemp And &H3 '00000011
                Case 4211 '&H1058 dacctrl4 address &h10A8 dacctrl9
                    intTemp = intTemp And &H3 '00000011
                Case 4212 '&H1058 dacctrl5 address &h10A8 dacctrl10
                    intTemp = intTemp And &H3 '00000011
                Case 4224 '&H105C dacctrl1 address &h10AC dacctrl6
                    intTemp = intTemp And &H3F '00111111
                Case 4225 '&H105C dacctrl2 address &h10AC dacctrl7
                    intTemp = intTemp And &HFF '11111111
                Case 4226 '&H105C dacctrl3 address &h10AC dacctrl8
                    intTemp = intTemp And &HFF '11111111
                Case 4227 '&H105C dacctrl4 address &h10AC dacctrl9
                    intTemp = intTemp And &HFF '11111111
                Case 4228 '&H105C dacctrl5 address &h10AC dacctrl10
                    intTemp = intTemp And &H3 '00000011
                Case 4229 '&H105C dacctrl6 address &h10AC dacctrl11
                    intTemp = intTemp And &H3 '00000011
                Case 4240 '&H1060 dacctrl1 address &h10B0 dacctrl6
                    intTemp = intTemp And &H3F '00111111
                Case 4241 '&H1060 dacctrl2 address &h10B0 dacctrl7
                    intTemp = intTemp And &HFF '11111111
                Case 4242 '&H1060 dacctrl3 address &h10B0 dacctrl8
                    intTemp = intTemp And &HFF '11111111
                Case 4256 '&H1064 dacctrl1 address &h10B4 dacctrl6
                    intTemp = intTemp And &H3 '00000011
                Case 4257 '&H1064 dacctrl2 address &h10B4 dacctrl7
                    intTemp = intTemp And &H3 '00000011
                Case 4258 '&H1064 dacctrl3 address &h10B4 dacctrl8
                    intTemp = intTemp And &H3 '00000011
                Case 4272 '&H1068 dacctrl1 address &h10B8 dacctrl6
                    intTemp = intTemp And &HF '00001111
                Case 4273 '&H1068 dacctrl2 address &h10B8 dacctrl7
                    intTemp = intTemp And &H3 '00000011
                Case 4274 '&H1068 dacctrl3 address &h10B8 dacctrl8
                    intTemp = intTemp And &H3 '00000011
                Case 4275 '&H1068 dacctrl4 address &h10B8 dacctrl9
                    intTemp = intTemp And &H7F '01111111
                Case 4276 '&H1068 dacctrl5 address &h10B8 dacctrl10
                    intTemp = intTemp And &H7F '01111111
                Case 4277 '&H1068 dacctrl6 address &h10B8 dacctrl11
                    intTemp = intTemp And &H7F '01111111
                Case 4278 '&H1068 dacctrl7 address &h10B8 dacctrl12
                    intTemp = intTemp And &H7F '01111111
                Case 4279 '&H1068 dacctrl8 address &h10B8 dacctrl13
                    intTemp = intTemp And &H3F '00111111
                Case 4280 '&H1068 dacctrl9 address &h10B8 dacctrl14
                    intTemp = intTemp And &H3F '00111111
                Case 4281 '&H1068 dacctrl10 address &h10B8 dacctrl15
                    intTemp = intTemp And &H3F '00111111
                Case 4282 '&H1068 dacctrl11 address &h10B8 dacctrl16
                    intTemp = intTemp And &H3F '00111111
                Case 4283 '&H1068 dacctrl12 address &h10B8 dacctrl16
                    intTemp = intTemp And &H3F '00111111
                Case 4284 '&H1068 dacctrl13 address &h10B8 dacctrl17
                    intTemp = intTemp And &H3F '00111111
                Case 4285 '&H1068 dacctrl14 address &h10B8 dacctrl18
                    intTemp = intTemp And &H3F '00111111
                Case 4286 '&H1068 dacctrl15 address &h10B8 dacctrl13
                    intTemp = intTemp And &H3F '00111111
                Case 4287 '&H1068 dacctrl16 address &h10B8 dacctrl14
                    intTemp = intTemp And &H3F '00111111
                Case 4433 '&H10B8 dacctrl1 address &h1134 dacctrl2
                    intTemp = intTemp And &H3 '00000011
                Case 4434 '&H10B8 dacctrl2 address &h1134 dacctrl2
                    intTemp = intTemp And &H7 '00000111
                Case 4435 '&H10AH dacctrl3 address &h1134 dacctrl3
                    intTemp = intTemp And &HFF '11111111

                Case 4688 '&H1254 dacctrl1 address &h12A0AH dacctrl6 | next 3 aren't DACs
                    intTemp = intTemp And &H1F
                Case 4689 '&H1254 dacctrl2 address &h12A0AH dacctrl7
                    intTemp = intTemp And &H3F
                Case 4690 '&H1254 dacctrl3 address &h12A0AH dacctrl8
                    intTemp = intTemp And &HF
                Case 4704 '&H1258 dacctrl1 address &h12A0BH dacctrl6
                    intTemp = intTemp And &H3
                Case 4705 '&H1258 dacctrl2 address &h12A0BH dacctrl7
                    intTemp = intTemp And &HF
                Case 4706 '&H1258 dacctrl3 address &h12A0BH dacctrl8
                    intTemp = intTemp And &H1
                Case 4720 '&H125C dacctrl1 address &h12A0CH dacctrl6
                    intTemp = intTemp And &H7
                Case 4721 '&H125C dacctrl1 address &h12A0CH dacctrl6
                    intTemp = intTemp And &H7
                Case 4722 '&H125C dacctrl3 address &h12A0CH dacctrl8
                    intTemp = intTemp And &H3
                Case 4723 '&H125C dacctrl4 address &h12A0CH dacctrl9
                    intTemp = intTemp And &HFF '11111111

                Case 4952 '&H1358 dacctrl1 address &h13A0C dacctrl6
                    intTemp = intTemp And &HFF '11111111
                Case 4953 '&H1358 dacctrl2 address &h13A0C dacctrl7
                    intTemp = intTemp And &HFF '11111111
                Case 4954 '&H1358 dacctrl3 address &h13A0C dacctrl8
                    intTemp = intTemp And &HFF '11111111
                Case 4955 '&H1358 dacctrl4 address &h13A0C dacctrl9
                    intTemp = intTemp And &HFF '11111111
                Case 4960 '&H1360 dacctrl1 address &h13A10 dacctrl6
                    intTemp = intTemp And &HF '00001111
                Case 4962 '&H1360 dacctrl3 address &h13A10 dacctrl8
                    intTemp = intTemp And &HFF '11111111
                Case 4963 '&H1360 dacctrl3 address &h13A10 dacctrl8
                    intTemp = intTemp And &H7F '01111111
                Case 4964 '&H1360 dacctrl5 address &h13A10 dacctrl10
                    intTemp = intTemp And &H1F '00011111
                Case 4965 '&H1360 dacctrl6 address &h13A10 dacctrl11
                    intTemp = intTemp And &HFF '11111111
                Case 4966 '&H1360 dacctrl7 address &h13A10 dacctrl12
                    intTemp = intTemp And &H7 '00000111
                Case 4967 '&H1360 dacctrl1 address &h13A13 dacctrl13
                    intTemp = intTemp And &HFF '11111111
                Case 4968 '&H1360 dacctrl1 address &h13A13 dacctrl13
                    intTemp = intTemp And &HFF '11111111
                Case 4969 '&H1360 dacctrl1 address &h13A13 dacctrl13
                    intTemp = intTemp And &H7F '01111111
                Case 4976 '&H1364 dacctrl1 address &h13A14 dacctrl6
                    intTemp = intTemp And &HFF '11111111


                Case 4992 '&H1370 dacctrl1  address &H13a20 dacctrl6'Changed to remove inverter and or registers 
                    intTemp = intTemp And &HFF

                Case 4993 '&H1370 dacctrl2 address &H13a20 dacctrl6
                    intTemp = intTemp And &H7

                Case 5216
                    intTemp = intTemp And &HF

                Case 5221
                    intTemp = intTemp And &H1F

                Case 5232
                    intTemp = intTemp And &HFF '11111111

                Case 5248
                    intTemp = intTemp And &HFF '11111111

                Case 5249
                    intTemp = intTemp And &H7

                Case 5250
                    intTemp = intTemp And &H1

                Case 5264 '&H1378 dacctrl1  address &H13a24 dacctrl6
                    intTemp = intTemp And &H3

                Case 5265
                    intTemp = intTemp And &H7

                Case 5266
                    intTemp = intTemp And &HFF '11111111

                Case 5267
                    intTemp = intTemp And &HFF '11111111

                Case 5268
                    intTemp = intTemp And &HFF '11111111

                Case 5269
                    intTemp = intTemp And &HFF '11111111

                Case 5713
                    intTemp = intTemp And &HFF '11111111

                Case 5714
                    intTemp = intTemp And &HF

                Case 5715
                    intTemp = intTemp And &HFF '11111111

                Case 5716
                    intTemp = intTemp And &H3

                Case 5717
                    intTemp = intTemp And &HF

                Case 5718
                    intTemp = intTemp And &H1

                Case 5728
                    intTemp = intTemp And &H7

                Case 5729
                    intTemp = intTemp And &H3

                Case 5730
                    intTemp = intTemp And &H3

                Case 5744
                    intTemp = intTemp And &HF

                Case 5745
                    intTemp = intTemp And &H3

                Case 5746
                    intTemp = intTemp And &H3

                Case 5747
                    intTemp = intTemp And &H3

                Case 5748
                    intTemp = intTemp And &H3
                Case 5749
                    intTemp = intTemp And &H3

                Case 5750
                    intTemp = intTemp And &H3

                Case 5760
                    intTemp = intTemp And &HFF   '11111111

                Case 5761
                    intTemp = intTemp And &H3

                Case 5762
                    intTemp = intTemp And &H3

                Case 5763
                    intTemp = intTemp And &H3

                Case 5764
                    ' A mask of &H0 makes this register contribute 0 whatever its value.
                    intTemp = intTemp And &H0

                Case 5776
                    intTemp = intTemp And &H1

                Case 5777
                    intTemp = intTemp And &H3
                Case 5778
                    intTemp = intTemp And &H7

                Case 5779
                    intTemp = intTemp And &H7
                Case 5780
                    intTemp = intTemp And &H3F
                Case 5792
                    intTemp = intTemp And &HF
                Case 5793
                    intTemp = intTemp And &H3
                Case 5794
                    intTemp = intTemp And &H3

                Case 3652 'T3A4 to make change easier and T3A6 to match spreadsheet
                    intTemp = intTemp And &H1F

                Case 3653
                    intTemp = intTemp And &HF

                Case 3654
                    ' This mask keeps only bit 7, so any stored value below &H80 contributes 0.
                    intTemp = intTemp And &H80

                Case 3655
                    intTemp = intTemp And &H1

            End Select

            'Check the trim reg in the unlocked region 1417,1
            If lngTempAddress = 5885 Then
                ' 5885 is &H16FD, which lies in that low-byte range. It is tested first so it
                ' keeps its low 8 bits instead of being zeroed. Swapping these two branches would
                ' make it contribute 0.
                intTemp = intTemp And &HFF 'Use all bits
            ElseIf ((lngTempAddress And 255) >= 240 And (lngTempAddress And 255) <= 255) Then
                ' Every other trim register whose address has a low byte of &HF0 to &HFF adds 0 to
                ' the checksum, whatever its value or the mask applied above. For example 4336 is
                ' &H10F0, so it is zeroed. The address blocks listed in GetTrimMask all fall in
                ' this range.
                intTemp = 0 ' OSC registers or RFU are ANDed out.
            End If


            ' One entry per flagged register, at the same index it has in lstRegsIn.
            arrintRegvalues(intCount) = intTemp

        Next

        objSCRC = New clsCommonFunctions
        ' PadLeft makes the result at least four characters, e.g. "3F" becomes "003F". A longer
        ' string is returned unchanged.
        strCheckSum = objSCRC.SemiCRC(arrintRegvalues).PadLeft(4, "0"c)
        objSCRC = Nothing

        Return strCheckSum

    End Function

    ''' <summary>
    ''' Rewrites a bit field of one register through objBitMan.UpdateValue and stores the result. It
    ''' does nothing unless the module form is loaded and gblnRead is False, so calls made at other
    ''' times leave the value as it was.
    ''' </summary>
    Public Sub UpdateRegister(ByVal lngRegister As Long, ByVal bytStartingBit As Byte, ByVal bytNumOfBits As Byte, ByVal bytIndex As Byte)

        If clsChargerGlobals.gblnIsModuleFormLoaded Then

            If Not gblnRead Then
                Dim objReg As BadgerRegister

                ' The address must be in the list. An unmatched address leaves objReg as Nothing
                ' and the next line throws.
                objReg = _lstModuleRegisters.Find(Function(breg) breg.FullAddress = lngRegister)
                objReg.RegisterValue = objBitMan.UpdateValue(objReg.RegisterValue, bytStartingBit, bytNumOfBits, bytIndex)

            End If

        End If
    End Sub

    ''' <summary>
    ''' Only registers whose type from GetRegisterTypeFromAddress is 6 are masked to BitsUsedMask;
    ''' all others keep their value. For example, &amp;HFF with a mask of &amp;H3F becomes &amp;H3F.
    ''' </summary>
    Public Sub DefaultUnusedBitsToZero()
        For Each breg As BadgerRegister In _lstModuleRegisters
            Dim regType As New BadgerRegisterType(1)
            If regType.GetRegisterTypeFromAddress(breg.FullAddress) = 6 Then breg.RegisterValue = breg.RegisterValue And breg.BitsUsedMask
        Next
    End Sub

    ''' <summary>
    ''' Writes fixed starting values into the addresses named below only. Any register not named
    ''' here keeps its current value, and a named address that is not in the list is simply never
    ''' matched. Values are stored raw; FindGUIChecksum applies its masks when it reads them.
    ''' </summary>
    Public Sub LoadDefaults()
        Dim lngFullAddress As Long

        For Each breg As BadgerRegister In _lstModuleRegisters

            lngFullAddress = breg.FullAddress()
            Select Case lngFullAddress
                Case 4176 '&H1050
                    breg.RegisterValue = &H0

                Case 4177 '&H1051
                    breg.RegisterValue = &H0

                Case 4178 '&H1052
                    breg.RegisterValue = &H0

                Case 4179 '&H1053
                    breg.RegisterValue = &H0

                Case 4192 '&H1054
                    breg.RegisterValue = &H4

                Case 4193 '&H1055
                    breg.RegisterValue = &H1C
                Case 4194 '&H1056
                    breg.RegisterValue = &H2
                Case 4195 '&H1057
                    breg.RegisterValue = &H4

                Case 4196 '&H1058
                    breg.RegisterValue = &H0

                Case 4208 '&H105C
                    breg.RegisterValue = &HBE '190
                Case 4209 '&H105D
                    breg.RegisterValue = &H0

                Case 4210 '&H105E
                    breg.RegisterValue = &H0

                Case 4211 '&H105F
                    breg.RegisterValue = &H1

                Case 4212 'Calflag flags
                    breg.RegisterValue = &H3

                Case 4224 '&H1060
                    breg.RegisterValue = &H0

                Case 4225 '&H1061
                    breg.RegisterValue = &H0

                Case 4226 '&H1062
                    breg.RegisterValue = &H0

                Case 4227 '&H1063
                    breg.RegisterValue = &H0

                Case 4228 '&H1064 calflag regs
                    breg.RegisterValue = &H0
                Case 4229   'Calflag regs
                    breg.RegisterValue = &H0

                Case 4240 '&H1068
                    breg.RegisterValue = &H0

                Case 4241 '&H1069
                    breg.RegisterValue = &H0

                Case 4242 '&H106A
                    breg.RegisterValue = &H0

                Case 4256 '&H106C
                    breg.RegisterValue = &H0

                Case 4257 '&H106D
                    breg.RegisterValue = &H0

                Case 4258 '&H106E
                    breg.RegisterValue = &H0

                Case 4272 '&H1070
                    breg.RegisterValue = &H0

                Case 4273 '&H1071
                    breg.RegisterValue = &H0

                Case 4274 '&H1072
                    breg.RegisterValue = &H0

                Case 4275 '&H1073
                    breg.RegisterValue = &H0

                Case 4276 '&H1074
                    breg.RegisterValue = &H0

                Case 4277 '&H1075
                    breg.RegisterValue = &H0

                Case 4278 '&H1076
                    breg.RegisterValue = &H0

                Case 4279 '&H1077
                    breg.RegisterValue = &H21

                Case 4280 '&H1078
                    breg.RegisterValue = &H20

                Case 4281 '&H1079
                    breg.RegisterValue = &H1F

                Case 4282 '&H107A
                    breg.RegisterValue = &H1D

                Case 4283 '&H107B
                    breg.RegisterValue = &H1E

                Case 4284 '&H107C
                    breg.RegisterValue = &H4

                Case 4285 '&H107D
                    breg.RegisterValue = &H3
                Case 4286 '&H107E
                    breg.RegisterValue = &H2
                Case 4287 '&H107F
                    breg.RegisterValue = &H1
                Case 4288 '&H1080
                    breg.RegisterValue = &H0
                Case 4289 '&H1080
                    breg.RegisterValue = &H0
                Case 4291 '&H1080
                    breg.RegisterValue = &H10  '16
                Case 4433 '&H10B8
                    breg.RegisterValue = &H0

                Case 4434 '&H10B9
                    breg.RegisterValue = &H6

                Case 4435 '&H10BA
                    breg.RegisterValue = &H0

                Case 4688 '&H1250
                    breg.RegisterValue = &H0

                Case 4689 '&H1251 iamax trim
                    breg.RegisterValue = &H0

                Case 4690 '&H1252
                    breg.RegisterValue = &H0

                Case 4704 '&H1260
                    breg.RegisterValue = &H0

                Case 4705 '&H1261
                    breg.RegisterValue = &H0

                Case 4706 '&H1262 
                    breg.RegisterValue = &H0

                Case 4720 '&H127C
                    breg.RegisterValue = &H0

                Case 4721 '&H127D
                    breg.RegisterValue = &H0

                Case 4722 '&H127E
                    breg.RegisterValue = &H0

                Case 4723 '&H127F
                    breg.RegisterValue = &H0

                Case 4952 '&H1358
                    breg.RegisterValue = &H1

                Case 4953 '&H1359
                    breg.RegisterValue = &H0

                Case 4960 '&H1360
                    breg.RegisterValue = &HC 'Set MFG_TS_DIS

                Case 4962 '&H1362
                    breg.RegisterValue = &H1C 'Set MFG_TJ_DIS, MFG_TEMP_SEL, MFG_TJ_VMEAS_DIS
                Case 4963 '&H1363
                    breg.RegisterValue = &H10 'Set REF_CMFB_OS_INV_EN
                Case 4964 '&H1364
                    breg.RegisterValue = &H0

                Case 4965 '&H1365
                    breg.RegisterValue = &H0

                Case 4966 '&H1366
                    breg.RegisterValue = &H5

                Case 4967 '&H1367
                    breg.RegisterValue = &H0

                Case 4968 '&H1368
                    breg.RegisterValue = &H0

                Case 4969 '&H1369
                    breg.RegisterValue = &H0
                Case 4976 '&H1370
                    breg.RegisterValue = &H14 'Set FB_OS_RT_INV

                Case 4992 '&H1380
                    breg.RegisterValue = &H0

                Case 4993 '&H1381
                    breg.RegisterValue = &H0


                Case 5056 '&H13C0
                    breg.RegisterValue = &H0

                Case 5208 '&H1458
                    breg.RegisterValue = &H0

                Case 5216 '&H1460

                    breg.RegisterValue = &H0

                Case 5221 '&H1460
                    breg.RegisterValue = &H0

                Case 5232 '&H1470
                    breg.RegisterValue = &H0

                Case 5248 '&H1470
                    breg.RegisterValue = &H0

                Case 5249
                    breg.RegisterValue = &H0

                Case 5250
                    breg.RegisterValue = &H0

                Case 5264
                    breg.RegisterValue = &H0

                Case 5265
                    breg.RegisterValue = &H0

                Case 5266
                    breg.RegisterValue = &H0

                Case 5267
                    breg.RegisterValue = &H0

                Case 5268
                    breg.RegisterValue = &H0

                Case 5269
                    breg.RegisterValue = &H0
                Case 5312
                    breg.RegisterValue = &H0
                Case 5313
                    breg.RegisterValue = &H0


                Case 5713 '&H1431
                    breg.RegisterValue = &H0

                Case 5714 '&H1432
                    breg.RegisterValue = &H0

                Case 5715
                    breg.RegisterValue = &H0

                Case 5716
                    breg.RegisterValue = &H0

                Case 5717
                    breg.RegisterValue = &H0

                Case 5718
                    breg.RegisterValue = &H1 '0000 0001

                Case 5728
                    breg.RegisterValue = &H0 '00000000

                Case 5729
                    breg.RegisterValue = &H0 '00000000

                Case 5730
                    breg.RegisterValue = &H0 '00000000

                Case 5744
                    breg.RegisterValue = &H0 '00000000

                Case 5745
                    breg.RegisterValue = &H0 '00000000

                Case 5746
                    breg.RegisterValue = &H0 '00000000

                Case 5747
                    breg.RegisterValue = &H0 '00000000

                Case 5748
                    breg.RegisterValue = &H0

                Case 5749
                    breg.RegisterValue = &H0

                Case 5750
                    breg.RegisterValue = &H0

                Case 5760
                    breg.RegisterValue = &H9

                Case 5761
                    breg.RegisterValue = &H0

                Case 5762
                    breg.RegisterValue = &H0

                Case 5763
                    breg.RegisterValue = &H2

                Case 5764
                    breg.RegisterValue = &H0

                Case 5776
                    breg.RegisterValue = &H0

                Case 5777
                    breg.RegisterValue = &H0

                Case 5778
                    breg.RegisterValue = &H0

                Case 5779
                    breg.RegisterValue = &H0

                Case 5780
                    breg.RegisterValue = &H2

                Case 5792
                    breg.RegisterValue = &H3

                Case 5793
                    breg.RegisterValue = &H0

                Case 5824
                    breg.RegisterValue = &H0

                Case 5825
                    breg.RegisterValue = &H0

                Case 5826
                    breg.RegisterValue = &H0

                Case 5827
                    breg.RegisterValue = &H0

                Case 5828
                    breg.RegisterValue = &H0

                Case 5829
                    breg.RegisterValue = &H0

                Case 5830
                    breg.RegisterValue = &H0

                Case 5831
                    breg.RegisterValue = &H0

                Case 5832
                    breg.RegisterValue = &H0

                'Locked

                Case 3652 'T3A4 to make change easier and T3A6 to match spreadsheet
                    ' 3652 to 3655 (&HE44 to &HE47) are also masked in FindGUIChecksum. Each
                    ' default here fits inside that mask, e.g. &H80 at 3654 is exactly the bit its
                    ' mask keeps.
                    breg.RegisterValue = &H2 '0000 0010

                Case 3653
                    breg.RegisterValue = &H3 '00000011

                Case 3654
                    breg.RegisterValue = &H80 '1000 0000

                Case 3655
                    breg.RegisterValue = &H0 '00000 000

            End Select

        Next


    End Sub

    ''' <summary>
    ''' Returns the mask of trim bits for addresses in the &amp;HF0 to &amp;HFF low-byte blocks,
    ''' e.g. 4336 = &amp;H10F0 gives &amp;HF. Any address not listed returns 0, the same as 4857, so
    ''' a 0 result does not show whether the address is known.
    ''' </summary>
    Public Function GetTrimMask(ByVal lngAddress As Long) As Integer

        Select Case lngAddress
            Case 4336
                Return &HF

            Case 4337
                Return &HF

            Case 4338
                Return &H1F

            Case 4339
                Return &H1F

            Case 4340
                Return &H1F

            Case 4341
                Return &H1F

            Case 4342
                Return &H1F

            Case 4343
                Return &H1F

            Case 4344
                Return &H1F

            Case 4345
                Return &H1F

            Case 4346
                Return &H3F

            Case 4347
                Return &H3F

            Case 4348
                Return &H3F

            Case 4349
                Return &H3F

            Case 4350
                Return &H1F

            Case 4351
                Return &HF

            Case 4592
                Return &H3 'Bgap

            Case 4593
                Return &H1

            Case 4594
                Return &HFF

            Case 4595
                Return &H1F

            Case 4596
                Return &H1F

            Case 4597
                Return &H1F

            Case 4598
                Return &H1F

            Case 4599
                Return &H3F

            Case 4600
                Return &H1F

            Case 4601
                Return &H7F

            Case 4602
                Return &H1F

            Case 4848
                Return &H3

            Case 4849
                Return &H7

            Case 4850
                Return &H3
            Case 4851
                Return &H7

            Case 4852
                Return &H3F

            Case 4853
                Return &HF

            Case 4854
                Return &H7

            Case 4855
                Return &HF

            Case 4856
                Return &H7F

            Case 4857
                Return &H0

            Case 5104
                Return &H3F
            Case 5105
                Return &H3F

            Case 5106
                Return &H3F

            Case 5107
                Return &H3F

            Case 5108
                Return &H3F

            Case 5109
                Return &H3F

            Case 5110
                Return &H3F 'Removed ADC bypass bit, 0 is on !

            Case 5111
                Return &H3F

            Case 5112
                Return &H1 'Not used

            Case 5113
                Return &H1

            Case 5114
                Return &H1 'Same word as ADC gain super buffer

            Case 5115
                Return &H1

            Case 5360
                Return &H1F

            Case 5361
                Return &H3F
            Case 5362
                Return &HFF

            Case 5363
                Return &HFF

            Case 5364
                Return &HFF

            Case 5365
                Return &HF

            Case 5366
                Return &HF

            Case 5367
                Return &HFF

            Case 5368
                ' &H78 is binary 0111 1000, so bits 3 to 6 are kept and bits 0 to 2 and 7 are
                ' cleared.
                Return &H78 'bit 3 is no longer used and 2 was set with bit4 is not used

            Case 5872
                Return &H1F

            Case 5873
                Return &H1F

            Case 5874
                Return &HF

            Case 5875
                Return &HF

            Case 5876
                Return &HF

            Case 5877
                Return &HF

            Case 5878
                Return &H7

            Case 5879
                Return &H7

            Case 5880
                Return &HF

            Case 5881
                Return &H1F

            Case 5882
                Return &H1F

            Case 5883
                Return &HF

            Case 5884
                Return &HF

            Case Else
                Return &H0

        End Select

    End Function

    Public Sub ReadConfigRegisters(ByVal intSA As Integer)


    End Sub

End Class
