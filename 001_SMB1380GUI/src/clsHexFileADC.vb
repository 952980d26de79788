' Saves and restores the ADC module's settings as an XML file. CreateXML writes a header, the
' register table from the shared register-update object and six thermistor values; ReadXML loads
' such a file and pushes its contents back. Reading runs header, then registers, then thermistor
' values, and stops at the first stage that returns a negative code. Registers are already written
' to the shared object by the time the thermistor values are checked. The thermistor array and
' checksum string are instance state, filled by the constructor, the ThermParams property or a
' read, and used by later writes; WriteConfigCSV dumps the same registers as comma-separated text.
Imports System.Xml

Public Class clsHexFileADC
    ''' <summary>
    ''' ReadXML results, as in clsHexFileCharger: 0 when loaded, -1 when no file was chosen.
    ''' </summary>
    Enum RetVal
        SUCCESS = 0
        FAIL = -1
    End Enum
    Dim _strCSADC As String
    ''' <summary>
    ''' Six values, indices 0 to 5: battery R1, RT and Beta, then skin R1, RT and Beta, in the same
    ''' order the write and read methods use.
    ''' </summary>
    Dim dblThermParams(5) As Double

    ''' <summary>
    ''' Get hands out this very array, so a caller's edits change what CreateXML writes. A
    ''' replacement array needs at least six elements, or WriteThermValues fails with an index
    ''' error.
    ''' </summary>
    Public Property ThermParams As Double()
        Get
            Return dblThermParams
        End Get
        Set(value As Double())
            dblThermParams = value
        End Set
    End Property

    ''' <summary>
    ''' The checksum is written verbatim into the header by CreateXML and is replaced by the
    ''' ADC_Checksum text whenever GetHeaderInfo finds that node.
    ''' </summary>
    Sub New(ByVal strCheckSumADC As String)
        _strCSADC = strCheckSumADC
    End Sub

    Public Sub CreateXML(ByVal strFileName As String)
        ' The Using block disposes the writer even if a section writer throws, which leaves a
        ' partial file on disk.
        Using wr As New XmlTextWriter(strFileName, System.Text.Encoding.UTF8)
            With wr
                .WriteStartDocument(True)
                .Formatting = Formatting.Indented
                .Indentation = 2

                '<TalvavanPMIC>
                .WriteStartElement("TalvavanPMIC")

                ' ReadXML finds each section by an absolute path under this root, so renaming any
                ' element here breaks reading.
                WriteXMLHeader(wr)
                WriteXMLConfig(wr)

                WriteThermValues(wr)

                '</TalvavanPMIC>
                .WriteEndElement()

                .WriteEndDocument()
                .Close()
            End With
        End Using
    End Sub

    Private Sub WriteXMLHeader(ByVal wr As XmlTextWriter)
        With wr
            .WriteStartElement("Header")

            '<Part_Name></Part_Name>
            .WriteStartElement("Part_Name")
            .WriteString("SMB1380")
            .WriteEndElement()

            .WriteStartElement("Module_Name")
            .WriteString("ADC")
            .WriteEndElement()

            .WriteStartElement("GUI_Version")
            .WriteString(Controller.GUIVersion)
            .WriteEndElement()

            '<Tracking_Code></Tracking_Code>
            .WriteStartElement("Tracking_Code")
            ' If substitutes 1.0 only when the global revision is Nothing.
            .WriteString(If(gstrPartRevision, "1.0"))
            .WriteEndElement()

            '<ADC_Checksum></ADC_Checksum>
            .WriteStartElement("ADC_Checksum")
            .WriteString(_strCSADC)
            .WriteEndElement()

            '<TimeStamp></TimeStamp>
            .WriteStartElement("TimeStamp")
            ' Now is turned into text using the current culture's date format.
            .WriteString(Now())
            .WriteEndElement()

            '</Header>
            .WriteEndElement()
        End With
    End Sub

    Private Sub WriteXMLConfig(ByVal wr As XmlTextWriter)
        Dim objRegUpdates As clsRegisterUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates
        Dim lstRegs As List(Of BadgerRegister) = objRegUpdates.Registers
        Dim objReg As BadgerRegister

        With wr
            .WriteStartElement("ADCConfig")

            '<Register>
            For Each objReg In lstRegs
                ' When gblnSambaMode is set, every register is written; otherwise registers
                ' flagged IsNoDocRegister are left out. The condition reduces to gblnSambaMode Or
                ' Not IsNoDocRegister.
                If gblnSambaMode Or (Not objReg.IsNoDocRegister And Not gblnSambaMode) Then
                    .WriteStartElement("Register")

                    '<Address></Address>
                    .WriteStartElement("Address")
                    ' Hex gives no leading zeros, so PadLeft fills to five digits: address &H1A3
                    ' becomes 001A3, and a longer hex string is left as it is. Values pad to two
                    ' digits, so 5 becomes 05.
                    .WriteString(Hex(objReg.FullAddress).PadLeft(5, "0"))
                    .WriteEndElement()

                    '<Value></Value>
                    .WriteStartElement("Value")
                    .WriteString(Hex(objReg.RegisterValue).PadLeft(2, "0"))
                    .WriteEndElement()

                    '</Register>
                    .WriteEndElement()
                End If
            Next

            '</ADCConfig>
            .WriteEndElement()
        End With
    End Sub

    Private Sub WriteThermValues(ByVal wr As XmlTextWriter)
        'Note: For ADC Module form frmADC and not frmADCUserSettings is loaded
        Dim frmADC As frmADC = CType(Controller.GetFormInstance("frmADC", False), frmADC)

        With wr
            'code added to write therm values
            .WriteStartElement("battery_thermistor_values")
            ' Each value is written with ToString under the current culture, and GetThermValues
            ' reads it back with CDbl, which parses the same way.
            .WriteStartElement("R1")
            .WriteString(dblThermParams(0).ToString)
            .WriteEndElement()
            .WriteStartElement("RT")
            .WriteString(dblThermParams(1).ToString)
            .WriteEndElement()
            .WriteStartElement("Beta")
            .WriteString(dblThermParams(2).ToString)
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("skin_thermistor_values")
            .WriteStartElement("R1")
            .WriteString(dblThermParams(3).ToString)
            .WriteEndElement()
            .WriteStartElement("RT")
            .WriteString(dblThermParams(4).ToString)
            .WriteEndElement()
            .WriteStartElement("Beta")
            .WriteString(dblThermParams(5).ToString)
            .WriteEndElement()
            .WriteEndElement()
        End With

    End Sub

    Private Sub WriteXMLFactory(ByVal wr As XmlTextWriter)
        Dim objRegUpdates As clsRegisterUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates
        Dim lstRegs As List(Of BadgerRegister) = objRegUpdates.Registers
        Dim objReg As BadgerRegister

        With wr
            .WriteStartElement("ADCFactory")

            '<Register>
            For Each objReg In lstRegs
                ' Only registers of ADC type that are not flagged IsSummitTrimRegister go into
                ' this section.
                If Not objReg.IsSummitTrimRegister And objReg.Type = BadgerRegisterType.BadgerRegisterTypes.ADC Then
                    .WriteStartElement("Register")

                    '<Address></Address>
                    .WriteStartElement("Address")
                    .WriteString(Hex(objReg.FullAddress).PadLeft(5, "0"))
                    .WriteEndElement()

                    '<Value></Value>
                    .WriteStartElement("Value")
                    .WriteString(Hex(objReg.RegisterValue).PadLeft(2, "0"))
                    .WriteEndElement()

                    '</Register>
                    .WriteEndElement()
                End If
            Next

            '</ADCFactory>
            .WriteEndElement()
        End With
    End Sub


    ''' <summary>
    ''' An empty strPath opens the main form's file dialog titled with strMsg; otherwise strPath is
    ''' used directly. Returns FAIL when no name results (dialog cancelled or failed), a stage's
    ''' negative code on error, or SUCCESS.
    ''' </summary>
    Public Function ReadXML(ByVal strMsg As String, ByVal strPath As String) As Integer
        Dim strFileName As String = ""

        If strPath.Length = 0 Then
            Try
                With frmMain.OpenFileDialog1
                    ' Clearing FileName keeps a previous selection from being offered again.
                    .FileName = strFileName
                    .Filter = "XML files (*.xml)|*.xml|All files|*.*"
                    .Title = strMsg
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        strFileName = .FileName
                    End If
                End With
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
            End Try
        Else
            strFileName = strPath
        End If

        ' The length of the trimmed name is used as a Boolean, so any non-blank name counts as
        ' chosen.
        If Len(Trim(strFileName)) Then
            'Read in Hex files
            Dim dom As New XmlDocument
            Dim intErrCode As Integer

            ' Load and the hex conversions in GetConfigInfo throw on malformed files, and nothing
            ' here catches them, so those exceptions reach the caller.
            dom.Load(strFileName)

            '   Read file header info
            intErrCode = GetHeaderInfo(dom)
            If intErrCode < 0 Then
                MsgBox("Error reading hex file" & vbCrLf & "Error #" & CStr(intErrCode))
                Return intErrCode
            End If

            ' Registers are pushed into the shared register object as they are parsed, so a later
            ' failure in the thermistor stage still leaves them applied.
            intErrCode = GetConfigInfo(dom)
            If intErrCode < 0 Then
                MsgBox("Error reading hex file" & vbCrLf & "Error #" & CStr(intErrCode))
                Return intErrCode
            End If

            intErrCode = GetThermValues(dom)
            If intErrCode < 0 Then
                Select Case intErrCode
                    ' Code -24 means the battery block is absent. It is tolerated so that files
                    ' without thermistor data still load, and the array keeps its earlier values.
                    Case -24
                        'Therm params doesnt exist in XML
                    Case Else
                        MsgBox("Error reading hex file" & vbCrLf & "Error #" & CStr(intErrCode))
                        Return intErrCode
                End Select
            End If

            ' On success the loaded path is stored in the main form's Tag.
            frmMain.Tag = strFileName
            Return RetVal.SUCCESS
        End If

        Return RetVal.FAIL
    End Function

    ''' <summary>
    ''' Each missing or mismatched field sets a code, but checking continues, so the code returned
    ''' is that of the last failing check. For example, a wrong part name (-3) followed by a missing
    ''' checksum returns -6. Zero means every field was present and matched. Fields that are found
    ''' still take effect (revision and checksum) even when the result is an error.
    ''' </summary>
    Private Function GetHeaderInfo(ByVal doc As XmlDocument) As Integer
        ' Gets each node and extracts its inner text
        Dim nodHeader, nodRev, nodCS, nodMS, nodPN, nodDate As XmlNode
        Dim intRet As Integer

        Dim strRev As String
        Dim strPN As String
        Dim strDate As String

        'Change due to change in hex file structure
        nodHeader = doc.SelectSingleNode("/TalvavanPMIC/Header")

        If Not IsNothing(nodHeader) Then
            nodPN = doc.SelectSingleNode("/TalvavanPMIC/Header/Part_Name")
            If Not IsNothing(nodPN) Then
                strPN = nodPN.InnerText
                Select Case strPN
                    ' An exact, case-sensitive match is required; the empty branch leaves intRet
                    ' unchanged.
                    Case Is = "SMB1380"

                    Case Else
                        MsgBox("Hex file does not belong to SMB1380")
                        intRet = -3
                End Select
            Else
                intRet = -2
            End If
            nodPN = Nothing

            nodMS = doc.SelectSingleNode("/TalvavanPMIC/Header/Module_Name")
            If Not IsNothing(nodMS) Then
                If Not nodMS.InnerText = "ADC" Then
                    MsgBox("Hex file does not belong to SMB1380 ADC module")
                    intRet = -11
                End If
            Else
                intRet = -10
            End If
            nodMS = Nothing

            nodDate = doc.SelectSingleNode("/TalvavanPMIC/Header/GUI_Version")
            If Not IsNothing(nodDate) Then
                strDate = nodDate.InnerText
            Else
                intRet = -4
            End If
            nodDate = Nothing

            nodRev = doc.SelectSingleNode("/TalvavanPMIC/Header/Tracking_Code")
            If Not IsNothing(nodRev) Then
                strRev = nodRev.InnerText
                ' A tracking code of exactly eight characters is replaced by 2.0. Any other
                ' length, including the 1.0 that CreateXML may write, becomes the global revision,
                ' and UpdatePartRevision runs either way.
                If Not strRev.Length = 8 Then
                    gstrPartRevision = strRev
                Else
                    gstrPartRevision = "2.0"
                End If
                Controller.UpdatePartRevision()
            Else
                intRet = -5
            End If
            nodRev = Nothing

            nodCS = doc.SelectSingleNode("/TalvavanPMIC/Header/ADC_Checksum")
            If Not IsNothing(nodCS) Then
                _strCSADC = nodCS.InnerText
            Else
                intRet = -6
            End If
            nodCS = Nothing
        Else
            intRet = -1
        End If
        nodHeader = Nothing

        Return intRet
    End Function


    ''' <summary>
    ''' Every child of the config element is taken as a register entry and read by position: the
    ''' first child as a hex address, the second as a hex value. Entries 001A3 and 05 give address
    ''' 419 and data 5. An empty config section returns 0 without changes.
    ''' </summary>
    Private Function GetConfigInfo(ByVal doc As XmlDocument) As Integer
        'setting fg registers
        Dim intRet As Integer
        Dim data As Integer
        Dim hex As Long
        Dim nodDoc As XmlNode
        Dim objRegUpdates As clsRegisterUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates
        Dim idx As Integer


        'Config
        nodDoc = doc.SelectSingleNode("/TalvavanPMIC/ADCConfig")
        If Not IsNothing(nodDoc) Then
            Dim nodADC As XmlNode
            nodADC = doc.SelectSingleNode("/TalvavanPMIC/ADCConfig")
            If Not IsNothing(nodADC) Then
                For idx = 0 To nodADC.ChildNodes.Count - 1
                    hex = CLng("&h" & nodADC.ChildNodes(idx).ChildNodes.Item(0).InnerText)
                    data = CInt(CLng("&h" & nodADC.ChildNodes(idx).ChildNodes.Item(1).InnerText))
                    objRegUpdates.UpdateBadgerRegister(hex, data)
                Next
            Else
                intRet = -9
            End If
        Else
            intRet = -8
        End If
        nodDoc = Nothing

        Return intRet
    End Function

    ''' <summary>
    ''' The battery block's presence decides whether anything is read: without it -24 is returned
    ''' and no skin value is read either. Inside, each missing element sets its own code from -25 to
    ''' -30 and leaves that array slot unchanged. As with the header, the code of the last missing
    ''' element is returned.
    ''' </summary>
    Private Function GetThermValues(ByVal doc As XmlDocument) As Integer
        Dim nodDoc, R1, RT, Beta, skinR1, skinRT, skinBeta As XmlNode
        Dim intRet As Integer

        nodDoc = doc.SelectSingleNode("/TalvavanPMIC/battery_thermistor_values")
        If Not IsNothing(nodDoc) Then
            R1 = doc.SelectSingleNode("/TalvavanPMIC/battery_thermistor_values/R1")
            If Not IsNothing(R1) Then
                ' CDbl keeps the fractional part, so a saved 10000.5 reads back as 10000.5.
                dblThermParams(0) = CDbl(R1.InnerText)
            Else
                intRet = -25
            End If
            R1 = Nothing

            RT = doc.SelectSingleNode("/TalvavanPMIC/battery_thermistor_values/RT")
            If Not IsNothing(RT) Then
                dblThermParams(1) = CDbl(RT.InnerText)
            Else
                intRet = -26
            End If
            RT = Nothing

            Beta = doc.SelectSingleNode("/TalvavanPMIC/battery_thermistor_values/Beta")
            If Not IsNothing(Beta) Then
                dblThermParams(2) = CDbl(Beta.InnerText)
            Else
                intRet = -27
            End If
            Beta = Nothing

            skinR1 = doc.SelectSingleNode("/TalvavanPMIC/skin_thermistor_values/R1")
            If Not IsNothing(skinR1) Then
                dblThermParams(3) = CDbl(skinR1.InnerText)
            Else
                intRet = -28
            End If
            skinR1 = Nothing

            skinRT = doc.SelectSingleNode("/TalvavanPMIC/skin_thermistor_values/RT")
            If Not IsNothing(skinRT) Then
                dblThermParams(4) = CDbl(skinRT.InnerText)
            Else
                intRet = -29
            End If
            skinRT = Nothing

            skinBeta = doc.SelectSingleNode("/TalvavanPMIC/skin_thermistor_values/Beta")
            If Not IsNothing(skinBeta) Then
                dblThermParams(5) = CDbl(skinBeta.InnerText)
            Else
                intRet = -30
            End If
            skinBeta = Nothing
        Else
            intRet = -24
        End If
        nodDoc = Nothing

        Return intRet
    End Function

    ''' <summary>
    ''' Writes every register in the shared list, with no IsNoDocRegister filtering, under a header
    ''' of the program version and timestamps.
    ''' </summary>
    Public Sub WriteConfigCSV(ByVal strFileName As String)

        ' An ".xml" ending in any letter case is swapped for ".csv"; any other name is used
        ' unchanged as the CSV path.
        strFileName = System.Text.RegularExpressions.Regex.Replace(strFileName, "\.xml$", ".csv", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        Dim objRegUpdates As clsRegisterUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates
        Dim lstRegs As List(Of BadgerRegister) = objRegUpdates.Registers
        ' CreateText overwrites any existing file of that name.
        Dim sw As IO.StreamWriter = IO.File.CreateText(strFileName)
        Dim objReg As BadgerRegister

        'Write out header info
        With sw
            With My.Application.Info
                sw.WriteLine("Programmer Version: " & Controller.GUIVersion)
                sw.WriteLine(Now)
            End With
            .WriteLine(Date.Now.ToString)
            .WriteLine()
            .WriteLine()
            .WriteLine("ADC")
            .WriteLine("Address, Data")
            For Each objReg In lstRegs
                ' Addresses pad to three hex digits here, so &H5 prints as 005 while &H1A3 stays
                ' 1A3; longer addresses print in full.
                .WriteLine(Hex(objReg.FullAddress).PadLeft(3, "0") & ", " & Hex(objReg.RegisterValue).PadLeft(2, "0"))
            Next
            .Close()
        End With
    End Sub
End Class
