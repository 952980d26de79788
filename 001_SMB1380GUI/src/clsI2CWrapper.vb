' Two singleton adapters carry register reads and writes onto an I2C bus through the shared
' communication-protocol interface. Each takes a BadgerRegister or a raw full address, splits off
' a 16-bit register address, and sends byte or page transfers to the stored slave address. When
' the register is flagged Sec_Lock_Access, the &HA5 unlock value is written first. clsI2CWrapper
' delegates to a late-bound dongle object chosen once at construction. clsI2CWrapper_TF_3P0 calls
' ViLib.ViFpga on a bus channel fixed at construction and can also queue transfers into an FPGA
' sequencer. Slave discovery stores the first address that acknowledges, and every later transfer
' uses it.
Imports SMB1380GUI.PmicViLibBase

''' <summary>
''' Only one instance exists, so the first GetI2CWrapper call fixes the choice between hardware and
''' software I2C; changing gblnI2CHW afterwards has no effect on it.
''' </summary>
Public Class clsI2CWrapper
    Implements clsCommunicationProtocol_IF.CommunicationProtocol

    Private Shared objI2CWrapper As clsI2CWrapper 'This class is singleton
    ''' <summary>
    ''' Declared as Object, so every call on it is late bound and resolved at run time; a wrong
    ''' member name or argument only fails when that call executes, often inside a Catch that hides
    ''' it.
    ''' </summary>
    Private objI2C As Object

#Region "Public functions/subroutines"
    Private _SlaveAddress As Integer = 0 'Slave address is between 0 to 7Fh
    ''' <summary>
    ''' Private, so instances come only from GetI2CWrapper. gblnI2CHW is read here once: True
    ''' selects the hardware I2C class, anything else the software one.
    ''' </summary>
    Private Sub New()
        If gblnI2CHW = True Then
            objI2C = New SPMIDongle.clsHWI2C
        Else
            objI2C = New SPMIDongle.clsSWI2C
        End If
    End Sub
    Public Shared Function GetI2CWrapper() As clsI2CWrapper
        ' The first call builds the instance and later calls return the same one, so the
        ' constructor's choice is made only once per run.
        If IsNothing(objI2CWrapper) Then
            objI2CWrapper = New clsI2CWrapper
        Else
            'do nothing
        End If
        Return objI2CWrapper
    End Function

    Public Function DongleConnected() As Boolean Implements clsCommunicationProtocol_IF.CommunicationProtocol.DongleConnected
        ' The answer comes from the dongle object's DongleFound member, resolved at run time.
        Return objI2C.DongleFound
    End Function

    Public Property SlaveAddress() As Integer Implements clsCommunicationProtocol_IF.CommunicationProtocol.SlaveAddress
        Get
            Return _SlaveAddress
        End Get
        Set(ByVal intAdd As Integer)
            _SlaveAddress = intAdd
        End Set
    End Property
    'SID is embbedded into full address
    Private Function GetSlaveAddressFromFullAddress(ByVal lngFullAddress As Long) As Integer() Implements clsCommunicationProtocol_IF.CommunicationProtocol.GetSlaveAddressFromFullAddress
        ' Masking to 17 bits keeps one SID bit in bit 16 and the register address in bits 0-15.
        ' Example: &H12345 stays &H12345, giving SID 1 and register &H2345. With _SlaveAddress
        ' &H10, element 0 becomes &H10 Or 2 = &H12. Callers in this class use only element 1 and
        ' pass _SlaveAddress as the slave address.
        lngFullAddress = lngFullAddress And &H1FFFF 'Remove SID, it is not used in PMIC 1.0 GUI

        Dim intSID As Integer
        Dim intRegisterAddress As Integer
        Dim arrSlaveAddress(1) As Integer 'Element 0 is slave address, element 1 is register address

        intSID = CInt(lngFullAddress >> 16)
        intRegisterAddress = CInt(lngFullAddress And &HFFFF)

        ' Multiplication binds tighter than Or, so the SID (0 or 1 after the mask) lands in bit 1
        ' and bit 0 stays clear.
        arrSlaveAddress(0) = _SlaveAddress Or intSID * 2 'Bit0 is WRITE (0) or READ (1)
        arrSlaveAddress(1) = intRegisterAddress

        GetSlaveAddressFromFullAddress = arrSlaveAddress
    End Function

    Public Sub SEC_ACCESS_UNLOCK(ByVal intSlaveAddress As Integer, ByVal intRegisterAddress As Integer) Implements clsCommunicationProtocol_IF.CommunicationProtocol.SEC_ACCESS_UNLOCK
        Try
            ' The unlock keeps the high byte of the target register, replaces the low byte with
            ' &HD0 and writes &HA5 there; for register &H2345 the write goes to &H23D0. Errors are
            ' swallowed, so the caller's following write still proceeds after a failed unlock.
            objI2C.WriteByte_16Bit(intSlaveAddress, CInt(intRegisterAddress And &HFF00) Or &HD0, &HA5)
        Catch ex As Exception

        End Try

    End Sub
    Public Function ReadI2C(ByVal br As BadgerRegister) As Byte() Implements clsCommunicationProtocol_IF.CommunicationProtocol.ReadByte
        ' Stays empty if the address lookup or the read throws, so callers should check the length
        ' rather than assume one byte.
        Dim arrData() As Byte = {}

        Try
            Dim lngFullAddress As Long
            Dim arrSlaveAddress() As Integer

            lngFullAddress = br.FullAddress
            arrSlaveAddress = GetSlaveAddressFromFullAddress(lngFullAddress)

            ' Only the low 16 bits of FullAddress reach the dongle; the SID bit is not sent
            ' because the slave address comes from _SlaveAddress.
            arrData = CType(objI2C.Read_Byte_16Bit(_SlaveAddress, arrSlaveAddress(1)), Byte())
        Catch ex As Exception

        End Try

        Return arrData
    End Function
    Public Function ReadI2C(ByVal lngFullAddress As Long, ByVal intCount As Integer) As Byte() Implements clsCommunicationProtocol_IF.CommunicationProtocol.ReadPage
        Dim arrData() As Byte = {}

        Try
            ' Pages are capped at 16 bytes: a request for 20 reads 16. Zero or negative counts
            ' pass through unchanged.
            If intCount > 16 Then
                intCount = 16
            End If

            Dim arrSlaveAddress() As Integer

            arrSlaveAddress = GetSlaveAddressFromFullAddress(lngFullAddress)

            arrData = CType(objI2C.ReadPage_16Bit(_SlaveAddress, arrSlaveAddress(1), intCount), Byte())
        Catch ex As Exception

        End Try

        Return arrData
    End Function

#Region "Write BYTES"
    Public Function WriteI2C(ByVal br As BadgerRegister) As BadgerRegister Implements clsCommunicationProtocol_IF.CommunicationProtocol.WriteByte
        Try
            Dim lngFullAddress As Long
            Dim arrSlaveAddress() As Integer 'Element 0 is SID in Slave Address and element 1 is register address

            'Converted from SPMI to I2C
            lngFullAddress = br.FullAddress
            arrSlaveAddress = GetSlaveAddressFromFullAddress(lngFullAddress)

            ' The unlock is a separate transfer sent before the data byte, and only when
            ' Sec_Lock_Access is exactly 1.
            If br.Sec_Lock_Access = 1 Then
                SEC_ACCESS_UNLOCK(_SlaveAddress, arrSlaveAddress(1))
            End If

            objI2C.WriteByte_16Bit(_SlaveAddress, arrSlaveAddress(1), br.RegisterValue)
        Catch ex As Exception

        End Try
        ' Returns the register object it was given, unchanged; because errors are swallowed, a
        ' failed write is not reported.
        Return br
    End Function

    Public Sub WriteI2C(ByVal lngFullAddress As Long, ByVal intDataArray() As Integer) Implements clsCommunicationProtocol_IF.CommunicationProtocol.WritePage
        ' There is no Try here: a Nothing array throws at Length, and dongle errors reach the
        ' caller.
        Dim intCount As Integer = intDataArray.Length
        Dim arrData() As Byte
        ' More than 16 values are rejected outright rather than truncated. Nothing is written and
        ' nothing is reported.
        If intCount > 16 Then
            Exit Sub
        End If

        Dim arrSlaveAddress() As Integer

        arrSlaveAddress = GetSlaveAddressFromFullAddress(lngFullAddress)

        arrData = CType(objI2C.WritePage_16Bit(_SlaveAddress, arrSlaveAddress(1), intCount, intDataArray), Byte())
    End Sub

    ' Function used to write a 2 bytes on the same register address. Ex: Module force registers

    Public Sub Write2Bytes(ByVal br As BadgerRegister, ByVal br1 As BadgerRegister) Implements clsCommunicationProtocol_IF.CommunicationProtocol.Write2Bytes
        ' Writes br's value and then br1's as one two-byte page starting at br's register. br1
        ' contributes only its RegisterValue, and the unlock decision follows br alone.
        Try
            Dim arrDataByte() As Byte
            Dim lngFullAddress As Long
            Dim arrSlaveAddress() As Integer 'Element 0 is SID in Slave Address and element 1 is register address

            Const intCount As Integer = 2
            Dim intDataArray(1) As Integer
            'Converted from SPMI to I2C
            lngFullAddress = br.FullAddress
            arrSlaveAddress = GetSlaveAddressFromFullAddress(lngFullAddress)

            If br.Sec_Lock_Access = 1 Then
                SEC_ACCESS_UNLOCK(_SlaveAddress, arrSlaveAddress(1))
            End If

            intDataArray(0) = br.RegisterValue
            intDataArray(1) = br1.RegisterValue

            arrDataByte = CType(objI2C.WritePage_16Bit(_SlaveAddress, arrSlaveAddress(1), intCount, intDataArray), Byte())
        Catch ex As Exception

        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Without blnFindNext, the dongle's search is called with no argument. With it, the search
    ''' starts at (intGUISelectedIndex + 1) * 2, so index 3 starts at 8. A result of 254 is reported
    ''' as -1. Any result other than -1 becomes the slave address for later transfers. An exception
    ''' returns -1 and leaves the stored address as it was.
    ''' </summary>
    Public Function FindSlaveAddress(ByVal blnShowMsg As Boolean, Optional ByVal blnFindNext As Boolean = False, Optional ByVal intGUISelectedIndex As Integer = 0) As Integer
        'SlaveAddress must be even number, and between 0 and 254
        Dim intSlaveAddress As Integer

        Try
            If blnFindNext = False Then
                intSlaveAddress = CType(objI2C.FindNextSlaveAddress, Integer)
            Else
                intSlaveAddress = CType(objI2C.FindNextSlaveAddress((intGUISelectedIndex + 1) * 2), Integer)
            End If

            If intSlaveAddress = 254 Then
                intSlaveAddress = -1
            End If

            If intSlaveAddress <> -1 Then
                _SlaveAddress = intSlaveAddress
            End If

            Return intSlaveAddress
        Catch ex As Exception
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Passes intGUISelectedIndex + 1 to the dongle rather than the doubled value FindSlaveAddress
    ''' uses, so index 3 starts at 4 here. The 254-to-minus-1 mapping and the address update are the
    ''' same, but there is no Try, so dongle errors reach the caller.
    ''' </summary>
    Public Function FindNextSlaveAddress(ByVal intGUISelectedIndex As Integer) As Integer
        'SlaveAddress must be even number, and between 0 and 254

        Dim intSlaveAddress As Integer

        intSlaveAddress = CType(objI2C.FindNextSlaveAddress(intGUISelectedIndex + 1), Integer)

        If intSlaveAddress = 254 Then
            intSlaveAddress = -1
        End If

        If intSlaveAddress <> -1 Then
            _SlaveAddress = intSlaveAddress
        End If

        Return intSlaveAddress
    End Function

    Public Function CheckForAck(ByVal intSlaveId As Integer) As Integer
        Dim blnGotAck As Boolean = False
        Dim intDataBufferSize As Integer = 5
        Dim intResult As Integer
        Dim intCount As Integer

        ' The dongle is queried once and the loop only retests that single result, so the method
        ' returns 0 exactly when this call returned 0, and 1 otherwise.
        intResult = CType(objI2C.CheckForAck(intSlaveId), Integer)
        For intCount = 0 To intDataBufferSize - 1
            ' The dongle answers 0 for an acknowledgement and 1 for none.
            If intResult = 0 Then
                blnGotAck = True
                Exit For
            End If
        Next

        If blnGotAck = True Then
            Return 0
        Else
            Return 1
        End If

    End Function

