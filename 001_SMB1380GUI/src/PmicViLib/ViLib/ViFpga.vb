Namespace PmicViLib.ViLib
''' <summary>
''' Vifpga functions
''' </summary>
''' <remarks></remarks>
Friend Class ViFpga

    ''' <summary>
    '''   Receives SPMI data using extended long command (4 byte address) for specified number of cycles up to <cNumSpmiQwordWriteDataMax>.
    ''' </summary>
    ''' <param name="lngA">4 byte SPMI address</param>
    ''' <param name="intB">Slave ID</param>
    ''' <param name="intC">Number of 4 byte (qword) data read</param>
    ''' <returns>Returns 4 byte (qword) data read</returns>
    Public Shared Function SpmiSendReadCmdExtLong(ByVal lngA As Long, ByVal intB As Integer, ByVal intC As Integer) As Integer()

        ' No bus access happens here; the arguments only go to debug output.
        Debug.Print(Hex(lngA) & ", " & Hex(intB) & ", " & Hex(intC))

        ' Always returns these eight values, whatever count intC asks for.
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

        ' Nothing is written; strData is only echoed to debug output.
        Debug.Print(Hex(lngA) & ", " & Hex(intB) & ", " & strData)


    End Sub

    '****************************************************************************************************************************************
    '                                                           I2C CTRL                                                            
    '****************************************************************************************************************************************
    Public Shared Sub I2CExtCtrlWriteByte(ByVal iSlaveAddr As Integer, ByVal iRegAddr As Integer, _
                                          ByVal iRegData As Integer, ByVal eBusSel As Integer)

        ' eBusSel is not used here.
        Debug.Print(Hex(iSlaveAddr) & ", " & Hex(iRegAddr) & ", " & Hex(iRegData))


    End Sub

    Public Shared Function I2CExtCtrlReadByte(ByVal iSlaveAddr As Integer, ByVal iRegAddr As Integer, _
                                              ByVal eBusSel As Integer) As Integer

        ' Every read yields 0.
        I2CExtCtrlReadByte = 0
    End Function

    Public Shared Sub I2CExtCtrlWriteArray(ByVal iSlaveAddr As Integer, ByVal iRegAddr As Integer, _
                                           ByVal iRegDataArray() As Integer, ByVal eBusSel As Integer)

        ' A Nothing array throws here, because Length is read.
        Debug.Print(Hex(iSlaveAddr) & ", " & Hex(iRegAddr) & ", " & (iRegDataArray.Length))

    End Sub
    Public Shared Function I2CExtCtrlReadArray(ByVal iSlaveAddr As Integer, ByVal iRegAddrStart As Integer, _
                                               ByVal iLength As Integer, ByVal eBusSel As Integer) As Integer()
        ' An iLength of 0 yields an empty array.
        Dim iData(iLength - 1) As Integer

        For i As Integer = 0 To iData.Length - 1
            ' Element i holds i. For example, iLength 3 returns {0, 1, 2}.
            iData(i) = i
        Next

        Return iData

    End Function

End Class

End Namespace
