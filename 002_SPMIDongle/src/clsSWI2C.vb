''' <summary>
''' Software I2C commands to the same dongle, using the same 65-byte packet layout as clsSPMI. Every
''' call stores the send result in DongleFound. The read and write calls also set I2CError from the
''' reply, while CheckForAck, SendPulse and Toggle_Pin leave it as the previous command set it.
''' </summary>
Public Class clsSWI2C
	Private oLog As clsLog = clsLog.GetDLLLog
	Private _I2CError As Boolean
	Private _DongleFound As Boolean

	''' <summary>
	''' True when the last read or write saw a nonzero status byte or a mismatched echo in the
	''' reply. It changes only on the next read or write.
	''' </summary>
	Public Property I2CError() As Boolean
		Get
			Return Me._I2CError
		End Get
		Set(ByVal value As Boolean)
			Me._I2CError = value
		End Set
	End Property

	''' <summary>
	''' Set from the SendCommand result on every command, including ACK probes and pulses.
	''' </summary>
	Public Property DongleFound() As Boolean
		Get
			Return Me._DongleFound
		End Get
		Set(ByVal value As Boolean)
			Me._DongleFound = value
		End Set
	End Property


	''' <summary>
	''' Returns only the data byte and drops the status byte, so check I2CError after the call.
	''' </summary>
	Public Function ReadByte(ByVal intSlaveId As Integer, ByVal intAddress As Integer) As Byte
		'--------------------------------------------------------------------------
		' Desc: Reads a byte via siw i2c. I2C clk set to 50K
		'	intSlaveId	:SlaveId
		'	intAddress	: address
		' Retn:	byte read		
		'--------------------------------------------------------------------------
		Dim bytRetn() As Byte
		bytRetn = Read_Byte(intSlaveId, intAddress)
		Return bytRetn(0)

	End Function
	''' <summary>
	''' Returns two bytes: element 0 is the data from reply offset 4, and element 1 is the status
	''' from offset 5. A status of 0 means no error; any other value is logged as a NACK code.
	''' </summary>
	Public Function Read_Byte(ByVal intSlaveId As Integer, ByVal intAddress As Integer) As Byte()
		'--------------------------------------------------------------------------
		' Desc: 
		' Reads a byte via siw i2c. I2C clk set to 50K
		'	intSlaveId	:SlaveId
		'	intAddress	: address
		' Retn:	byte read		
		'-------------------------------------------------------------------------------

		Dim bytRetn() As Byte
		Dim bytTemp(USBIOBUFFERSIZE) As Byte
		Dim oTalk As clsTalk
		Dim i As Integer

		'----------------
		' Setup packets
		'----------------
		For i = 0 To USBIOBUFFERSIZE
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = SWI2C_READ_ONE_BYTE
		' Slave id and address are not masked here, so each must be 0 to 255 or the Byte
		' assignment throws an OverflowException.
		bytTemp(2) = intSlaveId
		bytTemp(3) = intAddress

		'-----------------
		' Send and Recv
		'-----------------
		oTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, True)
		bytRetn = oTalk.InputPacketBuffer

		'----------------------------
		' check for errors in return
		'----------------------------
		If bytRetn(5) = 0 Then
			Me._I2CError = False
		Else
			Me._I2CError = True
		End If

		Dim bytReturn(1) As Byte
		bytReturn(1) = bytRetn(5)
		'--------------------
		' Setup Return Value
		'--------------------
		For i = 0 To 0
			bytReturn(i) = bytRetn(i + 4)
		Next

		If oLog.DLLLogInitialized = True Then
			'--------------------
			' log command info
			'--------------------
			Dim strCommand As String
			Dim strReturn As String
			strCommand = "SWI2C_ReadByte" & "(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0") & ", " & "Address=" & Hex(intAddress).ToString.PadLeft(2, "0") & ", " & "BytesToRead=" & Hex(1).ToString.PadLeft(2, "0") & ")"
			strReturn = bytReturn(0) & IIf(bytReturn(1) = 0, "No errors", "NACK " & bytReturn(1))
			oLog.LogLine(Now.ToString & ": " & strCommand)
			oLog.LogLine(strReturn)
		End If

		'-----
		' Free
		'-----
		ReDim bytRetn(-1)
		ReDim bytTemp(-1)
		Return bytReturn

	End Function
	Public Function Read_Byte_16Bit(ByVal intSlaveId As Integer, ByVal lngAddress As Long) As Byte()
		'--------------------------------------------------------------------------
		' Desc: 
		' Reads a byte via siw i2c. I2C clk set to 50K
		'	intSlaveId	:SlaveId
		'	lngAddress	: address
		' Retn:	byte read		
		'-------------------------------------------------------------------------------

		Dim bytRetn() As Byte
		Dim bytTemp(USBIOBUFFERSIZE) As Byte
		Dim oTalk As clsTalk
		Dim i As Integer
		Dim intAddressLower As Integer
		Dim intAddressUpper As Integer
		' Only the low 16 bits of the address are kept and then split, so &H1234 sends &H12 as the
		' upper byte and &H34 as the lower.
		lngAddress = lngAddress And &HFFFF
		intAddressUpper = (lngAddress >> 8) And &HFF
		intAddressLower = (lngAddress) And &HFF

		'----------------
		' Setup packets
		'----------------
		For i = 0 To USBIOBUFFERSIZE
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = SWI2C_READ_ONE_BYTE_16BIT
		bytTemp(2) = intSlaveId
		bytTemp(3) = intAddressUpper
		bytTemp(4) = intAddressLower

		'-----------------
		' Send and Recv
		'-----------------
		oTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, True)
		bytRetn = oTalk.InputPacketBuffer

		'----------------------------
		' check for errors in return
		'----------------------------
		If bytRetn(6) = 0 Then
			Me._I2CError = False
		Else
			Me._I2CError = True
		End If

		Dim bytReturn(1) As Byte
		bytReturn(1) = bytRetn(6)
		'--------------------
		' Setup Return Value
		'--------------------
		For i = 0 To 0
			bytReturn(i) = bytRetn(i + 5)
		Next

		If oLog.DLLLogInitialized = True Then
			'--------------------
			' log command info
			'--------------------
			Dim strCommand As String
			Dim strReturn As String
			strCommand = "SWI2C_ReadByte_16bit" & "(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0") & ", " & "Address=" & Hex(lngAddress).ToString.PadLeft(2, "0") & ", " & "BytesToRead=" & Hex(1).ToString.PadLeft(2, "0") & ")"
			strReturn = bytReturn(0) & IIf(bytReturn(1) = 0, "No errors", "NACK " & bytReturn(1))
			oLog.LogLine(Now.ToString & ": " & strCommand)
			oLog.LogLine(strReturn)
		End If

		'-----
		' Free
		'-----
		ReDim bytRetn(-1)
		ReDim bytTemp(-1)
		Return bytReturn

	End Function
	''' <summary>
	''' Widens ReadPage's bytes to Integer. intCount must be 1 to 16, because ReadPage returns at
	''' most 16 bytes and a larger count indexes past temp.
	''' </summary>
	Public Function ReadBytePage(ByVal intSlaveId As Integer, ByVal intAddress As Integer, ByVal intCount As Integer) As Integer()
		'--------------------------------------------------------------------------
		' Desc: 
		' Reads a byte via siw i2c. I2C clk set to 50K
		'	intSlaveId	:SlaveId
		'	intAddress	: address
		'	intCount	: no of bytes
		' Retn:	byte read		
		'-------------------------------------------------------------------------------
		Dim temp() As Byte = ReadPage(intSlaveId, intAddress, intCount)

		Dim BytReturn(0 To (intCount - 1)) As Integer
		Dim i As Integer
		For i = 0 To (intCount - 1)
			BytReturn(i) = temp(i)
		Next
		Return BytReturn

	End Function
	Public Function ReadPage(ByVal intSlaveId As Integer, ByVal intAddress As Integer, ByVal intCount As Integer) As Byte()
		'--------------------------------------------------------------------------
		' Desc: 
		' Reads a byte via siw i2c. I2C clk set to 50K
		'	intSlaveId	:SlaveId
		'	intAddress	: address
		'	intCount	: no of bytes
		' Retn:	byte read		
		'-------------------------------------------------------------------------------

		Dim bytRetn() As Byte
		Dim bytTemp(USBIOBUFFERSIZE) As Byte
		Dim strHex As String
		Dim intReadStart As Integer
		Dim oTalk As clsTalk
		Dim i As Integer

		intReadStart = 5
		' The count is capped before the packet and the result array are built, so at most 16
		' bytes are requested and returned. A count of 0 gives an empty result, and then trimming
		' the empty hex string for the log throws when logging is on.
		If intCount > 16 Then intCount = 16

		'----------------
		' Setup packets
		'----------------
		For i = 0 To USBIOBUFFERSIZE
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = SWI2C_READ_PAGE
		bytTemp(2) = intSlaveId
		bytTemp(3) = intAddress
		bytTemp(4) = intCount

		'-----------------
		' Send and Recv
		'-----------------
		oTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, True)
		bytRetn = oTalk.InputPacketBuffer

		'----------------------------
		' check for errors in return
		'----------------------------
		If bytRetn(3) = intAddress And bytRetn(4) = intCount Then
			Me._I2CError = False
		Else
			Me._I2CError = True
		End If

		'--------------------
		' Setup Return Value
		'--------------------
		strHex = ""
		Dim BytReturn(intCount - 1) As Byte
		For i = 0 To intCount - 1
			BytReturn(i) = bytRetn(i + intReadStart)
			strHex &= Hex(BytReturn(i)).ToUpper.PadLeft(2, "0") & ", "
		Next

		If oLog.DLLLogInitialized = True Then
			'--------------------
			' log command info
			'--------------------
			Dim strCommand As String
			strCommand = "SWI2C_ReadPage" & "(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0") & ", " & "AddressUpper=" & Hex(intAddress).ToString.PadLeft(2, "0") & ", " & "BytesToRead=" & Hex(intCount).ToString.PadLeft(2, "0") & ")"
			strHex = "Read Data: " & Left(strHex, strHex.Length - 2) & IIf(Me._I2CError = False, "No errors", "NACK")
			oLog.LogLine(Now.ToString & ": " & strCommand)
			oLog.LogLine(strHex)
		End If

		'-----
		' Free
		'-----
		ReDim bytRetn(-1)
		ReDim bytTemp(-1)
		Return BytReturn

	End Function
	Public Function ReadPage_16Bit(ByVal intSlaveId As Integer, ByVal lngAddress As Long, ByVal intCount As Integer) As Byte()
		'--------------------------------------------------------------------------
		' Desc: 
		' Reads a byte via siw i2c. I2C clk set to 50K
		'	intSlaveId	:SlaveId
		'	lngAddress	: address
		'	intCount	: no of bytes
		' Retn:	byte read		
		'-------------------------------------------------------------------------------

		Dim bytRetn() As Byte
		Dim bytTemp(USBIOBUFFERSIZE) As Byte
		Dim strHex As String
		Dim i As Integer
		Dim intReadStart As Integer

		Dim intAddressLower As Integer
		Dim intAddressUpper As Integer
		intReadStart = 6
		If intCount > 16 Then intCount = 16
		' Same 16-bit split as Read_Byte_16Bit. Data in the reply starts one byte later, at offset
		' 6.
		lngAddress = lngAddress And &HFFFF
		intAddressUpper = (lngAddress >> 8) And &HFF
		intAddressLower = (lngAddress) And &HFF

		'----------------
		' Setup packets
		'----------------
		For i = 0 To USBIOBUFFERSIZE
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = SWI2C_READ_PAGE_16BIT
		bytTemp(2) = intSlaveId
		bytTemp(3) = intAddressUpper
		bytTemp(4) = intAddressLower
		bytTemp(5) = intCount

		'-----------------
		' Send and Recv
		'-----------------
		Dim oTalk As clsTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, True)
		bytRetn = oTalk.InputPacketBuffer

		'----------------------------
		' check for errors in return
		'----------------------------
		If bytRetn(3) = intAddressUpper And bytRetn(5) = intCount Then
			Me._I2CError = False
		Else
			Me._I2CError = True
		End If

		'--------------------
		' Setup Return Value
		'--------------------
		strHex = ""
		Dim BytReturn(intCount - 1) As Byte
		For i = 0 To intCount - 1
			' On an error every returned byte is &HFF instead of reply data, so callers get an
			' array of the same size either way.
			If _I2CError = False Then
				BytReturn(i) = bytRetn(i + intReadStart)
			Else
				BytReturn(i) = &HFF
			End If
			strHex &= Hex(BytReturn(i)).ToUpper.PadLeft(2, "0") & ", "
		Next

		If oLog.DLLLogInitialized = True Then
			'--------------------
			' log command info
			'--------------------
			Dim strCommand As String
			strCommand = "SWI2C_ReadPage_16Bit" & "(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0") & ", " & "Address=" & Hex(lngAddress).ToString.PadLeft(4, "0") & ", " & "BytesToRead=" & Hex(intCount).ToString.PadLeft(2, "0") & ")"
			strHex = "Read Data: " & Left(strHex, strHex.Length - 2) & IIf(Me._I2CError = False, "No errors", "NACK")
			oLog.LogLine(Now.ToString & ": " & strCommand)
			oLog.LogLine(strHex)

		End If

		'-----
		' Free
		'-----
		ReDim bytRetn(-1)
		ReDim bytTemp(-1)
		Return BytReturn

	End Function
	''' <summary>
	''' The result is reported only through I2CError and the log, with the status at reply offset 5
	''' and 0 meaning no error. intData must be 0 to 255.
	''' </summary>
	Public Sub WriteByte(ByVal intSlaveId As Integer, ByVal intAddress As Integer, ByVal intData As Integer)
		'--------------------------------------------------------------------------
		' Desc: 
		' Writes a byte via siw i2c. I2C clk set to 50K
		'	intSlaveId	:SlaveId
		'	intAddress	: address
		'	intData		: data to be written
		' Retn: Optional
		'-------------------------------------------------------------------------------

		Dim bytRetn() As Byte
		Dim bytTemp(USBIOBUFFERSIZE) As Byte
		Dim oTalk As clsTalk
		Dim i As Integer

		'----------------
		' Setup packets
		'----------------
		For i = 0 To USBIOBUFFERSIZE
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = SWI2C_WRITE_ONE_BYTE
		bytTemp(2) = intSlaveId
		bytTemp(3) = intAddress
		bytTemp(4) = intData

		'-----------------
		' Send and Recv
		'-----------------
		oTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, True)
		bytRetn = oTalk.InputPacketBuffer

		'----------------------------
		' check for errors in return
		'----------------------------
		If bytRetn(5) = 0 Then
			Me._I2CError = False
		Else
			Me._I2CError = True
		End If

		'--------------------
		' Setup Return Value
		'--------------------
		Dim bytReturn(1) As Byte
		For i = 0 To 0
			bytReturn(i) = bytRetn(i + 4)
		Next
		bytReturn(1) = bytRetn(5)

		If oLog.DLLLogInitialized = True Then
			'--------------------
			' log command info
			'--------------------
			Dim strReturn As String
			strReturn = "SWI2C_WriteByte" & "(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0") & ", " & "Address=" & Hex(intAddress).ToString.PadLeft(2, "0") & ", " & "Data=" & Hex(intData).ToString.PadLeft(2, "0") & ")" & IIf(bytReturn(1) = 0, "No errors", "NACK " & bytReturn(1))
			oLog.LogLine(Now.ToString & ": " & strReturn)
		End If

		'-----
		' Free
		'-----
		ReDim bytRetn(-1)
		ReDim bytTemp(-1)

	End Sub
	''' <summary>
	''' Works like WriteByte with a 16-bit address: the low 16 bits are kept and sent high byte
	''' first. The status moves to reply offset 6.
	''' </summary>
	Public Sub WriteByte_16Bit(ByVal intSlaveId As Integer, ByVal lngAddress As Long, ByVal intData As Integer)
		'--------------------------------------------------------------------------
		' Desc: 
		' Writes a byte via siw i2c. I2C clk set to 50K
		'	intSlaveId	:SlaveId
		'	lngAddress	: address
		'	intData		: data to be written
		' Retn: Optional
		'-------------------------------------------------------------------------------

		Dim bytRetn() As Byte
		Dim bytTemp(USBIOBUFFERSIZE) As Byte
		Dim oTalk As clsTalk
		Dim i As Integer

		Dim intAddressLower As Integer
		Dim intAddressUpper As Integer
		lngAddress = lngAddress And &HFFFF
		intAddressUpper = (lngAddress >> 8) And &HFF
		intAddressLower = (lngAddress) And &HFF

		'----------------
		' Setup packets
		'----------------
		For i = 0 To USBIOBUFFERSIZE
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = SWI2C_WRITE_ONE_BYTE_16BIT
		bytTemp(2) = intSlaveId
		bytTemp(3) = intAddressUpper
		bytTemp(4) = intAddressLower
		bytTemp(5) = intData

		'-----------------
		' Send and Recv
		'-----------------
		oTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, True)
		bytRetn = oTalk.InputPacketBuffer

		'----------------------------
		' check for errors in return
		'----------------------------
		If bytRetn(6) = 0 Then
			Me._I2CError = False
		Else
			Me._I2CError = True
		End If

		'--------------------
		' Setup Return Value
		'--------------------
		Dim bytReturn(1) As Byte
		For i = 0 To 0
			bytReturn(i) = bytRetn(i + 5)
		Next
		bytReturn(1) = bytRetn(6)

		If oLog.DLLLogInitialized = True Then
			'--------------------
			' log command info
			'--------------------
			Dim strReturn As String
			strReturn = "SWI2C_WriteByte_16bit" & "(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0") & ", " & "Address=" & Hex(lngAddress).ToString.PadLeft(2, "0") & ", " & "Data=" & Hex(intData).ToString.PadLeft(2, "0") & ")" & IIf(bytReturn(1) = 0, "No errors", "NACK " & bytReturn(1))
			oLog.LogLine(Now.ToString & ": " & strReturn)
		End If

		'-----
		' Free
		'-----
		ReDim bytRetn(-1)
		ReDim bytTemp(-1)

	End Sub
	''' <summary>
	''' Returns the echoed count from reply offset 4 and the status from offset 5. Slave id and
	''' address are masked to a byte, but data values are not, so each must be 0 to 255.
	''' </summary>
	Public Function WritePage(ByVal intSlaveId As Integer, ByVal intAddress As Integer, ByVal intByteCount As Integer, ByVal intData() As Integer) As Byte()
		'--------------------------------------------------------------------------
		' Desc: 
		' Writes a page via siw i2c. I2C clk set to 50K
		'	intSlaveId	:SlaveId
		'	intAddress	: address
		'	intByteCount	: no of bytes
		'	intData		: data to be written
		' Retn:	status bytes		
		'-------------------------------------------------------------------------------

		Dim bytRetn() As Byte
		Dim bytTemp(USBIOBUFFERSIZE) As Byte
		Dim strHex As String
		Dim oTalk As clsTalk
		Dim i As Integer

		'----------------
		' Setup packets
		'----------------
		For i = 0 To USBIOBUFFERSIZE
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = SWI2C_WRITE_PAGE
		bytTemp(2) = intSlaveId And &HFF
		bytTemp(3) = intAddress And &HFF
		' Keep intByteCount at least 1. The count is clamped to 16 and the loop below copies that
		' many values. A count of 0 leaves the hex string empty, so the trim below throws.
		If intByteCount > 16 Then intByteCount = 16
		bytTemp(4) = intByteCount
		strHex = ""
		For i = 0 To intByteCount - 1
			bytTemp(5 + i) = intData(i)
			strHex &= Hex(intData(i)).ToUpper.PadLeft(2, "0") & ", "
		Next
		strHex = Left(strHex, strHex.Length - 2)

		'-----------------
		' Send and Recv
		'-----------------
		oTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, True)
		bytRetn = oTalk.InputPacketBuffer

		'----------------------------
		' check for errors in return
		'----------------------------
		If bytRetn(5) = 0 And bytRetn(4) = intByteCount Then
			Me._I2CError = False
		Else
			Me._I2CError = True
		End If

		'--------------------
		' Setup Return Value
		'--------------------
		Dim bytReturn(1) As Byte
		For i = 0 To 1
			bytReturn(i) = bytRetn(i + 4)
		Next

		If oLog.DLLLogInitialized = True Then
			'--------------------
			' log command info
			'--------------------
			Dim strCommand As String
			strCommand = "SWI2C_WritePage" & "(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0") & ", " & "Address=" & Hex(intAddress).ToString.PadLeft(2, "0") & ", " & "BytesToWrite=" & Hex(intByteCount).ToString.PadLeft(2, "0") & ", " & "Data= " & strHex & ")" & IIf(bytReturn(1) = 0, "No errors", "NACK " & bytReturn(1))
			oLog.LogLine(Now.ToString & ": " & strCommand)
		End If

		'-----
		' Free
		'-----
		ReDim bytRetn(-1)
		ReDim bytTemp(-1)
		Return bytReturn

	End Function
	''' <summary>
	''' Only the low 16 bits of lngAddress are sent, upper byte at packet offset 3 and lower at 4,
	''' so data starts at offset 6. The reply fields shift by one as well: the count is at 5 and the
	''' status at 6.
	''' </summary>
	Public Function WritePage_16Bit(ByVal intSlaveId As Integer, ByVal lngAddress As Integer, ByVal intByteCount As Integer, ByVal intData() As Integer) As Byte()
		'--------------------------------------------------------------------------
		' Desc: 
		' Writes a page via siw i2c. I2C clk set to 50K
		'	intSlaveId	:SlaveId
		'	lngAddress	: address
		'	intByteCount	: no of bytes
		'	intData		: data to be written
		' Retn:	status bytes		
		'-------------------------------------------------------------------------------

		Dim bytRetn() As Byte
		Dim bytTemp(USBIOBUFFERSIZE) As Byte
		Dim strHex As String
		Dim intAddressLower As Integer
		Dim intAddressUpper As Integer
		lngAddress = lngAddress And &HFFFF
		intAddressUpper = (lngAddress >> 8) And &HFF
		intAddressLower = (lngAddress) And &HFF
		Dim oTalk As clsTalk
		Dim i As Integer
		'----------------
		' Setup packets
		'----------------
		For i = 0 To USBIOBUFFERSIZE
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = SWI2C_WRITE_PAGE_16BIT
		bytTemp(2) = intSlaveId And &HFF
		bytTemp(3) = intAddressUpper And &HFF
		bytTemp(4) = intAddressLower And &HFF
		' intByteCount is clamped to 16, as in WritePage.
		If intByteCount > 16 Then intByteCount = 16
		bytTemp(5) = intByteCount
		strHex = ""
		For i = 0 To intByteCount - 1
			bytTemp(6 + i) = intData(i)
			strHex &= Hex(intData(i)).ToUpper.PadLeft(2, "0") & ", "
		Next
		strHex = Left(strHex, strHex.Length - 2)

		'-----------------
		' Send and Recv
		'-----------------
		oTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, True)
		bytRetn = oTalk.InputPacketBuffer

		'----------------------------
		' check for errors in return
		'----------------------------
		If bytRetn(6) = 0 And bytRetn(5) = intByteCount Then
			Me._I2CError = False
		Else
			Me._I2CError = True
		End If

		'--------------------
		' Setup Return Value
		'--------------------
		Dim bytReturn(1) As Byte
		For i = 0 To 1
			bytReturn(i) = bytRetn(i + 5)
		Next

		If oLog.DLLLogInitialized = True Then
			'--------------------
			' log command info
			'--------------------
			Dim strCommand As String
			strCommand = "SWI2C_WritePage_16Bit" & "(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0") & ", " & "Address=" & Hex(lngAddress).ToString.PadLeft(4, "0") & ", " & "BytesToWrite=" & Hex(intByteCount).ToString.PadLeft(2, "0") & ", " & "Data= " & strHex & ")" & IIf(bytReturn(1) = 0, "No errors", "NACK " & bytReturn(1))
			oLog.LogLine(Now.ToString & ": " & strCommand)
		End If

		'-----
		' Free
		'-----
		ReDim bytRetn(-1)
		ReDim bytTemp(-1)
		Return bytReturn

	End Function
	''' <summary>
	''' Probes one slave address with command &amp;H7F and returns reply byte 3 as is.
	''' FindNextSlaveAddress and CheckForAckSelectedAddr read 0 as an ACK, 1 as no ACK, and any
	''' other value as a failed dongle exchange.
	''' </summary>
	Public Function CheckForAck(ByVal intSlaveId As Integer) As Integer
		'-------------------------------------------------------------------------------
		' Desc: 
		' Sends and Ack signal to the Dongle
		'	intSlaveId	: to check against
		' Recd:
		'	0=ack found, 1=ack not found
		'	 -1 no dongle	
		'-------------------------------------------------------------------------------
		Dim bytRetn() As Byte
		Dim bytTemp(USBIOBUFFERSIZE) As Byte
		Dim oTalk As clsTalk
		Dim i As Integer

		'----------------
		' Setup packets
		'----------------
		For i = 0 To USBIOBUFFERSIZE
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = SWI2C_CHECK_FOR_ACK
		bytTemp(2) = intSlaveId

		'-----------------
		' Send and Recv
		'-----------------
		oTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, True)
		bytRetn = oTalk.InputPacketBuffer

		'--------------------
		' Setup Return Value
		'--------------------
		Dim bytReturn(0) As Byte
		For i = 0 To 0
			bytReturn(i) = bytRetn(i + 3)
		Next

		If oLog.DLLLogInitialized = True Then
			'--------------------
			' log command info
			'--------------------
			Dim strCommand As String
			Dim strReturn As String
			strReturn = bytReturn(0)
			strCommand = "SWI2C_CheckForAck" & "(SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0") & ")"
			oLog.LogLine(Now.ToString & ": " & strCommand)
			oLog.LogLine(strReturn)

		End If

		'-----
		' Free
		'-----
		ReDim bytRetn(-1)
		ReDim bytTemp(-1)
		Return bytReturn(0)

	End Function
	''' <summary>
	''' Scans even addresses upward from intJ and returns the first one that ACKs, or -1 when none
	''' up to &amp;HFE does. Each probe is a separate dongle round trip, so a full scan from 0 costs
	''' 128 sends.
	''' </summary>
	Public Function FindNextSlaveAddress(Optional ByVal intJ As Integer = 0) As Integer
		'-------------------------------------------------------------------------------
		' Desc: 
		' Sends and Ack signal to the Dongle
		'	intJ	: starting point
		' Recd:
		'	option. Next slaveid, he high and low bytes are always ignore Only the slave id is returns (bits 0-3).
		'	-1: if no next slave id found
		'	
		'-------------------------------------------------------------------------------
		Dim booContinue As Boolean
		Dim intI As Integer
		Dim intTemp As Integer

		' make sure not be at the readd place
		intJ = intJ And &HFE

		' Clearing bit 0 also limits the start to 0 to 254, so intJ = 5 starts at 4 and &H101
		' starts at 0.
		For intI = intJ To &HFF Step 2
			' Formatting as hex and parsing back with the &h prefix returns the same number, so
			' &H3C gives 60 and intTemp always equals intI.
			intTemp = Val("&h" & Hex(intI))
			Select Case CheckForAck(intTemp)
				Case 0
					' found the next address
					booContinue = True
					Exit For
				Case 1
					' no ack found, so it's an Empty slave
					' every even address
					booContinue = False
				' A dongle failure does not stop the scan; the next address is still probed.
				Case Else
					' dongle NOT found
					Continue For
			End Select

		Next intI

		' booContinue is set True only just before Exit For, so True here means intTemp holds the
		' address that ACKed.
		If booContinue = True Then
			If oLog.DLLLogInitialized = True Then
				'--------------------
				' log command info
				'--------------------
				Dim strCommand As String
				Dim strReturn As String
				strReturn = "ACK RECD"
				strCommand = "SWI2C_FindNextSlaveAddress" & "(SlaveId=" & Hex(intTemp).ToString.PadLeft(2, "0") & ")" & " = "
				oLog.LogLine(Now.ToString & ": " & strCommand & strReturn)
			End If
			Return intTemp
		Else
			Return -1
		End If

	End Function
	''' <summary>
	''' Turns CheckForAck's code into the probed address on ACK, -1 on no ACK, and -2 for any other
	''' reply value.
	''' </summary>
	Public Function CheckForAckSelectedAddr(ByVal intSlaveAdd As Integer) As Integer
		'-------------------------------------------------------------------------------
		' Desc: 
		' Sends and Ack signal to the Dongle
		'	intSlaveAdd	: to check against
		' Recd:
		'	-2: no dongle errors
		'	-1: ack not found
		'	 intSlaveAdd: ack found
		'	 
		'-------------------------------------------------------------------------------
		Select Case CheckForAck(intSlaveAdd)
			Case 0
				Return intSlaveAdd
			Case 1
				Return -1
			Case Else
				Return -2
		End Select

	End Function
	''' <summary>
	''' Width and level each go out as one byte, so both must be 0 to 255. The reply is read but not
	''' checked, so only DongleFound reflects the outcome.
	''' </summary>
	Public Sub SendPulse(ByVal intWidth As Integer, ByVal intHiLow As Integer)
		'-------------------------------------------------------------------------------
		' Desc: The SendPulse function pulses the VDD_G control pin high or low for the length 
		' 			of time specified in the intWidth parameter
		' Parms:
		'	intWidth:		Pulse width  (ms).
		'	In HiLow:		0=low , 1=high
		' Retn:
		'	optional (no follow)
		'-------------------------------------------------------------------------

		Dim bytRetn() As Byte
		Dim bytTemp(USBIOBUFFERSIZE) As Byte
		Dim oTalk As clsTalk
		Dim i As Integer

		'----------------
		' Setup packets
		'----------------
		For i = 0 To USBIOBUFFERSIZE
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = SWNVPULSE
		bytTemp(2) = intWidth
		bytTemp(3) = intHiLow	' high

		'-----------------
		' Send and Recv
		'-----------------
		oTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, True)
		bytRetn = oTalk.InputPacketBuffer

	End Sub
	''' <summary>
	''' Pin, delay, level and count go out as single bytes with command &amp;H22, so each must be 0
	''' to 255. Toggle_Pin2 in clsSPMI uses &amp;H23 with separate high and low delays.
	''' </summary>
	Public Sub Toggle_Pin(ByVal intPin As Integer, ByVal intDelay As Integer, ByVal intHiLow As Integer, ByVal intCount As Integer)
		'-------------------------------------------------------------------------------
		' Desc: The SendPulse function pulses the VDD_G control pin high or low for the length 
		' 			of time specified in the intDelay parameter
		' Parms:
		'	intPin:			The control pin to toggle
		'	 intDelay:	Pulse width  (ms).
		'	intHiLow:			0=low , 1=high
		'	intCount:		Number of times to toggle
		' Retn:
		'	optional (no follow)
		'-------------------------------------------------------------------------------

		Dim bytRetn() As Byte
		Dim bytTemp(USBIOBUFFERSIZE) As Byte
		Dim oTalk As clsTalk
		Dim i As Integer

		'----------------
		' Setup packets
		'---------------
		For i = 0 To USBIOBUFFERSIZE
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = TOGGLEPIN
		bytTemp(2) = intPin
		bytTemp(3) = intDelay
		bytTemp(4) = intHiLow
		bytTemp(5) = intCount

		'-----------------
		' Send and Recv
		'-----------------
		oTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, True)
		bytRetn = oTalk.InputPacketBuffer

	End Sub


End Class