#End Region


End Class


''' <summary>
''' Implements the same interface through ViLib.ViFpga external I2C control with 16-bit register
''' addressing. It adds a sequencer path, which must be used in this order: SeqInit, then ReadI2CSeq
''' or WriteI2CSeq, then SeqDone.
''' </summary>
Public Class clsI2CWrapper_TF_3P0
    Implements clsCommunicationProtocol_IF.CommunicationProtocol

    Private Shared objI2CWrapper As clsI2CWrapper_TF_3P0 'This class is singleton

#Region "Public functions/subroutines"
    Private _SlaveAddress As Integer = 0 'Slave address is between 0 to 7Fh
    ''' <summary>
    ''' Channel numbers 1 to 5, passed as the bus argument to every ViFpga and sequencer I2C call.
    ''' </summary>
    Enum eI2CExtBus As Integer
        Chan1_DIO0_83_89 = 1
        Chan2_DIO0_43_30 = 2
        Chan3_DIO0_65_64 = 3
        Chan4_DIO0_39_36 = 4
        Chan5_DIO1_31_92 = 5
    End Enum
    ''' <summary>
    ''' Read from gintTFDIOSelect only in the constructor; since the instance is a singleton, later
    ''' changes to that global do not change the bus used.
    ''' </summary>
    Private _eI2CExtBus As Integer
    ''' <summary>
    ''' Nothing in this class changes it, so DongleConnected always reports True.
    ''' </summary>
    Private _DongleFound As Boolean = True
    Private _I2C16BitAddressing As Boolean = True ' we always use I2C 16bit addressing in SMB1380
    ''' <summary>
    ''' Stays Nothing until SeqInit runs. ReadI2CSeq, WriteI2CSeq, SeqDone and GetDataBuffer throw
    ''' NullReferenceException if called before that.
    ''' </summary>
    Private _seq As PmicViLibBase.ViLib.cSequencer
    ''' <summary>
    ''' Name of the sequencer local variable that SeqInit declares and that ReadI2CSeq reads into.
    ''' </summary>
    Private _sVar0 As String = "sVar0"
    Private Sub New()
        _eI2CExtBus = gintTFDIOSelect
    End Sub

    ''' <summary>
    ''' 0 selects the primary sequencer, 1 the first auxiliary one and any other value the second
    ''' auxiliary one. It starts the main program on a manual trigger and declares sVar0, so it must
    ''' precede any Seq append. Calling it again replaces the held sequencer.
    ''' </summary>
    Public Sub SeqInit(ByVal intType As Integer)
        Select Case intType
            Case 0
                _seq = ViLib.ModSeqFpga.GetPrimarySequencer()
            Case 1
                _seq = ViLib.ModSeqFpga.GetAuxSequencer1()
            Case Else
                _seq = ViLib.ModSeqFpga.GetAuxSequencer2()
        End Select
        _seq.hi_StartMain(ViLib.ViFpga.eSeqWaitTrig.Manual)
        _seq.hi_AppendLocalVar(_sVar0)
    End Sub
    ''' <summary>
    ''' Closes the main program, runs it and waits; queued transfers reach the bus only here, not
    ''' when they are appended.
    ''' </summary>
    Public Sub SeqDone()
        _seq.hi_EndMain()
        _seq.hi_Run(True)
        _seq.hi_WaitForSeqToFinish(0)
    End Sub
    Public Sub ReadI2CSeq(ByVal br As BadgerRegister)
        Dim intRegisterAddress As Integer
        Dim lngFullAddress As Long
        Dim arrSlaveAddress() As Integer 'Element 0 is SID in Slave Address and element 1 is register address

        'Converted from SPMI to I2C
        lngFullAddress = br.FullAddress
        arrSlaveAddress = GetSlaveAddressFromFullAddress(lngFullAddress)
        intRegisterAddress = arrSlaveAddress(1)

        ' Only appends the read to the program; this call returns no data.
        _seq.hi_AppendI2CReadByte(_SlaveAddress, intRegisterAddress, _eI2CExtBus, _sVar0, _
                                  True, True)
    End Sub

    Public Function WriteI2CSeq(ByVal br As BadgerRegister) As BadgerRegister
        Dim intRegisterAddress As Integer
        Dim lngFullAddress As Long
        Dim arrSlaveAddress() As Integer 'Element 0 is SID in Slave Address and element 1 is register address

        'Converted from SPMI to I2C
        lngFullAddress = br.FullAddress
        arrSlaveAddress = GetSlaveAddressFromFullAddress(lngFullAddress)
        intRegisterAddress = arrSlaveAddress(1)

        If br.Sec_Lock_Access = 1 Then
            ' And binds tighter than Or, so this is (register And &H1FF00) Or &HD0. Because the
            ' register is at most &HFFFF, the mask acts like &HFF00, so &H2345 gives &H23D0. The
            ' unlock is queued ahead of the data write in the same program.
            _seq.hi_AppendI2CWriteByte(_SlaveAddress, intRegisterAddress And &H1FF00 Or &HD0, &HA5, _eI2CExtBus, _
                                  True)
        End If
        _seq.hi_AppendI2CWriteByte(_SlaveAddress, intRegisterAddress, br.RegisterValue, _eI2CExtBus, _
                                  True)
        Return br
    End Function
    Public Function GetDataBuffer() As System.Collections.Generic.List(Of UInteger)
        ' Reads the held sequencer's data buffer in word width, one UInteger per entry.
        Return _seq.hi_ReadDataBuf(ViLib.ViFpga.eAhbSize.wordWidth)
    End Function

    Public Shared Function GetI2CWrapper() As clsI2CWrapper_TF_3P0
        If IsNothing(objI2CWrapper) Then
            objI2CWrapper = New clsI2CWrapper_TF_3P0
        Else
            'do nothing
        End If
        Return objI2CWrapper
    End Function

    Public Function DongleConnected() As Boolean Implements clsCommunicationProtocol_IF.CommunicationProtocol.DongleConnected
        Return _DongleFound
    End Function

    Public Property SlaveAddress() As Integer Implements clsCommunicationProtocol_IF.CommunicationProtocol.SlaveAddress
        Get
            Return _SlaveAddress
        End Get
        Set(ByVal intAdd As Integer)
            _SlaveAddress = intAdd
        End Set
    End Property
    'SID is embbedded into full address
    Private Function GetSlaveAddressFromFullAddress(ByVal lngFullAddress As Long) As Integer() Implements clsCommunicationProtocol_IF.CommunicationProtocol.GetSlaveAddressFromFullAddress
        ' Same decoding as clsI2CWrapper: the SID bit goes to bit 1 of element 0 and the low 16
        ' bits become element 1. Callers here use only element 1.
        lngFullAddress = lngFullAddress And &H1FFFF 'Remove SID, it is not used in PMIC 1.0 GUI

        Dim intSID As Integer
        Dim intRegisterAddress As Integer
        Dim arrSlaveAddress(1) As Integer 'Element 0 is slave address, element 1 is register address

        intSID = CInt(lngFullAddress >> 16)
        intRegisterAddress = CInt(lngFullAddress And &HFFFF)

        arrSlaveAddress(0) = _SlaveAddress Or intSID * 2 'Bit0 is WRITE (0) or READ (1)
        arrSlaveAddress(1) = intRegisterAddress

        GetSlaveAddressFromFullAddress = arrSlaveAddress
    End Function
    Public Function ReadI2C(ByVal br As BadgerRegister) As Byte() Implements clsCommunicationProtocol_IF.CommunicationProtocol.ReadByte
        ' Starts as one zero byte, so a failed read returns {0} rather than an empty array and
        ' looks the same as a real zero value.
        Dim arrData(0) As Byte

        Try
            Dim lngFullAddress As Long
            Dim intRegisterAddress As Integer
            Dim arrSlaveAddress() As Integer
            Dim uintData As Integer

            lngFullAddress = br.FullAddress
            arrSlaveAddress = GetSlaveAddressFromFullAddress(lngFullAddress)
            intRegisterAddress = arrSlaveAddress(1)

            uintData = ViLib.ViFpga.I2CExtCtrlReadByte(_SlaveAddress, intRegisterAddress, _eI2CExtBus, _
                                                  _I2C16BitAddressing)
            ' ViFpga returns an Integer; only its low byte is kept.
            arrData(0) = CByte(uintData And &HFF)

        Catch ex As Exception

        End Try

        Return arrData
    End Function
    Public Function ReadI2C(ByVal lngFullAddress As Long, ByVal intCount As Integer) As Byte() _
                    Implements clsCommunicationProtocol_IF.CommunicationProtocol.ReadPage
        Dim arrData() As Byte = {}

        Try
            ' Capped at 16 as in clsI2CWrapper; a request for 20 reads 16.
            If intCount > 16 Then
                intCount = 16
            End If

            Dim intRegisterAddress As Integer
            Dim arrSlaveAddress() As Integer
            Dim uintData() As Integer

            arrSlaveAddress = GetSlaveAddressFromFullAddress(lngFullAddress)
            intRegisterAddress = arrSlaveAddress(1)

            uintData = ViLib.ViFpga.I2CExtCtrlReadArray(_SlaveAddress, intRegisterAddress, intCount, _eI2CExtBus, _
                                                  _I2C16BitAddressing)
            ' The output length follows what ViFpga returned, not intCount, and each value is cut
            ' to its low byte.
            ReDim arrData(uintData.Count - 1)
            For intCnt As Integer = 0 To uintData.Count - 1
                arrData(intCnt) = CByte(uintData(intCnt) And &HFF)
            Next intCnt
        Catch ex As Exception

        End Try

        Return arrData
    End Function

#Region "Write BYTES"
    Public Function WriteI2C(ByVal br As BadgerRegister) As BadgerRegister Implements clsCommunicationProtocol_IF.CommunicationProtocol.WriteByte
        Try
            Dim intRegisterAddress As Integer
            Dim lngFullAddress As Long
            Dim arrSlaveAddress() As Integer 'Element 0 is SID in Slave Address and element 1 is register address

            'Converted from SPMI to I2C
            lngFullAddress = br.FullAddress
            arrSlaveAddress = GetSlaveAddressFromFullAddress(lngFullAddress)
            intRegisterAddress = arrSlaveAddress(1)
            ' Here the unlock is an immediate ViFpga write sent before the data byte. Its errors
            ' are swallowed inside SEC_ACCESS_UNLOCK.
            If br.Sec_Lock_Access = 1 Then
                SEC_ACCESS_UNLOCK(_SlaveAddress, arrSlaveAddress(1))
            End If

            ViLib.ViFpga.I2CExtCtrlWriteByte(_SlaveAddress, intRegisterAddress, br.RegisterValue, _eI2CExtBus, _
                                                                 _I2C16BitAddressing)
        Catch ex As Exception

        End Try
        Return br
    End Function

    Public Sub WriteI2C(ByVal lngFullAddress As Long, ByVal intDataArray() As Integer) Implements clsCommunicationProtocol_IF.CommunicationProtocol.WritePage
        Dim intCount As Integer = intDataArray.Length
        ' Arrays longer than 16 are dropped silently. With no Try, ViFpga errors and a Nothing
        ' array reach the caller.
        If intCount > 16 Then
            Exit Sub
        End If

        Dim intRegisterAddress As Integer
        Dim arrSlaveAddress() As Integer

        arrSlaveAddress = GetSlaveAddressFromFullAddress(lngFullAddress)
        intRegisterAddress = arrSlaveAddress(1)

        ViLib.ViFpga.I2CExtCtrlWriteArray(_SlaveAddress, intRegisterAddress, intDataArray, _eI2CExtBus, _
                                                            _I2C16BitAddressing)
    End Sub

    ' Function used to write a 2 bytes on the same register address. Ex: Module force registers

    Public Sub Write2Bytes(ByVal br As BadgerRegister, ByVal br1 As BadgerRegister) Implements clsCommunicationProtocol_IF.CommunicationProtocol.Write2Bytes
        ' Sends br's and br1's values as one two-byte array write starting at br's register; only
        ' br's flag decides the unlock.
        Try
            Dim intRegisterAddress As Integer
            Dim lngFullAddress As Long
            Dim arrSlaveAddress() As Integer 'Element 0 is SID in Slave Address and element 1 is register address

            Dim intDataArray(1) As Integer
            'Converted from SPMI to I2C
            lngFullAddress = br.FullAddress
            arrSlaveAddress = GetSlaveAddressFromFullAddress(lngFullAddress)
            intRegisterAddress = arrSlaveAddress(1)

            If br.Sec_Lock_Access = 1 Then
                SEC_ACCESS_UNLOCK(_SlaveAddress, arrSlaveAddress(1))
            End If

            intDataArray(0) = br.RegisterValue
            intDataArray(1) = br1.RegisterValue

            ViLib.ViFpga.I2CExtCtrlWriteArray(_SlaveAddress, intRegisterAddress, intDataArray, _eI2CExtBus, _
                                                                    _I2C16BitAddressing)
        Catch ex As Exception

        End Try

    End Sub

#End Region

    Public Function FindSlaveAddress(ByVal blnShowMsg As Boolean, Optional ByVal blnFindNext As Boolean = False, Optional ByVal intGUISelectedIndex As Integer = 0) As Integer
        'SlaveAddress must be even number, and between 0 and 254
        Dim intSlaveAddress As Integer

        Try
            If blnFindNext = False Then
                ' The scan runs in this class's FindNextSlaveAddress; index 3 starts it at 8.
                ' Probe errors end up as -1 here, leaving the stored address unchanged.
                intSlaveAddress = FindNextSlaveAddress(0)
            Else
                intSlaveAddress = FindNextSlaveAddress((intGUISelectedIndex + 1) * 2)
            End If

            ' 254 is the last even address scanned, and it is reported as not found.
            If intSlaveAddress = 254 Then
                intSlaveAddress = -1
            End If

            If intSlaveAddress <> -1 Then
                _SlaveAddress = intSlaveAddress
            End If

            Return intSlaveAddress
        Catch ex As Exception
            Return -1
        End Try
    End Function

    Public Sub SEC_ACCESS_UNLOCK(ByVal intSlaveAddress As Integer, ByVal intRegisterAddress As Integer) _
                    Implements clsCommunicationProtocol_IF.CommunicationProtocol.SEC_ACCESS_UNLOCK
        Try
            ' Same target rule as clsI2CWrapper: the high byte is kept, the low byte becomes &HD0
            ' and &HA5 is written.
            ViLib.ViFpga.I2CExtCtrlWriteByte(intSlaveAddress, CInt(intRegisterAddress And &HFF00) Or &HD0, &HA5, _eI2CExtBus, _
                                             _I2C16BitAddressing)
        Catch ex As Exception

        End Try
    End Sub

    Public Function FindNextSlaveAddress(Optional ByVal intJ As Integer = 0) As Integer
        Dim blnAddressFound As Boolean
        Dim intSlaveID As Integer

        ' Masking with &HFE gives an even start from 0 to 254. A start of 8 stays 8, but 256
        ' becomes 0 and the scan begins again at the bottom.
        intJ = intJ And &HFE
        ' Probes each even address up to 254 and stops at the first one that acknowledges.
        For intI As Integer = intJ To &HFF Step 2
            ' Hex followed by Val with an "&h" prefix yields the same number as intI.
            intSlaveID = CInt(Val("&h" & Hex(intI)))
            Select Case CheckForAck(intSlaveID)
                Case 0
                    blnAddressFound = True
                    Exit For
                Case 1
                    blnAddressFound = False 'Do nothing
            End Select
        Next

        If blnAddressFound = True Then
            Return intSlaveID
        Else
            ' -1 means no even address from the start point upward answered.
            Return -1
        End If

    End Function

    Public Function CheckForAck(ByVal intSlaveId As Integer) As Integer
        Dim blnGotAck As Boolean = False 'NO ACK
        Dim intDataBufferSize As Integer = 5
        Dim arrData() As Integer

        ' Probes by reading five values from register 0. If fewer than five come back, the loop
        ' below throws IndexOutOfRangeException, and that exception propagates.
        arrData = ViLib.ViFpga.I2CExtCtrlReadArray(intSlaveId, 0, intDataBufferSize, _eI2CExtBus, _
                                                   _I2C16BitAddressing)

        For intCount As Integer = 0 To intDataBufferSize - 1
            Dim byteReadData As Integer = arrData(intCount)
            ' Any value other than &HFF counts as an acknowledgement; five &HFF values count as
            ' none. The method returns 0 or 1 respectively, as FindNextSlaveAddress expects.
            If byteReadData <> &HFF Then
                blnGotAck = True 'ACK
                Exit For
            End If
        Next

        If blnGotAck = True Then
            Return 0
        Else
            Return 1
        End If

    End Function

#End Region


End Class
