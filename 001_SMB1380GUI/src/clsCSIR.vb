Option Explicit On

''' <summary>
''' A CSIR file is text: header lines "Part: ", "Customer: ", "CSIR: " and the two checksums, then
''' the sections "[CSIR]" (registers 0x9F1 and 0x9F2), "[Charger]" and "[ADC]", each a list of
''' "address, value" lines in hex, e.g. "01040, 3A". Only the FTrim registers are listed.
''' </summary>
Public Class clsCSIR
    Private objRegUpdatesCharger As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates()
    Private objRegUpdatesADC As clsRegisterUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates()

    ''' <summary>
    ''' Writes the current charger and ADC settings to strFileName. intCSIRNum(0) is 0x9F1 and
    ''' intCSIRNum(1) is 0x9F2; they are written only when blnCSIRNum is set. Returns 0, or -1 when
    ''' the file cannot be written.
    ''' </summary>
    Public Function PrintCSIR(ByVal strFileName As String, ByVal strCustomer As String, ByVal strCSIR As String, _
                              ByVal intCSIRNum() As Integer, ByVal blnCSIRNum As Boolean, ByVal strPartName As String) As Integer
        Try
            Using oWrite As System.IO.StreamWriter = System.IO.File.CreateText(strFileName)
                With oWrite
                    .WriteLine("Part: " & strPartName)
                    .WriteLine("Customer: " & strCustomer)
                    .WriteLine("CSIR: " & strCSIR)
                    .WriteLine("Charger checksum: " & objRegUpdatesCharger.FindGUIChecksum())
                    .WriteLine("ADC checksum: " & objRegUpdatesADC.FindGUIChecksum())
                    If blnCSIRNum Then
                        .WriteLine("[CSIR]")
                        .WriteLine("009F1, " & Hex(intCSIRNum(0)).PadLeft(2, "0"c))
                        .WriteLine("009F2, " & Hex(intCSIRNum(1)).PadLeft(2, "0"c))
                    End If
                    .WriteLine("[Charger]")
                    For Each br As BadgerRegister In objRegUpdatesCharger.Registers.FindAll(Function(r) r.FTrim = 1)
                        .WriteLine(Hex(br.FullAddress).PadLeft(5, "0"c) & ", " & Hex(br.RegisterValue).PadLeft(2, "0"c))
                    Next
                    .WriteLine("[ADC]")
                    For Each br As BadgerRegister In objRegUpdatesADC.Registers.FindAll(Function(r) r.FTrim = 1)
                        .WriteLine(Hex(br.FullAddress).PadLeft(5, "0"c) & ", " & Hex(br.RegisterValue).PadLeft(2, "0"c))
                    Next
                End With
            End Using
            Return 0
        Catch ex As Exception
            MsgBox("Error writing CSIR file" & vbCrLf & strFileName)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' The digits of the CSIR number are read as hex, high byte first: "1234" gives {&amp;H12,
    ''' &amp;H34}, which GetCSIRNameFromReg turns back into "CSIR_1234".
    ''' </summary>
    Public Function GetCSIRNumberFromText(ByVal strText As String) As Byte()
        Dim intNum As Integer = Convert.ToInt32(strText, 16)
        Return New Byte() {CByte((intNum >> 8) And &HFF), CByte(intNum And &HFF)}
    End Function

    ''' <summary>
    ''' Mode 0 asks for a CSIR file (unless strFileName names one) and mode 3 takes strFileName; both
    ''' load its settings into the shared charger and ADC registers and forms, and its name and CSIR
    ''' registers into frmCreateVerifyCSIR. Mode 1 asks for a CSIR file in the same way and writes
    ''' its registers to the part.
    ''' Returns 0, -1 when no file is chosen, -2 when the file cannot be read.
    ''' </summary>
    Public Function LoadCSIRFile(ByVal intMode As Integer, ByVal strFileName As String) As Integer
        If (intMode = 0 Or intMode = 1) And strFileName.Length = 0 Then
            With frmMain.OpenFileDialog1
                .FileName = ""
                .Filter = "Text files (*.txt)|*.txt|All files|*.*"
                .Title = "Select CSIR file: "
                If .ShowDialog() = DialogResult.OK Then
                    strFileName = .FileName
                End If
            End With
        End If
        If strFileName.Length = 0 Then Return -1

        Dim strCSIR As String = Nothing
        Dim lstCSIR As New List(Of Integer())
        Dim lstCharger As New List(Of Integer())
        Dim lstADC As New List(Of Integer())
        Dim lstSection As List(Of Integer()) = Nothing
        Try
            For Each strLine As String In System.IO.File.ReadAllLines(strFileName)
                If strLine.StartsWith("CSIR: ") Then
                    strCSIR = strLine.Substring(6)
                ElseIf strLine = "[CSIR]" Then
                    lstSection = lstCSIR
                ElseIf strLine = "[Charger]" Then
                    lstSection = lstCharger
                ElseIf strLine = "[ADC]" Then
                    lstSection = lstADC
                ElseIf Not IsNothing(lstSection) And strLine.Trim.Length <> 0 Then
                    Dim strParts() As String = strLine.Split(","c)
                    lstSection.Add(New Integer() {CInt("&h" & strParts(0).Trim), CInt("&h" & strParts(1).Trim)})
                End If
            Next
        Catch ex As Exception
            MsgBox("Error reading CSIR file" & vbCrLf & strFileName)
            Return -2
        End Try

        If intMode = 1 Then
            ' The CSIR registers go last, so a part carries its CSIR name only once its settings are in.
            For Each lst As List(Of Integer()) In {lstCharger, lstADC, lstCSIR}
                For Each intReg() As Integer In lst
                    oI2C.WriteI2C(CLng(intReg(0)), New Integer() {intReg(1)})
                Next
            Next
            Controller.UpdateDongleStatus()
            Return 0
        End If

        For Each intReg() As Integer In lstCharger
            objRegUpdatesCharger.UpdateBadgerRegister(intReg(0), intReg(1))
        Next
        For Each intReg() As Integer In lstADC
            objRegUpdatesADC.UpdateBadgerRegister(intReg(0), intReg(1))
        Next
        Dim fCharger As frmCharger = CType(Controller.GetFormInstance("frmCharger", False), frmCharger)
        If Not IsNothing(fCharger) Then
            Controller.UpdateControlsFromRegs(fCharger.Name)
            Dim iChargerUI As New clsChargerUI(fCharger)
            iChargerUI.ShowRegValues(objRegUpdatesCharger.Registers, BadgerControls.BaseIndex.HEXADECIMAL)
        End If
        Dim fADC As frmADC = CType(Controller.GetFormInstance("frmADC", False), frmADC)
        If Not IsNothing(fADC) Then
            Controller.UpdateControlsFromRegs(fADC.Name)
            Dim iADCUI As New clsADCUI(fADC)
            iADCUI.ShowRegValues(objRegUpdatesADC.Registers, BadgerControls.BaseIndex.HEXADECIMAL)
        End If

        With frmCreateVerifyCSIR
            If Not IsNothing(strCSIR) Then .lblCSIRFileName.Text = strCSIR
            For Each intReg() As Integer In lstCSIR
                If intReg(0) = &H9F1 Then
                    .lblR9F1.Tag = intReg(1)
                    .lblR9F1.Text = "MISC_CSIR_7_0 = 0x" + Hex(intReg(1)).PadLeft(2, "0"c)
                ElseIf intReg(0) = &H9F2 Then
                    .lblR9F2.Tag = intReg(1)
                    .lblR9F2.Text = "MISC_CSIR_15_8 = 0x" + Hex(intReg(1)).PadLeft(2, "0"c)
                End If
            Next
        End With
        Return 0
    End Function
End Class
