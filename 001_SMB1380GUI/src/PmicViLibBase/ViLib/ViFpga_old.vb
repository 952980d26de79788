' Provides a hardware-access layer whose calls do no hardware work. ViFpga's shared SPMI and I2C
' methods only print their arguments to debug output and return fixed or index-valued data.
' cSequencer's methods do nothing, except that its wait returns a fixed code and its buffer read
' returns an empty list. ModSeqFpga holds three sequencer instances and hands them out, and no
' other state is kept, so calls may come in any order.
Namespace PmicViLibBase.ViLib
Friend Class ViFpga
    Public Enum eSeqWaitTrig
        Manual = 0
    End Enum
    Public Enum eSeqRuntimeError
        test = 0
    End Enum

    Public Enum eAhbSize
        byteWidth = 0
        shortWidth = 1
        wordWidth = 2
    End Enum
    ''' <summary>
    ''' Bus numbers start at 1 and no member maps to 0. ViFpga's I2C methods take the bus as a plain
    ''' Integer, while cSequencer takes this enum.
    ''' </summary>
    Public Enum eI2CExtBus
        Chan1_DIO0_83_89 = 1
        Chan2_DIO0_43_30 = 2
        Chan3_DIO0_65_64 = 3
        Chan4_DIO0_39_36 = 4
        Chan5_DIO1_31_92 = 5

    End Enum


    ''' <summary>
    '''   Receives SPMI data using extended long command (4 byte address) for specified number of cycles up to <cNumSpmiQwordWriteDataMax>.
    ''' </summary>
    ''' <param name="lngA">4 byte SPMI address</param>
    ''' <param name="intB">Slave ID</param>
    ''' <param name="intC">Number of 4 byte (qword) data read</param>
    ''' <returns>Returns 4 byte (qword) data read</returns>
    Public Shared Function SpmiSendReadCmdExtLong(ByVal lngA As Long, ByVal intB As Integer, ByVal intC As Integer) As Integer()

        ' Hex prints each value in hexadecimal, so an address of 4096 appears as 1000. intC is
        ' only printed and does not size the result.
        Debug.Print(Hex(lngA) & ", " & Hex(intB) & ", " & Hex(intC))

        ' The result always has eight elements holding 0 through 7, whatever intC is; intC = 2
        ' still returns eight values.
        Dim intRdBuf(8 - 1) As Integer
        intRdBuf(0) = 0
        intRdBuf(1) = 1
        intRdBuf(2) = 2
        intRdBuf(3) = 3
        intRdBuf(4) = 4
        intRdBuf(5) = 5
        intRdBuf(6) = 6
        intRdBuf(7) = 7

        Return intRdBuf

    End Function

    ''' <summary>
    '''   Sends SPMI data using extended long command (4 byte address).
    ''' </summary>
    ''' <param name="lngA">4 byte SPMI address</param>
    ''' <param name="intB">Slave ID</param>
    ''' <param name="strData">Data to be written with total bytes less than <cNumSpmiQwordWriteDataMax>.</param>
    Public Shared Sub SpmiSendWriteCmdExtLong(ByVal lngA As Long, ByVal intB As Integer, ByVal strData As String)

        ' strData is printed unchanged, not converted to hex.
        Debug.Print(Hex(lngA) & ", " & Hex(intB) & ", " & strData)


    End Sub

    '****************************************************************************************************************************************
    '                                                           I2C CTRL                                                            
    '****************************************************************************************************************************************
    Public Shared Sub I2CExtCtrlWriteByte(ByVal iSlaveAddr As Integer, ByVal iRegAddr As Integer, _
                                          ByVal iRegData As Integer, ByVal eBusSel As Integer, _
                                          Optional ByVal bIs16BitRegAddr As Boolean = False)


        ' eBusSel and bIs16BitRegAddr have no effect; only slave, register and data are printed.
        Debug.Print(Hex(iSlaveAddr) & ", " & Hex(iRegAddr) & ", " & Hex(iRegData))


    End Sub

    Public Shared Function I2CExtCtrlReadByte(ByVal iSlaveAddr As Integer, ByVal iRegAddr As Integer, _
                                              ByVal eBusSel As Integer, Optional ByVal bIs16BitRegAddr As Boolean = False) As Integer

        ' Every read returns 0, whatever address or bus is given.
        Return 0
    End Function

    Public Shared Sub I2CExtCtrlWriteArray(ByVal iSlaveAddr As Integer, ByVal iRegAddr As Integer, _
                                           ByVal iRegDataArray() As Integer, ByVal eBusSel As Integer, _
                                           Optional ByVal bIs16BitRegAddr As Boolean = False)

        ' Only the array length is printed, not its contents; passing Nothing raises
        ' NullReferenceException here.
        Debug.Print(Hex(iSlaveAddr) & ", " & Hex(iRegAddr) & ", " & (iRegDataArray.Length))

    End Sub
    Public Shared Function I2CExtCtrlReadArray(ByVal iSlaveAddr As Integer, ByVal iRegAddrStart As Integer, _
                                               ByVal iLength As Integer, ByVal eBusSel As Integer, Optional ByVal bIs16BitRegAddr As Boolean = False) As Integer()
        ' The upper bound is iLength - 1, so the array holds iLength elements, and an iLength of 0
        ' gives an empty array.
        Dim iData(iLength - 1) As Integer

        For i As Integer = 0 To iData.Length - 1
            ' Each element holds its own index, so iLength = 3 returns {0, 1, 2}; the start
            ' address and bus do not affect the values.
            iData(i) = i
        Next

        Return iData

    End Function
End Class

''' <summary>
''' The methods keep no state, so the order of start, append, end and run calls does not change any
''' result.
''' </summary>
Class cSequencer


    Public Sub hi_StartMain(Optional ByVal waitForTrig As ViFpga.eSeqWaitTrig = ViFpga.eSeqWaitTrig.Manual)


    End Sub

    Public Sub hi_AppendLocalVar(ByVal sVarName As String)

    End Sub

    Public Sub hi_EndMain()

    End Sub

    Public Sub hi_Run(ByVal startManualTrigNow As Boolean)

    End Sub

    ''' <summary>
    ''' Returns eSeqRuntimeError.test (0) at once; timeout_s is ignored.
    ''' </summary>
    Public Function hi_WaitForSeqToFinish(Optional ByVal timeout_s As Integer = 0) As ViFpga.eSeqRuntimeError
        hi_WaitForSeqToFinish = ViFpga.eSeqRuntimeError.test

    End Function

    ''' <summary>
    ''' Returns a new empty list on each call; dataSize has no effect.
    ''' </summary>
    Public Function hi_ReadDataBuf(Optional ByVal dataSize As ViFpga.eAhbSize = ViFpga.eAhbSize.wordWidth) As List(Of UInt32)
        Dim aReadValue As New List(Of UInt32)

        Return aReadValue

    End Function


    ''' <summary>
    ''' Does nothing; sReadReg and bPushToDataBuf add nothing to the data buffer.
    ''' </summary>
    Public Sub hi_AppendI2CReadByte(ByVal uiSlaveAddr As UInt32, ByVal uiRegAddr As UInt32, ByVal eBusSel As ViFpga.eI2CExtBus, _
                                 ByVal sReadReg As String, ByVal bPushToDataBuf As Boolean, Optional ByVal bIs16BitRegAddr As Boolean = False)
    End Sub

    Public Sub hi_AppendI2CWriteByte(ByVal uiSlaveAddr As UInt32, ByVal uiRegAddr As UInt32, ByVal uiRegData As UInt32, _
                                  ByVal eBusSel As ViFpga.eI2CExtBus, Optional ByVal bIs16BitRegAddr As Boolean = False)


    End Sub

End Class
Module ModSeqFpga

    ''' <summary>
    ''' Each sequencer is created once with the module, and the matching getter returns that same
    ''' object on every call.
    ''' </summary>
    Dim seqPrimaryMain As New cSequencer
    Dim seqAux1Main As New cSequencer
    Dim seqAux2Main As New cSequencer

    Function GetPrimarySequencer() As cSequencer
        Return seqPrimaryMain
    End Function

    Function GetAuxSequencer1() As cSequencer
        Return seqAux1Main
    End Function

    Function GetAuxSequencer2() As cSequencer
        Return seqAux2Main
    End Function

End Module
End Namespace
