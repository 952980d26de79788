''' <summary>
''' Saves and loads the charger register configuration as XML, with a TalvavanPMIC root holding a
''' Header and a ChargerConfig section. CreateXML writes the header, including the checksum given to
''' the constructor, then the registers held by the shared clsRegisterUpdatesCharger object. ReadXML
''' takes a path or asks for one, loads it, and checks the header through GetHeaderInfo. Only then
''' does GetConfigInfo push each register into that shared object, and ReadXML returns 0 or a
''' negative error code. Reading a header also replaces the stored checksum and the global part
''' revision, and WriteConfigCSV dumps the same registers as text.
''' </summary>
Public Class clsHexFileCharger
    Private _strCSCharger As String
    Public Sub New(ByVal strCheckSumCharger As String)

        _strCSCharger = strCheckSumCharger
    End Sub

    Public Sub CreateXML(ByVal strFileName As String)
        Using xmlOut As New Xml.XmlTextWriter(strFileName, System.Text.Encoding.UTF8)

            With xmlOut
                .WriteStartDocument(True)
                .Formatting = Xml.Formatting.Indented
                .Indentation = 2

                ' ReadXML looks up every node under this root name, so it must match the paths in
                ' GetHeaderInfo and GetConfigInfo.
                .WriteStartElement("TalvavanPMIC")

                WriteXMLHeader(xmlOut)
                WriteXMLConfig(xmlOut)

                .WriteEndElement()
                .WriteEndDocument()
                .Close()

            End With
        End Using
    End Sub

    Private Sub WriteXMLHeader(ByVal wr As Xml.XmlTextWriter)
        With wr
            .WriteStartElement("Header")
            .WriteStartElement("Part_Name")
            .WriteString("SMB1380")
            .WriteEndElement()
            .WriteStartElement("Module_Name")
            .WriteString("Charger")
            .WriteEndElement()

            .WriteStartElement("GUI_Version")
            .WriteString(clsProjectGlobals.Controller.GUIVersion)
            .WriteEndElement()
            .WriteStartElement("Tracking_Code")
            Dim strTempTrackingCode As String = clsProjectGlobals.gstrPartRevision
            If strTempTrackingCode Is Nothing Then
                ' A part revision that was never set is saved as 1.0.
                strTempTrackingCode = "1.0"
            End If
            .WriteString(strTempTrackingCode)
            .WriteEndElement()
            .WriteStartElement("Charger_Checksum")
            .WriteString(_strCSCharger)
            .WriteEndElement()
            .WriteStartElement("TimeStamp")
            ' Now is turned into text by implicit conversion, so the format follows the current
            ' culture.
            .WriteString(Now)
            .WriteEndElement()
            .WriteEndElement()
        End With
    End Sub

    Private Sub WriteXMLConfig(ByVal wr As Xml.XmlTextWriter)
        Dim mUpdates As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates
        Dim lst As List(Of BadgerRegister) = mUpdates.Registers

        With wr
            .WriteStartElement("ChargerConfig")
            For Each r As BadgerRegister In lst
                ' In Samba mode every register is written; otherwise registers flagged
                ' IsNoDocRegister are left out.
                If clsProjectGlobals.gblnSambaMode Or (Not r.IsNoDocRegister And Not clsProjectGlobals.gblnSambaMode) Then

                    .WriteStartElement("Register")
                    .WriteStartElement("Address")
                    ' Address is padded to five hex digits and value to two, so address &H1A3 with
                    ' value &HA gives 001A3 and 0A; longer values are kept whole.
                    .WriteString(Hex(r.FullAddress).PadLeft(5, "0"))
                    .WriteEndElement()
                    .WriteStartElement("Value")
                    .WriteString(Hex(r.RegisterValue).PadLeft(2, "0"))
                    .WriteEndElement()
                    .WriteEndElement()
                End If
            Next
            .WriteEndElement()
        End With
    End Sub
    Private Sub WriteXMLFactory(ByVal wr As Xml.XmlTextWriter)

        Dim mUpdates As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates
        Dim lst As List(Of BadgerRegister) = mUpdates.Registers

        With wr
            .WriteStartElement("ChargerFactory")

            For Each r As BadgerRegister In lst
                ' Picks registers that are read-only and not flagged IsSummitTrimRegister.
                If Not r.IsSummitTrimRegister And r.Type = BadgerRegister.RegType.Read_Only Then

                    .WriteStartElement("Register")
                    .WriteStartElement("Address")
                    .WriteString(Hex(r.FullAddress).PadLeft(5, "0"))
                    .WriteEndElement()
                    .WriteStartElement("Value")
                    .WriteString(Hex(r.RegisterValue).PadLeft(2, "0"))
                    .WriteEndElement()
                    .WriteEndElement()
                End If
            Next
            .WriteEndElement()
        End With
    End Sub

    Public Function ReadXML(ByVal strMsg As String, ByVal strPath As String) As Integer

        Dim strFilePath As String = ""

        Dim intError As Integer

        ' An empty path opens the file dialog; if it is cancelled or throws, the path stays empty
        ' and the function returns -1.
        If strPath.Length = 0 Then
            Try
                With frmMain.OpenFileDialog1
                    .FileName = strFilePath
                    .Filter = "XML files (*.xml)|*.xml|All files|*.*"
                    .Title = strMsg

                    If .ShowDialog() = DialogResult.OK Then
                        strFilePath = .FileName
                    End If
                End With
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally

            End Try
        Else
            strFilePath = strPath
        End If

        If Not Len(Trim(strFilePath)) = 0 Then
            Dim xmlDoc As New Xml.XmlDocument
            ' With no resolver, loading fetches no external DTDs or entities referenced by the
            ' file.
            xmlDoc.XmlResolver = Nothing

            ' Only Load is guarded here; a load failure returns -1, the same code as a missing
            ' Header element.
            Try
                xmlDoc.Load(strFilePath)
            Catch ex As Exception
                MsgBox("Error reading hex file" & vbCrLf & ex.Message)
                xmlDoc = Nothing
                Return -1
            End Try

            intError = GetHeaderInfo(xmlDoc)
            If intError < 0 Then
                MsgBox("Error reading hex file" & vbCrLf & "Error #" & intError)
                xmlDoc = Nothing
                Return intError
            End If

            ' Registers are applied only when the header check returned no negative code, though
            ' the part revision and checksum may already have been replaced by then.
            intError = GetConfigInfo(xmlDoc)
            If intError < 0 Then
                MsgBox("Error reading hex file" & vbCrLf & "Error #" & intError)
                xmlDoc = Nothing
                Return intError
            End If

            xmlDoc = Nothing
            ' The loaded path is kept on the main form's Tag only after a fully successful read.
            frmMain.Tag = strFilePath

            '| Successful read
            Return 0
        Else

            Return -1
        End If
    End Function

    Private Function GetHeaderInfo(ByVal doc As Xml.XmlDocument) As Integer
        ' The return value starts at 0 and every failed check overwrites it, so the last failure
        ' wins: a wrong part name (-3) together with a missing checksum returns -6. Later checks
        ' still run and apply their values after an earlier failure.
        Dim xN As Xml.XmlNode = doc.SelectSingleNode("/TalvavanPMIC/Header")

        If Not IsNothing(xN) Then
            Dim xNPartName As Xml.XmlNode = doc.SelectSingleNode("/TalvavanPMIC/Header/Part_Name")
            If Not IsNothing(xNPartName) Then
                Dim strPartName As String = xNPartName.InnerText
                Select Case strPartName
                    Case "SMB1380"
                    Case Else
                        MsgBox("Hex file does not belong to SMB1380")
                        GetHeaderInfo = -3
                End Select
            Else
                GetHeaderInfo = -2

            End If
            xNPartName = Nothing

            Dim xNModuleName As Xml.XmlNode = doc.SelectSingleNode("/TalvavanPMIC/Header/Module_Name")
            If Not IsNothing(xNModuleName) Then
                Dim strModuleName As String = xNModuleName.InnerText
                If Not strModuleName = "Charger" Then
                    MsgBox("Hex file does not belong to SMB1380 Charger module")
                    GetHeaderInfo = -11
                End If
            Else
                GetHeaderInfo = -10
            End If
            xNModuleName = Nothing

            Dim xNRevision As Xml.XmlNode = doc.SelectSingleNode("/TalvavanPMIC/Header/GUI_Version")
            If Not IsNothing(xNRevision) Then
            Else
                GetHeaderInfo = -4
            End If
            xNRevision = Nothing

            Dim xNTrackingCode As Xml.XmlNode = doc.SelectSingleNode("/TalvavanPMIC/Header/Tracking_Code")
            If Not IsNothing(xNTrackingCode) Then
                Dim strTrackingCode As String = xNTrackingCode.InnerText
                ' An eight-character tracking code is replaced by revision 2.0; any other text,
                ' including empty, is stored as the revision itself.
                If Not strTrackingCode.Length = 8 Then
                    clsProjectGlobals.gstrPartRevision = strTrackingCode
                Else
                    clsProjectGlobals.gstrPartRevision = "2.0"
                End If
                ' Runs whenever a Tracking_Code node exists, even if the part or module check
                ' above failed.
                clsProjectGlobals.Controller.UpdatePartRevision()
            Else
                GetHeaderInfo = -5
            End If
            xNTrackingCode = Nothing

            Dim xNChargerCheckSum As Xml.XmlNode = doc.SelectSingleNode("/TalvavanPMIC/Header/Charger_Checksum")
            If Not IsNothing(xNChargerCheckSum) Then
                ' Replaces the checksum passed to the constructor, so a later CreateXML writes the
                ' loaded value.
                _strCSCharger = xNChargerCheckSum.InnerText
            Else
                GetHeaderInfo = -6
            End If
            xNChargerCheckSum = Nothing

        Else
            GetHeaderInfo = -1
        End If
        xN = Nothing

    End Function

    Private Function GetConfigInfo(ByVal doc As Xml.XmlDocument) As Integer
        Dim mUpdates As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates

        Dim xN As Xml.XmlNode = doc.SelectSingleNode("/TalvavanPMIC/ChargerConfig")
        If Not IsNothing(xN) Then

            Dim xNChargerConfig = doc.SelectSingleNode("/TalvavanPMIC/ChargerConfig")


            If Not IsNothing(xNChargerConfig) Then
                ' Each Register child is read by position: its first child is the address and its
                ' second the value, both hex text behind an &h prefix, e.g. 001A3 becomes 419.
                ' Text that is not hex makes CLng throw, and ReadXML does not catch it.
                For i As Integer = 0 To xNChargerConfig.ChildNodes.Count - 1
                    Dim Addr As Long = CLng("&h" & xNChargerConfig.ChildNodes(i).ChildNodes(0).InnerText)
                    Dim value As Integer = CLng("&h" & xNChargerConfig.ChildNodes(i).ChildNodes(1).InnerText)
                    ' Only addresses listed in the file are passed on; this loop leaves every
                    ' other register untouched.
                    mUpdates.UpdateBadgerRegister(Addr, value)
                Next
            Else
                GetConfigInfo = -9
            End If

        Else
            GetConfigInfo = -8
        End If
        xN = Nothing

    End Function

    Public Sub WriteConfigCSV(ByVal strFileName As String)
        ' An ".xml" ending in any letter case is swapped for ".csv". Any other name is used as
        ' given, and CreateText overwrites an existing file.
        strFileName = System.Text.RegularExpressions.Regex.Replace(strFileName, "\.xml$", ".csv", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        Dim mUpdates As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates
        Dim lst As List(Of BadgerRegister) = mUpdates.Registers

        ' CreateText creates or overwrites the file; the text starts with the GUI version and two
        ' timestamp lines, then two blank lines before the register rows.
        Dim sw As System.IO.StreamWriter = System.IO.File.CreateText(strFileName)
        With sw

            With My.Application.Info
                sw.WriteLine("Programmer Version: " & clsProjectGlobals.Controller.GUIVersion)
                sw.WriteLine(Now)
            End With

            .WriteLine(Now.ToString)
            .WriteLine()
            .WriteLine()

            .WriteLine("Charger")
            .WriteLine("Address, Data")

            For Each r As BadgerRegister In lst
                ' Addresses are padded to only three hex digits here, unlike five in the XML, so
                ' 001A3 appears as 1A3; longer addresses stay whole.
                .WriteLine(Hex(r.FullAddress).PadLeft(3, "0") & ", " & Hex(r.RegisterValue).PadLeft(2, "0"))
            Next

            .Close()
        End With
    End Sub

End Class
