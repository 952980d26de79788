''' <summary>
''' Reads register-write scripts and register dumps in four formats and fills a DataGridView with
''' address and data rows. GetData_LoadGrid picks a parser by FileType: comma-separated command or
''' Address,Data files, XML dumps, space-separated hex rows, or PDM scripts. Each parser returns an
''' ArrayList of string arrays. A parser signals failure with a one-element list holding an Int32
''' array with -2 (no data or no file name) or -1 (exception) in the slot the grid loader checks:
''' element 0, or element 2 for PDM. LoadGridWithData or LoadGridWithDataPDM then turn the strings
''' back into hex text, and the PDM path can split multi-byte writes into single-byte rows under a
''' bit mask.
''' </summary>
Public Class clsLoadDataFile

    Enum FileType
        CSV
        XML
        TXT
        PDM
    End Enum

    ''' <summary>
    ''' Only these two prefixes are accepted by the command-style CSV parser, which reads them by
    ''' index: 0 for register writes, 1 for delays, whose name then fills the address column.
    ''' </summary>
    Private strAllowedCommands() As String = {"Reg_Write", "Delay_S"}
    ''' <summary>
    ''' Index 0 is the delay, which the PDM parser gives register "0"; the digit that ends entries 1
    ''' through 8 is the byte count the PDM grid loader uses for padding and splitting.
    ''' </summary>
    Private strAllowedCommandsPDM() As String = {"Delay_uS", "Reg_Write_ExtL1", "Reg_Write_ExtL2", "Reg_Write_ExtL3", "Reg_Write_ExtL4", "Reg_Write_ExtL5", "Reg_Write_ExtL6", "Reg_Write_ExtL7", "Reg_Write_ExtL8"}

    ''' <summary>
    ''' Gets the peripheral address from name.
    ''' 
    ''' </summary>
    ''' <param name="strName">Name of the string.</param>
    Private Function GetPeripheralAddressFromName(ByVal strName As String) As Long

        ' Matching ignores case, and several names have two spellings. The result is a base that
        ' callers OR with a register offset, e.g. MISC with offset 0x42 gives &H942. A return of
        ' -1 marks an unknown name.
        Select Case strName.ToUpper
            Case "REVID"
                Return &H0100 'REVID
            Case "INT"
                Return &H0500 'INT
            Case "I2C_SS_DIG"
                Return &H0E00 'I2C_SS_DIG
            Case "MISC"
                Return &H0900 'MISC
            Case "SMB2CHG_CHGR"
                Return &H1000 'SMB2CHG_CHGR
            Case "SMB2CHG_OTG"
                Return &H1100 'SMB2CHG_OTG
            Case "SMB2CHG_BAT_IF", "SMB2CHG_BATIF"
                Return &H1200 'SMB2CHG_BATIF
            Case "SMB2CHG_USB_CHGPTH", "SMB2CHG_USB"
                Return &H1300 'SMB2CHG_USB_PTH
            Case "SMB2CHG_DC"
                Return &H1400 'SMB2CHG_DC
            Case "SMB2CHG_MISC"
                Return &H1600 'SMB2CHG_MISC
            Case "TADC"
                Return &H3600 'TADC
            Case "TADC_CMP"
                Return &H3700
            Case "TRIM"
                Return &H1FE00 'TRIM
            Case Else
                Return -1
        End Select

    End Function

    ''' <summary>
    ''' Returns each non-empty line with all spaces removed, so later prefix and comma checks need
    ''' not trim. Any read error is swallowed, and whatever lines were gathered so far, possibly
    ''' none, are returned.
    ''' </summary>
    Private Function LoadFile(ByVal strFileName) As List(Of String)

        Dim lstFileData As New List(Of String)
        Dim strLine As String
        Dim objFileReader As IO.StreamReader

        Try

            objFileReader = IO.File.OpenText(strFileName)
            
            If IO.File.Exists(strFileName) Then

                Do
                    strLine = objFileReader.ReadLine
                    If Not IsNothing(strLine) Then
                        strLine = strLine.Replace(" ", "")
                        If strLine.Length > 0 Then lstFileData.Add(strLine)
                    End If
                Loop Until strLine Is Nothing
            End If

            objFileReader.Close()

        Catch ex As Exception

        End Try

        Return lstFileData

    End Function


    ''' <summary>
    ''' Parses a comma-separated file into {address, data} string pairs with &amp;h prefixes, the
    ''' shape LoadGridWithData expects. A first line starting with Address,Data (any case) selects
    ''' the plain table form; otherwise lines are read as commands.
    ''' </summary>
    Public Function GetDataFromFile(ByVal strFileName As String) As ArrayList

        Dim strCommand, strCommand2, strData, strAddress, strRegister As String
        Dim lonPeripheralAddress As Long
        Dim intRegister As Int32
        Dim strArray() As String
        Dim alReturnData As New ArrayList
        Dim lstFileData As List(Of String)

        Try

            lstFileData = LoadFile(strFileName)

            'Display an error message if no data available
            If lstFileData.Count = 0 Then
                ' An empty or unreadable file gives the -2 sentinel in element 0, where
                ' LoadGridWithData looks for a negative value.
                Dim intError(1) As Int32
                intError(0) = -2
                Dim alReturnDataError As New ArrayList
                alReturnDataError.Add(intError)
                Return (alReturnDataError)
            End If

            Dim alResult As New ArrayList

            'Check for the header
            Dim iStartLine As Integer = 0

            If lstFileData(0).ToUpper.StartsWith("Address,Data".ToUpper) Then

                iStartLine = 1

            End If

            If iStartLine = 0 Then
                'Parse out comma separated commands

                For intLineCount As Integer = 0 To lstFileData.Count - 1

                    Dim strLine As String = lstFileData(intLineCount)

                    ' Command lines need at least four fields: name, register offset, data and
                    ' peripheral name. Lines with any other prefix are skipped.
                    If strLine.ToUpper.StartsWith(strAllowedCommands(0).ToUpper) Or strLine.ToUpper.StartsWith(strAllowedCommands(1).ToUpper) Then

                        Dim data() As String = strLine.Split(",")

                        strData = data(2)
                        strAddress = data(1)
                        strRegister = data(3)
                        strCommand = ""

                        strData = strData.Replace("0x", "")
                        strCommand2 = "&h" & strData.Trim

                        ' A delay line keeps DELAY_S as its address so the grid shows it as text.
                        ' A write line combines the peripheral base with the offset, e.g.
                        ' Reg_Write,0x42,0x5A,MISC gives {"&h942", "&h5A"}.
                        If strLine.ToUpper.StartsWith(strAllowedCommands(1).ToUpper) Then
                            strCommand = strAllowedCommands(1).Trim.ToUpper
                        Else
                            strAddress = strAddress.Replace("0x", "")
                            intRegister = CLng("&h" & strAddress)

                            lonPeripheralAddress = GetPeripheralAddressFromName(strRegister)

                            ' An unknown peripheral leaves the address empty rather than failing
                            ' the load.
                            If (lonPeripheralAddress <> -1) Then
                                strCommand = "&h" & Hex((lonPeripheralAddress Or intRegister))
                            End If

                        End If

                        strArray = {strCommand.Trim, strCommand2.Trim} 'Trim for comparision

                        alResult.Add(strArray)

                    Else
                        'ignore all other commands
                    End If
                Next
            Else
                'Parse out comma separated Register, Data



                Dim strTempCommand2, strTempCommand As String

                strTempCommand = ""
                strTempCommand2 = ""

                For intLineCount As Integer = 0 To lstFileData.Count - 1

                    Dim strLine = lstFileData(intLineCount)
                    Dim astr() As String = strLine.Split(",")

                    ' Row 0 is the header and is skipped. Each later row becomes {"&h" + column 0,
                    ' "&h" + column 1}, so 1042,5A gives {"&h1042", "&h5A"}. strTempCommand2 holds
                    ' the address and strTempCommand the data.
                    If intLineCount > 0 Then
                        strTempCommand = "&h" & astr(1)

                        If strLine.ToUpper.StartsWith(strAllowedCommands(1).ToUpper) Then
                            strTempCommand2 = strAllowedCommands(1).Trim.ToUpper
                        Else
                            strTempCommand2 = "&h" & astr(0).Trim
                        End If

                        ReDim strArray(1)
                        strArray(0) = strTempCommand2.Trim
                        strArray(1) = strTempCommand.Trim
                        alResult.Add(strArray)
                    End If


                Next
            End If
            Return alResult

        Catch ex As Exception
            ' Any parse error, such as a line with too few fields, is shown and turned into the -1
            ' sentinel.
            MsgBox(ex.Message)
            Dim alError As New ArrayList
            Dim intError(1) As Int32
            intError(0) = -1
            alError.Add(intError)
            Return alError
        End Try

    End Function


    ''' <summary>
    ''' Reads register values from an XML dump. Each register node under /pmicDump/target/pmic
    ''' yields {first attribute, second attribute} with 0x turned into &amp;H, so attribute order in
    ''' the file decides which is address and which is data.
    ''' </summary>
    Private Function GetDataFromFileXML(ByVal strFileName As String) As ArrayList

        Dim currentNode As Xml.XmlNode
        Dim strCommand, strCommand2 As String
        Dim strArray() As String

        Try

            If Len(Trim(strFileName)) Then


                'File should be XML format


                'Load the XML document
                Dim xmlDoc As New Xml.XmlDocument
                ' With no resolver, the document loads without fetching external entities or DTDs.
                xmlDoc.XmlResolver = Nothing


                'Load the dump file using XPATH - we only care about the registers loaded in PMICs
                xmlDoc.Load(strFileName)
                Dim nodeList As Xml.XmlNodeList = xmlDoc.SelectNodes("/pmicDump/target/pmic/register")
                xmlDoc = Nothing

                Dim alReturnData As New ArrayList

                ' A dump with no register nodes returns an empty list, which GetData_LoadGrid
                ' treats as nothing to show.
                If nodeList.Count Then
                    'we found the XML as expected
                    'Load into arraylist
                    For Each currentNode In nodeList
                        strCommand = currentNode.Attributes.Item(0).InnerText.Replace("0x", "&H")
                        strCommand2 = currentNode.Attributes.Item(1).InnerText.Replace("0x", "&H")
                        strArray = {strCommand.Trim, strCommand2.Trim} 'Trim for comparision

                        alReturnData.Add(strArray)
                    Next
                End If

                Return alReturnData

        Else
            'Display an error message if no file name
            Dim intError(1) As Int32
            intError(0) = -2
            Dim alReturnData As New ArrayList
            alReturnData.Add(intError)
            Return (alReturnData)
        End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Dim intError(1) As Int32
            intError(0) = -1
            Dim alReturnData As New ArrayList
            alReturnData.Add(intError)
            Return (alReturnData)
        End Try

    End Function

    ''' <summary>
    ''' Reads a hex dump in which each line is a base address followed by 16 byte values separated
    ''' by single spaces. It produces one {address, data} pair per byte.
    ''' </summary>
    Private Function GetDataFromFileHex(ByVal strFileName As String) As ArrayList

        Dim strCommand, strCommand2 As String
        Dim intCommand As Int32
        Dim strArray() As String
        Dim intByteCount As Integer
        Dim objFileReader As IO.StreamReader
        Dim strFinal As String
        Dim objByte As Object
        Dim strLine As ArrayList
        Dim alReturnData As ArrayList
        Dim strTotalText As String

        Try

            If Len(Trim(strFileName)) Then

                objFileReader = IO.File.OpenText(strFileName)
                alReturnData = New ArrayList

                'Load the file
                strTotalText = ""
                strLine = New ArrayList

                'Load each line to arraylist first as we can't read forward
                While objFileReader.Peek >= 0
                    intByteCount += 1
                    strFinal = objFileReader.ReadLine
                    If Not strFinal.Length = 0 Then
                        Dim ch() As Char = {" "}
                        strLine.Add(strFinal.Split(ch))
                    End If

                End While

                objFileReader.Close()


                For Each objByte In strLine

                    ' The base address is limited to 16 bits, and byte n of the line goes to base
                    ' + n - 1. For example, 10A0 followed by 16 bytes yields &h10A0 through
                    ' &h10AF. Each line needs at least 17 tokens; otherwise indexing throws and
                    ' the whole load ends in the -1 sentinel.
                    intCommand = CInt(Val("&h" & objByte(0)) And &HFFFF)

                    For intRegCount As Int32 = 1 To 16
                        strCommand = "&h" & Hex(intCommand + intRegCount - 1).ToString.PadLeft(2, "0")
                        strCommand2 = "&h" & objByte(intRegCount)
                        strArray = {strCommand.Trim, strCommand2.Trim}
                        alReturnData.Add(strArray)

                    Next
                Next

                Return alReturnData

        Else
            'Display an error message if no file name
            Dim intError(1) As Int32
            intError(0) = -2
            Dim alReturnDataError As New ArrayList
            alReturnDataError.Add(intError)
            Return (alReturnDataError)
        End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Dim intError(1) As Int32
            intError(0) = -1
            Dim alReturnDataError As New ArrayList
            alReturnDataError.Add(intError)
            Return (alReturnDataError)
        End Try

    End Function


    ''' <summary>
    ''' Parses a PDM script into {command name, register hex, data hex} triples. The name is kept so
    ''' LoadGridWithDataPDM can derive the byte count from it.
    ''' </summary>
    Public Function GetDataFromFilePDM(ByVal strFileName As String) As ArrayList

        Dim strDelay, strCommand, strData As String
        Dim strArray() As String
        Dim alReturnData As New ArrayList
        Dim lstFileData As List(Of String)

        Try

            lstFileData = LoadFile(strFileName)

            'Display an error message if no data available
            If lstFileData.Count = 0 Then
                ' PDM sentinels sit in element 2 because LoadGridWithDataPDM checks the third
                ' slot, where normal triples hold the data.
                Dim intError(2) As Int32
                intError(2) = -2
                Dim alReturnDataError As New ArrayList
                alReturnDataError.Add(intError)
                Return (alReturnDataError)
            End If

            Dim alResult As New ArrayList

            'Parse out comma separated commands

            For intLineCount As Integer = 0 To lstFileData.Count - 1

                Dim strLine = lstFileData(intLineCount)

                ' Lines beginning with ; or # are comments.
                If strLine.StartsWith(";") Or strLine.StartsWith("#") Then

                Else

                    ' Prefixes match without regard to case. The fields are name, register and
                    ' data, and a leading 0x is removed so later code can prepend &h.
                    If strLine.ToUpper.StartsWith(strAllowedCommandsPDM(0).ToUpper) Or strLine.ToUpper.StartsWith(strAllowedCommandsPDM(1).ToUpper) Or strLine.ToUpper.StartsWith(strAllowedCommandsPDM(2).ToUpper) Or strLine.ToUpper.StartsWith(strAllowedCommandsPDM(3).ToUpper) Or strLine.ToUpper.StartsWith(strAllowedCommandsPDM(4).ToUpper) Or strLine.ToUpper.StartsWith(strAllowedCommandsPDM(5).ToUpper) Or strLine.ToUpper.StartsWith(strAllowedCommandsPDM(6).ToUpper) Or strLine.ToUpper.StartsWith(strAllowedCommandsPDM(7).ToUpper) Or strLine.ToUpper.StartsWith(strAllowedCommandsPDM(8).ToUpper) Then


                        Dim data() As String = strLine.Split(",")
                        Dim strData2 As String

                        strDelay = data(0)
                        strCommand = data(1)
                        strData = data(2)

                        If strData.ToUpper.StartsWith("0x".ToUpper) Then
                            strData = strData.Replace("0x", "")
                            strData2 = strData
                        Else
                            strData2 = strData
                        End If

                        ' A delay has no register, so "0" fills that column and keeps every triple
                        ' the same shape.
                        If strLine.ToUpper.StartsWith(strAllowedCommandsPDM(0).ToUpper) Then
                            strCommand = "0"
                        Else
                            strCommand = strCommand.Replace("0x", "")
                        End If

                        strArray = {strDelay, strCommand.Trim, strData2.Trim} 'Trim for comparision
                        alResult.Add(strArray)

                    Else
                        'ignore all other commands

                    End If

                End If

            Next

            Return alResult

        Catch ex As Exception
            MsgBox(ex.Message)
            Dim intError(2) As Int32
            intError(2) = -1
            Dim alReturnDataError As New ArrayList
            alReturnDataError.Add(intError)
            Return (alReturnDataError)
        End Try

    End Function

    ''' <summary>
    ''' Chooses the parser by file type, with CSV falling to the default comma parser, then hands
    ''' the list to the matching grid loader. intOptional matters only for PDM, where it is the
    ''' split mask. Sentinel lists have one element, so they reach the loaders, which report them.
    ''' </summary>
    Public Sub GetData_LoadGrid(ByVal strFileName As String, ByVal grd As DataGridView, ByVal intType As FileType, Optional ByVal intOptional As Int32 = 0)

        Dim alDat As ArrayList

        Try

            Select Case intType
                Case FileType.XML
                    alDat = GetDataFromFileXML(strFileName)
                Case FileType.TXT
                    alDat = GetDataFromFileHex(strFileName)
                Case FileType.PDM
                    alDat = GetDataFromFilePDM(strFileName)
                Case Else
                    alDat = GetDataFromFile(strFileName)
            End Select

            ' An empty list, such as an XML dump without registers, leaves the grid untouched.
            If alDat.Count > 0 Then
                Select Case intType
                    Case FileType.PDM
                        LoadGridWithDataPDM(alDat, grd, intOptional)
                    Case Else
                        LoadGridWithData(alDat, grd)
                End Select
            Else
                'Error

            End If

        Catch ex As Exception
            MsgBox("Error loading grid")
        End Try

    End Sub

    ''' <summary>
    ''' Adds a row of index, a True flag, address and data for each pair. It first rejects a list
    ''' whose first element is a negative sentinel.
    ''' </summary>
    Private Sub LoadGridWithData(ByVal al As ArrayList, ByVal grd As DataGridView)

        Dim arrResult() As String
        Dim intRowNum As Integer
        Dim arrData As Object = al(0)

        If Val(arrData(0)) < 0 Then
            MsgBox("Error in file")
            Exit Sub
        End If

        With grd
            ' Resetting RowCount drops the rows left from any earlier load.
            .RowCount = 1
            For Each val As Object In al
                ReDim arrResult(1)

                ' Delay rows keep their text. Other cells are &h strings that Hex converts back to
                ' bare digits, e.g. "&h942" becomes "942".
                If val(0).ToString.ToUpper.StartsWith("Delay".ToUpper) Then
                    arrResult(0) = val(0).ToString.Trim
                Else
                    arrResult(0) = Hex(val(0).ToString.Trim.PadLeft(5, "0"))
                End If

                arrResult(1) = Hex(val(1).ToString.Trim.PadLeft(2, "0"))
                .Rows.Add(intRowNum, True, arrResult(0), arrResult(1))
                intRowNum += 1
            Next
            .AutoResizeColumns()
        End With

    End Sub

    ''' <summary>
    ''' Shows PDM triples with the register padded to five hex digits and the data to two digits per
    ''' byte, e.g. Reg_Write_ExtL2,1042,5A gives register 01042 and data 005A. intSplitMultiByte
    ''' selects which multi-byte sizes are split into single-byte rows.
    ''' </summary>
    Private Sub LoadGridWithDataPDM(ByVal al As ArrayList, ByVal grd As DataGridView, ByVal intSplitMultiByte As Int32)

        Dim intRowNum As Integer

        Try

            Dim arrData As Object = al(0)

            If Val(arrData(2)) < 0 Then
                MsgBox("Error in file")
                Exit Sub
            End If

            With grd

                .RowCount = 1

                For Each val As Object In al
                    Dim astr(2) As String
                    Dim intBCount As Integer = 1 'Byte count

                    astr(0) = val(0).ToString.Trim
                    astr(1) = Hex("&h" & val(1).ToString)
                    astr(1) = astr(1).Trim.PadLeft(5, "0")

                    ' The byte count comes from the ExtL suffix. Names without one, such as
                    ' Delay_uS, keep a count of 1.
                    If astr(0).StartsWith("Reg_Write_ExtL1") Then
                        intBCount = 1
                    ElseIf astr(0).StartsWith("Reg_Write_ExtL2") Then
                        intBCount = 2
                    ElseIf astr(0).StartsWith("Reg_Write_ExtL3") Then
                        intBCount = 3
                    ElseIf astr(0).StartsWith("Reg_Write_ExtL4") Then
                        intBCount = 4
                    ElseIf astr(0).StartsWith("Reg_Write_ExtL5") Then
                        intBCount = 5
                    ElseIf astr(0).StartsWith("Reg_Write_ExtL6") Then
                        intBCount = 6
                    ElseIf astr(0).StartsWith("Reg_Write_ExtL7") Then
                        intBCount = 7
                    ElseIf astr(0).StartsWith("Reg_Write_ExtL8") Then
                        intBCount = 8
                    End If

                    ' Single-byte writes are added directly. All others, delays included, go
                    ' through the helper, which returns the next row number so numbering stays
                    ' continuous.
                    If astr(0).StartsWith("Reg_Write_ExtL1") Then
                        intBCount = 1
                        astr(2) = Hex("&h" & val(2).ToString)
                        astr(2) = astr(2).Trim.PadLeft(2 * intBCount, "0")
                        .Rows.Add(intRowNum, True, astr(0), astr(1), astr(2))
                        intRowNum += 1
                    Else
                        astr(2) = Hex("&h" & val(2).ToString)
                        astr(2) = astr(2).Trim.PadLeft(2 * intBCount, "0")
                        intRowNum = LoadGridWithDataPDMHelper(grd, intBCount, astr, intSplitMultiByte, intRowNum)
                    End If

                Next

                .AutoResizeColumns()

            End With

        Catch ex As Exception
            MsgBox("Error loading grid")
        End Try

    End Sub

    ''' <summary>
    ''' Adds one row, or intBCount single-byte rows when bit intBCount - 1 of intSplitMulti is set;
    ''' mask 8, for example, splits only four-byte writes. Returns the next row index.
    ''' </summary>
    Private Function LoadGridWithDataPDMHelper(ByVal grdPDM As DataGridView, ByVal intBCount As Integer, ByVal strGridCols() As String, ByVal intSplitMulti As Int32, ByVal intRowNum As Integer) As Integer

        Dim lonRegNum As Long
        Dim intCount As Int32
        Dim strTemp As String

        With grdPDM

            If ((intSplitMulti >> intBCount - 1) And 1) = 1 Then

                lonRegNum = CLng("&h" & strGridCols(1))
                intCount = 0
                'Keep the burst protocol flag
                If intBCount = 4 And lonRegNum = &H7048 Then
                    .Rows.Add(intRowNum, True, strGridCols(0), strGridCols(1), strGridCols(2))
                    intRowNum += 1
                    Return intRowNum
                End If
                ' Bytes are taken from the right end of the data string, so the least significant
                ' byte goes to the base register: AABBCCDD at 7000 becomes DD at 7000, CC at 7001,
                ' BB at 7002 and AA at 7003.
                For intRegCount = intBCount - 1 To 0 Step -1
                    strTemp = strGridCols(2).Substring(intRegCount * 2, 2)
                    .Rows.Add(intRowNum, True, "Reg_Write_ExtL1", Hex(lonRegNum + intCount).PadLeft(2, "0"), strTemp)
                    intRowNum += 1
                    intCount += 1
                Next
            Else
                .Rows.Add(intRowNum, True, strGridCols(0), strGridCols(1), strGridCols(2))
                intRowNum += 1
            End If

        End With

        Return intRowNum

    End Function

End Class
