''' <summary>
''' Sends SPMI commands to the dongle as 65-byte packets. Byte 0 is 0, byte 1 is the command code,
''' parameters follow, and every unused byte stays &amp;HFF. Each call overwrites DongleFound with
''' the result of that one send.
''' </summary>
Public Class clsSPMI
	Private oLog As clsLog = clsLog.GetDLLLog
	Private _DongleFound As Boolean
	''' <summary>
	''' Holds the outcome of the most recent send only, so a later successful call clears an earlier
	''' failure.
	''' </summary>
	Public Property DongleFound() As Boolean
		Get
			Return Me._DongleFound
		End Get
		Set(ByVal value As Boolean)
			Me._DongleFound = value
		End Set
	End Property
	' 07-07-2013 added
	Public Function ReadExtendedLong(ByVal intSlaveId As Integer, ByVal intAddressUpper As Integer, ByVal intAddressLower As Integer, ByVal intByteCount As Integer) As Byte()
		'***************************************************************
		' 07-07-2013 added
		'***************************************************************
		'-------------------------------------------------------------------------------
		' Desc: Reads a long byte from the Qualcomm SPMI 
		' Parms: 
		'	intSlaveId		: Qualcomm slave id (0-5)
		'	intAddressUpper	: SPMI Address Upper byte
		'	intAddressLower	: SPMI Address Lower byte
		'  intByteCount	: Number of bytes to read 
		' Retn: byte() :value read from the specified SPMI register
		' 1 = No Dongle , 2 = No Dongle Errors , 3 = No Dongle Function
		'-------------------------------------------------------------------------------

		Dim bytRetn() As Byte
		' Packet bytes are Byte, so every value stored below must be 0 to 255 or the conversion
		' throws an OverflowException. Only the slave id is masked to fit.
		Dim bytTemp(USBIOBUFFERSIZE) As Byte

		'----------------------------
		Dim oTalk As clsTalk
		Dim i As Integer

		'---------------------
		' setup output packet
		'---------------------

		For i = 0 To USBIOBUFFERSIZE
			' Prefill with &HFF so bytes past the parameters go out as &HFF rather than 0.
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = SPMI_READ
		' Only the low four bits of the slave id are sent, so 16 and 0 address the same slave.
		bytTemp(2) = intSlaveId And &HF
		bytTemp(3) = intAddressUpper
		bytTemp(4) = intAddressLower
		' The count is sent minus one in three bits. 4 bytes gives 3 and 1 gives 0, while 9 gives
		' 0 again because only bits 0 to 2 are kept.
		bytTemp(5) = (intByteCount - 1 And &H7)


		' send command
		oTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, True)
		bytRetn = oTalk.InputPacketBuffer

		' setup return
		Dim bytReturn(17) As Byte
		Dim strHex As String
		strHex = ""

		' Always returns 18 bytes taken from reply offset 5 onward, whatever intByteCount was.
		For i = 0 To 17
			bytReturn(i) = bytRetn(i + 5)
			strHex &= Hex(bytReturn(i)).ToUpper.PadLeft(2, "0") & ", "
		Next

		If oLog.DLLLogInitialized = True Then
			' Left drops the trailing ", " from the hex list. With 18 entries the string is never
			' empty here.
			strHex = "Read Data: " & Left(strHex, strHex.Length - 2) & ", " & IIf(Me._DongleFound = True, "Dongle OK", "Dongle Error")
			'--------------------
			' log command info
			'--------------------
			Dim strCommand As String
			strCommand = "ReadExtendedLong(" & "SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0") & ", " & "AddressUpper=" & Hex(intAddressUpper).ToString.PadLeft(2, "0") & ", " & "AddressLower=" & Hex(intAddressLower).ToString.PadLeft(2, "0") & ", " & "BytesToRead=" & Hex(intByteCount).ToString.PadLeft(2, "0") & ")"
			oLog.LogLine(Now.ToString & ": " & strCommand)
			oLog.LogLine(strHex)
		End If

		'-----
		' Free
		'-----
		ReDim bytRetn(-1)
		' Resetting the local arrays does not touch bytReturn, which was filled element by element
		' from the reply.
		ReDim bytTemp(-1)
		Return bytReturn

	End Function
	' 07-07-2013 added
	Public Function WriteExtendedLong(ByVal intSlaveId As Integer, ByVal intAddressUpper As Integer, ByVal intAddressLower As Integer, ByVal intByteCount As Integer, ByVal intData As Integer()) As Byte()
		'------------------------------------------------------------------------------------
		' 07-07-2013 added
		' Desc: Writes an Extended Long byte to the Qualcomm SPMI 
		' Parms:
		'	intSlaveId	: Qualcomm slave id (0-5)
		'	intAddressUpper	: SPMI Address Upper byte
		'	intAddressLower	: SPMI Address Lower byte
		'  intByteCount	: Number of bytes to write 
		'  intData		: Data to write
		' Retn: Optional (no follow)
		' 1 = No Dongle , 2 = No Dongle Errors , 3 = No Dongle Function
		'------------------------------------------------------------------------------------
		Dim bytRetn() As Byte
		Dim bytTemp(USBIOBUFFERSIZE) As Byte
		Dim strHex As String
		Dim strCommand As String

		'----------------------------------
		Dim oTalk As clsTalk
		Dim i As Integer

		'---------------------
		' setup output packet
		'---------------------

		For i = 0 To USBIOBUFFERSIZE
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = SPMI_WRITE
		bytTemp(2) = intSlaveId And &HF
		bytTemp(3) = intAddressUpper
		bytTemp(4) = intAddressLower
		bytTemp(5) = (intByteCount - 1 And &H7)
		strHex = ""
		' intByteCount must be at least 1 and no larger than intData. With 0 the hex string stays
		' empty and the Left trim below throws. Data starts at packet offset 6, so at most 59
		' bytes fit.
		For i = 0 To intByteCount - 1
			bytTemp(6 + i) = intData(i)
			strHex &= Hex(intData(i)).ToUpper.PadLeft(2, "0") & ", "
		Next
		strHex = Left(strHex, strHex.Length - 2)

		' send command
		oTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, True)
		bytRetn = oTalk.InputPacketBuffer

		' setup return
		Dim bytReturn(7) As Byte
		' Returns 8 reply bytes starting at offset 5; nothing here interprets them.
		For i = 0 To 7
			bytReturn(i) = bytRetn(i + 5)
		Next

		If oLog.DLLLogInitialized = True Then
			'--------------------
			' log command info
			'--------------------
			strCommand = "WriteExtendedLong(" & "SlaveId=" & Hex(intSlaveId).ToString.PadLeft(2, "0") & ", " & "AddressUpper=" & Hex(intAddressUpper).ToString.PadLeft(2, "0") & ", " & "AddressLower=" & Hex(intAddressLower).ToString.PadLeft(2, "0") & ", " & "BytesToWrite=" & Hex(intByteCount).ToString.PadLeft(2, "0") & ", " & "Data= " & strHex & ")" & ", " & IIf(Me._DongleFound = True, "Dongle OK", "Dongle Error")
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
	''' Sends command &amp;H10 with no parameters and returns the single reply byte at offset 5.
	''' </summary>
	Public Function SendSPMIBusPark() As Byte()
		'******************************************************
		'////////////////////////////////////////////////////////////////////////////
		'   ONLY INCLUDED BECAUSE THE TARGET SHIPS WITH BUSPARK CMD IN CODE
		'////////////////////////////////////////////////////////////////////////////
		' Desc: Sends SPMIBusPark command to the dongle
		' Parms: None
		' Retn: Optional (no follow)
		' 1 = No Dongle , 2 = No Dongle Errors , 3 = No Dongle Function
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
		bytTemp(1) = SPMI_BUS_PARK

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
			bytReturn(i) = bytRetn(i + 5)
		Next

		'-----
		' Free
		'-----

		ReDim bytRetn(-1)
		ReDim bytTemp(-1)
		Return bytReturn

	End Function

	' 07-07-2013 added
	Public Function WriteExtendedLongOneByte(ByVal intSlaveId As Integer, ByVal intAddressUpper As Integer, ByVal intAddressLower As Integer, ByVal intByteCount As Integer, ByVal intData As Integer) As Byte()
		Dim intDataArray(0) As Integer
		intDataArray(0) = intData
		' Sends a count of 1 with the value as the only data byte, whatever intByteCount holds.
		Return WriteExtendedLong(intSlaveId, intAddressUpper, intAddressLower, 1, intDataArray)
	End Function

	''' <summary>
	''' This command passes False as the second SendCommand argument, where the other commands pass
	''' True. The reply is read but not examined, so only DongleFound reports the outcome. Pin,
	''' delays, level and count each go out as one byte and must be 0 to 255.
	''' </summary>
	Public Sub Toggle_Pin2(ByVal intPin As Integer, ByVal intDelayHigh As Integer, ByVal intDelayLow As Integer, ByVal intHiLow As Integer, ByVal intCount As Integer)

		'For this command the control pin is toggled at a fixed amount of time. After intDelayHigh time the pins are toggled at intDelayLow for intCount-1 times. For instance if intDelayHigh=2, intDelayLow=3, and intCount=4. Then the pin will be toggled at 2*50  initially and then 3*50 three times (intCount-1).-
		'-------------------------------------------------------------------------------
		' Desc: The SendPulse function pulses the VDD_G control pin high or low for the length 
		' 			of time specified in the intDelayHigh parameter
		' Parms:
		'	intPin:			The control pin to toggle
		'	 intDelayHigh:	Pulse width  (ms).
		'	intDelayLow:		Delay  (ms)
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
		'----------------
		For i = 0 To USBIOBUFFERSIZE
			bytTemp(i) = &HFF
		Next
		bytTemp(0) = 0
		bytTemp(1) = TOGGLEPIN2
		bytTemp(2) = intPin
		bytTemp(3) = intDelayHigh
		bytTemp(4) = intDelayLow
		bytTemp(5) = intHiLow
		bytTemp(6) = intCount


		'-----------------
		' Send and Recv
		'-----------------
		oTalk = clsTalk.GetTalk
		Me._DongleFound = oTalk.SendCommand(bytTemp, False)
		bytRetn = oTalk.InputPacketBuffer

	End Sub

End Class
