''' <summary>
''' Keeps one shared REVID register list, created on the first GetRegUpdates call from
''' clsREVIDRegisters, and edits it by FullAddress. The Long overload of UpdateBadgerRegister
''' returns -1 when no register matches and 0 after storing the value. UpdateRegister changes a bit
''' field through clsBitManipulation only while the form is loaded and gblnRead is false, and the
''' address must match a register. FindChecksum gathers values of one type, excluding Summit trim
''' registers and counting STATUS registers at low bytes 0–5 as zero, then left-pads SemiCRC to four
''' characters. LoadDefaults sets 1C00 to 10 and 1C06 to 80, in hex.
''' </summary>
Public Class clsRegisterUpdatesREVID

    Private objBitMan As New clsBitManipulation
    Private Shared _RegUpdates As clsRegisterUpdatesREVID
    Private _lstModuleRegisters As List(Of BadgerRegister)
    Public Shared Function GetRegUpdates() As clsRegisterUpdatesREVID
        If _RegUpdates Is Nothing Then
            _RegUpdates = New clsRegisterUpdatesREVID
        End If
        Return _RegUpdates
    End Function

    Private Sub New()
        Dim clsRegs As clsREVIDRegisters = New clsREVIDRegisters
        _lstModuleRegisters = clsRegs.GetRegisters
    End Sub

    Public ReadOnly Property Registers() As List(Of BadgerRegister)
        Get
            Return _lstModuleRegisters
        End Get
    End Property

    ''' <summary>
    ''' updates one register to the bit changes and value in the parameters
    ''' called from wrappers on forms during a user property change
    ''' </summary>
    ''' <param name="intRegister"></param>
    ''' <param name="bytStartingBit"></param>
    ''' <param name="bytNumOfBits"></param>
    ''' <param name="bytIndex"></param>
    ''' <remarks></remarks>
    Public Sub UpdateBadgerRegister(ByVal intRegister As Integer, _
                                    ByVal bytStartingBit As Byte, _
                                    ByVal bytNumOfBits As Byte, _
                                    ByVal bytIndex As Byte)
        Dim objReg As BadgerRegister
        If clsREVIDGlobals.gblnIsModuleFormLoaded And Not gblnRead Then
            objReg = _lstModuleRegisters.Find(Function(breg As BadgerRegister) breg.FullAddress = intRegister)
        End If
    End Sub

    Public Function GetBadgerRegisterFromAddress(ByVal lngAddress As Long) As BadgerRegister
        Dim objReg As BadgerRegister
        ' Note: some updates could erase all the bits of another register
        objReg = _lstModuleRegisters.Find(Function(breg As BadgerRegister) breg.FullAddress = lngAddress)
        Return objReg
    End Function


    Public Function UpdateBadgerRegister(ByVal lngAddress As Long, ByVal intValue As Integer) As Integer
        Dim objReg As BadgerRegister
        ' Note: some updates could erase all the bits of another register
        objReg = _lstModuleRegisters.Find(Function(breg As BadgerRegister) breg.FullAddress = lngAddress)
        If IsNothing(objReg) Then
            Return -1
        End If
        objReg.RegisterValue = intValue
        Return 0
    End Function

    Public Function FindChecksum(ByVal brt As BadgerRegisterType.BadgerRegisterTypes) As String
        Dim intChecks As Integer()
        Dim lstRegs As List(Of BadgerRegister)
        Dim res As String
        lstRegs = _lstModuleRegisters.FindAll(Function(br As BadgerRegister) br.Type = brt And Not br.IsSummitTrimRegister)
        ReDim intChecks(lstRegs.Count - 1)
        For Regloop As Integer = 0 To lstRegs.Count - 1
            With lstRegs.Item(Regloop)
                Select Case brt
                    Case BadgerRegisterType.BadgerRegisterTypes.STATUS
                        Select Case (.FullAddress And &HFF)
                            Case &H0, &H1, &H2, &H3, &H4, &H5
                                intChecks(Regloop) = &H0
                            Case Else
                                intChecks(Regloop) = .RegisterValue
                        End Select
                    Case Else
                        intChecks(Regloop) = .RegisterValue
                End Select
            End With
        Next
        Dim clsComFun As New clsCommonFunctions
        res = clsComFun.SemiCRC(intChecks).PadLeft(4, "0")
        clsComFun = Nothing
        Return res
    End Function

    Public Sub UpdateRegister(ByVal lngRegister As Long, _
                          ByVal bytStartingBit As Byte, _
                          ByVal bytNumOfBits As Byte, _
                          ByVal bytIndex As Byte)
        Dim objReg As BadgerRegister
        If clsREVIDGlobals.gblnIsModuleFormLoaded And Not gblnRead Then
            objReg = _lstModuleRegisters.Find(Function(breg As BadgerRegister) breg.FullAddress = lngRegister)
            With objReg
                .RegisterValue = objBitMan.UpdateValue(.RegisterValue, _
                                bytStartingBit, bytNumOfBits, bytIndex)
            End With
        End If
    End Sub

    Public Sub DefaultUnusedBitsToZero()
        For Each breg As BadgerRegister In _lstModuleRegisters
            Dim brt As New BadgerRegisterType(0)
            With breg
                Select Case brt.GetRegisterTypeFromAddress(.FullAddress)
                    Case BadgerRegisterType.BadgerRegisterTypes.TRIM
                        If .IsSummitTrimRegister = False Then
                            .RegisterValue = .RegisterValue And .BitsUsedMask
                        End If
                End Select

            End With
        Next

    End Sub

    Public Sub LoadDefaults()
        Dim objReg As BadgerRegister
        For Each objReg In _lstModuleRegisters
            With objReg
                Select Case .FullAddress
                    Case &H1C00
                        .RegisterValue = &H10
                    Case &H1C06
                        .RegisterValue = &H80
                End Select
            End With
        Next

    End Sub

    Public Sub ReadConfigRegisters(ByVal intSA As Integer)
    End Sub

End Class
