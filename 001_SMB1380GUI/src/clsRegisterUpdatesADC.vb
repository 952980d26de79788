' Keeps a single shared list of ADC register objects, built once from clsADCRegisters, and reads,
' edits and summarizes it. Every lookup matches a register by its FullAddress. Reads, whole-value
' writes and bit-field writes therefore all act on the same BadgerRegister instances that the
' Registers property hands out. LoadDefaults and DefaultUnusedBitsToZero rewrite values in bulk.
' The two checksum methods turn selected register values into an integer array, which
' clsCommonFunctions.SemiCRC reduces to a string. Bit-field writes through UpdateRegister take
' effect only while clsADCGlobals.gblnIsModuleFormLoaded is True and gblnRead is False.
Option Explicit On

Imports System.Collections.Generic

Public Class clsRegisterUpdatesADC

    ''' <summary>
    ''' Every UpdateRegister call uses this object to compute the new value of a bit field.
    ''' </summary>
    Private objBitMan As New clsBitManipulation
    ''' <summary>
    ''' The single instance, created lazily by GetRegUpdates.
    ''' </summary>
    Private Shared _RegUpdates As clsRegisterUpdatesADC
    ''' <summary>
    ''' Filled once in the constructor; all lookups, writes and checksums work on this one list.
    ''' </summary>
    Private _lstModuleRegisters As List(Of BadgerRegister)
    Private _getTrimMask As Integer

    ''' <summary>
    ''' Creates the instance on the first call and returns that same object on every later call, so
    ''' all callers share one register list.
    ''' </summary>
    Public Shared Function GetRegUpdates() As clsRegisterUpdatesADC

        If _RegUpdates Is Nothing Then
            _RegUpdates = New clsRegisterUpdatesADC
        End If

        Return _RegUpdates

    End Function

    ''' <summary>
    ''' Private, so instances can only come from GetRegUpdates.
    ''' </summary>
    Private Sub New()

        Dim lstADCRegisters As New clsADCRegisters()
        _lstModuleRegisters = lstADCRegisters.GetRegisters

    End Sub

    ''' <summary>
    ''' Returns the list object itself rather than a copy, so changes made through it show up in
    ''' every later lookup and checksum.
    ''' </summary>
    Public ReadOnly Property Registers() As List(Of BadgerRegister)
        Get
            Return _lstModuleRegisters
        End Get
    End Property

    Public Sub UpdateBadgerRegister(ByVal intRegister As Integer, _
                                    ByVal bytStartingBit As Byte, _
                                    ByVal bytNumOfBits As Byte, _
                                    ByVal bytIndex As Byte)

        If clsADCGlobals.gblnIsModuleFormLoaded And Not gblnRead Then

        End If

    End Sub

    ''' <summary>
    ''' List.Find returns the first register whose FullAddress matches, or Nothing when none does.
    ''' </summary>
    Public Function GetBadgerRegisterFromAddress(ByVal lngAddress As Long) As BadgerRegister

        GetBadgerRegisterFromAddress = _lstModuleRegisters.Find(Function(breg As BadgerRegister) breg.FullAddress = lngAddress)

    End Function

    ''' <summary>
    ''' Reads RegisterValue straight from the Find result, so callers must pass an address that is
    ''' present in the list.
    ''' </summary>
    Public Function GetBadgerRegisterValueFromAddress(ByVal lngAddress As Long) As Integer
        Dim oReg As BadgerRegister = _lstModuleRegisters.Find(Function(breg As BadgerRegister) breg.FullAddress = lngAddress)

        Return oReg.RegisterValue

    End Function

    ''' <summary>
    ''' Returns -1 when no register has the address, and 0 after storing intValue as given; unlike
    ''' DefaultUnusedBitsToZero, no masking is applied.
    ''' </summary>
    Public Function UpdateBadgerRegister(ByVal lngAddress As Long, _
                                         ByVal intValue As Integer) As Integer

        Dim oReg As BadgerRegister = _lstModuleRegisters.Find(Function(breg As BadgerRegister) breg.FullAddress = lngAddress)

        If IsNothing(oReg) Then
            Return -1
        End If

        oReg.RegisterValue = intValue

        Return 0

    End Function

    ''' <summary>
    ''' Builds one array entry per register of type brt that is not a summit trim register, in list
    ''' order, and passes the array to SemiCRC. When nothing matches, the upper bound is -1, which
    ''' VB treats as a zero-length array.
    ''' </summary>
    Public Function FindChecksum(ByVal brt As BadgerRegisterType.BadgerRegisterTypes) As String

        Dim lstAdcSettings As New clsADCSettings()
        Dim lstBadgerRegisters As List(Of BadgerRegister)
        lstBadgerRegisters = _lstModuleRegisters.FindAll(Function(br As BadgerRegister) CType(br.Type, BadgerRegisterType.BadgerRegisterTypes) = brt And br.IsSummitTrimRegister = False)

        Dim intSumArray(lstBadgerRegisters.Count - 1) As Integer
        Dim intVal As Integer

        For i As Integer = 0 To lstBadgerRegisters.Count - 1
            With lstBadgerRegisters.Item(i)
                Select Case brt
                    Case BadgerRegisterType.BadgerRegisterTypes.STATUS
                        ' Only the low byte of the address is compared. A STATUS register whose
                        ' low byte equals any of the six clsADCSettings status addresses therefore
                        ' contributes 0 instead of its value.
                        Select Case (.FullAddress And &HFF)
                            Case lstAdcSettings.Status1Address, _
                                lstAdcSettings.Status2, _
                                lstAdcSettings.Status3Address, _
                                lstAdcSettings.Status4Address, _
                                lstAdcSettings.Status5, _
                                lstAdcSettings.Status6
                                intVal = 0
                            Case Else
                                intVal = .RegisterValue
                        End Select
                    Case Else
                        intVal = .RegisterValue
                End Select
                intSumArray(i) = intVal
            End With

        Next i

        Dim oCommonFunct As New clsCommonFunctions
        FindChecksum = oCommonFunct.SemiCRC(intSumArray)
        oCommonFunct = Nothing

    End Function

    ''' <summary>
    ''' Works over registers with FTrim = 1, in list order. The SemiCRC result is left-padded with
    ''' zeros to at least four characters, e.g. "3F" becomes "003F"; longer results are left as they
    ''' are.
    ''' </summary>
    Public Function FindGUIChecksum() As String
        Dim lstBadgerRegisters As List(Of BadgerRegister)
        lstBadgerRegisters = _lstModuleRegisters.FindAll(Function(br As BadgerRegister) br.FTrim = 1)

        Dim intSumArray(lstBadgerRegisters.Count - 1) As Integer
        Dim intVal As Integer

        For i As Integer = 0 To lstBadgerRegisters.Count - 1
            With lstBadgerRegisters.Item(i)
                ' In gblnSambaMode every selected register counts; otherwise registers with No_Doc
                ' = 1 contribute 0.
                If gblnSambaMode Then
                    intVal = .RegisterValue
                Else
                    If .No_Doc = 1 Then
                        intVal = 0
                    Else
                        intVal = .RegisterValue
                    End If
                End If

                ' The masks keep only the bits each address contributes: &HFF keeps 8 bits, &H7
                ' keeps 3 and &H3F keeps 6. For example, &H1A5 at &H3751 enters as &HA5, and &H0D
                ' at &H3753 enters as &H5.
                Select Case .FullAddress
                    Case &H3751, &H3752, &H3754, &H3756
                        intVal = intVal And &HFF

                    Case &H3753, &H3755, &H3757
                        intVal = intVal And &H7

                    Case &H3767, &H3768, &H376A, &H376C
                        intVal = intVal And &HFF

                    Case &H3769, &H376B, &H376D
                        intVal = intVal And &H7

                    Case &H377D, &H377E, &H3780, &H3782
                        intVal = intVal And &HFF

                    Case &H377F, &H3781, &H3783
                        intVal = intVal And &H7

                    Case &H3793, &H3794
                        intVal = intVal And &HFF

                    Case &H3795
                        intVal = intVal And &H7

                    Case &H37B0, &H37B1, &H37B2, &H37B3
                        intVal = intVal And &H3F
                End Select

            End With
            intSumArray(i) = intVal
        Next

        Dim sumCN As New clsCommonFunctions
        FindGUIChecksum = sumCN.SemiCRC(intSumArray).PadLeft(4, "0"c)
        sumCN = Nothing

    End Function

    ''' <summary>
    ''' Rewrites one bit field of the register at lngRegister by passing its current value, starting
    ''' bit, bit count and index to objBitMan.UpdateValue. Nothing happens unless the module form is
    ''' loaded and gblnRead is False. The address must exist in the list, since the Find result is
    ''' used directly.
    ''' </summary>
    Public Sub UpdateRegister(ByVal lngRegister As Long, _
                              ByVal bytStartingBit As Byte, _
                              ByVal bytNumOfBits As Byte, _
                              ByVal bytIndex As Byte)

        If clsADCGlobals.gblnIsModuleFormLoaded And Not gblnRead Then
            Dim oReg As BadgerRegister = _lstModuleRegisters.Find(Function(breg As BadgerRegister) breg.FullAddress = lngRegister)

            oReg.RegisterValue = objBitMan.UpdateValue(oReg.RegisterValue, bytStartingBit, bytNumOfBits, bytIndex)
        End If

    End Sub

    ''' <summary>
    ''' Clears bits outside each register's used range, but only for registers whose type from
    ''' GetRegisterTypeFromAddress is 6; all others keep their values.
    ''' </summary>
    Public Sub DefaultUnusedBitsToZero()


        For Each oReg As BadgerRegister In _lstModuleRegisters

            'Make sure this register is dynamic or gpio 
            Select Case (New BadgerRegisterType(1)).GetRegisterTypeFromAddress(oReg.FullAddress)
                Case 6   'gpio

                    Select Case oReg.FullAddress

                        ' These addresses keep only their low two bits, e.g. &H6 becomes &H2,
                        ' although FindGUIChecksum masks the same addresses with &H7.
                        Case &H3753, &H3755, &H3757, &H3769, &H376B, &H376D, &H377F, &H3781, &H3783, &H3795
                            oReg.RegisterValue = oReg.RegisterValue And &H3

                        Case &H3661, &H3663, &H3665, &H3669, &H3673, &H3675
                            oReg.RegisterValue = oReg.RegisterValue And &H3

                        Case &H3667, &H3671
                            oReg.RegisterValue = oReg.RegisterValue And &H7

                        ' Any other type-6 register falls back to its own BitsUsedMask.
                        Case Else
                            oReg.RegisterValue = oReg.RegisterValue And oReg.BitsUsedMask

                    End Select

            End Select

        Next

    End Sub

    ''' <summary>
    ''' Writes fixed values to the listed addresses only. Registers at other addresses keep their
    ''' values, and listed addresses absent from the list are never reached.
    ''' </summary>
    Public Sub LoadDefaults()
        For Each oReg As BadgerRegister In _lstModuleRegisters
            Select Case oReg.FullAddress
                Case &H3652
                    oReg.RegisterValue = &H0                'bsiscontrol
                Case &H3751
                    oReg.RegisterValue = &H0                'bcurrentphase 
                Case &H3752
                    oReg.RegisterValue = &H6A               'bisensors1 
                Case &H3753
                    oReg.RegisterValue = &H1                'bififactor 
                Case &H3754
                    oReg.RegisterValue = &H6D               'bifivcorrfactor
                Case &H3755
                    oReg.RegisterValue = &H0                'bConfigComm 
                Case &H3756
                    oReg.RegisterValue = &HCE               'bBrownOutCHGSDC 
                Case &H3757
                    oReg.RegisterValue = &H0                'bIStatus1
                Case &H3767
                    oReg.RegisterValue = &H1                'btempsensor1 
                Case &H3768
                    oReg.RegisterValue = &HD8               'btempadc1 
                Case &H3769
                    oReg.RegisterValue = &H2                'btempsensor2     
                Case &H376A
                    oReg.RegisterValue = &H62               'btempadc2
                Case &H376B
                    oReg.RegisterValue = &H0                'bTempstatus
                Case &H376C
                    oReg.RegisterValue = &HCC
                Case &H376D
                    oReg.RegisterValue = &H0
                Case &H377D
                    oReg.RegisterValue = &H0                'bVCELLsHORT
                Case &H377E
                    oReg.RegisterValue = &H3F               'bVADCf
                Case &H377F
                    oReg.RegisterValue = &H1                'bViVmismatchf
                Case &H3780
                    oReg.RegisterValue = &H4B               'bVOVCAT
                Case &H3781
                    oReg.RegisterValue = &H0                'bVShortstatus
                Case &H3782
                    oReg.RegisterValue = &HC1               'bIOVCAT
                Case &H3783
                    oReg.RegisterValue = &H0                'bIOVCATstatus
                Case &H3793
                    oReg.RegisterValue = &H1                'bPhyStatus
                Case &H3794
                    oReg.RegisterValue = &H9                'bPhySet1
                Case &H3795
                    oReg.RegisterValue = &H3                'bPhySet2
                ' Both addresses receive the same value.
                Case &H37B0, &H37B1
                    oReg.RegisterValue = &H17               'Bvflt
                Case &H37B2
                    oReg.RegisterValue = &H18               'biflt
                Case &H37B3
                    oReg.RegisterValue = &H18               'biflt
            End Select
        Next

    End Sub

    Public Sub ReadConfigRegisters(ByVal intSA As Integer)
    End Sub

    ''' <summary>
    ''' Returns &amp;HFF for &amp;H36F0, &amp;HF for &amp;H36F7 and &amp;H3F for &amp;H36F1 through
    ''' &amp;H36F6, and 0 for any address outside &amp;H36F0 to &amp;H36F7. For example, &amp;H36F3
    ''' gives &amp;H3F and &amp;H3700 gives 0.
    ''' </summary>
    Public Function GetTrimMask(ByVal lngAddress As Long) As Integer

        Select Case lngAddress
            Case &H36F0 To &H36F7
                Select Case lngAddress
                    Case &H36F0
                        Return &HFF
                    Case &H36F7
                        Return &HF
                    Case Else
                        Return &H3F
                End Select
        End Select

        Return 0

    End Function

End Class
