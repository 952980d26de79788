Option Explicit On
''' <summary>
''' Each public call builds one 65-byte command, sends it through clsTalk.GetTalk() and reads the
''' reply from InputPacketBuffer. Byte 0 is always 0 and byte 1 is the command code (&amp;H91 to
''' &amp;H9F). The reply echoes the header before the data, so data and status indexes depend on how
''' many address bytes were sent.
''' </summary>
Public Class clsHWI2C

    'SPMI calls set this property if they were returned from higher levels
    'of processing with an I2C error at the low level
    Public Property I2CError As Boolean
        Get
            Return _I2CError
        End Get

        Set(ByVal value As Boolean)
            _I2CError = value
        End Set
    End Property

    Private oLog As clsLog
    ''' <summary>
    ''' Every command below overwrites _I2CError and _DongleFound, so they describe only the most
    ''' recent call. Read them right after the call they belong to.
    ''' </summary>
    Private _I2CError As Boolean
    Private _DongleFound As Boolean

    'declare a log instance
    Public Sub New()
        ' All instances share the one clsLog object, so DLLLogInitialized reflects whichever
        ' caller ran LogInit.
        oLog = clsLog.GetDLLLog()
    End Sub

    Public Property DongleFound As Boolean
        Get
            Return _DongleFound
        End Get

        Set(ByVal value As Boolean)
            _DongleFound = value
        End Set
    End Property
    ''' <summary>
    ''' Only the value is returned and the error byte is dropped. Check I2CError after this call to
    ''' tell a real 0 from a failed read.
    ''' </summary>
    Public Function ReadByte(ByVal intSlaveId As Integer, ByVal intAddress As Integer) As Byte
        Dim Buf As Byte()

        Buf = Read_Byte(intSlaveId, intAddress)

        Return Buf(0)
    End Function

    '===================================================================
    'READ FUNCTIONS
    'ALL READS ARE NOT DIRECTLY EXTERNALLY EXPOSED
    'MULTI-BYTE READS SHOULD BE USED OUTSIDE OF THIS
    'CALL TO INSURE THAT CODE IORDERLY DEGREDATION
    'IS NEVER NECESSARY IN THE CASE OF A READ
    'ALWAYS PERFORM MULTI-BYTE READS AS MODELED BY ARRAY
    ''' <summary>
    ''' Read a single byte from a slave device
    ''' </summary>
    ''' <param name="intSlaveId">7-bit slave address, minus LSB (r/w indicator bit)</param>
    ''' <param name="intAddress">register address to be read</param>
    ''' <returns>Two element array: value read and error / NACK byte</returns>
    ''' <remarks></remarks>
    Public Function Read_Byte(ByVal intSlaveId As Integer, ByVal intAddress As Integer) As Byte()
        Dim bytCommandBytes As Byte()
        Dim bytInputBytes() As Byte
        Dim bytReturn() As Byte
        Dim X As Integer

        'Log local variables
        Dim strLogMsg As String
        Dim strLogCall As String

        ' Indices 0 to 64 give 65 bytes. The loop below fills the buffer with &HFF, so any byte
        ' not set afterwards goes out as &HFF.
        bytCommandBytes = New Byte(0 To USBIOBUFFERSIZE) {}

        For X = 0 To USBIOBUFFERSIZE
            bytCommandBytes(X) = &HFF
        Next X

        bytCommandBytes(0) = &H0                    'high byte length
        bytCommandBytes(1) = HWI2C_READ_ONE_BYTE                   'read one byte from I2C
        ' Storing an Integer in a Byte element is a checked narrowing conversion. intSlaveId and
        ' intAddress must be 0 to 255, or an OverflowException is thrown before anything is sent.
        bytCommandBytes(2) = intSlaveId             'Slave ID
        bytCommandBytes(3) = intAddress             'Adress we want to read from

        'Perform the routing by calling the low level function
        With clsTalk.GetTalk()
            ' InputPacketBuffer is read only after SendCommand returns, so it holds this command's
            ' reply. SendCommand's result becomes DongleFound.
            _DongleFound = .SendCommand(bytCommandBytes, True)
            bytInputBytes = .InputPacketBuffer
        End With

        ' For one-byte-address commands the reply carries the value at index 4 and the error /
        ' NACK byte at index 5. Any nonzero error byte sets I2CError.
        If bytInputBytes(5) = 0 Then
            _I2CError = False
        Else
            _I2CError = True
        End If

        'Setup a return array
        ReDim bytReturn(0 To 1)

        'Drop the unused first 4 bytes of packet header
        ' High Length
        ' Command code
        ' Address byte added by I2C hw block
        ' address
        'The 5th byte is the error / NACK byte
        'We return this as element 1 in a 2 element array
        bytReturn(1) = bytInputBytes(5)

        'Shuffle to return
        For X = 0 To 0
            ' This loop runs once and moves the value at reply index 4 into element 0.
            bytReturn(X) = bytInputBytes(X + 4)
        Next X

        'Output into our log file
        If oLog.DLLLogInitialized Then
            strLogMsg = bytReturn(0) & IIf(bytReturn(1) = 0, "No errors", "NACK " & bytReturn(1)) & ", " & IIf(_DongleFound, "Dongle OK", "Dongle Error")
            strLogCall = "HWI2C_ReadByte(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0"c) & ", Address=" & Hex(intAddress).ToString.PadLeft(2, "0"c) & _
                  ", BytesToRead=" & Hex(1).ToString.PadLeft(2, "0"c) & ")"
            oLog.LogLine(Now.ToString & ": " & strLogCall)
            oLog.LogLine(strLogMsg)
        End If

        'Clear any local memeory alocations on exit of the function
        bytInputBytes = New Byte() {}
        bytCommandBytes = New Byte() {}

        Return bytReturn
    End Function

    'special function stable for production use of SPMI
    Public Function Read_Byte_Production(ByVal intSlaveId As Integer, ByVal intAddress As Integer) As Byte()
        ' This uses the same command and reply layout as Read_Byte. Only the log text differs: it
        ' leaves out the dongle status.
        Dim bytCommandBytes As Byte()
        Dim bytInputBytes() As Byte
        Dim bytReturn() As Byte
        Dim X As Integer

        'Log local variables
        Dim strLogMsg As String
        Dim strLogCall As String

        bytCommandBytes = New Byte(0 To USBIOBUFFERSIZE) {}

        For X = 0 To USBIOBUFFERSIZE
            bytCommandBytes(X) = &HFF
        Next X

        bytCommandBytes(0) = &H0                    'high byte length
        bytCommandBytes(1) = HWI2C_READ_ONE_BYTE                   'read one byte from I2C
        bytCommandBytes(2) = intSlaveId             'Slave ID
        bytCommandBytes(3) = intAddress             'Adress we want to read from

        'Perform the routing by calling the low level function
        With clsTalk.GetTalk()
            _DongleFound = .SendCommand(bytCommandBytes, True)
            bytInputBytes = .InputPacketBuffer
        End With

        If bytInputBytes(5) = 0 Then
            _I2CError = False
        Else
            _I2CError = True
        End If

        'Setup a return array
        ReDim bytReturn(0 To 1)

        'Drop the unused first 4 bytes of packet header
        ' High Length
        ' Command code
        ' Address byte added by I2C hw block
        ' address
        'The 5th byte is the error / NACK byte
        'We return this as element 1 in a 2 element array
        bytReturn(1) = bytInputBytes(5)

        'Shuffle to return
        For X = 0 To 0
            bytReturn(X) = bytInputBytes(X + 4)
        Next X

        'Output into our log file
        If oLog.DLLLogInitialized Then
            strLogMsg = bytReturn(0) & IIf(bytReturn(1) = 0, "No errors", "NACK " & bytReturn(1))
            strLogCall = "HWI2C_ReadByte(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0"c) & ", Address=" & Hex(intAddress).ToString.PadLeft(2, "0"c) & _
                  ", BytesToRead=" & Hex(1).ToString.PadLeft(2, "0"c) & ")"
            oLog.LogLine(Now.ToString & ": " & strLogCall)
            oLog.LogLine(strLogMsg)
        End If

        'Clear any local memeory alocations on exit of the function
        bytInputBytes = New Byte() {}
        bytCommandBytes = New Byte() {}

        Return bytReturn
    End Function


    ''' <summary>
    ''' Read a page of data from a slave device
    ''' Automatically increments the low byte of the slave address
    ''' as bytes as read from the slave
    ''' </summary>
    ''' <param name="intSlaveId">7-bit slave address, minus LSB (r/w indicator bit)</param>
    ''' <param name="intAddress">base register address to be read</param>
    ''' <param name="intCount">number of addresses to read, starting at intAddress</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ReadBytePage(ByVal intSlaveId As Integer, ByVal intAddress As Integer, ByVal intCount As Integer) As Integer()

        ' The first intCount bytes from ReadPage are widened to Integers, so each element is 0 to
        ' 255.
        Dim NewData As Integer()
        Dim bytData As Byte()
        Dim intIdx As Integer

        bytData = ReadPage(intSlaveId, intAddress, intCount)
        ReDim NewData(0 To intCount - 1)
        For intIdx = 0 To intCount - 1
            NewData(intIdx) = bytData(intIdx)
        Next intIdx

        Return NewData

    End Function


    ''' <summary>
    ''' Read a page of data from a slave device (passed in bytes)
    ''' Automatically increments the low byte of the slave address
    ''' as bytes as read from the slave
    ''' </summary>
    ''' <param name="intSlaveId">7-bit slave address, minus LSB (r/w indicator bit)</param>
    ''' <param name="intAddress">base register address to be read</param>
    ''' <param name="intCount">number of addresses to read, starting at intAddress</param>
    ''' <returns>array of bytes containing input data</returns>
    ''' <remarks></remarks>
    Public Function ReadPage(ByVal intSlaveId As Integer, ByVal intAddress As Integer, ByVal intCount As Integer) As Byte()

        'Declare command and response arrays
        Dim bytCommandBytes As Byte(), bytInputBytes As Byte()

        'Declare local variables
        Dim intIndexOffset As Integer

        Dim X As Integer, strLogMsg As String, strLogCall As String

        'Initialize command and response arrays
        bytCommandBytes = New Byte(0 To USBIOBUFFERSIZE) {}

        ' The data starts at reply index 5, after the echoed header.
        intIndexOffset = 5

        'Limit page reads to no more then 16 bytes
        'This takes advantage of the byte counter wrap at 16 bytes on the PIC serial port
        If intCount > 16 Then intCount = 16

        'Initialize the command buffer with read signatures for lethargic builders
        For X = 0 To USBIOBUFFERSIZE
            bytCommandBytes(X) = &HFF
        Next X

        'Construct command buffer (this usually comes in from USB as one long stringed call)
        bytCommandBytes(0) = &H0                            'high byte length
        bytCommandBytes(1) = HWI2C_READ_PAGE                           'read a page from I2C
        bytCommandBytes(2) = intSlaveId                     'Slave ID
        ' Only one address byte is sent here, so intAddress must fit in 0 to 255 (see the overflow
        ' rule in Read_Byte).
        bytCommandBytes(3) = intAddress                     'Adress we want to read from (high byte)<<<< MUST give us reads with above PIC limitation
        bytCommandBytes(4) = intCount                       'Number of bytes to read

        'Perform the routing by calling the low level function
        With clsTalk.GetTalk()
            _DongleFound = .SendCommand(bytCommandBytes, True)
            bytInputBytes = .InputPacketBuffer
        End With

        'Check if the page we read is where we wanted to be
        'Check the error buffer while we are at it
        If bytInputBytes(3) = intAddress And bytInputBytes(4) = intCount Then
            _I2CError = False
        Else
            _I2CError = True
        End If

        strLogMsg = ""

        'Get the return bytes
        Dim bytReturnValue() As Byte
        ' The array has intCount + 1 elements. Only the first intCount are filled, and the last
        ' stays 0. The data is copied whether or not I2CError was set.
        ReDim bytReturnValue(0 To intCount)
        For X = 0 To intCount - 1
            bytReturnValue(X) = bytInputBytes(X + intIndexOffset)
            ' The hex list is built on every call, even when logging is off.
            strLogMsg = strLogMsg & Hex(bytReturnValue(X)).ToUpper.PadLeft(2, "0"c) & ", "
        Next X

        'Output into our log file
        If oLog.DLLLogInitialized Then
            strLogMsg = "Read Data: " & Left(strLogMsg, strLogMsg.Length - 2) & IIf(Not _I2CError, "No errors", "NACK") & ", " & IIf(_DongleFound, "Dongle OK", "Dongle Error")
            strLogCall = "HWI2C_ReadPage(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0"c) & ", AddressUpper=" & Hex(intAddress).ToString.PadLeft(2, "0"c) & _
            ", BytesToRead=" & Hex(intCount).ToString.PadLeft(2, "0"c) & ")"
            oLog.LogLine(Now.ToString & ": " & strLogCall)
            oLog.LogLine(strLogMsg)
        End If

        'Clear any memory allocations on exit of the function
        bytInputBytes = New Byte() {}
        bytCommandBytes = New Byte() {}

        ReadPage = bytReturnValue
    End Function
    '==================================================================================
    'WRITE FUNCTIONS (ALWAYS SAFEGUARDED FOR MULTI-BYTE OPERATIONS
    'UNDER PIC LIMITATIONS OF 16 BYTES OR LESS)
    '==================================================================================

    ''' <summary>
    ''' Write a single byte to a slave device address
    ''' </summary>
    ''' <param name="intSlaveId">7-bit slave address, minus LSB (r/w indicator bit)</param>
    ''' <param name="intAddress">register address to be written</param>
    ''' <param name="intData">value to be written to intAddress</param>
    ''' <remarks></remarks>
    Public Sub WriteByte(ByVal intSlaveId As Integer, ByVal intAddress As Integer, ByVal intData As Integer)
        ' Nothing is returned. The outcome is available only through I2CError and DongleFound.
        ' bytReturn exists only to feed the log line.
        Dim bytCommandBytes As Byte()
        Dim bytInputBytes() As Byte
        Dim X As Integer

        Dim bytReturn() As Byte

        'Log local variables
        Dim strLogMsg As String

        bytCommandBytes = New Byte(0 To USBIOBUFFERSIZE) {}

        For X = 0 To USBIOBUFFERSIZE
            bytCommandBytes(X) = &HFF
        Next X

        bytCommandBytes(0) = &H0                        'high byte length
        bytCommandBytes(1) = HWI2C_WRITE_ONE_BYTE                       'write one byte to I2C
        bytCommandBytes(2) = intSlaveId                 'Slave ID
        bytCommandBytes(3) = intAddress                 'Address we want to write to
        ' intData is not masked, so it must be 0 to 255 to fit the Byte element.
        bytCommandBytes(4) = intData                    'Data we want to write

        With clsTalk.GetTalk()
            _DongleFound = .SendCommand(bytCommandBytes, True)
            bytInputBytes = .InputPacketBuffer
        End With

        ' As with Read_Byte, the error / NACK byte is at reply index 5.
        If bytInputBytes(5) = 0 Then
            _I2CError = False
        Else
            _I2CError = True
        End If

        ReDim bytReturn(0 To 1)

        'Drop the unused first 4 bytes of packet header
        ' High Length
        ' Command code
        ' Address byte added by I2C hw block
        ' address
        'The 5th byte is the error / NACK byte
        'We return this as element 1 in a 2 element array
        For X = 0 To 0
            bytReturn(X) = bytInputBytes(X + 4)
        Next X
        bytReturn(1) = bytInputBytes(5)

        'Output into our log file
        If oLog.DLLLogInitialized Then
            strLogMsg = "HWI2C_WriteByte(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0"c) & ", Address=" & Hex(intAddress).ToString.PadLeft(2, "0"c) & _
                  ", Data=" & Hex(intData).ToString.PadLeft(2, "0"c) & ")" & IIf(bytReturn(1) = 0, "No errors", "NACK " & bytReturn(1)) & ", " & IIf(_DongleFound, "Dongle OK", "Dongle Error")
            oLog.LogLine(Now.ToString & ": " & strLogMsg)
        End If

        'Clear any local memeory alocations on exit of the function
        bytInputBytes = New Byte() {}
        bytCommandBytes = New Byte() {}
    End Sub

    ''' <summary>
    ''' Write a page of values to contiguous addresses using the base slave address
    ''' address is automatically incremented starting at the value of the low byte of the slave address
    ''' </summary>
    ''' <param name="intSlaveId">7-bit slae address minus LSB (r/w indicator bit)</param>
    ''' <param name="intAddress">register address to be written</param>
    ''' <param name="intByteCount">number of register addresses to write</param>
    ''' <param name="intData">array of values to be written</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function WritePage(ByVal intSlaveId As Integer, ByVal intAddress As Integer, ByVal intByteCount As Integer, ByVal intData() As Integer) As Byte()

        'Declare command and response arrays
        Dim bytCommandBytes As Byte(), bytInputBytes() As Byte

        'Command
        Const BaseCommand As Byte = HWI2C_WRITE_PAGE
        Dim X As Integer

        'Log local variables
        Dim strLogMsg As String
        Dim bytReturn() As Byte

        'Initialize command and response arrays
        bytCommandBytes = New Byte(0 To USBIOBUFFERSIZE) {}

        'Initialize the command buffer with write signatures for the lazy
        For X = 0 To USBIOBUFFERSIZE
            bytCommandBytes(X) = &HFF
        Next X

        'Fixed portion of Command Block
        bytCommandBytes(0) = 0                                  'high byte length
        bytCommandBytes(1) = BaseCommand                        'write one byte to I2C<<Always 153 for inline writes
        ' Masking keeps these fields in byte range, so unlike Read_Byte they never overflow. For
        ' example, &H1A5 is sent as &HA5.
        bytCommandBytes(2) = intSlaveId And &HFF                'Slave ID<<Inline I2C control byte
        bytCommandBytes(3) = intAddress And &HFF                'Address we want to write to<<Address in bank
        ' The count is clamped to 16, and the loop below copies that many values starting at
        ' index 5.
        If intByteCount > 16 Then intByteCount = 16
        bytCommandBytes(4) = intByteCount       'Num bytes<<Reduced to 16 if larger than 16 to prevent bus lockup

        'Variable portion of command block
        Dim strLogData As String = ""
        For X = 0 To intByteCount - 1
            ' Data values are not masked, so each must be 0 to 255.
            bytCommandBytes(5 + X) = intData(X) 'Data we want to write
            strLogData = strLogData & Hex(intData(X)).ToUpper.PadLeft(2, "0"c) & ", "
        Next X
        strLogData = Left(strLogData, strLogData.Length - 2)

        With clsTalk.GetTalk()
            _DongleFound = .SendCommand(bytCommandBytes, True)
            bytInputBytes = .InputPacketBuffer
        End With

        'check for errors
        If bytInputBytes(5) = 0 And bytInputBytes(4) = intByteCount Then
            _I2CError = False
        Else
            _I2CError = True
        End If

        ReDim bytReturn(0 To 1)

        'Drop the unused first 4 bytes of packet header
        ' High Length
        ' Command code
        ' Address byte added by I2C hw block
        ' address
        'The 5th byte is the error / NACK byte
        'We return this as element 1 in a 2 element array
        For X = 0 To 1
            ' Both elements come from the reply: element 0 is the echoed count (index 4) and
            ' element 1 is the error byte (index 5). The byte calls instead return the value and
            ' the error.
            bytReturn(X) = bytInputBytes(X + 4)
        Next X

        'Output into our log file
        If oLog.DLLLogInitialized Then
            strLogMsg = "HWI2C_WritePage(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0"c) & ", Address=" & Hex(intAddress).ToString.PadLeft(2, "0"c) & _
                ", BytesToWrite=" & Hex(intByteCount).ToString.PadLeft(2, "0"c) & ", Data= " & strLogData & ")" & _
                IIf(bytReturn(1) = 0, "No errors", "NACK " & bytReturn(1)) & ", " & IIf(_DongleFound, "Dongle OK", "Dongle Error")
            oLog.LogLine(Now.ToString & ": " & strLogMsg)
        End If

        'Clear any local memeory alocations on exit of the function
        bytInputBytes = New Byte() {}
        bytCommandBytes = New Byte() {}

        Return bytReturn
    End Function

    '==========================================================================================
    'ALL FUNCTIONS BELOW THIS POINT SHOULD BE CONSIDERED EXPERIMENTAL OR UNDER DESIGN REVIEW
    '==========================================================================================


    'low level (byte level) method that checks whether a slave acknowledges its address
    Public Function CheckForAck(ByVal intSlaveId As Integer) As Integer

        Dim bytCommandBytes As Byte()
        Dim bytInputBytes As Byte()
        Dim X As Integer
        Dim bytReturn() As Byte
        Dim strLogMsg As String

        'prepare buffers
        bytCommandBytes = New Byte(0 To USBIOBUFFERSIZE) {}

        'Initialize the command buffer for the lazy
        For X = 0 To USBIOBUFFERSIZE
            bytCommandBytes(X) = &HFF
        Next X

        'build the command buffer
        bytCommandBytes(0) = 0                      'high byte length 
        ' Only the slave ID follows the command code. The rest of the buffer stays &HFF.
        bytCommandBytes(1) = HWI2C_CHECK_FOR_ACK                   'check for ack on I2C<<command type (register on the dongle chip)
        bytCommandBytes(2) = intSlaveId             'Slave ID<<address byte (managed by the I2C HW block, but important when handling the message)

        'send the message by calling the call/response function
        With clsTalk.GetTalk()
            _DongleFound = .SendCommand(bytCommandBytes, True)
            bytInputBytes = .InputPacketBuffer
        End With

        ReDim bytReturn(0 To 0)

        'grab the value and pass it up the totem pole
        For X = 0 To 0
            ' The ack status is at reply index 3. 0 means the address was acknowledged, and
            ' callers read 1 as no acknowledge.
            bytReturn(X) = bytInputBytes(3)
        Next X

        'Output into our log file
        If oLog.DLLLogInitialized Then
            strLogMsg = "HWI2C_CheckForAck(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0"c) & ") = " & _
                IIf(bytReturn(0) = 0, "ACKed", "No Ack") & ", " & IIf(_DongleFound, "Dongle OK", "Dongle Error")
            oLog.LogLine(Now.ToString & ": " & strLogMsg)
        End If

        'Clear any local memeory alocations on exit of the function
        bytInputBytes = New Byte() {}
        bytCommandBytes = New Byte() {}

        'return the ack status to the caller
        Return bytReturn(0)

    End Function

    ''' <summary>
    ''' Find the next active slave address in the range $00 to $FE
    ''' </summary>
    ''' <param name="intJ">address offset (one of an even set of values from $00 to $FE
    ''' to shorten the length of the discovery loop, 0x00 presumed</param>
    ''' <returns>next valid slave address (-1 if not found)</returns>
    ''' <remarks>This function is SLOW.  Limit use, and use only for utilities that require it.
    '''  Note that the quantity of devices is also an indication of how fast this takes as I2C
    '''  has to wait for a range of timeouts for each I2C Ctrl command to the PIC side of things.
    ''' </remarks>

    Public Function FindNextSlaveAddress(Optional ByVal intJ As Integer = 0) As Integer

        Dim strLogMsg As String
        Dim AckStatus As Boolean
        Dim intAddress As Integer
        ' The start is masked to an even value within one byte, so 5 becomes 4 and &H105 also
        ' becomes 4. From 4 the scan probes 4, 6, ... &HFE, which is 126 calls; from 0 it is 128
        ' calls.
        Dim intCheckForACK As Integer

        'Start off by assuming a false
        AckStatus = False

        'Ignore the R/W bit
        intJ = intJ And &HFE

        'For increased speed we only acknowledge even addresses
        For X As Integer = intJ To &HFF Step 2
            ' Val of the hex text gives X back, so for example 254 becomes "&hFE" and then 254.
            intAddress = Val("&h" & Hex(X))

            ' The start address is included in the scan. To continue past a device that was found,
            ' call again with the returned address + 2, or the same address is found again.
            intCheckForACK = 1

            intCheckForACK = CheckForAck(intAddress)

            'Exit on a device that is not connected
            If Not _DongleFound Then
                'Bail out on the for
                AckStatus = False
                ' A failed send stops the scan with -1, so -1 means either no device answered or
                ' the dongle was lost. DongleFound tells the two apart.
                Exit For
            End If

            ' Any status other than 0 or 1 is ignored, and the scan moves on to the next even
            ' address.
            Select Case intCheckForACK
                Case 0
                    'Bail out on the for
                    AckStatus = True
                    Exit For

                Case 1
                    AckStatus = False
            End Select
        Next X

        If AckStatus Then
            'Output into our log file
            If oLog.DLLLogInitialized Then
                ' Only a successful find is logged. Failed probes appear only through
                ' CheckForAck's own log lines.
                strLogMsg = "HWI2C_FindNextSlaveAddress(SlaveId=" & Hex(intAddress).ToString.PadLeft(2, "0"c) & ") = ACK RECD"
                oLog.LogLine(Now.ToString & ": " & strLogMsg)
            End If

            Return intAddress
        Else
            Return -1
        End If

    End Function

    ''' <summary>
    ''' check for ack on a selected address
    ''' </summary>
    ''' <param name="intSlaveAdd">address to select for ack</param>
    ''' <returns>if acked returns its address, -1 if not acked, -2 as default error value</returns>
    ''' <remarks></remarks>
    Public Function CheckForAckSelectedAddr(ByVal intSlaveAdd As Integer) As Integer
        'select the case of the attempt to check slave address
        Select Case CheckForAck(intSlaveAdd)
            ' An acknowledged address 0 returns 0, which is distinct from the negative codes. -2
            ' covers any status other than 0 or 1.
            Case 0
                'select address is active
                Return intSlaveAdd
                'no address found
            Case 1
                Return -1
            Case Else
                Return -2
        End Select
    End Function

    '===================================================================
    'READ FUNCTIONS
    'DO NOT USE THIS FUNCTION - IT IS ONLY USED TO STRUCTURE
    'FUTURE FIRMWARE CALLS ON THE SPMIDONGLE - NOT SAFE FOR PRODUCTION USE
    'NOT FULLY TESTED - ALL READS SHOULD BE PERFORMED MULTI-BYTE
    ''' <summary>
    ''' Read a single byte from a slave device
    ''' </summary>
    ''' <param name="intSlaveId">7-bit slave address, minus LSB (r/w indicator bit)</param>
    ''' <param name="lngAddress">16-bit register address to be read</param>
    ''' <returns>Two element array: value read and error / NACK byte</returns>
    ''' <remarks>The address is split into a high and a low byte before it is sent</remarks>
    Public Function Read_Byte_16Bit(ByVal intSlaveId As Integer, ByVal lngAddress As Long) As Byte()
        Dim bytCommandBytes As Byte()
        Dim bytInputBytes() As Byte
        Dim bytReturn() As Byte
        Dim intAddressHigh As Integer, intAddressLow As Integer
        Dim X As Integer

        'Log local variables
        Dim strLogMsg As String
        Dim strLogCall As String

        bytCommandBytes = New Byte(0 To USBIOBUFFERSIZE) {}

        'clean and clear the original address bus (coming in off of the stack
        lngAddress = lngAddress And &HFFFF

        'strip down the address to the upper or lower byte
        intAddressHigh = (lngAddress >> 8) And &HFF
        ' The address is cut to 16 bits and split. For example, &H12345 becomes &H2345, giving
        ' high &H23 and low &H45.
        intAddressLow = lngAddress And &HFF

        For X = 0 To USBIOBUFFERSIZE
            bytCommandBytes(X) = &HFF
        Next X

        bytCommandBytes(0) = &H0                            'high byte length
        bytCommandBytes(1) = HWI2C_READ_ONE_BYTE_16BIT                           'read one byte from I2C
        ' intSlaveId must be 0 to 255 here, the same as in Read_Byte, or the conversion throws.
        bytCommandBytes(2) = intSlaveId                     'Slave ID minus the low (r/w) byte
        bytCommandBytes(3) = intAddressHigh                 'Address we want to read (high byte)
        bytCommandBytes(4) = intAddressLow

        'Perform the routing by calling the low level function
        With clsTalk.GetTalk()
            _DongleFound = .SendCommand(bytCommandBytes, True)
            bytInputBytes = .InputPacketBuffer
        End With

        ' The second address byte moves the reply one place later: the value is at index 5 and the
        ' error / NACK byte at index 6.
        If bytInputBytes(6) = 0 Then
            _I2CError = False
        Else
            _I2CError = True
        End If

        'Setup a return array
        ReDim bytReturn(0 To 1)

        'Drop the unused first 5 bytes of packet header
        ' High Length
        ' Command code
        ' Address byte added by I2C hw block
        ' address high
        ' address low
        'The 6th byte is the error / NACK byte
        'We return this as element 1 in a 2 element array
        bytReturn(1) = bytInputBytes(6)

        'Shuffle to return
        For X = 0 To 0
            bytReturn(X) = bytInputBytes(X + 5)
        Next X

        'Output into our log file
        If oLog.DLLLogInitialized Then
            strLogMsg = bytReturn(0) & IIf(bytReturn(1) = 0, "No errors", "NACK " & bytReturn(1))
            strLogCall = "HWI2C_ReadByte_16bit(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0"c) & ", Address=" & Hex(lngAddress).ToString.PadLeft(2, "0"c) & _
                  ", BytesToRead=" & Hex(1).ToString.PadLeft(2, "0"c)
            oLog.LogLine(Now.ToString & ": " & strLogCall)
            oLog.LogLine(strLogMsg)
        End If

        'Clear any local memeory alocations on exit of the function
        bytInputBytes = New Byte() {}
        bytCommandBytes = New Byte() {}

        Return bytReturn

    End Function


    ''' <summary>
    ''' Read a 16-bit page of bytes from a slave device
    ''' Automatically increments the low byte of the slave address
    ''' as bytes as read from the slave
    ''' </summary>
    ''' <param name="intSlaveId">7-bit slave address, minus LSB (r/w indicator bit)</param>
    ''' <param name="lngAddress">16-bit base register address to be read</param>
    ''' <param name="intCount">number of addresses to read, starting at intAddress</param>
    ''' <returns>array of bytes containing input data (255 if read fails)</returns>
    ''' <remarks>Limited to 16 bytes by the PIC</remarks>
    Public Function ReadPage_16Bit(ByVal intSlaveId As Integer, ByVal lngAddress As Long, ByVal intCount As Integer) As Byte()

        'Declare command and response arrays
        Dim bytCommandBytes As Byte(), bytInputBytes As Byte()
        Dim intAddressHigh As Integer, intAddressLow As Integer
        Dim bytReturnValue As Byte()
        Dim intIndexOffset As Integer
        Dim X As Integer, strLogMsg As String, strLogCall As String

        'Initialize command and response arrays
        bytCommandBytes = New Byte(0 To USBIOBUFFERSIZE) {}

        ' The data starts at reply index 6 because two address bytes are echoed.
        intIndexOffset = 6

        'Limit page reads to no more then 16 bytes 
        'This takes advantage of the byte counter wrap at 16 bytes on the PIC serial port 
        If intCount > 16 Then intCount = 16

        'clean and clear the original address bus (coming in off of the stack 
        lngAddress = lngAddress And &HFFFF

        'strip down the address to the upper or lower byte 
        intAddressHigh = (lngAddress >> 8) And &HFF
        intAddressLow = lngAddress And &HFF

        'Initialize the command buffer with read signatures for lethargic builders 
        For X = 0 To USBIOBUFFERSIZE
            bytCommandBytes(X) = &HFF
        Next X

        'Construct command buffer (this usually comes in from USB as one long stringed call) 
        bytCommandBytes(0) = &H0                            'high byte length 
        bytCommandBytes(1) = HWI2C_READ_PAGE_16BIT                           'read a page from I2C
        bytCommandBytes(2) = intSlaveId                     'Slave ID
        bytCommandBytes(3) = intAddressHigh                 'Address we want to read from (high byte)
        bytCommandBytes(4) = intAddressLow
        bytCommandBytes(5) = intCount                        'Number of bytes to read

        'Perform the routing by calling the low level function 
        With clsTalk.GetTalk()
            _DongleFound = .SendCommand(bytCommandBytes, True)
            bytInputBytes = .InputPacketBuffer
        End With

        'Check if the page we read is where we wanted to be 
        'Check the error buffer while we are at it 
        If bytInputBytes(3) = intAddressHigh And bytInputBytes(5) = intCount Then
            ' This branch is taken when the high address echo at 3 and the clamped count echo at 5
            ' both match. The low address echo at 4 is not compared.
            _I2CError = False
        Else
            _I2CError = True
        End If


        strLogMsg = ""

        'Get the return bytes 
        ReDim bytReturnValue(0 To intCount - 1)
        ' This array has exactly intCount elements, unlike the intCount + 1 of ReadPage.
        For X = 0 To intCount - 1

            ' On error every element is &HFF, so a genuine &HFF read can only be told apart
            ' through I2CError.
            If Not (_I2CError) Then
                bytReturnValue(X) = bytInputBytes(X + intIndexOffset)
            Else
                bytReturnValue(X) = &HFF
            End If

            strLogMsg = strLogMsg & Hex(bytReturnValue(X)).ToUpper.PadLeft(2, "0"c) & ", "
        Next X



        'Output into our log file 
        If oLog.DLLLogInitialized Then
            strLogMsg = "Read Data: " & Left(strLogMsg, strLogMsg.Length - 2) & _
                        IIf(Not _I2CError, "No errors", "NACK")
            strLogCall = "HWI2C_ReadPage_16Bit(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0"c) & ", Address=" & Hex(lngAddress).ToString.PadLeft(4, "0"c) & _
                                     ", BytesToRead=" & Hex(intCount).ToString.PadLeft(2, "0"c)

            oLog.LogLine(Now.ToString & ": " & strLogCall)
            oLog.LogLine(strLogMsg)
        End If


        'Clear any memory allocations on exit of the function 
        bytInputBytes = New Byte() {}
        bytCommandBytes = New Byte() {}

        Return bytReturnValue

    End Function

    ''' <summary>
    ''' This matches WriteByte but with a two-byte address, which moves the error / NACK byte to
    ''' reply index 6. As there, nothing is returned.
    ''' </summary>
    Public Sub WriteByte_16Bit(ByVal intSlaveId As Integer, ByVal lngAddress As Long, ByVal intData As Integer)
        Dim bytCommandBytes As Byte()
        Dim bytInputBytes() As Byte
        Dim intAddressHigh As Integer, intAddressLow As Integer
        Dim X As Integer

        'Log local variables
        Dim strLogMsg As String

        bytCommandBytes = New Byte(0 To USBIOBUFFERSIZE) {}

        'clean and clear the original address bus (coming in off of the stack
        lngAddress = lngAddress And &HFFFF

        'strip down the address to the upper or lower byte
        intAddressHigh = (lngAddress >> 8) And &HFF
        ' Example: &H01A0 is sent as high &H01 and low &HA0.
        intAddressLow = lngAddress And &HFF

        For X = 0 To USBIOBUFFERSIZE
            bytCommandBytes(X) = &HFF
        Next X

        bytCommandBytes(0) = &H0                        'high byte length
        bytCommandBytes(1) = HWI2C_WRITE_ONE_BYTE_16BIT                       'write one byte to I2C
        bytCommandBytes(2) = intSlaveId                 'Slave ID
        bytCommandBytes(3) = intAddressHigh             'Address we want to write to
        bytCommandBytes(4) = intAddressLow
        bytCommandBytes(5) = intData                    'Data we want to write

        With clsTalk.GetTalk()
            _DongleFound = .SendCommand(bytCommandBytes, True)
            bytInputBytes = .InputPacketBuffer
        End With

        If bytInputBytes(6) = 0 Then
            _I2CError = False
        Else
            _I2CError = True
        End If

        'This array represents the response buffer occupying indexes 5 and 6
        'of the standard dongle response
        Dim bytReturn(0 To 1) As Byte

        For X = 0 To 0
            bytReturn(X) = bytInputBytes(X + 5)
        Next X
        bytReturn(1) = bytInputBytes(6)

        'Output into our log file
        If oLog.DLLLogInitialized Then
            strLogMsg = "HWI2C_WriteByte_16bit(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0"c) & ", Address=" & Hex(lngAddress).ToString.PadLeft(2, "0"c) & _
                  ", Data=" & Hex(intData).ToString.PadLeft(2, "0"c) & ")" & IIf(bytReturn(1) = 0, "No errors", "NACK " & bytReturn(1))
            oLog.LogLine(Now.ToString & ": " & strLogMsg)
        End If

        'Clear any local memeory alocations on exit of the function
        bytInputBytes = New Byte() {}
        bytCommandBytes = New Byte() {}
    End Sub


    ''' <summary>
    ''' Write a 16-bit page of values to contiguous addresses using the base slave address
    ''' address is automatically incremented starting at the low 8 bytes of the slave address
    ''' </summary>
    ''' <param name="intSlaveId">7-bit slae address minus LSB (r/w indicator bit)</param>
    ''' <param name="lngAddress">16-bit register address to be written</param>
    ''' <param name="intByteCount">number of register addresses to write</param>
    ''' <param name="intData">array of values to be written</param>
    ''' <returns>two element array: byte count and error / NACK byte of the response</returns>
    ''' <remarks>Byte count sent is limited to 16 by the PIC</remarks>
    Public Function WritePage_16Bit(ByVal intSlaveId As Integer, ByVal lngAddress As Integer, ByVal intByteCount As Integer, ByVal intData() As Integer) As Byte()

        'Declare command and response arrays
        Dim bytCommandBytes As Byte(), bytInputBytes() As Byte

        ' lngAddress is an Integer in this method, and it is masked to 16 bits below the same way
        ' as the Long versions.
        Dim intAddressHigh As Integer, intAddressLow As Integer

        'Command
        Const BaseCommand As Byte = HWI2C_WRITE_PAGE_16BIT
        Dim X As Integer

        'Log local variables
        Dim strLogMsg As String
        Dim bytReturn() As Byte

        'Initialize command and response arrays
        bytCommandBytes = New Byte(0 To USBIOBUFFERSIZE) {}

        'clean and clear the original address bus (coming in off of the stack
        lngAddress = lngAddress And &HFFFF

        'strip down the address to the upper or lower byte
        intAddressHigh = (lngAddress >> 8) And &HFF
        ' Example: &H10FF is sent as high &H10 and low &HFF.
        intAddressLow = lngAddress And &HFF

        'Initialize the command buffer with write signatures for the lazy
        For X = 0 To USBIOBUFFERSIZE
            bytCommandBytes(X) = &HFF
        Next X

        'Fixed portion of Command Block
        bytCommandBytes(0) = 0                                  'high byte length
        bytCommandBytes(1) = BaseCommand                        'write a page to I2C<<Always 155 for 16-bit page writes
        bytCommandBytes(2) = intSlaveId And &HFF                  'Slave ID<<Inline I2C control byte
        bytCommandBytes(3) = intAddressHigh And &HFF                   'Address we want to write to<<Address in bank
        bytCommandBytes(4) = intAddressLow And &HFF
        ' The count is clamped to 16, and the data loop copies that many values starting at
        ' index 6; each value must be 0 to 255.
        If intByteCount > 16 Then intByteCount = 16
        bytCommandBytes(5) = intByteCount       'Num bytes<<Reduced to 16 if larger than 16 to prevent bus lockup

        'Variable portion of command block
        Dim strLogData As String = ""
        For X = 0 To intByteCount - 1
            bytCommandBytes(6 + X) = intData(X) 'Data we want to write
            strLogData = strLogData & Hex(intData(X)).ToUpper.PadLeft(2, "0"c) & ", "
        Next X
        strLogData = Left(strLogData, strLogData.Length - 2)

        With clsTalk.GetTalk()
            _DongleFound = .SendCommand(bytCommandBytes, True)
            bytInputBytes = .InputPacketBuffer
        End With

        'check for error on write of page data
        If bytInputBytes(6) = 0 And bytInputBytes(5) = intByteCount Then
            ' This is reached only when the error byte at 6 is zero and the echoed count at 5
            ' equals intByteCount as passed.
            _I2CError = False
        Else
            _I2CError = True

        End If

        ReDim bytReturn(0 To 1)

        'Drop the unused first 5 bytes of packet header
        ' High Length
        ' Command code
        ' Address byte added by I2C hw block
        ' address high
        ' address low
        'The 6th byte is the byte count, the 7th the error / NACK byte
        'We return the error as element 1 in a 2 element array
        For X = 0 To 1
            ' Element 0 is the echoed count (index 5) and element 1 is the error / NACK byte
            ' (index 6).
            bytReturn(X) = bytInputBytes(X + 5)
        Next X

        'Output into our log file
        If oLog.DLLLogInitialized Then
            strLogMsg = "HWI2C_WritePage_16Bit(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0"c) & ", Address=" & Hex(lngAddress).ToString.PadLeft(4, "0"c) & _
                ", BytesToWrite=" & Hex(intByteCount).ToString.PadLeft(2, "0"c) & ", Data= " & strLogData & ")" & _
                IIf(bytReturn(1) = 0, "No errors", "NACK " & bytReturn(1))
            oLog.LogLine(Now.ToString & ": " & strLogMsg)
        End If

        'Clear any local memeory alocations on exit of the function
        bytInputBytes = New Byte() {}
        bytCommandBytes = New Byte() {}

        Return bytReturn
    End Function


End Class
